/*
 * A BasePageWeb subclass whose only member is a static constructor calling InfaceSydeFen.Startup
 * before first use.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.HtmlControls;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using SydeFen.BLL;
using SydeFen.Provider;

namespace SydeFen.UI.Book
{
    public class BookDir : BasePageWeb
    {
        static BookDir()
        {
            InfaceSydeFen.Startup();
        }
    }
}
