/*
 * Declares BookList and Login. BookList shows the books saved by one user, chosen by the uid query
 * value, one pager page at a time. It binds on the first request and again on each pager page
 * change, reloading the full list each time. Login holds only a static constructor.
 */
using System;
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using System.Data.SqlClient;
using SydeFen.BLL;
using SydeFen.Provider;
using Wuqi.Webdiyer;

namespace SydeFen.UI.User
{
    public partial class BookList : BasePageWeb
    {
        protected Repeater BookRepeater;
        protected AspNetPager AspNetPager;

        protected void Page_Load(object sender, EventArgs e)
        {
            if (!this.IsPostBack)
                this.BindBookList();
        }

        /// <summary>
        /// Binds the books that user uid saved, on the pager's current page.
        /// </summary>
        private void BindBookList()
        {
            // A missing uid gives 0 through Convert.ToInt32, and a non-numeric one throws
            // FormatException.
            int uid = Convert.ToInt32(this.Request.QueryString["uid"]);
            this.BindPage(Ws_UserBookSave.GetBooks(uid), this.BookRepeater, this.AspNetPager);
        }

        protected void AspNetPager_PageChanged(object sender, EventArgs e)
        {
            this.BindBookList();
        }

        static BookList()
        {
            InfaceSydeFen.Startup();
        }
    }

    /// <summary>
    /// Like each class in this namespace, Login runs InfaceSydeFen.Startup from its static
    /// constructor.
    /// </summary>
    public class Login : BasePageWeb
    {
        static Login()
        {
            InfaceSydeFen.Startup();
        }
    }
}
