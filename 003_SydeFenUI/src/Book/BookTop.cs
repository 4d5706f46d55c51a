/*
 * Declares ThreadDetail and BookTop, two BasePageWeb subclasses that each hold only a static
 * constructor. Each constructor runs InfaceSydeFen.Startup once, before its own type is first
 * used.
 */
using System.Web;
using System.Web.Security;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using SydeFen.BLL;
using SydeFen.Provider;

namespace SydeFen.UI.Book
{
    public class ThreadDetail : BasePageWeb
    {
        static ThreadDetail()
        {
            InfaceSydeFen.Startup();
        }
    }
    public class BookTop : BasePageWeb
    {
        static BookTop()
        {
            InfaceSydeFen.Startup();
        }
    }
}
