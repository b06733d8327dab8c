// Stand-in for the DevExpress bars and ribbon (XtraBars, XtraBars.Ribbon), which can't be had. A
// renderer's plain stand-in: the bar manager, dock controls, bar items, ribbon, pages and groups
// accept what the designer sets and draw nothing.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraBars.Ribbon;

namespace DevExpress.XtraBars
{
    public enum BarItemPaintStyle
    {
        Standard,
        CaptionInMenu
    }

    public class BarShortcut
    {
        public BarShortcut(Keys key)
        {
            Key = key;
        }

        public Keys Key { get; }
    }

    public class BarItem : Component
    {
        public int Id { get; set; }

        public string Name { get; set; }

        public string Caption { get; set; }

        /// <summary>
        /// Only kept in this stub, so pressing the shortcut raises nothing, while the real bar item
        /// is clicked by its shortcut.
        /// </summary>
        public BarShortcut ItemShortcut { get; set; }

        public BarItemPaintStyle PaintStyle { get; set; }
    }

    public class BarButtonItem : BarItem
    {
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) : this(item, false)
        {
        }

        public LinkPersistInfo(BarItem item, bool beginGroup)
        {
            Item = item;
            BeginGroup = beginGroup;
        }

        public BarItem Item { get; }

        public bool BeginGroup { get; }
    }

    public class BarDockControl : Control
    {
    }

    public class BarManager : Component, ISupportInitialize
    {
        public BarManager()
        {
        }

        public BarManager(IContainer container)
        {
            container?.Add(this);
        }

        public BarAndDockingController Controller { get; set; }

        public ItemList<BarDockControl> DockControls { get; } = new ItemList<BarDockControl>();

        /// <summary>
        /// Only kept in this stub, while the real BarManager places its bars and dock controls on
        /// the form set here.
        /// </summary>
        public Control Form { get; set; }

        public ItemList<BarItem> Items { get; } = new ItemList<BarItem>();

        public int MaxItemId { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    public class BarAndDockingController : Component, ISupportInitialize
    {
        public BarAndDockingController()
        {
        }

        public BarAndDockingController(IContainer container)
        {
            container?.Add(this);
        }

        public BarProperties PropertiesBar { get; } = new BarProperties();

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    public class BarProperties
    {
        public Size DefaultGlyphSize { get; set; }

        public Size DefaultLargeGlyphSize { get; set; }
    }
}

namespace DevExpress.XtraBars.Ribbon
{
    public enum RibbonControlStyle
    {
        Default,
        Office2010
    }

    public enum RibbonQuickAccessToolbarLocation
    {
        Default,
        Hidden
    }

    public class RibbonControl : Control, ISupportInitialize
    {
        public BarButtonItem ExpandCollapseItem { get; } = new BarButtonItem();

        public ItemList<BarItem> Items { get; } = new ItemList<BarItem>();

        public int MaxItemId { get; set; }

        public ItemList<RibbonPage> Pages { get; } = new ItemList<RibbonPage>();

        public RibbonControlStyle RibbonStyle { get; set; }

        public RibbonQuickAccessToolbarLocation ToolbarLocation { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    public class RibbonPage : Component
    {
        public string Name { get; set; }

        public ItemList<RibbonPageGroup> Groups { get; } = new ItemList<RibbonPageGroup>();
    }

    public class RibbonPageGroup : Component
    {
        public string Name { get; set; }

        public ItemList<BarItem> ItemLinks { get; } = new ItemList<BarItem>();
    }
}
