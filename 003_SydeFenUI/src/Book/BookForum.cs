/*
 * Shows the comments on one book, chosen by the id query value, one pager page at a time.
 * Page_Load binds only on the first request, and after that each AspNetPager1 page change calls
 * BindForum. BindForum fetches the full list again each time and lets BindPage slice it.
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
    public partial class BookForum : BasePageWeb
    {
        protected Repeater ForumRepeater;
        protected AspNetPager AspNetPager1;

        protected void Page_Load(object sender, EventArgs e)
        {
            if (!this.IsPostBack)
                this.BindForum();
        }

        /// <summary>
        /// Binds the comments on book id of the pager's current page, newest first.
        /// </summary>
        private void BindForum()
        {
            // Convert.ToInt32 turns a missing id into 0 and throws FormatException on text that
            // isn't a number.
            int id = Convert.ToInt32(this.Request.QueryString["id"]);
            this.BindPage(Ws_BookComment.GetList(id), this.ForumRepeater, this.AspNetPager1);
        }

        protected void AspNetPager1_PageChanged(object sender, EventArgs e)
        {
            this.BindForum();
        }

        static BookForum()
        {
            InfaceSydeFen.Startup();
        }
    }
}
