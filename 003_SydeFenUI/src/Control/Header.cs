/*
 * A BaseControl subclass whose only member is a static constructor that runs InfaceSydeFen.Startup
 * before the type is first used.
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


namespace SydeFen.UI.Control
{
    public class Header : BaseControl
    {
        static Header()
        {
            InfaceSydeFen.Startup();
        }
    }
}
