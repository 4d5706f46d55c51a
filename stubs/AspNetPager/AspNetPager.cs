// Stand-in, not the real control: the third-party pager whose PageChanged the site's list pages
// handle, which no registry serves. It keeps only what the pages use: the page size, the current
// page (from 1) and the record count in view state, one link a page that posts back, and
// PageChanged, raised after the current page has moved.
using System;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Wuqi.Webdiyer
{
    public class AspNetPager : WebControl, IPostBackEventHandler
    {
        public event EventHandler PageChanged;

        public int PageSize
        {
            get { return Get("PageSize", 10); }
            set { ViewState["PageSize"] = value; }
        }

        public int CurrentPageIndex
        {
            get { return Get("CurrentPageIndex", 1); }
            set { ViewState["CurrentPageIndex"] = value; }
        }

        public int RecordCount
        {
            get { return Get("RecordCount", 0); }
            set { ViewState["RecordCount"] = value; }
        }

        private int Get(string key, int missing)
        {
            object value = ViewState[key];
            return value == null ? missing : (int)value;
        }

        protected override HtmlTextWriterTag TagKey
        {
            get { return HtmlTextWriterTag.Div; }
        }

        protected override void RenderContents(HtmlTextWriter writer)
        {
            int pages = (RecordCount + PageSize - 1) / PageSize;
            for (int n = 1; n <= pages; n++)
            {
                if (n == CurrentPageIndex)
                    writer.Write("<span>{0}</span> ", n);
                else
                    writer.Write("<a href=\"{0}\">{1}</a> ", Page.ClientScript.GetPostBackClientHyperlink(this, n.ToString()), n);
            }
        }

        public void RaisePostBackEvent(string eventArgument)
        {
            CurrentPageIndex = int.Parse(eventArgument);
            if (PageChanged != null)
                PageChanged(this, EventArgs.Empty);
        }
    }
}
