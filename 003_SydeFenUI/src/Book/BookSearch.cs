using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using SydeFen.BLL;
using SydeFen.Provider;
using System.Data.SqlClient;
using DBProvider;

namespace SydeFen.UI.Book
{
    public partial class BookSearch : BasePageWeb
    {
        /// <summary>
        /// Rebinding loads the results for the page the pager moved to.
        /// </summary>
        protected void AspNetPager1_PageChanged(object sender, EventArgs e)
        {
            this.BindSearchResults();
        }

        public BookSearch()
        {
            // searchData begins null on each new page instance.
            this.searchData = null;
        }

        /// <summary>
        /// Runs once, before this page type is first used.
        /// </summary>
        static BookSearch()
        {
            InfaceSydeFen.Startup();
        }
    }
}
