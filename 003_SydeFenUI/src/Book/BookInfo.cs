/*
 * This part of the partial BasePageWeb subclass declares only a protected int i and a static
 * constructor that calls InfaceSydeFen.Startup before first use.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using SydeFen.BLL;
using SydeFen.Provider;
using System.Data.SqlClient;
using DBProvider;

namespace SydeFen.UI.Book
{
    public partial class BookInfo : BasePageWeb
    {
        protected int i;

        static BookInfo()
        {
            InfaceSydeFen.Startup();
        }
    }
}
