using System;
using System.Data;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using SydeFen.BLL;
using SydeFen.Provider;

namespace SydeFen.UI.Book
{
    public partial class BookChapter : BasePageWeb
    {
        /// <summary>
        /// Rebinding loads the chapters for the page the pager moved to.
        /// </summary>
        protected void AspNetPager1_PageChanged(object sender, EventArgs e)
        {
            this.BindChapters();
        }

        /// <summary>
        /// Rdt starts empty, so it is never null before chapters bind.
        /// </summary>
        public BookChapter()
        {
            this.Rdt = new DataTable();
        }

        /// <summary>
        /// Runs once, before this page type is first used.
        /// </summary>
        static BookChapter()
        {
            InfaceSydeFen.Startup();
        }
    }
}
