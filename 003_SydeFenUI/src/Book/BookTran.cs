/*
 * A BasePageWeb subclass whose only member is a static constructor that calls
 * InfaceSydeFen.Startup before first use.
 */
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using SydeFen.Provider;
using SydeFen.DAL;
using System.Data.SqlClient;

namespace SydeFen.UI.Book
{
    public class BookTran : BasePageWeb
    {
        static BookTran()
        {
            InfaceSydeFen.Startup();
        }
    }
}
