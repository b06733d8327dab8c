using System.Data.Common;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;

namespace CALDATOR
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class frmFormDesigner : System.Windows.Forms.Form
	{

		public frmFormDesigner()
		{
			MouseMove += dgv_MouseMove;
			MouseMove += MovableLabel_MouseMove;
			MouseMove += MovableText_MouseMove;
			MouseMove += MovableChk_MouseMove;
			MouseMove += Movablecmb_MouseMove;

			FormClosing += frmFormDesigner_FormClosing;
			Load += frmFormDesigner_Load;
			MouseDown += MovableLabel_MouseDown;
			MouseUp += MovableCtrl_MouseUp;
			MouseMove += Control_MouseMove;
			MouseDown += MovableText_MouseDown;
			MouseDown += MovableChk_MouseDown;
			MouseDown += Movablecmb_MouseDown;
			MouseDown += Movabledtp_MouseDown;
			MouseDown += MovableDGV_MouseDown;

			MouseIsDown = false;
			idxlbl = 0;
			idxtxt = 0;
			idxcmb = 0;
			idxdtp = 0;
			idxdgv = 0;
			idxchk = 0;
			_loading = false;
			frmTableColumn = new frmControl_Detail();

			InitializeComponent();
		}

		//Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			try
			{
				if (disposing && components != null)
				{
					components.Dispose();
				}
			}
			finally
			{
				base.Dispose(disposing);
			}
		}

		private System.ComponentModel.IContainer components;

		private BrilaZo _BrilaZo;

		private BindingSource _TBPM_PROFILE_CONTROLSBindingSource;

		private BrilaZoTableAdapters.TBPM_PROFILE_CONTROLSTableAdapter _TBPM_PROFILE_CONTROLSTableAdapter;

		private BrilaZoTableAdapters.TableAdapterManager _TableAdapterManager;

		private Point CursorPosition;
		private System.Windows.Forms.Panel _Panel1;

		private System.Windows.Forms.Label _lblDesign;

		object CONTROL_GUID;
		object COLUMN_GUID;
		private System.Windows.Forms.GroupBox _GroupBox1;

		private System.Windows.Forms.Button _btnlabel;

		private bool MouseIsDown;
		private System.Windows.Forms.Button _btntextbox;

		private bool m_Moving;
		private Point begin_location;
		private Point end_location;
		private int idxlbl;
		private int idxtxt;
		private int idxcmb;
		private int idxdtp;
		private int idxdgv;
		private int idxchk;
		private Control akt_ctrl;
		private System.Windows.Forms.Panel _pnldesigner;

		private System.Windows.Forms.Button _btndtp;

		private System.Windows.Forms.Button _btncmb;

		private System.Windows.Forms.GroupBox _gbx_CTRL;

		private System.Windows.Forms.Label _lblBeschriftung;

		private System.Windows.Forms.Label _lblCtrlName;

		private System.Windows.Forms.Label _lblhintergrund;

		private System.Windows.Forms.Label _lblIndex;

		private System.Windows.Forms.ComboBox _cmbIndex;

		private System.Windows.Forms.Button _btnsave;

		private System.Windows.Forms.Label _lblAuswahlliste;

		private System.Windows.Forms.CheckBox _CheckBoxAuswahlliste;

		private System.Windows.Forms.Button _btndelete;

		private System.Windows.Forms.Label _Label1;

		private System.Windows.Forms.TextBox _CHOICE_LISTTextBox;

		private System.Windows.Forms.CheckBox _VALIDATIONCheckBox;

		private System.Windows.Forms.TextBox _CTRL_TEXTTextBox;

		private System.Windows.Forms.TextBox _NAMETextBox;

		private System.Windows.Forms.TextBox _X_LOCTextBox;

		private System.Windows.Forms.TextBox _Y_LOCTextBox;

		private System.Windows.Forms.TextBox _CHANGED_WHOTextBox;

		private System.Windows.Forms.StatusStrip _StatusStrip1;

		private System.Windows.Forms.ToolStripStatusLabel _tslblAenderungen;

		private System.Windows.Forms.TextBox _CHANGED_WHENTextBox;

		private System.Windows.Forms.TabControl _TabControlEigenschaften;

		private System.Windows.Forms.TabPage _TabPage1;

		private System.Windows.Forms.TabPage _TabPage2;

		private System.Windows.Forms.Button _btnwidth_minus;

		private System.Windows.Forms.Button _btnwidth_plus;

		private System.Windows.Forms.Button _btnheight_minus;

		private System.Windows.Forms.Button _btnheight_plus;

		private System.Windows.Forms.Label _Label3;

		private System.Windows.Forms.Label _Label2;

		private System.Windows.Forms.TextBox _HEIGHTTextBox;

		private System.Windows.Forms.TextBox _WIDTHTextBox;

		private System.Windows.Forms.Button _btnVektor;

		private bool _loading;

		private System.Windows.Forms.TabPage _TabPage3;

		private BindingSource _TBPM_CONNECTIONBindingSource;

		private BrilaZoTableAdapters.TBPM_CONNECTIONTableAdapter _TBPM_CONNECTIONTableAdapter;

		private System.Windows.Forms.Panel _pnlAuswahlliste;

		private System.Windows.Forms.Label _Label4;

		private System.Windows.Forms.ComboBox _cmbConnection;

		private System.Windows.Forms.Label _Label5;

		private System.Windows.Forms.Button _btnTestSQL;

		private System.Windows.Forms.TextBox _SQL_UEBERPRUEFUNGTextBox;

		private System.Windows.Forms.Button _btnCheckbox;
		private frmControl_Detail frmTableColumn;

		private System.Windows.Forms.RadioButton _rbVektor;

		private System.Windows.Forms.RadioButton _rbIndex;

		private System.Windows.Forms.TextBox _INDEX_NAMETextBox;

		private System.Windows.Forms.TextBox _INDEX_NAME_VALUE;

		private BindingSource _TBWH_CHECK_PROFILE_CONTROLSBindingSource;

		private BrilaZoTableAdapters.TBWH_CHECK_PROFILE_CONTROLSTableAdapter _TBWH_CHECK_PROFILE_CONTROLSTableAdapter;

		private System.Windows.Forms.CheckBox _LOAD_IDX_VALUECheckBox;

		private System.Windows.Forms.CheckBox _READ_ONLYCheckBox;

		private System.Windows.Forms.ToolTip _ToolTip1;

		private System.Windows.Forms.Button _btnTabelle;

		private BindingSource _TBPM_CONTROL_TABLEBindingSource;

		private BrilaZoTableAdapters.TBPM_CONTROL_TABLETableAdapter _TBPM_CONTROL_TABLETableAdapter;

		private System.Windows.Forms.Button _btnrefresh;

		private System.Windows.Forms.Button _btnShowConnections;

		private ClassPMWindream _windreamPM;
	}
}
