// Stand-in for the DevExpress tab control (XtraTab), which can't be had: a WinForms TabControl with
// the DevExpress names for the selected page and its index.
using System.ComponentModel;
using System.Windows.Forms;

namespace DevExpress.XtraTab
{
    public class XtraTabControl : TabControl, ISupportInitialize
    {
        // The designer selects a page before it adds the pages; the choice is made once the page is there.
        private XtraTabPage pendingPage;

        public XtraTabPage SelectedTabPage
        {
            get { return SelectedTab as XtraTabPage; }
            set
            {
                if (value != null && !TabPages.Contains(value))
                {
                    pendingPage = value;
                    return;
                }
                pendingPage = null;
                SelectedTab = value;
            }
        }

        public int SelectedTabPageIndex
        {
            get { return SelectedIndex; }
            set { SelectedIndex = value; }
        }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
            SelectPendingPage();
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            SelectPendingPage();
        }

        private void SelectPendingPage()
        {
            if (pendingPage != null && TabPages.Contains(pendingPage))
                SelectedTabPage = pendingPage;
        }
    }

    public class XtraTabPage : TabPage
    {
    }
}
