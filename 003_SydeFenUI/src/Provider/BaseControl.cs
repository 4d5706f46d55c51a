using System.Web.UI;

namespace SydeFen.Provider
{
    /// <summary>
    /// The base of the site's user controls.
    /// </summary>
    public class BaseControl : UserControl
    {
    }
}
