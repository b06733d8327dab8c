// Stand-in for the DevExpress PDF viewer (XtraPdfViewer) and its bar items, ribbon page and bar
// controller, which can't be had. It is a renderer's plain stand-in: the viewer renders no PDF, it
// only shows as text which document it holds; the bar items, ribbon page/groups and controller
// accept what the designer sets.
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraBars;
using DevExpress.XtraBars.Ribbon;

namespace DevExpress.XtraPdfViewer
{
    public class PdfViewer : Control
    {
        private string documentFilePath;

        public PdfViewer()
        {
            SetStyle(ControlStyles.ResizeRedraw, true);
        }

        public BarManager MenuManager { get; set; }

        public string DocumentFilePath
        {
            get { return documentFilePath; }
            set
            {
                if (string.IsNullOrEmpty(value))
                    CloseDocument();
                else
                    LoadDocument(value);
            }
        }

        public void LoadDocument(string path)
        {
            if (!File.Exists(path))
                throw new FileNotFoundException("PDF document not found.", path);
            documentFilePath = path;
            Invalidate();
        }

        public void CloseDocument()
        {
            documentFilePath = null;
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            string text = documentFilePath == null
                ? "PDF viewer stand-in: no document"
                : "PDF viewer stand-in, document: " + documentFilePath;
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor,
                TextFormatFlags.WordBreak | TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
        }
    }
}

namespace DevExpress.XtraPdfViewer.Bars
{
    /// <summary>
    /// Each bar item in this stub is a plain BarItem that does nothing when picked, while the real
    /// ones run the viewer's open, save, print, page, find and zoom commands.
    /// </summary>
    public class PdfFileOpenBarItem : BarItem { }
    public class PdfFileSaveAsBarItem : BarItem { }
    public class PdfFilePrintBarItem : BarItem { }
    public class PdfPreviousPageBarItem : BarItem { }
    public class PdfNextPageBarItem : BarItem { }
    public class PdfFindTextBarItem : BarItem { }
    public class PdfZoomOutBarItem : BarItem { }
    public class PdfZoomInBarItem : BarItem { }
    public class PdfZoom10CheckItem : BarItem { }
    public class PdfZoom25CheckItem : BarItem { }
    public class PdfZoom50CheckItem : BarItem { }
    public class PdfZoom75CheckItem : BarItem { }
    public class PdfZoom100CheckItem : BarItem { }
    public class PdfZoom125CheckItem : BarItem { }
    public class PdfZoom150CheckItem : BarItem { }
    public class PdfZoom200CheckItem : BarItem { }
    public class PdfZoom400CheckItem : BarItem { }
    public class PdfZoom500CheckItem : BarItem { }
    public class PdfSetActualSizeZoomModeCheckItem : BarItem { }
    public class PdfSetPageLevelZoomModeCheckItem : BarItem { }
    public class PdfSetFitWidthZoomModeCheckItem : BarItem { }
    public class PdfSetFitVisibleZoomModeCheckItem : BarItem { }

    public class PdfExactZoomListBarSubItem : BarItem
    {
        public ItemList<LinkPersistInfo> LinksPersistInfo { get; } = new ItemList<LinkPersistInfo>();
    }

    public class PdfRibbonPage : RibbonPage { }
    public class PdfFileRibbonPageGroup : RibbonPageGroup { }
    public class PdfNavigationRibbonPageGroup : RibbonPageGroup { }
    public class PdfZoomRibbonPageGroup : RibbonPageGroup { }

    public class PdfBarController : Component, ISupportInitialize
    {
        public ItemList<BarItem> BarItems { get; } = new ItemList<BarItem>();

        /// <summary>
        /// Only kept in this stub, while the real controller binds its bar items to the viewer set
        /// here so they act on it.
        /// </summary>
        public PdfViewer Control { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }
}
