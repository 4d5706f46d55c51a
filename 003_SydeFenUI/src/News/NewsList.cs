/*
 * Shows the news from Ws_News.GetList one pager page at a time. The first request binds in
 * Page_Load. Each page change then rebinds through AspNetPager_PageChanged, which reloads the full
 * list. The pager field shares its name with the AspNetPager type.
 */
using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using SydeFen.Provider;
using Wuqi.Webdiyer;
using System.Data.SqlClient;
using SydeFen.BLL;

namespace SydeFen.UI.News
{
    public partial class NewsList : BasePageWeb
    {
        protected Repeater NewsRepeater;
        protected AspNetPager AspNetPager;

        protected void Page_Load(object sender, EventArgs e)
        {
            if (!this.IsPostBack)
                this.BindNewsList();
        }

        /// <summary>
        /// Binds the news of the pager's current page, newest first.
        /// </summary>
        private void BindNewsList()
        {
            // The whole list goes to BindPage, which uses the pager to pick the rows to show.
            this.BindPage(Ws_News.GetList(), this.NewsRepeater, this.AspNetPager);
        }

        protected void AspNetPager_PageChanged(object sender, EventArgs e)
        {
            this.BindNewsList();
        }

        static NewsList()
        {
            InfaceSydeFen.Startup();
        }
    }
}
