/*
 * A BasePageWeb subclass whose only member is a static constructor running InfaceSydeFen.Startup
 * before first use.
 */
using SydeFen.Provider;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using SydeFen.DAL;
namespace SydeFen.UI.User
{
    public class BookMarkCookies : BasePageWeb
    {
        static BookMarkCookies()
        {
            InfaceSydeFen.Startup();
        }
    }
}
