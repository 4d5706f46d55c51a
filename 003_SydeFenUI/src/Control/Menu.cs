/*
 * A BaseControl subclass whose Page_Load is empty, so loading adds nothing here. Its static
 * constructor calls InfaceSydeFen.Startup before first use.
 */
using System;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.WebControls.WebParts;
using System.Web.UI.HtmlControls;
using SydeFen.Provider;

namespace SydeFen.UI.Control
{
    public class Menu : BaseControl
    {
        protected void Page_Load(object sender, EventArgs e)
        {

        }

        static Menu()
        {
            InfaceSydeFen.Startup();
        }
    }


}
