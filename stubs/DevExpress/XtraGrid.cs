// Stand-in for the DevExpress grid (XtraGrid), which can't be had. GridControl hosts a WinForms
// DataGridView bound to the DataSource: it shows the rows with the view's visible columns in
// VisibleIndex order (or one column per data column when the view gives none), and picking a row
// moves the bound BindingSource's/CurrencyManager's position (the hosted grid shares the form's
// BindingContext). The view's appearance and options are mapped onto the hosted grid where it has
// a counterpart; the others are only kept.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    public class GridControl : Control, ISupportInitialize
    {
        private readonly DataGridView table = new DataGridView();
        private object dataSource;
        private BaseView mainView;
        private bool initializing;

        public GridControl()
        {
            table.Dock = DockStyle.Fill;
            table.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            table.MultiSelect = false;
            // Stays read-only with no adding or deleting whenever MainView is not a GridView,
            // since ApplyView then never runs; the real GridControl makes its own default grid
            // view, which is editable.
            table.ReadOnly = true;
            table.AllowUserToAddRows = false;
            table.AllowUserToDeleteRows = false;
            Controls.Add(table);
            ViewCollection = new ItemList<BaseView>();
        }

        public object DataSource
        {
            get { return dataSource; }
            set
            {
                if (ReferenceEquals(dataSource, value))
                    return;
                if (dataSource is BindingSource oldSource)
                    oldSource.DataSourceChanged -= DataSourceReplaced;
                dataSource = value;
                if (dataSource is BindingSource newSource)
                    newSource.DataSourceChanged += DataSourceReplaced;
                ShowData();
            }
        }

        public BaseView MainView
        {
            get { return mainView; }
            set
            {
                mainView = value;
                if (value != null && value.GridControl != this)
                    value.GridControl = this;
                ShowData();
            }
        }

        public ItemList<BaseView> ViewCollection { get; }

        public void BeginInit()
        {
            initializing = true;
        }

        public void EndInit()
        {
            initializing = false;
            ShowData();
        }

        private void DataSourceReplaced(object sender, System.EventArgs e)
        {
            // New data behind the same BindingSource: columns built from the data are built anew.
            ShowData();
        }

        // Binds the hosted grid to the DataSource with the columns and options of the main view.
        internal void ShowData()
        {
            if (initializing || (mainView != null && mainView.Initializing))
                return;
            GridView view = mainView as GridView;
            List<GridColumn> shown = view == null
                ? new List<GridColumn>()
                : view.Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();

            table.DataSource = null;
            table.Columns.Clear();
            table.AutoGenerateColumns = shown.Count == 0;
            foreach (GridColumn column in shown)
            {
                var gridColumn = new DataGridViewTextBoxColumn();
                gridColumn.Name = string.IsNullOrEmpty(column.Name) ? column.FieldName : column.Name;
                gridColumn.DataPropertyName = column.FieldName;
                gridColumn.HeaderText = column.Caption ?? column.FieldName;
                if (column.Width > 0)
                    gridColumn.Width = column.Width;
                table.Columns.Add(gridColumn);
            }
            if (view != null)
                ApplyView(view);
            table.DataSource = dataSource;
        }

        private void ApplyView(GridView view)
        {
            table.ReadOnly = view.OptionsBehavior.ReadOnly || !view.OptionsBehavior.Editable;
            table.AllowUserToAddRows = view.OptionsBehavior.AllowAddRows == DefaultBoolean.True && !table.ReadOnly;
            table.AllowUserToDeleteRows = view.OptionsBehavior.AllowDeleteRows == DefaultBoolean.True && !table.ReadOnly;
            table.ClipboardCopyMode = view.OptionsClipboard.CopyColumnHeaders == DefaultBoolean.False
                ? DataGridViewClipboardCopyMode.EnableWithoutHeaderText
                : DataGridViewClipboardCopyMode.EnableWithAutoHeaderText;
            table.AutoSizeColumnsMode = view.OptionsView.ColumnAutoWidth
                ? DataGridViewAutoSizeColumnsMode.Fill
                : DataGridViewAutoSizeColumnsMode.None;

            // Even rows are the first, third, ... row; the hosted grid's alternating style is for the others.
            Color even = view.OptionsView.EnableAppearanceEvenRow && view.Appearance.EvenRow.Options.UseBackColor
                ? view.Appearance.EvenRow.BackColor : Color.Empty;
            Color odd = view.OptionsView.EnableAppearanceOddRow && view.Appearance.OddRow.Options.UseBackColor
                ? view.Appearance.OddRow.BackColor : Color.Empty;
            table.RowsDefaultCellStyle.BackColor = even;
            table.AlternatingRowsDefaultCellStyle.BackColor =
                odd.IsEmpty && !even.IsEmpty ? SystemColors.Window : odd;
            if (view.Appearance.FocusedRow.Options.UseBackColor)
                table.DefaultCellStyle.SelectionBackColor = view.Appearance.FocusedRow.BackColor;
        }
    }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public abstract class BaseView : Component, ISupportInitialize
    {
        private GridControl gridControl;

        internal bool Initializing { get; private set; }

        public string Name { get; set; }

        public GridControl GridControl
        {
            get { return gridControl; }
            set
            {
                gridControl = value;
                if (value != null && value.MainView != this)
                    value.MainView = this;
            }
        }

        public void BeginInit()
        {
            Initializing = true;
        }

        public void EndInit()
        {
            Initializing = false;
            gridControl?.ShowData();
        }

        // Settings changed after initialisation are shown at once.
        internal void Changed()
        {
            gridControl?.ShowData();
        }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    public class GridView : BaseView
    {
        public GridView()
        {
            Columns = new ItemList<GridColumn>();
            Columns.Changed = Changed;
        }

        public ItemList<GridColumn> Columns { get; }

        /// <summary>
        /// Setting appearance or options does not rebuild the hosted grid in this stub until the
        /// columns change or EndInit, MainView or DataSource runs ShowData again; the real view
        /// repaints at once.
        /// </summary>
        public GridViewAppearances Appearance { get; } = new GridViewAppearances();

        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();

        public GridOptionsClipboard OptionsClipboard { get; } = new GridOptionsClipboard();

        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();

        public GridOptionsView OptionsView { get; } = new GridOptionsView();
    }

    public class GridViewAppearances
    {
        public AppearanceObject EvenRow { get; } = new AppearanceObject();

        public AppearanceObject OddRow { get; } = new AppearanceObject();

        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
    }

    public class AppearanceObject
    {
        public Color BackColor { get; set; }

        public AppearanceOptions Options { get; } = new AppearanceOptions();
    }

    public class AppearanceOptions
    {
        public bool UseBackColor { get; set; }
    }

    public class GridOptionsBehavior
    {
        public DefaultBoolean AllowAddRows { get; set; }

        public DefaultBoolean AllowDeleteRows { get; set; }

        public bool Editable { get; set; } = true;

        public bool ReadOnly { get; set; }
    }

    public class GridOptionsClipboard
    {
        public DefaultBoolean CopyColumnHeaders { get; set; }
    }

    public class GridOptionsSelection
    {
        // Rows are always picked whole, so the focused cell has no look of its own.
        public bool EnableAppearanceFocusedCell { get; set; } = true;
    }

    public class GridOptionsView
    {
        public bool ColumnAutoWidth { get; set; } = true;

        public bool EnableAppearanceEvenRow { get; set; }

        public bool EnableAppearanceOddRow { get; set; }

        // Kept only: the hosted grid has no filter row, group panel or detail buttons.
        public bool ShowAutoFilterRow { get; set; }

        public bool ShowDetailButtons { get; set; } = true;

        public bool ShowGroupPanel { get; set; } = true;
    }
}

namespace DevExpress.XtraGrid.Columns
{
    /// <summary>
    /// Changing a column's properties once it is in a view's Columns redraws nothing in this stub,
    /// as only adding, removing or clearing columns calls Changed; the real grid shows such changes
    /// at once.
    /// </summary>
    public class GridColumn : Component
    {
        public string Name { get; set; }

        public string Caption { get; set; }

        public string FieldName { get; set; }

        /// <summary>
        /// Independent of VisibleIndex in this stub: a column shows only when Visible is true and
        /// is placed by VisibleIndex, whereas in the real grid the two are tied, so a VisibleIndex
        /// of 0 or more shows the column and -1 hides it.
        /// </summary>
        public bool Visible { get; set; }

        public int VisibleIndex { get; set; } = -1;

        public int Width { get; set; }
    }
}
