using System.Data;
using System.Web.UI;
using System.Web.UI.WebControls;
using Wuqi.Webdiyer;

namespace SydeFen.Provider
{
    /// <summary>
    /// The base of the site's pages.
    /// </summary>
    public class BasePageWeb : Page
    {
        /// <summary>
        /// Tells the pager how many rows the table holds, then binds the rows of its current page
        /// to the list.
        /// </summary>
        protected void BindPage(DataTable table, Repeater list, AspNetPager pager)
        {
            pager.RecordCount = table.Rows.Count;
            DataTable page = table.Clone();
            int first = (pager.CurrentPageIndex - 1) * pager.PageSize;
            for (int n = first; n < table.Rows.Count && n < first + pager.PageSize; n++)
                page.ImportRow(table.Rows[n]);
            list.DataSource = page;
            list.DataBind();
        }
    }
}
