/*
 * Lists the chapters of one book, picked by the id query value, one pager page at a time. The
 * first request and each AspNetPager1 page change both call BindChapters, which reloads the whole
 * list into Rdt and leaves picking the current page's rows to BindPage.
 */
using System;
using System.Data;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using SydeFen.BLL;
using SydeFen.Provider;
using Wuqi.Webdiyer;

namespace SydeFen.UI.Book
{
    public partial class BookChapter : BasePageWeb
    {
        protected Repeater ChapterRepeater;
        protected AspNetPager AspNetPager1;
        protected DataTable Rdt;

        protected void Page_Load(object sender, EventArgs e)
        {
            if (!this.IsPostBack)
                this.BindChapters();
        }

        /// <summary>
        /// Keeps the chapters of book id in Rdt and binds those of the pager's current page.
        /// </summary>
        private void BindChapters()
        {
            // A missing id becomes 0 through Convert.ToInt32, and a non-numeric one throws
            // FormatException.
            this.Rdt = Ws_BookChapter.GetList(Convert.ToInt32(this.Request.QueryString["id"]));
            this.BindPage(this.Rdt, this.ChapterRepeater, this.AspNetPager1);
        }

        protected void AspNetPager1_PageChanged(object sender, EventArgs e)
        {
            this.BindChapters();
        }

        public BookChapter()
        {
            this.Rdt = new DataTable();
        }

        /// <summary>
        /// Runs once per type, before its first use, so InfaceSydeFen.Startup precedes any page
        /// work.
        /// </summary>
        static BookChapter()
        {
            InfaceSydeFen.Startup();
        }
    }
}
