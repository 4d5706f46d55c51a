/*
 * A BasePageWeb subclass with only a static constructor running InfaceSydeFen.Startup.
 */
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using SydeFen.Provider;

namespace SydeFen.UI.Web
{
    public class Error : BasePageWeb
    {
        static Error()
        {
            InfaceSydeFen.Startup();
        }
    }
}
