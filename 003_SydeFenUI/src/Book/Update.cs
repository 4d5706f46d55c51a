using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Data.SqlClient;
using SydeFen.BLL;
using SydeFen.Provider;

namespace SydeFen.UI.Book
{
    public partial class Update : BasePageWeb
    {
        /// <summary>
        /// Without rebinding here, the updates keep showing the previous page.
        /// </summary>
        protected void AspNetPager1_PageChanged(object sender, EventArgs e)
        {
            this.BindUpdates();
        }

        /// <summary>
        /// Runs once, before this page type is first used.
        /// </summary>
        static Update()
        {
            InfaceSydeFen.Startup();
        }
    }
}
