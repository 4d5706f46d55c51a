/*
 * A BasePageWeb subclass holding only a static constructor that runs InfaceSydeFen.Startup before
 * first use.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using SydeFen.BLL;
using SydeFen.Provider;
using System.Data.SqlClient;

namespace SydeFen.UI.Book
{
    public class CommendSave : BasePageWeb
    {
        static CommendSave()
        {
            InfaceSydeFen.Startup();
        }
    }
}
