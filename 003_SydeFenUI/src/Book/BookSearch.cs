using System;
using System.Data;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using SydeFen.BLL;
using SydeFen.Provider;
using Wuqi.Webdiyer;
using System.Data.SqlClient;
using DBProvider;

namespace SydeFen.UI.Book
{
    public partial class BookSearch : BasePageWeb
    {
        protected Repeater SearchRepeater;
        protected AspNetPager AspNetPager1;
        protected Literal Message;
        protected DataTable searchData;

        protected void Page_Load(object sender, EventArgs e)
        {
            if (!this.IsPostBack)
                this.BindSearchResults();
        }

        /// <summary>
        /// Keeps the books whose title or author holds the query value key in searchData and binds
        /// those of the pager's current page. An empty key binds nothing and says so.
        /// </summary>
        private void BindSearchResults()
        {
            string key = (this.Request.QueryString["key"] ?? "").Trim();
            if (key.Length == 0)
            {
                this.Message.Text = "请输入要搜索的书名或作者。";
                return;
            }
            this.searchData = Ws_BookInfo.Search(key);
            this.BindPage(this.searchData, this.SearchRepeater, this.AspNetPager1);
        }

        /// <summary>
        /// Rebinding loads the results for the page the pager moved to.
        /// </summary>
        protected void AspNetPager1_PageChanged(object sender, EventArgs e)
        {
            this.BindSearchResults();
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
