/*
 * Lists the books from Ws_BookInfo.GetUpdates one pager page at a time. Page_Load binds only on
 * the first request, and later requests rebind through the AspNetPager1 page-change handler. No
 * list is kept between requests, so each bind fetches the full set again before BindPage picks the
 * page.
 */
using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Data.SqlClient;
using SydeFen.BLL;
using SydeFen.Provider;
using Wuqi.Webdiyer;

namespace SydeFen.UI.Book
{
    public partial class Update : BasePageWeb
    {
        protected Repeater UpdateRepeater;
        protected AspNetPager AspNetPager1;

        protected void Page_Load(object sender, EventArgs e)
        {
            if (!this.IsPostBack)
                this.BindUpdates();
        }

        /// <summary>
        /// Binds the books of the pager's current page, the latest updated first.
        /// </summary>
        private void BindUpdates()
        {
            // BindPage receives the pager, so the current page index comes from it, not from this
            // method.
            this.BindPage(Ws_BookInfo.GetUpdates(), this.UpdateRepeater, this.AspNetPager1);
        }

        protected void AspNetPager1_PageChanged(object sender, EventArgs e)
        {
            this.BindUpdates();
        }

        static Update()
        {
            InfaceSydeFen.Startup();
        }
    }
}
