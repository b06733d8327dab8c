/*
 * Keeps the controls and data components of a profile-designer form as private fields. Each one is
 * exposed through an internal property whose getter returns the field and whose setter only stores
 * the new reference. The constructor calls InitializeComponent first and only then creates a
 * ClassEmail and a ClassPMWindream instance, so both helpers exist once construction returns. The
 * BrilaZo dataset, a TableAdapterManager, several table adapters and their BindingSources sit
 * beside the visual controls, so other code in the assembly reaches data and widgets through the
 * same kind of accessor. The last fields hold form-wide state: a public profile id, two flags and
 * an int, all starting at zero or false.
 */
using System.Management;
using System.ComponentModel;
using System.Data.SqlClient;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using Microsoft.VisualBasic;
using System.Diagnostics;
using DevExpress.XtraPdfViewer;
using System.Data.OleDb;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.FileIO;
using CALDATOR.BrilaZoTableAdapters;

namespace CALDATOR
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class frmProfileDesigner : System.Windows.Forms.Form
    {
        /// <summary>
        /// Builds the form in a fixed order: the base Form constructor, then InitializeComponent,
        /// then the two helper objects. While InitializeComponent runs, email and _windreamPM are
        /// still null, so nothing it triggers can rely on them. Each form instance gets its own new
        /// ClassEmail and ClassPMWindream, because both are created with new here rather than
        /// passed in.
        /// </summary>
        public frmProfileDesigner()
            : base()
        {
            // Runs before the helpers are built. The wrapped control fields below stay null until
            // something assigns them through their setters, because no accessor in this class
            // creates an object itself.
            InitializeComponent();
            // The email helper sits in a private field with no accessor, so only members of
            // frmProfileDesigner can reach it.
            email = new ClassEmail();
           // Created once per form instance right after the email helper; the field is private, so
           // other forms cannot share or swap this object through any accessor.
           _windreamPM = new ClassPMWindream();
        }

        //Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Backing field for the BrilaZo dataset; it reads null until a value is stored through the
        /// BrilaZo property.
        /// </summary>
        private BrilaZo _BrilaZo;

        /// <summary>
        /// Pass-through accessor. Setting it only swaps this reference, so any BindingSource whose
        /// DataSource already points at the earlier dataset instance keeps pointing there until it
        /// is rebound.
        /// </summary>
        internal BrilaZo BrilaZo
        {
            // DebuggerNonUserCode makes the debugger treat this getter as non-user code, so
            // stepping with Just My Code turned on skips over it. The same attribute sits on every
            // getter and setter in this class.
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BrilaZo; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                // The setter does nothing but assign. No event handlers are detached from the old
                // object or attached to the new one, and the same holds for every setter below.
                _BrilaZo = value;
            }
        }

        /// <summary>
        /// Backing field for the TableAdapterManager, the typed-dataset helper that can run updates
        /// for several table adapters in one call. The adapters it coordinates are properties of
        /// the manager itself, and this setter attaches none of them.
        /// </summary>
        private BrilaZoTableAdapters.TableAdapterManager _TableAdapterManager;

        /// <summary>
        /// Replacing the manager here does not carry over the adapter references set on the
        /// previous manager object. A new instance starts with whatever adapters it was given when
        /// it was built.
        /// </summary>
        internal BrilaZoTableAdapters.TableAdapterManager TableAdapterManager
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TableAdapterManager; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TableAdapterManager = value;
            }
        }

        /// <summary>
        /// A BindingSource tracks a current position over its list. Controls that were bound to the
        /// previous instance stay bound to that instance when a new one is stored here, because the
        /// setter rebinds nothing.
        /// </summary>
        private BindingSource _TBPM_PROFILEBindingSource;

        internal BindingSource TBPM_PROFILEBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILEBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILEBindingSource = value;
            }
        }

        /// <summary>
        /// Table adapter for TBPM_PROFILE. The accessor neither fills nor updates a table; that
        /// happens only when code calls the adapter's own methods on the instance held here.
        /// </summary>
        private TBPM_PROFILETableAdapter _TBPM_PROFILETableAdapter;

        internal TBPM_PROFILETableAdapter TBPM_PROFILETableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILETableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILETableAdapter = value;
            }
        }

        /// <summary>
        /// This block of ToolStrip items, up to the save button, has the shape a BindingNavigator
        /// uses: move first, previous, next and last buttons, a position box, a count label and
        /// separators. Which navigator they act on is decided by the navigator properties they are
        /// assigned to, not by these accessors.
        /// </summary>
        private ToolStripButton _BindingNavigatorMoveFirstItem;

        internal ToolStripButton BindingNavigatorMoveFirstItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveFirstItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveFirstItem = value;
            }
        }

        /// <summary>
        /// A BindingNavigator disables its move-previous item when the bound source sits at
        /// position 0, so on the first row this button stays greyed out.
        /// </summary>
        private ToolStripButton _BindingNavigatorMovePreviousItem;

        internal ToolStripButton BindingNavigatorMovePreviousItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMovePreviousItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMovePreviousItem = value;
            }
        }

        /// <summary>
        /// Separators only draw a divider on the tool strip; they have no click behaviour, so the
        /// wrapper is kept purely so the item can be reached by name.
        /// </summary>
        private ToolStripSeparator _BindingNavigatorSeparator;

        internal ToolStripSeparator BindingNavigatorSeparator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator = value;
            }
        }

        /// <summary>
        /// A ToolStripTextBox used as a BindingNavigator PositionItem shows a one-based number:
        /// BindingSource.Position 0 appears as 1, and typing 3 moves to Position 2.
        /// </summary>
        private ToolStripTextBox _BindingNavigatorPositionItem;

        internal ToolStripTextBox BindingNavigatorPositionItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorPositionItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorPositionItem = value;
            }
        }

        /// <summary>
        /// A ToolStripLabel used as a BindingNavigator CountItem shows the row count through
        /// CountItemFormat, which is "of {0}" by default, so a list of 12 rows reads "of 12".
        /// </summary>
        private ToolStripLabel _BindingNavigatorCountItem;

        internal ToolStripLabel BindingNavigatorCountItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorCountItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorCountItem = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator1;

        internal ToolStripSeparator BindingNavigatorSeparator1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator1 = value;
            }
        }

        /// <summary>
        /// The move-next item is disabled once the source reaches its last position, Count minus 1.
        /// With 5 rows that is Position 4.
        /// </summary>
        private ToolStripButton _BindingNavigatorMoveNextItem;

        internal ToolStripButton BindingNavigatorMoveNextItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveNextItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveNextItem = value;
            }
        }

        /// <summary>
        /// Move-last jumps to Count minus 1. On an empty list there is no valid position and the
        /// navigator leaves the button disabled.
        /// </summary>
        private ToolStripButton _BindingNavigatorMoveLastItem;

        internal ToolStripButton BindingNavigatorMoveLastItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveLastItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveLastItem = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator2;

        internal ToolStripSeparator BindingNavigatorSeparator2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator2 = value;
            }
        }

        /// <summary>
        /// Clicking this button has an effect only through Click handlers attached to the very
        /// instance stored here. Storing a different button through the setter leaves those
        /// handlers on the old object.
        /// </summary>
        private ToolStripButton _VWPM_PROFILE_USERBindingNavigatorSaveItem;

        internal ToolStripButton VWPM_PROFILE_USERBindingNavigatorSaveItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _VWPM_PROFILE_USERBindingNavigatorSaveItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _VWPM_PROFILE_USERBindingNavigatorSaveItem = value;
            }
        }

        /// <summary>
        /// Holds a ToolStripSplitButton, a button with a separate drop-down arrow, even though the
        /// name starts with cmb. The entries it offers are whatever sits in its DropDownItems
        /// collection.
        /// </summary>
        private ToolStripSplitButton _cmbProfiles;

        internal ToolStripSplitButton cmbProfiles
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cmbProfiles; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _cmbProfiles = value;
            }
        }

        /// <summary>
        /// A BindingNavigator moves the Position of the BindingSource assigned to its own
        /// BindingSource property. Pairing it with TBPM_PROFILEBindingSource is a setting on the
        /// navigator object, not something this accessor does.
        /// </summary>
        private BindingNavigator _TBPM_PROFILEBindingNavigator;

        internal BindingNavigator TBPM_PROFILEBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILEBindingNavigator; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILEBindingNavigator = value;
            }
        }

        /// <summary>
        /// A plain button reference; pressing it reaches code only through a Click handler
        /// registered on this instance.
        /// </summary>
        private Button _btnWDSuche;

        internal Button btnWDSuche
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnWDSuche; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnWDSuche = value;
            }
        }

        /// <summary>
        /// The text boxes from here to FINAL_TEXTTextBox are plain TextBox references. Any data
        /// binding lives in each control's own DataBindings collection, so a new box stored through
        /// a setter arrives without the bindings of the box it replaces.
        /// </summary>
        private TextBox _TITLETextBox;

        internal TextBox TITLETextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TITLETextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TITLETextBox = value;
            }
        }

        /// <summary>
        /// TextBox.Text is always a string, so a numeric profile id shown here has to be parsed,
        /// for example with int.Parse, before it can be compared to an int such as profile_guid.
        /// </summary>
        private TextBox _PROFILGUIDTextBox;

        internal TextBox PROFILGUIDTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _PROFILGUIDTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _PROFILGUIDTextBox = value;
            }
        }

        private TextBox _NAMETextBox;

        internal TextBox NAMETextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _NAMETextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _NAMETextBox = value;
            }
        }

        private TextBox _DESCRIPTIONTextBox;

        internal TextBox DESCRIPTIONTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DESCRIPTIONTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DESCRIPTIONTextBox = value;
            }
        }

        /// <summary>
        /// Holds a TextBox whose contents are free text; nothing in this accessor checks that the
        /// text names an existing file or search.
        /// </summary>
        private TextBox _WD_SEARCHTextBox;

        internal TextBox WD_SEARCHTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _WD_SEARCHTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _WD_SEARCHTextBox = value;
            }
        }

        /// <summary>
        /// A new CheckBox starts with Checked false, so a box that has not yet received a value
        /// reads as unchecked.
        /// </summary>
        private CheckBox _ACTIVECheckBox;

        internal CheckBox ACTIVECheckBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ACTIVECheckBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ACTIVECheckBox = value;
            }
        }

        /// <summary>
        /// CheckBox.Checked is a bool; CheckState adds the Indeterminate state, which Checked
        /// reports as true.
        /// </summary>
        private CheckBox _FINAL_PROFILECheckBox;

        internal CheckBox FINAL_PROFILECheckBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _FINAL_PROFILECheckBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FINAL_PROFILECheckBox = value;
            }
        }

        /// <summary>
        /// The four ADDED_ and CHANGED_ boxes hold text only, so a date shown in ADDED_WHENTextBox
        /// must be parsed back with DateTime.Parse or TryParse before any date arithmetic.
        /// </summary>
        private TextBox _ADDED_WHOTextBox;

        internal TextBox ADDED_WHOTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ADDED_WHOTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ADDED_WHOTextBox = value;
            }
        }

        private TextBox _ADDED_WHENTextBox;

        internal TextBox ADDED_WHENTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ADDED_WHENTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ADDED_WHENTextBox = value;
            }
        }

        private TextBox _CHANGED_WHOTextBox;

        internal TextBox CHANGED_WHOTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _CHANGED_WHOTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _CHANGED_WHOTextBox = value;
            }
        }

        private TextBox _CHANGED_WHENTextBox;

        internal TextBox CHANGED_WHENTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _CHANGED_WHENTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _CHANGED_WHENTextBox = value;
            }
        }

        /// <summary>
        /// Text in a single-line TextBox shows on one line; multi-line content needs Multiline set
        /// on the control. This accessor changes neither setting.
        /// </summary>
        private TextBox _FINAL_TEXTTextBox;

        internal TextBox FINAL_TEXTTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _FINAL_TEXTTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FINAL_TEXTTextBox = value;
            }
        }

        /// <summary>
        /// OpenFileDialog.ShowDialog returns DialogResult.OK only when the user confirms a file.
        /// FileName carries a chosen path only after that result, so callers test the return value
        /// before reading it.
        /// </summary>
        private OpenFileDialog _dlgWindreamsuche;

        internal OpenFileDialog dlgWindreamsuche
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _dlgWindreamsuche; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _dlgWindreamsuche = value;
            }
        }

        /// <summary>
        /// Button reference used like btnWDSuche; its action depends solely on the handler attached
        /// to this object.
        /// </summary>
        private Button _btnopenSuche;

        internal Button btnopenSuche
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnopenSuche; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnopenSuche = value;
            }
        }

        /// <summary>
        /// A ToolStripButton on a tool strip; unlike a Button it is a ToolStripItem and not a
        /// Control, so it has no handle and no Controls collection.
        /// </summary>
        private ToolStripButton _tstrpbtn_add;

        internal ToolStripButton tstrpbtn_add
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tstrpbtn_add; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tstrpbtn_add = value;
            }
        }

        /// <summary>
        /// NumericUpDown.Value is a decimal held between Minimum and Maximum, which default to 0
        /// and 100. Assigning 150 with those defaults throws ArgumentOutOfRangeException rather
        /// than clamping to 100.
        /// </summary>
        private NumericUpDown _PRIORITYNumericUpDown;

        internal NumericUpDown PRIORITYNumericUpDown
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _PRIORITYNumericUpDown; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _PRIORITYNumericUpDown = value;
            }
        }

        /// <summary>
        /// A label on the tool strip; ToolStripLabel shows text but raises no navigation on its own
        /// unless IsLink is set.
        /// </summary>
        private ToolStripLabel _tstrlblSave;

        internal ToolStripLabel tstrlblSave
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tstrlblSave; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tstrlblSave = value;
            }
        }

        /// <summary>
        /// Divider item; its only effect is visual spacing between neighbouring tool strip items.
        /// </summary>
        private ToolStripSeparator _ToolStripSeparator1;

        internal ToolStripSeparator ToolStripSeparator1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripSeparator1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripSeparator1 = value;
            }
        }

        /// <summary>
        /// Tool strip button whose behaviour comes only from the Click handler on this instance.
        /// </summary>
        private ToolStripButton _tsbtnDesigner_open;

        internal ToolStripButton tsbtnDesigner_open
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tsbtnDesigner_open; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tsbtnDesigner_open = value;
            }
        }

        /// <summary>
        /// BindingSource for the TBPM_TYPE list. A ComboBox bound through it shows rows in the
        /// order the source exposes them, so setting its Sort changes the order in the list.
        /// </summary>
        private BindingSource _TBPM_TYPEBindingSource;

        internal BindingSource TBPM_TYPEBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_TYPEBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_TYPEBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for TBPM_TYPE. Its Fill method replaces rows in the passed table by primary key
        /// when the table has one, so calling Fill twice does not double the rows in that case.
        /// </summary>
        private TBPM_TYPETableAdapter _TBPM_TYPETableAdapter;

        internal TBPM_TYPETableAdapter TBPM_TYPETableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_TYPETableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_TYPETableAdapter = value;
            }
        }

        /// <summary>
        /// When a ComboBox is bound through DataSource and ValueMember, SelectedValue returns the
        /// value column of the chosen row and null when SelectedIndex is -1.
        /// </summary>
        private ComboBox _cmbType;

        internal ComboBox cmbType
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cmbType; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _cmbType = value;
            }
        }

        /// <summary>
        /// Group boxes pass Enabled down to their children, so disabling this container makes every
        /// control inside it read as disabled through Enabled.
        /// </summary>
        private GroupBox _GroupBox3;

        internal GroupBox GroupBox3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GroupBox3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GroupBox3 = value;
            }
        }

        /// <summary>
        /// Button reference; what it opens is set by its Click handler, not by this accessor.
        /// </summary>
        private Button _btnmovetoFolderDialog;

        internal Button btnmovetoFolderDialog
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnmovetoFolderDialog; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnmovetoFolderDialog = value;
            }
        }

        /// <summary>
        /// After ShowDialog returns DialogResult.OK, SelectedPath holds the chosen folder. If the
        /// user cancels, SelectedPath keeps its earlier value, so the result must be checked first.
        /// </summary>
        private FolderBrowserDialog _FolderBrowserDialog1;

        internal FolderBrowserDialog FolderBrowserDialog1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _FolderBrowserDialog1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _FolderBrowserDialog1 = value;
            }
        }

        /// <summary>
        /// Holds a folder path as plain text; nothing here checks that the folder exists.
        /// </summary>
        private TextBox _MOVE2FOLDERTextBox;

        internal TextBox MOVE2FOLDERTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _MOVE2FOLDERTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _MOVE2FOLDERTextBox = value;
            }
        }

        private GroupBox _GroupBox2;

        internal GroupBox GroupBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GroupBox2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GroupBox2 = value;
            }
        }

        /// <summary>
        /// Static text control; Label does not take focus, so it cannot be reached with the Tab
        /// key.
        /// </summary>
        private Label _Label1;

        internal Label Label1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label1 = value;
            }
        }

        private GroupBox _GroupBox4;

        internal GroupBox GroupBox4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GroupBox4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GroupBox4 = value;
            }
        }

        /// <summary>
        /// A ComboBox filled by items added to its Items collection or through a DataSource. The
        /// two cannot be mixed: adding to Items while DataSource is set throws ArgumentException.
        /// </summary>
        private ComboBox _cmbObjekttypen;

        internal ComboBox cmbObjekttypen
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cmbObjekttypen; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _cmbObjekttypen = value;
            }
        }

        private Label _Label2;

        internal Label Label2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label2 = value;
            }
        }

        /// <summary>
        /// TabControl.SelectedIndex is zero-based and reads -1 only when there are no pages, so
        /// with three pages the valid values run 0 to 2.
        /// </summary>
        private TabControl _TabControl1;

        internal TabControl TabControl1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabControl1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabControl1 = value;
            }
        }

        /// <summary>
        /// A tab page shows its controls only while selected, but they exist and keep their values
        /// while hidden, so code can still read them.
        /// </summary>
        private TabPage _TabPage1;

        internal TabPage TabPage1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage1 = value;
            }
        }

        private TabPage _TabPage2;

        internal TabPage TabPage2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage2 = value;
            }
        }

        /// <summary>
        /// SplitterDistance is measured in pixels from the left edge, or from the top when
        /// Orientation is Horizontal. Panel1 and Panel2 are created with the container, so both are
        /// always present.
        /// </summary>
        private SplitContainer _SplitContainerProfilzuordnung;

        internal SplitContainer SplitContainerProfilzuordnung
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _SplitContainerProfilzuordnung; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _SplitContainerProfilzuordnung = value;
            }
        }

        /// <summary>
        /// DataGridView reference; rows shown in it come from its DataSource, and replacing the
        /// grid here does not copy that DataSource to the new object.
        /// </summary>
        private DataGridView _TBPM_PROFILE_ZuordnungDataGridView;

        internal DataGridView TBPM_PROFILE_ZuordnungDataGridView
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_ZuordnungDataGridView; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_ZuordnungDataGridView = value;
            }
        }

        /// <summary>
        /// A second navigator with its own item set, the ones with a 1 suffix below. These are
        /// separate instances, so pressing them moves only the source of the navigator that holds
        /// them.
        /// </summary>
        private BindingNavigator _TBPM_PROFILE_ZuordnungBindingNavigator;

        internal BindingNavigator TBPM_PROFILE_ZuordnungBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_ZuordnungBindingNavigator; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_ZuordnungBindingNavigator = value;
            }
        }

        /// <summary>
        /// Count label for this second navigator; with the default format a list of 3 rows reads
        /// "of 3".
        /// </summary>
        private ToolStripLabel _BindingNavigatorCountItem1;

        internal ToolStripLabel BindingNavigatorCountItem1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorCountItem1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorCountItem1 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveFirstItem1;

        internal ToolStripButton BindingNavigatorMoveFirstItem1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveFirstItem1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveFirstItem1 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMovePreviousItem1;

        internal ToolStripButton BindingNavigatorMovePreviousItem1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMovePreviousItem1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMovePreviousItem1 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator3;

        internal ToolStripSeparator BindingNavigatorSeparator3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator3 = value;
            }
        }

        /// <summary>
        /// Position box for the second navigator; like the first one it displays Position plus one.
        /// </summary>
        private ToolStripTextBox _BindingNavigatorPositionItem1;

        internal ToolStripTextBox BindingNavigatorPositionItem1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorPositionItem1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorPositionItem1 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator4;

        internal ToolStripSeparator BindingNavigatorSeparator4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator4 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveNextItem1;

        internal ToolStripButton BindingNavigatorMoveNextItem1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveNextItem1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveNextItem1 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveLastItem1;

        internal ToolStripButton BindingNavigatorMoveLastItem1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveLastItem1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveLastItem1 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator5;

        internal ToolStripSeparator BindingNavigatorSeparator5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator5 = value;
            }
        }
        /// <summary>
        /// Split container reference; its accessor is written with expanded braces but behaves like
        /// the one-line accessors: return the field, store the value.
        /// </summary>
        private SplitContainer _SplitContainer_Profilzuordnung2;
        internal SplitContainer SplitContainer_Profilzuordnung2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _SplitContainer_Profilzuordnung2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _SplitContainer_Profilzuordnung2 = value;
            }
        }

        /// <summary>
        /// Third navigator, whose items carry a 2 suffix. It is the first one here with a delete
        /// item among its wrapped controls.
        /// </summary>
        private BindingNavigator _TBPROFILE_USERBindingNavigator;

        internal BindingNavigator TBPROFILE_USERBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPROFILE_USERBindingNavigator; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPROFILE_USERBindingNavigator = value;
            }
        }

        private ToolStripLabel _BindingNavigatorCountItem2;

        internal ToolStripLabel BindingNavigatorCountItem2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorCountItem2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorCountItem2 = value;
            }
        }

        /// <summary>
        /// A BindingNavigator DeleteItem calls RemoveCurrent on its bound BindingSource. For a
        /// DataTable that marks the row as deleted in memory only; the database keeps it until an
        /// adapter Update sends the deletion.
        /// </summary>
        private ToolStripButton _BindingNavigatorDeleteItem;

        internal ToolStripButton BindingNavigatorDeleteItem
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorDeleteItem; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorDeleteItem = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveFirstItem2;

        internal ToolStripButton BindingNavigatorMoveFirstItem2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveFirstItem2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveFirstItem2 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMovePreviousItem2;

        internal ToolStripButton BindingNavigatorMovePreviousItem2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMovePreviousItem2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMovePreviousItem2 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator6;

        internal ToolStripSeparator BindingNavigatorSeparator6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator6; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator6 = value;
            }
        }

        /// <summary>
        /// Position box for the third navigator; typing a number past the row count moves to the
        /// nearest valid row rather than failing, because the navigator clamps the entry.
        /// </summary>
        private ToolStripTextBox _BindingNavigatorPositionItem2;

        internal ToolStripTextBox BindingNavigatorPositionItem2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorPositionItem2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorPositionItem2 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator7;

        internal ToolStripSeparator BindingNavigatorSeparator7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator7; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator7 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveNextItem2;

        internal ToolStripButton BindingNavigatorMoveNextItem2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveNextItem2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveNextItem2 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveLastItem2;

        internal ToolStripButton BindingNavigatorMoveLastItem2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveLastItem2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveLastItem2 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator8;

        internal ToolStripSeparator BindingNavigatorSeparator8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator8; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator8 = value;
            }
        }

        /// <summary>
        /// Source for TBPROFILE_USER rows. Changes made through it stay in the dataset until the
        /// matching adapter's Update is called.
        /// </summary>
        private BindingSource _TBPROFILE_USERBindingSource;

        internal BindingSource TBPROFILE_USERBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPROFILE_USERBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPROFILE_USERBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for TBPROFILE_USER; Update returns the number of rows written, so 0 means no
        /// pending changes were found.
        /// </summary>
        private TBPROFILE_USERTableAdapter _TBPROFILE_USERTableAdapter;

        internal TBPROFILE_USERTableAdapter TBPROFILE_USERTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPROFILE_USERTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPROFILE_USERTableAdapter = value;
            }
        }

        /// <summary>
        /// DataGridViewTextBoxColumn links to a field of the grid's data through DataPropertyName;
        /// this field only references the column object and holds no mapping itself.
        /// </summary>
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn1;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn1 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn2;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn2 = value;
            }
        }

        /// <summary>
        /// Grid reference for TBPROFILE_USER rows. An edit in a cell reaches the bound row only
        /// when the edit is committed, for example by leaving the cell.
        /// </summary>
        private DataGridView _TBPROFILE_USERDataGridView;

        internal DataGridView TBPROFILE_USERDataGridView
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPROFILE_USERDataGridView; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPROFILE_USERDataGridView = value;
            }
        }

        private ToolStripLabel _ToolStripLabel2;

        internal ToolStripLabel ToolStripLabel2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripLabel2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripLabel2 = value;
            }
        }

        /// <summary>
        /// Source for TBPM_USER rows, separate from TBPROFILE_USERBindingSource, so moving in one
        /// list does not move the other.
        /// </summary>
        private BindingSource _TBPM_USERBindingSource;

        internal BindingSource TBPM_USERBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_USERBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_USERBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for TBPM_USER; like every adapter here it is held by reference and does nothing
        /// until its methods are called.
        /// </summary>
        private TBPM_USERTableAdapter _TBPM_USERTableAdapter;

        internal TBPM_USERTableAdapter TBPM_USERTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_USERTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_USERTableAdapter = value;
            }
        }

        /// <summary>
        /// Grid reference for TBPM_USER; selecting a row in a bound grid moves the Position of the
        /// BindingSource behind it.
        /// </summary>
        private DataGridView _TBPM_USERDataGridView;

        internal DataGridView TBPM_USERDataGridView
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_USERDataGridView; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_USERDataGridView = value;
            }
        }

        /// <summary>
        /// Fourth navigator reference; its wrapped items are the numbered ToolStripButton and
        /// ToolStripLabel fields that follow.
        /// </summary>
        private BindingNavigator _TBPM_USERBindingNavigator;

        internal BindingNavigator TBPM_USERBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_USERBindingNavigator; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_USERBindingNavigator = value;
            }
        }

        /// <summary>
        /// ToolStripButton5 through ToolStripButton11 get their behaviour solely from whatever is
        /// set on each instance, such as Click handlers or a navigator property that points at
        /// them.
        /// </summary>
        private ToolStripButton _ToolStripButton5;

        internal ToolStripButton ToolStripButton5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton5 = value;
            }
        }

        private ToolStripLabel _ToolStripLabel3;

        internal ToolStripLabel ToolStripLabel3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripLabel3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripLabel3 = value;
            }
        }

        private ToolStripButton _ToolStripButton6;

        internal ToolStripButton ToolStripButton6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton6; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton6 = value;
            }
        }

        private ToolStripButton _ToolStripButton7;

        internal ToolStripButton ToolStripButton7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton7; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton7 = value;
            }
        }

        private ToolStripButton _ToolStripButton8;

        internal ToolStripButton ToolStripButton8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton8; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton8 = value;
            }
        }

        private ToolStripSeparator _ToolStripSeparator5;

        internal ToolStripSeparator ToolStripSeparator5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripSeparator5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripSeparator5 = value;
            }
        }

        /// <summary>
        /// An unnamed position-style text box; a navigator counts it as a position item only if its
        /// PositionItem property refers to this instance.
        /// </summary>
        private ToolStripTextBox _ToolStripTextBox2;

        internal ToolStripTextBox ToolStripTextBox2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripTextBox2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripTextBox2 = value;
            }
        }

        private ToolStripSeparator _ToolStripSeparator6;

        internal ToolStripSeparator ToolStripSeparator6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripSeparator6; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripSeparator6 = value;
            }
        }

        private ToolStripButton _ToolStripButton9;

        internal ToolStripButton ToolStripButton9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton9; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton9 = value;
            }
        }

        private ToolStripButton _ToolStripButton10;

        internal ToolStripButton ToolStripButton10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton10; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton10 = value;
            }
        }

        private ToolStripSeparator _ToolStripSeparator7;

        internal ToolStripSeparator ToolStripSeparator7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripSeparator7; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripSeparator7 = value;
            }
        }

        private ToolStripButton _ToolStripButton11;

        internal ToolStripButton ToolStripButton11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton11; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton11 = value;
            }
        }

        /// <summary>
        /// Grid columns 4 to 9 are plain text columns, so each bound value is shown through its
        /// string form, for example an int 42 as "42".
        /// </summary>
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn4;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn4 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn5;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn5 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn6;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn6; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn6 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn7;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn7; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn7 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn8;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn8; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn8 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn9;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn9; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn9 = value;
            }
        }

        private ToolStripSeparator _ToolStripSeparator8;

        internal ToolStripSeparator ToolStripSeparator8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripSeparator8; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripSeparator8 = value;
            }
        }

        /// <summary>
        /// Another tab page; hiding it does not dispose or clear the controls it contains.
        /// </summary>
        private TabPage _TabPage3;

        internal TabPage TabPage3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage3 = value;
            }
        }

        /// <summary>
        /// Button reference; the window it opens depends entirely on its Click handler.
        /// </summary>
        private Button _btnlicensemanager_open;

        internal Button btnlicensemanager_open
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnlicensemanager_open; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnlicensemanager_open = value;
            }
        }

        /// <summary>
        /// Container for the email settings controls; disabling it disables every control placed
        /// inside it.
        /// </summary>
        private GroupBox _grpbxEmail;

        internal GroupBox grpbxEmail
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _grpbxEmail; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _grpbxEmail = value;
            }
        }

        /// <summary>
        /// Source for TBPM_KONFIGURATION rows; edits in bound controls reach the row only after
        /// EndEdit on this source or a move to another position.
        /// </summary>
        private BindingSource _TBPM_KONFIGURATIONBindingSource;

        internal BindingSource TBPM_KONFIGURATIONBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_KONFIGURATIONBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_KONFIGURATIONBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for the TBPM_KONFIGURATION table; saving a change needs an Update call with the
        /// edited table or row.
        /// </summary>
        private TBPM_KONFIGURATIONTableAdapter _TBPM_KONFIGURATIONTableAdapter;

        internal TBPM_KONFIGURATIONTableAdapter TBPM_KONFIGURATIONTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_KONFIGURATIONTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_KONFIGURATIONTableAdapter = value;
            }
        }

        /// <summary>
        /// Value is a decimal. Convert.ToInt32 rounds halves to even, so 2.5 becomes 2 and 3.5
        /// becomes 4, while a cast to int cuts off the fraction instead.
        /// </summary>
        private NumericUpDown _INTERVALL_CKECK_NO_OF_FILESNumericUpDown;

        internal NumericUpDown INTERVALL_CKECK_NO_OF_FILESNumericUpDown
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _INTERVALL_CKECK_NO_OF_FILESNumericUpDown; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _INTERVALL_CKECK_NO_OF_FILESNumericUpDown = value;
            }
        }

        /// <summary>
        /// GEAENDERTWANN and GEAENDERTWER are text boxes, so whatever date or user they show is a
        /// string until parsed.
        /// </summary>
        private TextBox _GEAENDERTWANNTextBox;

        internal TextBox GEAENDERTWANNTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GEAENDERTWANNTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GEAENDERTWANNTextBox = value;
            }
        }

        private TextBox _GEAENDERTWERTextBox;

        internal TextBox GEAENDERTWERTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GEAENDERTWERTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GEAENDERTWERTextBox = value;
            }
        }

        /// <summary>
        /// A StatusStrip docks to the bottom of the form by default and holds items such as
        /// tstrpinfo below.
        /// </summary>
        private StatusStrip _StatusStrip1;

        internal StatusStrip StatusStrip1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _StatusStrip1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _StatusStrip1 = value;
            }
        }

        /// <summary>
        /// Text set on a status label is painted only when the message loop runs, so a long job on
        /// the UI thread shows the new text only after it ends or yields.
        /// </summary>
        private ToolStripStatusLabel _tstrpinfo;

        internal ToolStripStatusLabel tstrpinfo
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tstrpinfo; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tstrpinfo = value;
            }
        }

        /// <summary>
        /// Button reference; saving the configuration depends on the Click handler attached to this
        /// object.
        /// </summary>
        private Button _btnSaveKonfig;

        internal Button btnSaveKonfig
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnSaveKonfig; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnSaveKonfig = value;
            }
        }

        private Label _Label3;

        internal Label Label3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label3 = value;
            }
        }

        /// <summary>
        /// Panel container; controls inside it move with it and are hidden when it is hidden.
        /// </summary>
        private Panel _pnlMain;

        internal Panel pnlMain
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _pnlMain; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _pnlMain = value;
            }
        }

        /// <summary>
        /// A new CheckBox starts unchecked, so until a value is set this option reads as false.
        /// </summary>
        private CheckBox _SORT_BY_LATESTCheckBox;

        internal CheckBox SORT_BY_LATESTCheckBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _SORT_BY_LATESTCheckBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _SORT_BY_LATESTCheckBox = value;
            }
        }

        private ToolStripButton _tsbtnworkUser;

        internal ToolStripButton tsbtnworkUser
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tsbtnworkUser; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tsbtnworkUser = value;
            }
        }

        /// <summary>
        /// Tab page reference; SelectedTab on its TabControl equals this object only while this
        /// page is the visible one.
        /// </summary>
        private TabPage _TabPage4;

        internal TabPage TabPage4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage4 = value;
            }
        }

        /// <summary>
        /// Fifth navigator, whose items carry a 3 suffix and include a second delete item.
        /// </summary>
        private BindingNavigator _TBPM_ERROR_LOGBindingNavigator;

        internal BindingNavigator TBPM_ERROR_LOGBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_ERROR_LOGBindingNavigator; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_ERROR_LOGBindingNavigator = value;
            }
        }

        private ToolStripLabel _BindingNavigatorCountItem3;

        internal ToolStripLabel BindingNavigatorCountItem3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorCountItem3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorCountItem3 = value;
            }
        }

        /// <summary>
        /// Like the earlier delete item, this one removes the current row only from the in-memory
        /// list until an adapter Update runs.
        /// </summary>
        private ToolStripButton _BindingNavigatorDeleteItem1;

        internal ToolStripButton BindingNavigatorDeleteItem1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorDeleteItem1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorDeleteItem1 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveFirstItem3;

        internal ToolStripButton BindingNavigatorMoveFirstItem3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveFirstItem3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveFirstItem3 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMovePreviousItem3;

        internal ToolStripButton BindingNavigatorMovePreviousItem3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMovePreviousItem3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMovePreviousItem3 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator9;

        internal ToolStripSeparator BindingNavigatorSeparator9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator9; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator9 = value;
            }
        }

        private ToolStripTextBox _BindingNavigatorPositionItem3;

        internal ToolStripTextBox BindingNavigatorPositionItem3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorPositionItem3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorPositionItem3 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator10;

        internal ToolStripSeparator BindingNavigatorSeparator10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator10; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator10 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveNextItem3;

        internal ToolStripButton BindingNavigatorMoveNextItem3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveNextItem3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveNextItem3 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveLastItem3;

        internal ToolStripButton BindingNavigatorMoveLastItem3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveLastItem3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveLastItem3 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator11;

        internal ToolStripSeparator BindingNavigatorSeparator11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator11; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator11 = value;
            }
        }

        /// <summary>
        /// Source for TBPM_ERROR_LOG rows; with a Filter set, Count reflects only the matching
        /// rows, and so does the navigator's count label.
        /// </summary>
        private BindingSource _TBPM_ERROR_LOGBindingSource;

        internal BindingSource TBPM_ERROR_LOGBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_ERROR_LOGBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_ERROR_LOGBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for TBPM_ERROR_LOG; it reads and writes only when its own Fill or Update methods
        /// are called.
        /// </summary>
        private TBPM_ERROR_LOGTableAdapter _TBPM_ERROR_LOGTableAdapter;

        internal TBPM_ERROR_LOGTableAdapter TBPM_ERROR_LOGTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_ERROR_LOGTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_ERROR_LOGTableAdapter = value;
            }
        }

        /// <summary>
        /// Grid for error log rows; sorting by clicking a header in a bound grid sets the Sort of
        /// the bound source.
        /// </summary>
        private DataGridView _TBPM_ERROR_LOGDataGridView;

        internal DataGridView TBPM_ERROR_LOGDataGridView
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_ERROR_LOGDataGridView; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_ERROR_LOGDataGridView = value;
            }
        }

        /// <summary>
        /// Tab control reference; removing a page from its TabPages does not dispose that page.
        /// </summary>
        private TabControl _tabctrl_Profilkonfig;

        internal TabControl tabctrl_Profilkonfig
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tabctrl_Profilkonfig; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tabctrl_Profilkonfig = value;
            }
        }

        private TabPage _TabPage5;

        internal TabPage TabPage5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage5 = value;
            }
        }

        private TabPage _TabPage6;

        internal TabPage TabPage6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage6; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage6 = value;
            }
        }

        /// <summary>
        /// Labels 5 and 6 are plain text controls with no behaviour beyond display.
        /// </summary>
        private Label _Label6;

        internal Label Label6
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label6; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label6 = value;
            }
        }

        private Label _Label5;

        internal Label Label5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label5 = value;
            }
        }

        /// <summary>
        /// Source for TBPM_PROFILE_FINAL_INDEXING rows, separate from the profile source, so its
        /// position is independent of the selected profile unless a filter or relation ties them.
        /// </summary>
        private BindingSource _TBPM_PROFILE_FINAL_INDEXINGBindingSource;

        internal BindingSource TBPM_PROFILE_FINAL_INDEXINGBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_FINAL_INDEXINGBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_FINAL_INDEXINGBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for the TBPM_PROFILE_FINAL_INDEXING table, stored by reference like the others.
        /// </summary>
        private TBPM_PROFILE_FINAL_INDEXINGTableAdapter _TBPM_PROFILE_FINAL_INDEXINGTableAdapter;

        internal TBPM_PROFILE_FINAL_INDEXINGTableAdapter TBPM_PROFILE_FINAL_INDEXINGTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_FINAL_INDEXINGTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_FINAL_INDEXINGTableAdapter = value;
            }
        }

        /// <summary>
        /// Grid for the final-indexing rows; rows added through the grid's new-row line reach the
        /// source only after the row is committed.
        /// </summary>
        private DataGridView _TBPM_PROFILE_FINAL_INDEXINGDataGridView;

        internal DataGridView TBPM_PROFILE_FINAL_INDEXINGDataGridView
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_FINAL_INDEXINGDataGridView; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_FINAL_INDEXINGDataGridView = value;
            }
        }

        /// <summary>
        /// Sixth navigator, whose items carry a 4 suffix; it has no wrapped delete item among them.
        /// </summary>
        private BindingNavigator _TBPM_PROFILE_FINAL_INDEXINGBindingNavigator;

        internal BindingNavigator TBPM_PROFILE_FINAL_INDEXINGBindingNavigator
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_FINAL_INDEXINGBindingNavigator; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_FINAL_INDEXINGBindingNavigator = value;
            }
        }

        private ToolStripLabel _BindingNavigatorCountItem4;

        internal ToolStripLabel BindingNavigatorCountItem4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorCountItem4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorCountItem4 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveFirstItem4;

        internal ToolStripButton BindingNavigatorMoveFirstItem4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveFirstItem4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveFirstItem4 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMovePreviousItem4;

        internal ToolStripButton BindingNavigatorMovePreviousItem4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMovePreviousItem4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMovePreviousItem4 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator12;

        internal ToolStripSeparator BindingNavigatorSeparator12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator12; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator12 = value;
            }
        }

        private ToolStripTextBox _BindingNavigatorPositionItem4;

        internal ToolStripTextBox BindingNavigatorPositionItem4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorPositionItem4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorPositionItem4 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator13;

        internal ToolStripSeparator BindingNavigatorSeparator13
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator13; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator13 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveNextItem4;

        internal ToolStripButton BindingNavigatorMoveNextItem4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveNextItem4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveNextItem4 = value;
            }
        }

        private ToolStripButton _BindingNavigatorMoveLastItem4;

        internal ToolStripButton BindingNavigatorMoveLastItem4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorMoveLastItem4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorMoveLastItem4 = value;
            }
        }

        private ToolStripSeparator _BindingNavigatorSeparator14;

        internal ToolStripSeparator BindingNavigatorSeparator14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _BindingNavigatorSeparator14; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _BindingNavigatorSeparator14 = value;
            }
        }

        /// <summary>
        /// Label reference; its Text can be changed freely because a Label takes no user input.
        /// </summary>
        private Label _lblIndexPMVektor;

        internal Label lblIndexPMVektor
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _lblIndexPMVektor; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _lblIndexPMVektor = value;
            }
        }

        /// <summary>
        /// When filled through Items, a ComboBox keeps entries in insertion order unless Sorted is
        /// true, in which case entries are kept alphabetical.
        /// </summary>
        private ComboBox _cmbIndexe;

        internal ComboBox cmbIndexe
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cmbIndexe; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _cmbIndexe = value;
            }
        }

        /// <summary>
        /// A new CheckBox reads Checked false until set.
        /// </summary>
        private CheckBox _chkbxfinalIndex;

        internal CheckBox chkbxfinalIndex
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _chkbxfinalIndex; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _chkbxfinalIndex = value;
            }
        }

        /// <summary>
        /// TextBox reference; an empty box returns an empty string from Text, not null.
        /// </summary>
        private TextBox _txtindexwert_final;

        internal TextBox txtindexwert_final
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _txtindexwert_final; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _txtindexwert_final = value;
            }
        }

        private Label _lblIndex;

        internal Label lblIndex
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _lblIndex; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _lblIndex = value;
            }
        }

        /// <summary>
        /// Button reference whose insert action lives in its Click handler.
        /// </summary>
        private Button _btnInsert_FinalIndex;

        internal Button btnInsert_FinalIndex
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnInsert_FinalIndex; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnInsert_FinalIndex = value;
            }
        }

        /// <summary>
        /// A text column named GUID; the value it shows is the string form of the bound field, so a
        /// numeric id of 7 shows as "7".
        /// </summary>
        private DataGridViewTextBoxColumn _GUID;

        internal DataGridViewTextBoxColumn GUID
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GUID; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GUID = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn26;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn26
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn26; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn26 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn27;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn27
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn27; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn27 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn28;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn28
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn28; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn28 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn29;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn29
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn29; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn29 = value;
            }
        }
        /// <summary>
        /// ToolStripButton1 is wrapped with expanded braces but behaves like the other accessors.
        /// </summary>
        private ToolStripButton _ToolStripButton1;
        internal ToolStripButton ToolStripButton1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _ToolStripButton1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton1 = value;
            }
        }

        private ToolStripSeparator _ToolStripSeparator2;

        internal ToolStripSeparator ToolStripSeparator2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripSeparator2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripSeparator2 = value;
            }
        }

        /// <summary>
        /// Tool strip button reference; its copy action depends solely on its Click handler.
        /// </summary>
        private ToolStripButton _tsbtnProfilkopieren;

        internal ToolStripButton tsbtnProfilkopieren
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tsbtnProfilkopieren; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tsbtnProfilkopieren = value;
            }
        }

        /// <summary>
        /// Source for TBPM_PROFILE_CONTROLS rows, held separately from the profile source.
        /// </summary>
        private BindingSource _TBPM_PROFILE_CONTROLSBindingSource;

        internal BindingSource TBPM_PROFILE_CONTROLSBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_CONTROLSBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_CONTROLSBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for TBPM_PROFILE_CONTROLS rows; each Update call sends the pending inserts,
        /// updates and deletes of the table passed to it.
        /// </summary>
        private TBPM_PROFILE_CONTROLSTableAdapter _TBPM_PROFILE_CONTROLSTableAdapter;

        internal TBPM_PROFILE_CONTROLSTableAdapter TBPM_PROFILE_CONTROLSTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_CONTROLSTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_CONTROLSTableAdapter = value;
            }
        }

        private ToolStripSeparator _ToolStripSeparator3;

        internal ToolStripSeparator ToolStripSeparator3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripSeparator3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripSeparator3 = value;
            }
        }

        /// <summary>
        /// Tool strip button reference; whatever deletion it performs is in its Click handler, not
        /// here.
        /// </summary>
        private ToolStripButton _tsbtndeleteProfil;

        internal ToolStripButton tsbtndeleteProfil
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _tsbtndeleteProfil; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _tsbtndeleteProfil = value;
            }
        }

        /// <summary>
        /// Header and footer boxes hold free text; a TextBox limits input to MaxLength, 32767
        /// characters by default, so longer pasted text is cut at that length.
        /// </summary>
        private TextBox _EMAIL_REMINDER_FOOTERTextBox;

        internal TextBox EMAIL_REMINDER_FOOTERTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAIL_REMINDER_FOOTERTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAIL_REMINDER_FOOTERTextBox = value;
            }
        }

        private TextBox _EMAIL_REMINDER_HEADERTextBox;

        internal TextBox EMAIL_REMINDER_HEADERTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAIL_REMINDER_HEADERTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAIL_REMINDER_HEADERTextBox = value;
            }
        }

        /// <summary>
        /// A plain TextBox. Masking depends on its PasswordChar or UseSystemPasswordChar setting,
        /// and Text returns the unmasked string either way.
        /// </summary>
        private TextBox _EMAIL_PWTextBox;

        internal TextBox EMAIL_PWTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAIL_PWTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAIL_PWTextBox = value;
            }
        }

        private TextBox _EMAIL_USERTextBox;

        internal TextBox EMAIL_USERTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAIL_USERTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAIL_USERTextBox = value;
            }
        }

        /// <summary>
        /// Holds the SMTP host as text; nothing in this accessor checks that the entry is a valid
        /// host name.
        /// </summary>
        private TextBox _EMAIL_SMTPTextBox;

        internal TextBox EMAIL_SMTPTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAIL_SMTPTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAIL_SMTPTextBox = value;
            }
        }

        private TextBox _EMAIL_FROMTextBox;

        internal TextBox EMAIL_FROMTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAIL_FROMTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAIL_FROMTextBox = value;
            }
        }

        /// <summary>
        /// Button reference; a test send happens only through its Click handler.
        /// </summary>
        private Button _btnTest_Email;

        internal Button btnTest_Email
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnTest_Email; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnTest_Email = value;
            }
        }

        private GroupBox _GroupBox5;

        internal GroupBox GroupBox5
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GroupBox5; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GroupBox5 = value;
            }
        }

        /// <summary>
        /// Recipient box; Text holds whatever was typed, separators included, so several addresses
        /// arrive as one string.
        /// </summary>
        private TextBox _txtemailEmpfaenger;

        internal TextBox txtemailEmpfaenger
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _txtemailEmpfaenger; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _txtemailEmpfaenger = value;
            }
        }

        private Label _Label8;

        internal Label Label8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label8; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label8 = value;
            }
        }

        /// <summary>
        /// A new CheckBox reads Checked false, so email stays switched off in the UI until a value
        /// is set.
        /// </summary>
        private CheckBox _EMAIL_ACTIVECheckBox;

        internal CheckBox EMAIL_ACTIVECheckBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAIL_ACTIVECheckBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAIL_ACTIVECheckBox = value;
            }
        }

        /// <summary>
        /// Group box around the stamp buttons; disabling it disables both buttons inside.
        /// </summary>
        private GroupBox _grbxSystemStamps;

        internal GroupBox grbxSystemStamps
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _grbxSystemStamps; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _grbxSystemStamps = value;
            }
        }

        /// <summary>
        /// Buttons for user and date stamps; each acts only through its own Click handler.
        /// </summary>
        private Button _btnStampUser;

        internal Button btnStampUser
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnStampUser; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnStampUser = value;
            }
        }

        private Button _btnStampDate;

        internal Button btnStampDate
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnStampDate; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnStampDate = value;
            }
        }

        private Label _Label11;

        internal Label Label11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label11; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label11 = value;
            }
        }

        private Label _Label10;

        internal Label Label10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label10; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label10 = value;
            }
        }

        private Label _Label9;

        internal Label Label9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label9; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label9 = value;
            }
        }

        /// <summary>
        /// ComboBox reference; with DropDownStyle set to DropDownList the user can only pick
        /// existing entries, otherwise Text may hold typed values not in the list.
        /// </summary>
        private ComboBox _PM_VEKTOR_INDEXComboBox;

        internal ComboBox PM_VEKTOR_INDEXComboBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _PM_VEKTOR_INDEXComboBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _PM_VEKTOR_INDEXComboBox = value;
            }
        }

        /// <summary>
        /// Accessor written with expanded braces, same behaviour as the short form: return the
        /// field, store the value.
        /// </summary>
        private CheckBox _CheckBoxPMVEKTOR;

        internal CheckBox CheckBoxPMVEKTOR
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CheckBoxPMVEKTOR;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _CheckBoxPMVEKTOR = value;
            }
        }

        /// <summary>
        /// Text box reference; an empty entry reads as an empty string, never null.
        /// </summary>
        private TextBox _txtBezeichner;

        internal TextBox txtBezeichner
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _txtBezeichner; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _txtBezeichner = value;
            }
        }

        /// <summary>
        /// Button reference whose action comes solely from its Click handler.
        /// </summary>
        private Button _btnopen_SQLAdmin;

        internal Button btnopen_SQLAdmin
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnopen_SQLAdmin; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnopen_SQLAdmin = value;
            }
        }

        /// <summary>
        /// Refresh button on the tool strip; reloading happens only through the Click handler on
        /// this instance.
        /// </summary>
        private ToolStripButton _btnRefreshProfiles;

        internal ToolStripButton btnRefreshProfiles
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnRefreshProfiles; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnRefreshProfiles = value;
            }
        }

        private ToolStripButton _ToolStripButton2;

        internal ToolStripButton ToolStripButton2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton2 = value;
            }
        }

        private ToolStripButton _ToolStripButton3;

        internal ToolStripButton ToolStripButton3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton3 = value;
            }
        }


        /// <summary>
        /// Source for TBPM_PROFILE_FILES rows; like the other sources, it is stored and swapped by
        /// reference only.
        /// </summary>
        private BindingSource _TBPM_PROFILE_FILESBindingSource;

        internal BindingSource TBPM_PROFILE_FILESBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_FILESBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_FILESBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for TBPM_PROFILE_FILES; its Fill replaces rows by primary key when the target
        /// table defines one.
        /// </summary>
        private TBPM_PROFILE_FILESTableAdapter _TBPM_PROFILE_FILESTableAdapter;

        internal TBPM_PROFILE_FILESTableAdapter TBPM_PROFILE_FILESTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_PROFILE_FILESTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_PROFILE_FILESTableAdapter = value;
            }
        }
        /// <summary>
        /// Another accessor in the expanded-brace layout; it stores and returns the button
        /// unchanged.
        /// </summary>
        private Button _btnConnections;

        internal Button btnConnections
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _btnConnections;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnConnections = value;
            }
        }

        /// <summary>
        /// ComboBox reference; SelectedIndex is -1 while nothing is chosen, and reading
        /// SelectedItem then yields null.
        /// </summary>
        private ComboBox _cmbLOGIndex;

        internal ComboBox cmbLOGIndex
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cmbLOGIndex; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _cmbLOGIndex = value;
            }
        }

        /// <summary>
        /// The delimiter is a string, so an entry such as "||" stays one separator only when split
        /// with a string overload; Split(char[]) would split on each character separately.
        /// </summary>
        private TextBox _VEKTOR_DELIMITERTextBox;

        internal TextBox VEKTOR_DELIMITERTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _VEKTOR_DELIMITERTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _VEKTOR_DELIMITERTextBox = value;
            }
        }

        /// <summary>
        /// Grid columns 17 and 22 to 25 are text columns; this field only references the column
        /// object.
        /// </summary>
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn17;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn17
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn17; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn17 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn22;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn22
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn22; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn22 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn23;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn23
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn23; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn23 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn24;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn24
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn24; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn24 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn25;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn25
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn25; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn25 = value;
            }
        }

        /// <summary>
        /// Tool strip button reference; its effect comes from whatever handler is attached to this
        /// object.
        /// </summary>
        private ToolStripButton _ToolStripButton12;

        internal ToolStripButton ToolStripButton12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ToolStripButton12; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ToolStripButton12 = value;
            }
        }

        /// <summary>
        /// Button2 and Button3 carry no role in their names; their effect comes only from their
        /// Click handlers.
        /// </summary>
        private Button _Button2;

        internal Button Button2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Button2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Button2 = value;
            }
        }

        private Label _Label13;

        internal Label Label13
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label13; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label13 = value;
            }
        }

        /// <summary>
        /// Label reference; changing its Text affects display only.
        /// </summary>
        private Label _lblSaveFinalIndex;

        internal Label lblSaveFinalIndex
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _lblSaveFinalIndex; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _lblSaveFinalIndex = value;
            }
        }

        private Button _Button3;

        internal Button Button3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Button3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Button3 = value;
            }
        }

        /// <summary>
        /// Tab control for the user pages; SelectedIndex is -1 only when it has no pages.
        /// </summary>
        private TabControl _TabControlUser;

        internal TabControl TabControlUser
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabControlUser; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabControlUser = value;
            }
        }

        private TabPage _TabPage7;

        internal TabPage TabPage7
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage7; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage7 = value;
            }
        }

        private TabPage _TabPage8;

        internal TabPage TabPage8
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage8; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage8 = value;
            }
        }

        /// <summary>
        /// The 1 suffix keeps these field names distinct from the profile's ADDED_ and CHANGED_
        /// boxes above, since a C# class cannot declare two members with the same name.
        /// </summary>
        private TextBox _CHANGED_WHENTextBox1;

        internal TextBox CHANGED_WHENTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _CHANGED_WHENTextBox1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _CHANGED_WHENTextBox1 = value;
            }
        }

        private TextBox _CHANGED_WHOTextBox1;

        internal TextBox CHANGED_WHOTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _CHANGED_WHOTextBox1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _CHANGED_WHOTextBox1 = value;
            }
        }

        private TextBox _ADDED_WHENTextBox1;

        internal TextBox ADDED_WHENTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ADDED_WHENTextBox1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ADDED_WHENTextBox1 = value;
            }
        }

        private TextBox _ADDED_WHOTextBox1;

        internal TextBox ADDED_WHOTextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ADDED_WHOTextBox1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ADDED_WHOTextBox1 = value;
            }
        }

        /// <summary>
        /// A new CheckBox reads false, so the admin option shows as off until a value is set.
        /// </summary>
        private CheckBox _ADMINCheckBox;

        internal CheckBox ADMINCheckBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _ADMINCheckBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _ADMINCheckBox = value;
            }
        }

        /// <summary>
        /// Text boxes for user details return an empty string when blank, never null.
        /// </summary>
        private TextBox _EMAILTextBox;

        internal TextBox EMAILTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _EMAILTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _EMAILTextBox = value;
            }
        }

        private TextBox _USERNAMETextBox;

        internal TextBox USERNAMETextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _USERNAMETextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _USERNAMETextBox = value;
            }
        }

        private TextBox _NAMETextBox1;

        internal TextBox NAMETextBox1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _NAMETextBox1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _NAMETextBox1 = value;
            }
        }

        private TextBox _PRENAMETextBox;

        internal TextBox PRENAMETextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _PRENAMETextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _PRENAMETextBox = value;
            }
        }

        /// <summary>
        /// Text box for an id, which holds text; comparing it with an int needs a parse first, for
        /// example int.TryParse, which returns false on a blank box.
        /// </summary>
        private TextBox _GUIDTextBox;

        internal TextBox GUIDTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GUIDTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GUIDTextBox = value;
            }
        }

        /// <summary>
        /// Label reference; setting its Text is a display-only change.
        /// </summary>
        private Label _lblSaveUser;

        internal Label lblSaveUser
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _lblSaveUser; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _lblSaveUser = value;
            }
        }

        /// <summary>
        /// Grid columns 3 and 10 to 13 show their bound fields as text.
        /// </summary>
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn3;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn3
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn3; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn3 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn10;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn10; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn10 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn11;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn11
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn11; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn11 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn12;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn12
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn12; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn12 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn13;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn13
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn13; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn13 = value;
            }
        }

        /// <summary>
        /// In a DataGridViewCheckBoxColumn a click changes the cell, but the bound row sees the new
        /// value only when the edit is committed, so reading the row while the cell is still in
        /// edit mode gives the old value.
        /// </summary>
        private DataGridViewCheckBoxColumn _DataGridViewCheckBoxColumn2;

        internal DataGridViewCheckBoxColumn DataGridViewCheckBoxColumn2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewCheckBoxColumn2; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewCheckBoxColumn2 = value;
            }
        }

        /// <summary>
        /// Grid columns 18 to 21 are text columns wrapped like the others.
        /// </summary>
        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn18;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn18
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn18; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn18 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn19;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn19
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn19; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn19 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn20;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn20
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn20; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn20 = value;
            }
        }

        private DataGridViewTextBoxColumn _DataGridViewTextBoxColumn21;

        internal DataGridViewTextBoxColumn DataGridViewTextBoxColumn21
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _DataGridViewTextBoxColumn21; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _DataGridViewTextBoxColumn21 = value;
            }
        }

        /// <summary>
        /// A new CheckBox reads false, so this right shows as not granted until a value is set.
        /// </summary>
        private CheckBox _RIGHT_FILE_DELETECheckBox;

        internal CheckBox RIGHT_FILE_DELETECheckBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _RIGHT_FILE_DELETECheckBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _RIGHT_FILE_DELETECheckBox = value;
            }
        }
        /// <summary>
        /// DevExpress GridControl is the container; it shows data through a view, here the GridView
        /// below, whose columns such as colNAME belong to the view rather than the control.
        /// </summary>
        private DevExpress.XtraGrid.GridControl _GridControl1;

        internal DevExpress.XtraGrid.GridControl GridControl1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _GridControl1;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GridControl1 = value;
            }
        }

        /// <summary>
        /// GridView lays out rows for GridControl1; its FocusedRowHandle is a row handle, not a
        /// list index, and differs from the index when the view is grouped or sorted.
        /// </summary>
        private DevExpress.XtraGrid.Views.Grid.GridView _GridView1;

        internal DevExpress.XtraGrid.Views.Grid.GridView GridView1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _GridView1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _GridView1 = value;
            }
        }

        /// <summary>
        /// GridColumn maps to a data field through FieldName, and VisibleIndex sets its place; a
        /// VisibleIndex of -1 hides the column.
        /// </summary>
        private DevExpress.XtraGrid.Columns.GridColumn _colNAME;

        internal DevExpress.XtraGrid.Columns.GridColumn colNAME
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _colNAME; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _colNAME = value;
            }
        }

        /// <summary>
        /// Second grid column, mapped through its own FieldName; moving it in the view changes
        /// VisibleIndex only.
        /// </summary>
        private DevExpress.XtraGrid.Columns.GridColumn _colTITLE;

        internal DevExpress.XtraGrid.Columns.GridColumn colTITLE
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _colTITLE; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _colTITLE = value;
            }
        }

        /// <summary>
        /// Tab control for the final-index pages; pages 9 and 10 below are plain references to its
        /// tabs.
        /// </summary>
        private TabControl _TabControlFinalIndices;

        internal TabControl TabControlFinalIndices
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabControlFinalIndices; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabControlFinalIndices = value;
            }
        }

        private TabPage _TabPage9;

        internal TabPage TabPage9
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage9; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage9 = value;
            }
        }

        private TabPage _TabPage10;

        internal TabPage TabPage10
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TabPage10; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TabPage10 = value;
            }
        }

        /// <summary>
        /// Labels 4 and 14 display text only.
        /// </summary>
        private Label _Label4;

        internal Label Label4
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label4; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label4 = value;
            }
        }

        private Label _Label14;

        internal Label Label14
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label14; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label14 = value;
            }
        }

        /// <summary>
        /// ComboBox reference; when bound, SelectedValue is null while SelectedIndex is -1.
        /// </summary>
        private ComboBox _cmbConnection;

        internal ComboBox cmbConnection
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _cmbConnection; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _cmbConnection = value;
            }
        }

        /// <summary>
        /// Source for TBPM_CONNECTION rows, independent of the other sources.
        /// </summary>
        private BindingSource _TBPM_CONNECTIONBindingSource;

        internal BindingSource TBPM_CONNECTIONBindingSource
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_CONNECTIONBindingSource; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_CONNECTIONBindingSource = value;
            }
        }

        /// <summary>
        /// Adapter for TBPM_CONNECTION rows; reads happen only through its own methods.
        /// </summary>
        private TBPM_CONNECTIONTableAdapter _TBPM_CONNECTIONTableAdapter;

        internal TBPM_CONNECTIONTableAdapter TBPM_CONNECTIONTableAdapter
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _TBPM_CONNECTIONTableAdapter; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _TBPM_CONNECTIONTableAdapter = value;
            }
        }

        /// <summary>
        /// TextBox.MaxLength defaults to 32767 characters, so a longer SQL command pasted into this
        /// box is cut at that length unless MaxLength is raised.
        /// </summary>
        private TextBox _SQL_COMMANDTextBox;

        internal TextBox SQL_COMMANDTextBox
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _SQL_COMMANDTextBox; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _SQL_COMMANDTextBox = value;
            }
        }

        /// <summary>
        /// Button reference; storing the command happens only through its Click handler.
        /// </summary>
        private Button _btnSaveSQLCommand;

        internal Button btnSaveSQLCommand
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _btnSaveSQLCommand; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnSaveSQLCommand = value;
            }
        }

        private Label _Label15;

        internal Label Label15
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Label15; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Label15 = value;
            }
        }

        /// <summary>
        /// Second index combo, wrapped with expanded braces but otherwise identical in behaviour.
        /// </summary>
        private ComboBox _cmbIndexe2;

        internal ComboBox cmbIndexe2
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _cmbIndexe2;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _cmbIndexe2 = value;
            }
        }

        /// <summary>
        /// Expanded-brace accessors for btnShowConnections and btnEditor; both just return and
        /// store the field.
        /// </summary>
        private Button _btnShowConnections;

        internal Button btnShowConnections
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _btnShowConnections;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnShowConnections = value;
            }
        }

        private Button _btnEditor;

        internal Button btnEditor
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _btnEditor;
            }

            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _btnEditor = value;
            }
        }

        /// <summary>
        /// Button1 carries no role in its name; its effect comes only from its Click handler.
        /// </summary>
        private Button _Button1;

        internal Button Button1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get { return _Button1; }
            [System.Diagnostics.DebuggerNonUserCode()]
            set
            {
                _Button1 = value;
            }
        }

        /// <summary>
        /// Assigned in the constructor after InitializeComponent; no accessor exposes it, so only
        /// this class can use it.
        /// </summary>
        private ClassPMWindream _windreamPM;
        /// <summary>
        /// Also assigned in the constructor, right before _windreamPM; it is null while
        /// InitializeComponent runs.
        /// </summary>
        private ClassEmail email;
        /// <summary>
        /// Public field, not a property, starting at 0. Any code holding the form can write it
        /// directly, with no change notification.
        /// </summary>
        public int profile_guid;
        /// <summary>
        /// Starts false; code that checks it during construction, including anything
        /// InitializeComponent triggers, sees false.
        /// </summary>
        private bool formloaded;
        /// <summary>
        /// Starts false like formloaded and changes only when code assigns it.
        /// </summary>
        private bool INSERT_ACTIVE;
        /// <summary>
        /// Starts at 0, so code that reads it before any assignment cannot tell an unset value from
        /// a stored 0.
        /// </summary>
        private int zuordnungsprofil;
    }
}
