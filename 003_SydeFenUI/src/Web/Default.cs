/*
 * A BasePageWeb subclass whose only member is a static constructor, which calls
 * InfaceSydeFen.Startup once before the type is first used.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using SydeFen.Provider;
using SydeFen.BLL;
using System.Data.SqlClient;

namespace SydeFen.UI.Web
{
    public class Default : BasePageWeb
    {
        static Default()
        {
            InfaceSydeFen.Startup();
        }
    }

}
