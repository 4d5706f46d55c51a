/*
 * A BaseControl subclass whose static constructor calls InfaceSydeFen.Startup.
 */
using System.Web.UI;
using SydeFen.Provider;


namespace SydeFen.UI.Book.Control
{
    public class BookMark : BaseControl
    {
        static BookMark()
        {
            InfaceSydeFen.Startup();
        }
    }
}
