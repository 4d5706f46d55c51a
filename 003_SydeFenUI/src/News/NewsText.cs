/*
 * A BasePageWeb subclass with only a static constructor calling InfaceSydeFen.Startup.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using SydeFen.BLL;
using SydeFen.Provider;

namespace SydeFen.UI.News
{
    public class NewsText : BasePageWeb
    {
        static NewsText()
        {
            InfaceSydeFen.Startup();
        }
    }
}
