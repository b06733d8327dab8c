using System;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraGrid.Views.Base;

namespace CALDATOR
{
    public partial class frmProfileDesigner : Form
    {
        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(frmProfileDesigner));
            var DataGridViewCellStyle1 = new DataGridViewCellStyle();
            var DataGridViewCellStyle2 = new DataGridViewCellStyle();
            var DataGridViewCellStyle3 = new DataGridViewCellStyle();
            var DataGridViewCellStyle4 = new DataGridViewCellStyle();
            BrilaZo = new BrilaZo();
            TableAdapterManager = new BrilaZoTableAdapters.TableAdapterManager();
            TBPM_PROFILEBindingSource = new BindingSource(components);
            TBPM_PROFILETableAdapter = new BrilaZoTableAdapters.TBPM_PROFILETableAdapter();
            BindingNavigatorMoveFirstItem = new ToolStripButton();
            BindingNavigatorMovePreviousItem = new ToolStripButton();
            BindingNavigatorSeparator = new ToolStripSeparator();
            BindingNavigatorPositionItem = new ToolStripTextBox();
            BindingNavigatorCountItem = new ToolStripLabel();
            BindingNavigatorSeparator1 = new ToolStripSeparator();
            BindingNavigatorMoveNextItem = new ToolStripButton();
            BindingNavigatorMoveLastItem = new ToolStripButton();
            BindingNavigatorSeparator2 = new ToolStripSeparator();
            VWPM_PROFILE_USERBindingNavigatorSaveItem = new ToolStripButton();
            cmbProfiles = new ToolStripSplitButton();
            TBPM_PROFILEBindingNavigator = new BindingNavigator(components);
            tstrpbtn_add = new ToolStripButton();
            tstrlblSave = new ToolStripLabel();
            btnRefreshProfiles = new ToolStripButton();
            ToolStripSeparator1 = new ToolStripSeparator();
            tsbtnDesigner_open = new ToolStripButton();
            ToolStripSeparator2 = new ToolStripSeparator();
            tsbtnProfilkopieren = new ToolStripButton();
            ToolStripSeparator3 = new ToolStripSeparator();
            tsbtndeleteProfil = new ToolStripButton();
            Label2 = new Label();
            cmbObjekttypen = new ComboBox();
            GroupBox4 = new GroupBox();
            FINAL_PROFILECheckBox = new CheckBox();
            FINAL_TEXTTextBox = new TextBox();
            GroupBox2 = new GroupBox();
            Label1 = new Label();
            cmbType = new ComboBox();
            TBPM_TYPEBindingSource = new BindingSource(components);
            GroupBox3 = new GroupBox();
            MOVE2FOLDERTextBox = new TextBox();
            btnmovetoFolderDialog = new Button();
            PRIORITYNumericUpDown = new NumericUpDown();
            btnopenSuche = new Button();
            btnWDSuche = new Button();
            TITLETextBox = new TextBox();
            PROFILGUIDTextBox = new TextBox();
            NAMETextBox = new TextBox();
            DESCRIPTIONTextBox = new TextBox();
            WD_SEARCHTextBox = new TextBox();
            ACTIVECheckBox = new CheckBox();
            ADDED_WHOTextBox = new TextBox();
            ADDED_WHENTextBox = new TextBox();
            CHANGED_WHOTextBox = new TextBox();
            CHANGED_WHENTextBox = new TextBox();
            dlgWindreamsuche = new OpenFileDialog();
            TBPM_TYPETableAdapter = new BrilaZoTableAdapters.TBPM_TYPETableAdapter();
            FolderBrowserDialog1 = new FolderBrowserDialog();
            TabControl1 = new TabControl();
            TabPage1 = new TabPage();
            tabctrl_Profilkonfig = new TabControl();
            TabPage5 = new TabPage();
            GridControl1 = new DevExpress.XtraGrid.GridControl();
            GridView1 = new DevExpress.XtraGrid.Views.Grid.GridView();
            colNAME = new DevExpress.XtraGrid.Columns.GridColumn();
            colTITLE = new DevExpress.XtraGrid.Columns.GridColumn();
            Button3 = new Button();
            cmbLOGIndex = new ComboBox();
            PM_VEKTOR_INDEXComboBox = new ComboBox();
            SORT_BY_LATESTCheckBox = new CheckBox();
            TabPage6 = new TabPage();
            Button1 = new Button();
            TabControlFinalIndices = new TabControl();
            TabPage9 = new TabPage();
            CheckBoxPMVEKTOR = new CheckBox();
            lblSaveFinalIndex = new Label();
            lblIndexPMVektor = new Label();
            Label11 = new Label();
            txtBezeichner = new TextBox();
            Label10 = new Label();
            cmbIndexe = new ComboBox();
            Label9 = new Label();
            lblIndex = new Label();
            grbxSystemStamps = new GroupBox();
            btnStampDate = new Button();
            btnStampUser = new Button();
            txtindexwert_final = new TextBox();
            btnInsert_FinalIndex = new Button();
            chkbxfinalIndex = new CheckBox();
            TabPage10 = new TabPage();
            btnEditor = new Button();
            Label15 = new Label();
            cmbIndexe2 = new ComboBox();
            btnSaveSQLCommand = new Button();
            SQL_COMMANDTextBox = new TextBox();
            TBPM_PROFILE_FINAL_INDEXINGBindingSource = new BindingSource(components);
            btnShowConnections = new Button();
            Label14 = new Label();
            cmbConnection = new ComboBox();
            TBPM_CONNECTIONBindingSource = new BindingSource(components);
            Label4 = new Label();
            Label13 = new Label();
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator = new BindingNavigator(components);
            BindingNavigatorCountItem4 = new ToolStripLabel();
            BindingNavigatorMoveFirstItem4 = new ToolStripButton();
            BindingNavigatorMovePreviousItem4 = new ToolStripButton();
            BindingNavigatorSeparator12 = new ToolStripSeparator();
            BindingNavigatorPositionItem4 = new ToolStripTextBox();
            BindingNavigatorSeparator13 = new ToolStripSeparator();
            BindingNavigatorMoveNextItem4 = new ToolStripButton();
            BindingNavigatorMoveLastItem4 = new ToolStripButton();
            BindingNavigatorSeparator14 = new ToolStripSeparator();
            ToolStripButton2 = new ToolStripButton();
            ToolStripButton3 = new ToolStripButton();
            ToolStripButton1 = new ToolStripButton();
            TBPM_PROFILE_FINAL_INDEXINGDataGridView = new DataGridView();
            GUID = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn26 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn27 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn28 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn29 = new DataGridViewTextBoxColumn();
            Label6 = new Label();
            Label5 = new Label();
            TabPage2 = new TabPage();
            SplitContainerProfilzuordnung = new SplitContainer();
            TBPM_PROFILE_ZuordnungDataGridView = new DataGridView();
            DataGridViewTextBoxColumn1 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn2 = new DataGridViewTextBoxColumn();
            TBPM_PROFILE_ZuordnungBindingNavigator = new BindingNavigator(components);
            BindingNavigatorCountItem1 = new ToolStripLabel();
            BindingNavigatorMoveFirstItem1 = new ToolStripButton();
            BindingNavigatorMovePreviousItem1 = new ToolStripButton();
            BindingNavigatorSeparator3 = new ToolStripSeparator();
            BindingNavigatorPositionItem1 = new ToolStripTextBox();
            BindingNavigatorSeparator4 = new ToolStripSeparator();
            BindingNavigatorMoveNextItem1 = new ToolStripButton();
            BindingNavigatorMoveLastItem1 = new ToolStripButton();
            BindingNavigatorSeparator5 = new ToolStripSeparator();
            SplitContainer_Profilzuordnung2 = new SplitContainer();
            TBPROFILE_USERDataGridView = new DataGridView();
            DataGridViewTextBoxColumn4 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn5 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn6 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn7 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn8 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn9 = new DataGridViewTextBoxColumn();
            TBPROFILE_USERBindingSource = new BindingSource(components);
            TBPROFILE_USERBindingNavigator = new BindingNavigator(components);
            BindingNavigatorCountItem2 = new ToolStripLabel();
            BindingNavigatorDeleteItem = new ToolStripButton();
            BindingNavigatorMoveFirstItem2 = new ToolStripButton();
            BindingNavigatorMovePreviousItem2 = new ToolStripButton();
            BindingNavigatorSeparator6 = new ToolStripSeparator();
            BindingNavigatorPositionItem2 = new ToolStripTextBox();
            BindingNavigatorSeparator7 = new ToolStripSeparator();
            BindingNavigatorMoveNextItem2 = new ToolStripButton();
            BindingNavigatorMoveLastItem2 = new ToolStripButton();
            BindingNavigatorSeparator8 = new ToolStripSeparator();
            ToolStripSeparator8 = new ToolStripSeparator();
            ToolStripLabel2 = new ToolStripLabel();
            TabControlUser = new TabControl();
            TabPage7 = new TabPage();
            TBPM_USERDataGridView = new DataGridView();
            DataGridViewTextBoxColumn3 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn10 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn11 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn12 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn13 = new DataGridViewTextBoxColumn();
            DataGridViewCheckBoxColumn2 = new DataGridViewCheckBoxColumn();
            DataGridViewTextBoxColumn18 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn19 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn20 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn21 = new DataGridViewTextBoxColumn();
            TBPM_USERBindingSource = new BindingSource(components);
            TabPage8 = new TabPage();
            RIGHT_FILE_DELETECheckBox = new CheckBox();
            lblSaveUser = new Label();
            CHANGED_WHENTextBox1 = new TextBox();
            CHANGED_WHOTextBox1 = new TextBox();
            ADDED_WHENTextBox1 = new TextBox();
            ADDED_WHOTextBox1 = new TextBox();
            ADMINCheckBox = new CheckBox();
            EMAILTextBox = new TextBox();
            USERNAMETextBox = new TextBox();
            NAMETextBox1 = new TextBox();
            PRENAMETextBox = new TextBox();
            GUIDTextBox = new TextBox();
            TBPM_USERBindingNavigator = new BindingNavigator(components);
            ToolStripButton5 = new ToolStripButton();
            ToolStripLabel3 = new ToolStripLabel();
            ToolStripButton6 = new ToolStripButton();
            ToolStripButton7 = new ToolStripButton();
            ToolStripButton8 = new ToolStripButton();
            ToolStripSeparator5 = new ToolStripSeparator();
            ToolStripTextBox2 = new ToolStripTextBox();
            ToolStripSeparator6 = new ToolStripSeparator();
            ToolStripButton9 = new ToolStripButton();
            ToolStripButton10 = new ToolStripButton();
            ToolStripSeparator7 = new ToolStripSeparator();
            ToolStripButton11 = new ToolStripButton();
            tsbtnworkUser = new ToolStripButton();
            ToolStripButton12 = new ToolStripButton();
            TabPage3 = new TabPage();
            Button2 = new Button();
            VEKTOR_DELIMITERTextBox = new TextBox();
            TBPM_KONFIGURATIONBindingSource = new BindingSource(components);
            btnConnections = new Button();
            btnopen_SQLAdmin = new Button();
            EMAIL_ACTIVECheckBox = new CheckBox();
            grpbxEmail = new GroupBox();
            GroupBox5 = new GroupBox();
            txtemailEmpfaenger = new TextBox();
            Label8 = new Label();
            btnTest_Email = new Button();
            EMAIL_REMINDER_FOOTERTextBox = new TextBox();
            EMAIL_REMINDER_HEADERTextBox = new TextBox();
            EMAIL_PWTextBox = new TextBox();
            EMAIL_USERTextBox = new TextBox();
            EMAIL_SMTPTextBox = new TextBox();
            EMAIL_FROMTextBox = new TextBox();
            btnlicensemanager_open = new Button();
            INTERVALL_CKECK_NO_OF_FILESNumericUpDown = new NumericUpDown();
            Label3 = new Label();
            GEAENDERTWERTextBox = new TextBox();
            GEAENDERTWANNTextBox = new TextBox();
            btnSaveKonfig = new Button();
            TabPage4 = new TabPage();
            TBPM_ERROR_LOGDataGridView = new DataGridView();
            DataGridViewTextBoxColumn17 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn22 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn23 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn24 = new DataGridViewTextBoxColumn();
            DataGridViewTextBoxColumn25 = new DataGridViewTextBoxColumn();
            TBPM_ERROR_LOGBindingSource = new BindingSource(components);
            TBPM_ERROR_LOGBindingNavigator = new BindingNavigator(components);
            BindingNavigatorCountItem3 = new ToolStripLabel();
            BindingNavigatorDeleteItem1 = new ToolStripButton();
            BindingNavigatorMoveFirstItem3 = new ToolStripButton();
            BindingNavigatorMovePreviousItem3 = new ToolStripButton();
            BindingNavigatorSeparator9 = new ToolStripSeparator();
            BindingNavigatorPositionItem3 = new ToolStripTextBox();
            BindingNavigatorSeparator10 = new ToolStripSeparator();
            BindingNavigatorMoveNextItem3 = new ToolStripButton();
            BindingNavigatorMoveLastItem3 = new ToolStripButton();
            BindingNavigatorSeparator11 = new ToolStripSeparator();
            TBPM_PROFILE_CONTROLSBindingSource = new BindingSource(components);
            StatusStrip1 = new StatusStrip();
            tstrpinfo = new ToolStripStatusLabel();
            TBPROFILE_USERTableAdapter = new BrilaZoTableAdapters.TBPROFILE_USERTableAdapter();
            TBPM_USERTableAdapter = new BrilaZoTableAdapters.TBPM_USERTableAdapter();
            TBPM_KONFIGURATIONTableAdapter = new BrilaZoTableAdapters.TBPM_KONFIGURATIONTableAdapter();
            pnlMain = new Panel();
            TBPM_ERROR_LOGTableAdapter = new BrilaZoTableAdapters.TBPM_ERROR_LOGTableAdapter();
            TBPM_PROFILE_FINAL_INDEXINGTableAdapter = new BrilaZoTableAdapters.TBPM_PROFILE_FINAL_INDEXINGTableAdapter();
            TBPM_PROFILE_CONTROLSTableAdapter = new BrilaZoTableAdapters.TBPM_PROFILE_CONTROLSTableAdapter();
            TBPM_PROFILE_FILESBindingSource = new BindingSource(components);
            TBPM_PROFILE_FILESTableAdapter = new BrilaZoTableAdapters.TBPM_PROFILE_FILESTableAdapter();
            TBPM_CONNECTIONTableAdapter = new BrilaZoTableAdapters.TBPM_CONNECTIONTableAdapter();
            var GUIDLabel = new Label();
            var NAMELabel = new Label();
            var DESCRIPTIONLabel = new Label();
            var WD_SEARCHLabel = new Label();
            var PRIORITYLabel = new Label();
            var ADDED_WHOLabel = new Label();
            var ADDED_WHENLabel = new Label();
            var CHANGED_WHOLabel = new Label();
            var CHANGED_WHENLabel = new Label();
            var FINAL_TEXTLabel = new Label();
            var TITLELabel = new Label();
            var INTERVALL_CKECK_NO_OF_FILESLabel = new Label();
            var GEAENDERTWERLabel = new Label();
            var GEAENDERTWANNLabel = new Label();
            var EMAIL_FROMLabel = new Label();
            var EMAIL_SMTPLabel = new Label();
            var EMAIL_USERLabel = new Label();
            var EMAIL_PWLabel = new Label();
            var EMAIL_REMINDER_HEADERLabel = new Label();
            var EMAIL_REMINDER_FOOTERLabel = new Label();
            var Label12 = new Label();
            var Label7 = new Label();
            var VEKTOR_DELIMITERLabel = new Label();
            var ToolStripButton4 = new ToolStripButton();
            var GUIDLabel1 = new Label();
            var PRENAMELabel = new Label();
            var NAMELabel1 = new Label();
            var USERNAMELabel = new Label();
            var EMAILLabel = new Label();
            var ADDED_WHOLabel1 = new Label();
            var ADDED_WHENLabel1 = new Label();
            var CHANGED_WHOLabel1 = new Label();
            var CHANGED_WHENLabel1 = new Label();
            ((System.ComponentModel.ISupportInitialize)BrilaZo).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILEBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILEBindingNavigator).BeginInit();
            TBPM_PROFILEBindingNavigator.SuspendLayout();
            GroupBox4.SuspendLayout();
            GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_TYPEBindingSource).BeginInit();
            GroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PRIORITYNumericUpDown).BeginInit();
            TabControl1.SuspendLayout();
            TabPage1.SuspendLayout();
            tabctrl_Profilkonfig.SuspendLayout();
            TabPage5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)GridControl1).BeginInit();
            ((System.ComponentModel.ISupportInitialize)GridView1).BeginInit();
            TabPage6.SuspendLayout();
            TabControlFinalIndices.SuspendLayout();
            TabPage9.SuspendLayout();
            grbxSystemStamps.SuspendLayout();
            TabPage10.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FINAL_INDEXINGBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_CONNECTIONBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FINAL_INDEXINGBindingNavigator).BeginInit();
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FINAL_INDEXINGDataGridView).BeginInit();
            TabPage2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)SplitContainerProfilzuordnung).BeginInit();
            SplitContainerProfilzuordnung.Panel1.SuspendLayout();
            SplitContainerProfilzuordnung.Panel2.SuspendLayout();
            SplitContainerProfilzuordnung.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_ZuordnungDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_ZuordnungBindingNavigator).BeginInit();
            TBPM_PROFILE_ZuordnungBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)SplitContainer_Profilzuordnung2).BeginInit();
            SplitContainer_Profilzuordnung2.Panel1.SuspendLayout();
            SplitContainer_Profilzuordnung2.Panel2.SuspendLayout();
            SplitContainer_Profilzuordnung2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPROFILE_USERDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPROFILE_USERBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPROFILE_USERBindingNavigator).BeginInit();
            TBPROFILE_USERBindingNavigator.SuspendLayout();
            TabControlUser.SuspendLayout();
            TabPage7.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_USERDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_USERBindingSource).BeginInit();
            TabPage8.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_USERBindingNavigator).BeginInit();
            TBPM_USERBindingNavigator.SuspendLayout();
            TabPage3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_KONFIGURATIONBindingSource).BeginInit();
            grpbxEmail.SuspendLayout();
            GroupBox5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)INTERVALL_CKECK_NO_OF_FILESNumericUpDown).BeginInit();
            TabPage4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_ERROR_LOGDataGridView).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_ERROR_LOGBindingSource).BeginInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_ERROR_LOGBindingNavigator).BeginInit();
            TBPM_ERROR_LOGBindingNavigator.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_CONTROLSBindingSource).BeginInit();
            StatusStrip1.SuspendLayout();
            pnlMain.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FILESBindingSource).BeginInit();
            SuspendLayout();
            // 
            // GUIDLabel
            // 
            GUIDLabel.AutoSize = true;
            GUIDLabel.Location = new Point(6, 28);
            GUIDLabel.Name = "GUIDLabel";
            GUIDLabel.Size = new Size(25, 16);
            GUIDLabel.TabIndex = 0;
            GUIDLabel.Text = "ID:";
            // 
            // NAMELabel
            // 
            NAMELabel.AutoSize = true;
            NAMELabel.Location = new Point(58, 28);
            NAMELabel.Name = "NAMELabel";
            NAMELabel.Size = new Size(80, 16);
            NAMELabel.TabIndex = 2;
            NAMELabel.Text = "Profil-Name:";
            // 
            // DESCRIPTIONLabel
            // 
            DESCRIPTIONLabel.AutoSize = true;
            DESCRIPTIONLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            DESCRIPTIONLabel.Location = new Point(277, 58);
            DESCRIPTIONLabel.Name = "DESCRIPTIONLabel";
            DESCRIPTIONLabel.Size = new Size(89, 16);
            DESCRIPTIONLabel.TabIndex = 6;
            DESCRIPTIONLabel.Text = "Beschreibung:";
            // 
            // WD_SEARCHLabel
            // 
            WD_SEARCHLabel.AutoSize = true;
            WD_SEARCHLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            WD_SEARCHLabel.Location = new Point(277, 103);
            WD_SEARCHLabel.Name = "WD_SEARCHLabel";
            WD_SEARCHLabel.Size = new Size(112, 16);
            WD_SEARCHLabel.TabIndex = 8;
            WD_SEARCHLabel.Text = "Windream-Suche:";
            // 
            // PRIORITYLabel
            // 
            PRIORITYLabel.AutoSize = true;
            PRIORITYLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            PRIORITYLabel.Location = new Point(971, 58);
            PRIORITYLabel.Name = "PRIORITYLabel";
            PRIORITYLabel.Size = new Size(58, 16);
            PRIORITYLabel.TabIndex = 16;
            PRIORITYLabel.Text = "Priorität:";
            // 
            // ADDED_WHOLabel
            // 
            ADDED_WHOLabel.AutoSize = true;
            ADDED_WHOLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ADDED_WHOLabel.Location = new Point(277, 337);
            ADDED_WHOLabel.Name = "ADDED_WHOLabel";
            ADDED_WHOLabel.Size = new Size(78, 16);
            ADDED_WHOLabel.TabIndex = 18;
            ADDED_WHOLabel.Text = "Erstellt wer:";
            ADDED_WHOLabel.Click += new EventHandler(ADDED_WHOLabel_Click);
            // 
            // ADDED_WHENLabel
            // 
            ADDED_WHENLabel.AutoSize = true;
            ADDED_WHENLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ADDED_WHENLabel.Location = new Point(444, 337);
            ADDED_WHENLabel.Name = "ADDED_WHENLabel";
            ADDED_WHENLabel.Size = new Size(87, 16);
            ADDED_WHENLabel.TabIndex = 20;
            ADDED_WHENLabel.Text = "Erstellt wann:";
            // 
            // CHANGED_WHOLabel
            // 
            CHANGED_WHOLabel.AutoSize = true;
            CHANGED_WHOLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            CHANGED_WHOLabel.Location = new Point(609, 337);
            CHANGED_WHOLabel.Name = "CHANGED_WHOLabel";
            CHANGED_WHOLabel.Size = new Size(91, 16);
            CHANGED_WHOLabel.TabIndex = 22;
            CHANGED_WHOLabel.Text = "Geändert wer:";
            // 
            // CHANGED_WHENLabel
            // 
            CHANGED_WHENLabel.AutoSize = true;
            CHANGED_WHENLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            CHANGED_WHENLabel.Location = new Point(775, 337);
            CHANGED_WHENLabel.Name = "CHANGED_WHENLabel";
            CHANGED_WHENLabel.Size = new Size(100, 16);
            CHANGED_WHENLabel.TabIndex = 24;
            CHANGED_WHENLabel.Text = "Geändert wann:";
            // 
            // FINAL_TEXTLabel
            // 
            FINAL_TEXTLabel.AutoSize = true;
            FINAL_TEXTLabel.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            FINAL_TEXTLabel.Location = new Point(12, 49);
            FINAL_TEXTLabel.Name = "FINAL_TEXTLabel";
            FINAL_TEXTLabel.Size = new Size(272, 16);
            FINAL_TEXTLabel.TabIndex = 26;
            FINAL_TEXTLabel.Text = "Finaler Bestätigungstext auf Abschluss-Button:";
            // 
            // TITLELabel
            // 
            TITLELabel.AutoSize = true;
            TITLELabel.Location = new Point(507, 29);
            TITLELabel.Name = "TITLELabel";
            TITLELabel.Size = new Size(38, 16);
            TITLELabel.TabIndex = 27;
            TITLELabel.Text = "Titel:";
            // 
            // INTERVALL_CKECK_NO_OF_FILESLabel
            // 
            INTERVALL_CKECK_NO_OF_FILESLabel.AutoSize = true;
            INTERVALL_CKECK_NO_OF_FILESLabel.Location = new Point(18, 14);
            INTERVALL_CKECK_NO_OF_FILESLabel.Name = "INTERVALL_CKECK_NO_OF_FILESLabel";
            INTERVALL_CKECK_NO_OF_FILESLabel.Size = new Size(301, 16);
            INTERVALL_CKECK_NO_OF_FILESLabel.TabIndex = 0;
            INTERVALL_CKECK_NO_OF_FILESLabel.Text = "Intervall zur Überprüfung Anzahl Dateien pro Profil:";
            // 
            // GEAENDERTWERLabel
            // 
            GEAENDERTWERLabel.AutoSize = true;
            GEAENDERTWERLabel.Location = new Point(646, 284);
            GEAENDERTWERLabel.Name = "GEAENDERTWERLabel";
            GEAENDERTWERLabel.Size = new Size(91, 16);
            GEAENDERTWERLabel.TabIndex = 2;
            GEAENDERTWERLabel.Text = "Geändert wer:";
            // 
            // GEAENDERTWANNLabel
            // 
            GEAENDERTWANNLabel.AutoSize = true;
            GEAENDERTWANNLabel.Location = new Point(646, 329);
            GEAENDERTWANNLabel.Name = "GEAENDERTWANNLabel";
            GEAENDERTWANNLabel.Size = new Size(100, 16);
            GEAENDERTWANNLabel.TabIndex = 4;
            GEAENDERTWANNLabel.Text = "Geändert wann:";
            // 
            // EMAIL_FROMLabel
            // 
            EMAIL_FROMLabel.AutoSize = true;
            EMAIL_FROMLabel.Location = new Point(6, 23);
            EMAIL_FROMLabel.Name = "EMAIL_FROMLabel";
            EMAIL_FROMLabel.Size = new Size(79, 16);
            EMAIL_FROMLabel.TabIndex = 8;
            EMAIL_FROMLabel.Text = "e-Mail from:";
            // 
            // EMAIL_SMTPLabel
            // 
            EMAIL_SMTPLabel.AutoSize = true;
            EMAIL_SMTPLabel.Location = new Point(7, 68);
            EMAIL_SMTPLabel.Name = "EMAIL_SMTPLabel";
            EMAIL_SMTPLabel.Size = new Size(89, 16);
            EMAIL_SMTPLabel.TabIndex = 10;
            EMAIL_SMTPLabel.Text = "SMTP-Server:";
            // 
            // EMAIL_USERLabel
            // 
            EMAIL_USERLabel.AutoSize = true;
            EMAIL_USERLabel.Location = new Point(6, 113);
            EMAIL_USERLabel.Name = "EMAIL_USERLabel";
            EMAIL_USERLabel.Size = new Size(78, 16);
            EMAIL_USERLabel.TabIndex = 12;
            EMAIL_USERLabel.Text = "e-Mail User:";
            // 
            // EMAIL_PWLabel
            // 
            EMAIL_PWLabel.AutoSize = true;
            EMAIL_PWLabel.Location = new Point(304, 113);
            EMAIL_PWLabel.Name = "EMAIL_PWLabel";
            EMAIL_PWLabel.Size = new Size(107, 16);
            EMAIL_PWLabel.TabIndex = 14;
            EMAIL_PWLabel.Text = "e-Mail Password:";
            // 
            // EMAIL_REMINDER_HEADERLabel
            // 
            EMAIL_REMINDER_HEADERLabel.AutoSize = true;
            EMAIL_REMINDER_HEADERLabel.Location = new Point(7, 158);
            EMAIL_REMINDER_HEADERLabel.Name = "EMAIL_REMINDER_HEADERLabel";
            EMAIL_REMINDER_HEADERLabel.Size = new Size(257, 16);
            EMAIL_REMINDER_HEADERLabel.TabIndex = 16;
            EMAIL_REMINDER_HEADERLabel.Text = "e-Mail Header-Meldung - nur für Reminder:";
            // 
            // EMAIL_REMINDER_FOOTERLabel
            // 
            EMAIL_REMINDER_FOOTERLabel.AutoSize = true;
            EMAIL_REMINDER_FOOTERLabel.Location = new Point(7, 239);
            EMAIL_REMINDER_FOOTERLabel.Name = "EMAIL_REMINDER_FOOTERLabel";
            EMAIL_REMINDER_FOOTERLabel.Size = new Size(200, 16);
            EMAIL_REMINDER_FOOTERLabel.TabIndex = 18;
            EMAIL_REMINDER_FOOTERLabel.Text = "e-Mail Footer - nur für Reminder:";
            // 
            // Label12
            // 
            Label12.AutoSize = true;
            Label12.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Italic, GraphicsUnit.Point, 0);
            Label12.Location = new Point(712, 153);
            Label12.Name = "Label12";
            Label12.Size = new Size(409, 32);
            Label12.TabIndex = 80;
            Label12.Text = "Bitte wählen Sie hier den Vektor-Index den Sie für die Kennzeichnung \r\nder PM-Indizes verwenden wollen:";
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Italic, GraphicsUnit.Point, 0);
            Label7.Location = new Point(712, 215);
            Label7.Name = "Label7";
            Label7.Size = new Size(364, 32);
            Label7.TabIndex = 82;
            Label7.Text = "Bitte wählen Sie hier den Vektor-Index den Sie für das Loggen\r\nder Wertänderungen nutzen wollen:";
            // 
            // VEKTOR_DELIMITERLabel
            // 
            VEKTOR_DELIMITERLabel.AutoSize = true;
            VEKTOR_DELIMITERLabel.Location = new Point(18, 64);
            VEKTOR_DELIMITERLabel.Name = "VEKTOR_DELIMITERLabel";
            VEKTOR_DELIMITERLabel.Size = new Size(158, 16);
            VEKTOR_DELIMITERLabel.TabIndex = 13;
            VEKTOR_DELIMITERLabel.Text = "Trenner für Vektorinhalte:";
            // 
            // ToolStripButton4
            // 
            ToolStripButton4.Alignment = ToolStripItemAlignment.Right;
            ToolStripButton4.Image = My.Resources.Resources.user_red;
            ToolStripButton4.ImageTransparentColor = Color.Magenta;
            ToolStripButton4.Name = "ToolStripButton4";
            ToolStripButton4.Size = new Size(134, 22);
            ToolStripButton4.Text = "AD-User hinzufügen";
            ToolStripButton4.Click += new EventHandler(ToolStripButton4_Click);
            // 
            // GUIDLabel1
            // 
            GUIDLabel1.AutoSize = true;
            GUIDLabel1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            GUIDLabel1.Location = new Point(6, 3);
            GUIDLabel1.Name = "GUIDLabel1";
            GUIDLabel1.Size = new Size(23, 14);
            GUIDLabel1.TabIndex = 0;
            GUIDLabel1.Text = "ID:";
            // 
            // PRENAMELabel
            // 
            PRENAMELabel.AutoSize = true;
            PRENAMELabel.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            PRENAMELabel.Location = new Point(68, 3);
            PRENAMELabel.Name = "PRENAMELabel";
            PRENAMELabel.Size = new Size(60, 14);
            PRENAMELabel.TabIndex = 2;
            PRENAMELabel.Text = "Vorname:";
            // 
            // NAMELabel1
            // 
            NAMELabel1.AutoSize = true;
            NAMELabel1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            NAMELabel1.Location = new Point(265, 3);
            NAMELabel1.Name = "NAMELabel1";
            NAMELabel1.Size = new Size(68, 14);
            NAMELabel1.TabIndex = 4;
            NAMELabel1.Text = "Nachname:";
            // 
            // USERNAMELabel
            // 
            USERNAMELabel.AutoSize = true;
            USERNAMELabel.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            USERNAMELabel.Location = new Point(517, 3);
            USERNAMELabel.Name = "USERNAMELabel";
            USERNAMELabel.Size = new Size(65, 14);
            USERNAMELabel.TabIndex = 6;
            USERNAMELabel.Text = "Username:";
            // 
            // EMAILLabel
            // 
            EMAILLabel.AutoSize = true;
            EMAILLabel.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            EMAILLabel.Location = new Point(68, 48);
            EMAILLabel.Name = "EMAILLabel";
            EMAILLabel.Size = new Size(38, 14);
            EMAILLabel.TabIndex = 8;
            EMAILLabel.Text = "Email:";
            // 
            // ADDED_WHOLabel1
            // 
            ADDED_WHOLabel1.AutoSize = true;
            ADDED_WHOLabel1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            ADDED_WHOLabel1.Location = new Point(68, 139);
            ADDED_WHOLabel1.Name = "ADDED_WHOLabel1";
            ADDED_WHOLabel1.Size = new Size(73, 14);
            ADDED_WHOLabel1.TabIndex = 11;
            ADDED_WHOLabel1.Text = "Erstellt wer:";
            // 
            // ADDED_WHENLabel1
            // 
            ADDED_WHENLabel1.AutoSize = true;
            ADDED_WHENLabel1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            ADDED_WHENLabel1.Location = new Point(68, 94);
            ADDED_WHENLabel1.Name = "ADDED_WHENLabel1";
            ADDED_WHENLabel1.Size = new Size(78, 14);
            ADDED_WHENLabel1.TabIndex = 13;
            ADDED_WHENLabel1.Text = "Erstellt wann";
            // 
            // CHANGED_WHOLabel1
            // 
            CHANGED_WHOLabel1.AutoSize = true;
            CHANGED_WHOLabel1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            CHANGED_WHOLabel1.Location = new Point(265, 139);
            CHANGED_WHOLabel1.Name = "CHANGED_WHOLabel1";
            CHANGED_WHOLabel1.Size = new Size(87, 14);
            CHANGED_WHOLabel1.TabIndex = 15;
            CHANGED_WHOLabel1.Text = "Geändert wer:";
            // 
            // CHANGED_WHENLabel1
            // 
            CHANGED_WHENLabel1.AutoSize = true;
            CHANGED_WHENLabel1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            CHANGED_WHENLabel1.Location = new Point(265, 94);
            CHANGED_WHENLabel1.Name = "CHANGED_WHENLabel1";
            CHANGED_WHENLabel1.Size = new Size(96, 14);
            CHANGED_WHENLabel1.TabIndex = 17;
            CHANGED_WHENLabel1.Text = "Geändert wann:";
            // 
            // BrilaZo
            // 
            BrilaZo.DataSetName = "BrilaZo";
            BrilaZo.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema;
            // 
            // TableAdapterManager
            // 
            TableAdapterManager.BackupDataSetBeforeUpdate = false;
            TableAdapterManager.Connection = null;
            TableAdapterManager.TBPM_CONNECTIONTableAdapter = null;
            TableAdapterManager.TBPM_CONTROL_TABLETableAdapter = null;
            TableAdapterManager.TBPM_ERROR_LOGTableAdapter = null;
            TableAdapterManager.TBPM_FILES_USER_NOT_INDEXEDTableAdapter = null;
            TableAdapterManager.TBPM_KONFIGURATIONTableAdapter = null;
            TableAdapterManager.TBPM_PROFILE_CONTROLSTableAdapter = null;
            TableAdapterManager.TBPM_PROFILE_FILESTableAdapter = null;
            TableAdapterManager.TBPM_PROFILE_FINAL_INDEXINGTableAdapter = null;
            TableAdapterManager.TBPM_PROFILETableAdapter = null;
            TableAdapterManager.TBPM_TYPETableAdapter = null;
            TableAdapterManager.TBPM_USERTableAdapter = null;
            TableAdapterManager.UpdateOrder = BrilaZoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
            // 
            // TBPM_PROFILEBindingSource
            // 
            TBPM_PROFILEBindingSource.DataMember = "TBPM_PROFILE";
            TBPM_PROFILEBindingSource.DataSource = BrilaZo;
            // 
            // TBPM_PROFILETableAdapter
            // 
            TBPM_PROFILETableAdapter.ClearBeforeFill = true;
            // 
            // BindingNavigatorMoveFirstItem
            // 
            BindingNavigatorMoveFirstItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem.Image");
            BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem";
            BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem.Size = new Size(23, 22);
            BindingNavigatorMoveFirstItem.Text = "Erste verschieben";
            // 
            // BindingNavigatorMovePreviousItem
            // 
            BindingNavigatorMovePreviousItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem.Image");
            BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem";
            BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem.Size = new Size(23, 22);
            BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben";
            // 
            // BindingNavigatorSeparator
            // 
            BindingNavigatorSeparator.Name = "BindingNavigatorSeparator";
            BindingNavigatorSeparator.Size = new Size(6, 25);
            // 
            // BindingNavigatorPositionItem
            // 
            BindingNavigatorPositionItem.AccessibleName = "Position";
            BindingNavigatorPositionItem.AutoSize = false;
            BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem";
            BindingNavigatorPositionItem.Size = new Size(58, 23);
            BindingNavigatorPositionItem.Text = "0";
            BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position";
            // 
            // BindingNavigatorCountItem
            // 
            BindingNavigatorCountItem.Name = "BindingNavigatorCountItem";
            BindingNavigatorCountItem.Size = new Size(88, 22);
            BindingNavigatorCountItem.Text = "von {0} Profilen";
            BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente.";
            // 
            // BindingNavigatorSeparator1
            // 
            BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1";
            BindingNavigatorSeparator1.Size = new Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem
            // 
            BindingNavigatorMoveNextItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem.Image");
            BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem";
            BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem.Size = new Size(23, 22);
            BindingNavigatorMoveNextItem.Text = "Nächste verschieben";
            // 
            // BindingNavigatorMoveLastItem
            // 
            BindingNavigatorMoveLastItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem.Image");
            BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem";
            BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem.Size = new Size(23, 22);
            BindingNavigatorMoveLastItem.Text = "Letzte verschieben";
            // 
            // BindingNavigatorSeparator2
            // 
            BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2";
            BindingNavigatorSeparator2.Size = new Size(6, 25);
            // 
            // VWPM_PROFILE_USERBindingNavigatorSaveItem
            // 
            VWPM_PROFILE_USERBindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            VWPM_PROFILE_USERBindingNavigatorSaveItem.Image = (Image)resources.GetObject("VWPM_PROFILE_USERBindingNavigatorSaveItem.Image");
            VWPM_PROFILE_USERBindingNavigatorSaveItem.Name = "VWPM_PROFILE_USERBindingNavigatorSaveItem";
            VWPM_PROFILE_USERBindingNavigatorSaveItem.Size = new Size(23, 22);
            VWPM_PROFILE_USERBindingNavigatorSaveItem.Text = "Daten speichern";
            // 
            // cmbProfiles
            // 
            cmbProfiles.Alignment = ToolStripItemAlignment.Right;
            cmbProfiles.DisplayStyle = ToolStripItemDisplayStyle.Text;
            cmbProfiles.Image = (Image)resources.GetObject("cmbProfiles.Image");
            cmbProfiles.ImageTransparentColor = Color.Magenta;
            cmbProfiles.Name = "cmbProfiles";
            cmbProfiles.Size = new Size(122, 22);
            cmbProfiles.Text = "Kein Profil gewählt";
            // 
            // TBPM_PROFILEBindingNavigator
            // 
            TBPM_PROFILEBindingNavigator.AddNewItem = null;
            TBPM_PROFILEBindingNavigator.BindingSource = TBPM_PROFILEBindingSource;
            TBPM_PROFILEBindingNavigator.CountItem = BindingNavigatorCountItem;
            TBPM_PROFILEBindingNavigator.CountItemFormat = "von {0} Profilen";
            TBPM_PROFILEBindingNavigator.DeleteItem = null;
            TBPM_PROFILEBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem, BindingNavigatorMovePreviousItem, BindingNavigatorSeparator, BindingNavigatorPositionItem, BindingNavigatorCountItem, BindingNavigatorSeparator1, BindingNavigatorMoveNextItem, BindingNavigatorMoveLastItem, BindingNavigatorSeparator2, VWPM_PROFILE_USERBindingNavigatorSaveItem, cmbProfiles, tstrpbtn_add, tstrlblSave, btnRefreshProfiles, ToolStripSeparator1, tsbtnDesigner_open, ToolStripSeparator2, tsbtnProfilkopieren, ToolStripSeparator3, tsbtndeleteProfil });
            TBPM_PROFILEBindingNavigator.Location = new Point(3, 3);
            TBPM_PROFILEBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem;
            TBPM_PROFILEBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem;
            TBPM_PROFILEBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem;
            TBPM_PROFILEBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem;
            TBPM_PROFILEBindingNavigator.Name = "TBPM_PROFILEBindingNavigator";
            TBPM_PROFILEBindingNavigator.PositionItem = BindingNavigatorPositionItem;
            TBPM_PROFILEBindingNavigator.Size = new Size(1244, 25);
            TBPM_PROFILEBindingNavigator.TabIndex = 0;
            TBPM_PROFILEBindingNavigator.Text = "BindingNavigator1";
            // 
            // tstrpbtn_add
            // 
            tstrpbtn_add.DisplayStyle = ToolStripItemDisplayStyle.Image;
            tstrpbtn_add.Image = My.Resources.Resources.add;
            tstrpbtn_add.ImageTransparentColor = Color.Magenta;
            tstrpbtn_add.Name = "tstrpbtn_add";
            tstrpbtn_add.Size = new Size(23, 22);
            tstrpbtn_add.Text = "Hinzufügen";
            // 
            // tstrlblSave
            // 
            tstrlblSave.Alignment = ToolStripItemAlignment.Right;
            tstrlblSave.BackColor = Color.Lime;
            tstrlblSave.ForeColor = Color.Crimson;
            tstrlblSave.Image = My.Resources.Resources.asterisk_yellow;
            tstrlblSave.Name = "tstrlblSave";
            tstrlblSave.Size = new Size(256, 22);
            tstrlblSave.Text = "Änderungen wurden erfolgreich gespeichert";
            // 
            // btnRefreshProfiles
            // 
            btnRefreshProfiles.Image = My.Resources.Resources.refresh_16xLG;
            btnRefreshProfiles.ImageTransparentColor = Color.Magenta;
            btnRefreshProfiles.Name = "btnRefreshProfiles";
            btnRefreshProfiles.Size = new Size(95, 22);
            btnRefreshProfiles.Text = "Aktualisieren";
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new Size(6, 25);
            // 
            // tsbtnDesigner_open
            // 
            tsbtnDesigner_open.Font = new System.Drawing.Font("Segoe UI", 9f, FontStyle.Bold, GraphicsUnit.Point, 0);
            tsbtnDesigner_open.Image = My.Resources.Resources.application_form_edit;
            tsbtnDesigner_open.ImageTransparentColor = Color.Magenta;
            tsbtnDesigner_open.Name = "tsbtnDesigner_open";
            tsbtnDesigner_open.Size = new Size(163, 22);
            tsbtnDesigner_open.Text = "Open Formular Designer";
            // 
            // ToolStripSeparator2
            // 
            ToolStripSeparator2.Name = "ToolStripSeparator2";
            ToolStripSeparator2.Size = new Size(6, 25);
            // 
            // tsbtnProfilkopieren
            // 
            tsbtnProfilkopieren.Image = My.Resources.Resources.page_copy;
            tsbtnProfilkopieren.ImageAlign = ContentAlignment.MiddleLeft;
            tsbtnProfilkopieren.ImageTransparentColor = Color.Magenta;
            tsbtnProfilkopieren.Name = "tsbtnProfilkopieren";
            tsbtnProfilkopieren.Size = new Size(104, 22);
            tsbtnProfilkopieren.Text = "Profil kopieren";
            tsbtnProfilkopieren.TextAlign = ContentAlignment.MiddleRight;
            // 
            // ToolStripSeparator3
            // 
            ToolStripSeparator3.Name = "ToolStripSeparator3";
            ToolStripSeparator3.Size = new Size(6, 25);
            // 
            // tsbtndeleteProfil
            // 
            tsbtndeleteProfil.Image = My.Resources.Resources.delete_12x12;
            tsbtndeleteProfil.ImageAlign = ContentAlignment.MiddleLeft;
            tsbtndeleteProfil.ImageTransparentColor = Color.Magenta;
            tsbtndeleteProfil.Name = "tsbtndeleteProfil";
            tsbtndeleteProfil.Size = new Size(71, 22);
            tsbtndeleteProfil.Text = "Löschen";
            tsbtndeleteProfil.TextAlign = ContentAlignment.MiddleRight;
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label2.Location = new Point(277, 12);
            Label2.Name = "Label2";
            Label2.Size = new Size(67, 16);
            Label2.TabIndex = 77;
            Label2.Text = "Objekttyp:";
            // 
            // cmbObjekttypen
            // 
            cmbObjekttypen.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "WD_OBJECTTYPE", true));
            cmbObjekttypen.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            cmbObjekttypen.FormattingEnabled = true;
            cmbObjekttypen.Location = new Point(280, 31);
            cmbObjekttypen.Name = "cmbObjekttypen";
            cmbObjekttypen.Size = new Size(420, 24);
            cmbObjekttypen.TabIndex = 3;
            // 
            // GroupBox4
            // 
            GroupBox4.Controls.Add(FINAL_PROFILECheckBox);
            GroupBox4.Controls.Add(FINAL_TEXTLabel);
            GroupBox4.Controls.Add(FINAL_TEXTTextBox);
            GroupBox4.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            GroupBox4.ForeColor = Color.DarkRed;
            GroupBox4.Location = new Point(280, 153);
            GroupBox4.Name = "GroupBox4";
            GroupBox4.Size = new Size(420, 100);
            GroupBox4.TabIndex = 75;
            GroupBox4.TabStop = false;
            GroupBox4.Text = "Alternativer Abschlusstext:";
            // 
            // FINAL_PROFILECheckBox
            // 
            FINAL_PROFILECheckBox.DataBindings.Add(new Binding("CheckState", TBPM_PROFILEBindingSource, "FINAL_PROFILE", true));
            FINAL_PROFILECheckBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            FINAL_PROFILECheckBox.Location = new Point(15, 22);
            FINAL_PROFILECheckBox.Name = "FINAL_PROFILECheckBox";
            FINAL_PROFILECheckBox.Size = new Size(104, 24);
            FINAL_PROFILECheckBox.TabIndex = 0;
            FINAL_PROFILECheckBox.Text = "Ja/Nein";
            FINAL_PROFILECheckBox.UseVisualStyleBackColor = true;
            // 
            // FINAL_TEXTTextBox
            // 
            FINAL_TEXTTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "FINAL_TEXT", true));
            FINAL_TEXTTextBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            FINAL_TEXTTextBox.Location = new Point(15, 71);
            FINAL_TEXTTextBox.Name = "FINAL_TEXTTextBox";
            FINAL_TEXTTextBox.Size = new Size(392, 23);
            FINAL_TEXTTextBox.TabIndex = 1;
            // 
            // GroupBox2
            // 
            GroupBox2.Controls.Add(Label1);
            GroupBox2.Controls.Add(cmbType);
            GroupBox2.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            GroupBox2.Location = new Point(280, 259);
            GroupBox2.Name = "GroupBox2";
            GroupBox2.Size = new Size(420, 71);
            GroupBox2.TabIndex = 74;
            GroupBox2.TabStop = false;
            GroupBox2.Text = "Type:";
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            Label1.Location = new Point(6, 19);
            Label1.Name = "Label1";
            Label1.Size = new Size(156, 14);
            Label1.TabIndex = 72;
            Label1.Text = "Definiert die Art des Profils:";
            // 
            // cmbType
            // 
            cmbType.DataBindings.Add(new Binding("SelectedValue", TBPM_PROFILEBindingSource, "TYPE", true));
            cmbType.DataSource = TBPM_TYPEBindingSource;
            cmbType.DisplayMember = "BEZEICHNUNG";
            cmbType.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            cmbType.FormattingEnabled = true;
            cmbType.Location = new Point(9, 41);
            cmbType.Name = "cmbType";
            cmbType.Size = new Size(259, 24);
            cmbType.TabIndex = 0;
            cmbType.ValueMember = "GUID";
            // 
            // TBPM_TYPEBindingSource
            // 
            TBPM_TYPEBindingSource.DataMember = "TBPM_TYPE";
            TBPM_TYPEBindingSource.DataSource = BrilaZo;
            // 
            // GroupBox3
            // 
            GroupBox3.Controls.Add(MOVE2FOLDERTextBox);
            GroupBox3.Controls.Add(btnmovetoFolderDialog);
            GroupBox3.Font = new System.Drawing.Font("Segoe UI", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
            GroupBox3.Location = new Point(15, 28);
            GroupBox3.Name = "GroupBox3";
            GroupBox3.Size = new Size(1007, 57);
            GroupBox3.TabIndex = 73;
            GroupBox3.TabStop = false;
            GroupBox3.Text = "Wählen Sie hier einen Ordner in windream, in welchen die Datei, nach erfolgreicher Indexierung verschoben werden soll:";
            // 
            // MOVE2FOLDERTextBox
            // 
            MOVE2FOLDERTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "MOVE2FOLDER", true));
            MOVE2FOLDERTextBox.Font = new System.Drawing.Font("Segoe UI", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            MOVE2FOLDERTextBox.Location = new Point(9, 21);
            MOVE2FOLDERTextBox.Name = "MOVE2FOLDERTextBox";
            MOVE2FOLDERTextBox.Size = new Size(862, 23);
            MOVE2FOLDERTextBox.TabIndex = 0;
            // 
            // btnmovetoFolderDialog
            // 
            btnmovetoFolderDialog.Font = new System.Drawing.Font("Segoe UI", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            btnmovetoFolderDialog.Location = new Point(877, 19);
            btnmovetoFolderDialog.Name = "btnmovetoFolderDialog";
            btnmovetoFolderDialog.Size = new Size(29, 23);
            btnmovetoFolderDialog.TabIndex = 72;
            btnmovetoFolderDialog.Text = "...";
            btnmovetoFolderDialog.UseVisualStyleBackColor = true;
            // 
            // PRIORITYNumericUpDown
            // 
            PRIORITYNumericUpDown.DataBindings.Add(new Binding("Value", TBPM_PROFILEBindingSource, "PRIORITY", true));
            PRIORITYNumericUpDown.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            PRIORITYNumericUpDown.Location = new Point(974, 78);
            PRIORITYNumericUpDown.Name = "PRIORITYNumericUpDown";
            PRIORITYNumericUpDown.Size = new Size(55, 23);
            PRIORITYNumericUpDown.TabIndex = 5;
            // 
            // btnopenSuche
            // 
            btnopenSuche.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            btnopenSuche.Image = My.Resources.Resources.flag_green;
            btnopenSuche.ImageAlign = ContentAlignment.MiddleLeft;
            btnopenSuche.Location = new Point(1035, 115);
            btnopenSuche.Name = "btnopenSuche";
            btnopenSuche.Padding = new Padding(0, 0, 2, 2);
            btnopenSuche.Size = new Size(115, 36);
            btnopenSuche.TabIndex = 49;
            btnopenSuche.Text = "Teste Suche";
            btnopenSuche.TextAlign = ContentAlignment.MiddleRight;
            btnopenSuche.UseVisualStyleBackColor = true;
            // 
            // btnWDSuche
            // 
            btnWDSuche.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            btnWDSuche.Location = new Point(973, 122);
            btnWDSuche.Name = "btnWDSuche";
            btnWDSuche.Size = new Size(56, 23);
            btnWDSuche.TabIndex = 29;
            btnWDSuche.Text = "...";
            btnWDSuche.UseVisualStyleBackColor = true;
            // 
            // TITLETextBox
            // 
            TITLETextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "TITLE", true));
            TITLETextBox.Location = new Point(510, 48);
            TITLETextBox.Name = "TITLETextBox";
            TITLETextBox.Size = new Size(468, 23);
            TITLETextBox.TabIndex = 1;
            // 
            // PROFILGUIDTextBox
            // 
            PROFILGUIDTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "GUID", true));
            PROFILGUIDTextBox.Location = new Point(9, 47);
            PROFILGUIDTextBox.Name = "PROFILGUIDTextBox";
            PROFILGUIDTextBox.ReadOnly = true;
            PROFILGUIDTextBox.Size = new Size(38, 23);
            PROFILGUIDTextBox.TabIndex = 1;
            // 
            // NAMETextBox
            // 
            NAMETextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "NAME", true));
            NAMETextBox.Location = new Point(61, 47);
            NAMETextBox.Name = "NAMETextBox";
            NAMETextBox.Size = new Size(443, 23);
            NAMETextBox.TabIndex = 0;
            // 
            // DESCRIPTIONTextBox
            // 
            DESCRIPTIONTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "DESCRIPTION", true));
            DESCRIPTIONTextBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            DESCRIPTIONTextBox.Location = new Point(280, 77);
            DESCRIPTIONTextBox.Name = "DESCRIPTIONTextBox";
            DESCRIPTIONTextBox.Size = new Size(685, 23);
            DESCRIPTIONTextBox.TabIndex = 4;
            // 
            // WD_SEARCHTextBox
            // 
            WD_SEARCHTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "WD_SEARCH", true));
            WD_SEARCHTextBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            WD_SEARCHTextBox.Location = new Point(280, 122);
            WD_SEARCHTextBox.Name = "WD_SEARCHTextBox";
            WD_SEARCHTextBox.Size = new Size(688, 23);
            WD_SEARCHTextBox.TabIndex = 6;
            // 
            // ACTIVECheckBox
            // 
            ACTIVECheckBox.BackColor = SystemColors.ControlLightLight;
            ACTIVECheckBox.DataBindings.Add(new Binding("CheckState", TBPM_PROFILEBindingSource, "ACTIVE", true));
            ACTIVECheckBox.Location = new Point(987, 47);
            ACTIVECheckBox.Name = "ACTIVECheckBox";
            ACTIVECheckBox.Size = new Size(65, 24);
            ACTIVECheckBox.TabIndex = 2;
            ACTIVECheckBox.Text = "Aktiv";
            ACTIVECheckBox.UseVisualStyleBackColor = false;
            // 
            // ADDED_WHOTextBox
            // 
            ADDED_WHOTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "ADDED_WHO", true));
            ADDED_WHOTextBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ADDED_WHOTextBox.Location = new Point(280, 356);
            ADDED_WHOTextBox.Name = "ADDED_WHOTextBox";
            ADDED_WHOTextBox.ReadOnly = true;
            ADDED_WHOTextBox.Size = new Size(158, 23);
            ADDED_WHOTextBox.TabIndex = 19;
            // 
            // ADDED_WHENTextBox
            // 
            ADDED_WHENTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "ADDED_WHEN", true));
            ADDED_WHENTextBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ADDED_WHENTextBox.Location = new Point(447, 356);
            ADDED_WHENTextBox.Name = "ADDED_WHENTextBox";
            ADDED_WHENTextBox.ReadOnly = true;
            ADDED_WHENTextBox.Size = new Size(158, 23);
            ADDED_WHENTextBox.TabIndex = 21;
            // 
            // CHANGED_WHOTextBox
            // 
            CHANGED_WHOTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "CHANGED_WHO", true));
            CHANGED_WHOTextBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            CHANGED_WHOTextBox.Location = new Point(611, 356);
            CHANGED_WHOTextBox.Name = "CHANGED_WHOTextBox";
            CHANGED_WHOTextBox.ReadOnly = true;
            CHANGED_WHOTextBox.Size = new Size(161, 23);
            CHANGED_WHOTextBox.TabIndex = 23;
            // 
            // CHANGED_WHENTextBox
            // 
            CHANGED_WHENTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "CHANGED_WHEN", true));
            CHANGED_WHENTextBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            CHANGED_WHENTextBox.Location = new Point(778, 356);
            CHANGED_WHENTextBox.Name = "CHANGED_WHENTextBox";
            CHANGED_WHENTextBox.ReadOnly = true;
            CHANGED_WHENTextBox.Size = new Size(161, 23);
            CHANGED_WHENTextBox.TabIndex = 25;
            // 
            // dlgWindreamsuche
            // 
            dlgWindreamsuche.Filter = "windream-Suche|*.wdf|Alle Dateien|*.*";
            dlgWindreamsuche.RestoreDirectory = true;
            dlgWindreamsuche.Title = "windream-Suche wählen";
            // 
            // TBPM_TYPETableAdapter
            // 
            TBPM_TYPETableAdapter.ClearBeforeFill = true;
            // 
            // TabControl1
            // 
            TabControl1.Controls.Add(TabPage1);
            TabControl1.Controls.Add(TabPage2);
            TabControl1.Controls.Add(TabPage3);
            TabControl1.Controls.Add(TabPage4);
            TabControl1.Dock = DockStyle.Fill;
            TabControl1.Location = new Point(0, 0);
            TabControl1.Name = "TabControl1";
            TabControl1.SelectedIndex = 0;
            TabControl1.Size = new Size(1258, 586);
            TabControl1.TabIndex = 3;
            // 
            // TabPage1
            // 
            TabPage1.Controls.Add(tabctrl_Profilkonfig);
            TabPage1.Controls.Add(TBPM_PROFILEBindingNavigator);
            TabPage1.Controls.Add(GUIDLabel);
            TabPage1.Controls.Add(TITLELabel);
            TabPage1.Controls.Add(TITLETextBox);
            TabPage1.Controls.Add(PROFILGUIDTextBox);
            TabPage1.Controls.Add(ACTIVECheckBox);
            TabPage1.Controls.Add(NAMELabel);
            TabPage1.Controls.Add(NAMETextBox);
            TabPage1.Location = new Point(4, 25);
            TabPage1.Name = "TabPage1";
            TabPage1.Padding = new Padding(3);
            TabPage1.Size = new Size(1250, 557);
            TabPage1.TabIndex = 0;
            TabPage1.Text = "Profil-Verwaltung";
            TabPage1.UseVisualStyleBackColor = true;
            // 
            // tabctrl_Profilkonfig
            // 
            tabctrl_Profilkonfig.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            tabctrl_Profilkonfig.Controls.Add(TabPage5);
            tabctrl_Profilkonfig.Controls.Add(TabPage6);
            tabctrl_Profilkonfig.Location = new Point(9, 77);
            tabctrl_Profilkonfig.Name = "tabctrl_Profilkonfig";
            tabctrl_Profilkonfig.SelectedIndex = 0;
            tabctrl_Profilkonfig.Size = new Size(1235, 474);
            tabctrl_Profilkonfig.TabIndex = 79;
            // 
            // TabPage5
            // 
            TabPage5.AutoScroll = true;
            TabPage5.Controls.Add(GridControl1);
            TabPage5.Controls.Add(Button3);
            TabPage5.Controls.Add(cmbLOGIndex);
            TabPage5.Controls.Add(Label7);
            TabPage5.Controls.Add(PM_VEKTOR_INDEXComboBox);
            TabPage5.Controls.Add(Label12);
            TabPage5.Controls.Add(Label2);
            TabPage5.Controls.Add(SORT_BY_LATESTCheckBox);
            TabPage5.Controls.Add(DESCRIPTIONTextBox);
            TabPage5.Controls.Add(DESCRIPTIONLabel);
            TabPage5.Controls.Add(WD_SEARCHLabel);
            TabPage5.Controls.Add(cmbObjekttypen);
            TabPage5.Controls.Add(WD_SEARCHTextBox);
            TabPage5.Controls.Add(PRIORITYLabel);
            TabPage5.Controls.Add(GroupBox4);
            TabPage5.Controls.Add(ADDED_WHOLabel);
            TabPage5.Controls.Add(CHANGED_WHENTextBox);
            TabPage5.Controls.Add(ADDED_WHOTextBox);
            TabPage5.Controls.Add(GroupBox2);
            TabPage5.Controls.Add(ADDED_WHENLabel);
            TabPage5.Controls.Add(CHANGED_WHENLabel);
            TabPage5.Controls.Add(btnWDSuche);
            TabPage5.Controls.Add(ADDED_WHENTextBox);
            TabPage5.Controls.Add(CHANGED_WHOTextBox);
            TabPage5.Controls.Add(btnopenSuche);
            TabPage5.Controls.Add(PRIORITYNumericUpDown);
            TabPage5.Controls.Add(CHANGED_WHOLabel);
            TabPage5.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            TabPage5.Location = new Point(4, 25);
            TabPage5.Name = "TabPage5";
            TabPage5.Padding = new Padding(3);
            TabPage5.Size = new Size(1216, 441);
            TabPage5.TabIndex = 0;
            TabPage5.Text = "Allgemeine Profilangaben:";
            TabPage5.UseVisualStyleBackColor = true;
            // 
            // GridControl1
            // 
            GridControl1.DataSource = TBPM_PROFILEBindingSource;
            GridControl1.Location = new Point(6, 12);
            GridControl1.MainView = GridView1;
            GridControl1.Name = "GridControl1";
            GridControl1.Size = new Size(268, 367);
            GridControl1.TabIndex = 84;
            GridControl1.ViewCollection.AddRange(new BaseView[] { GridView1 });
            // 
            // GridView1
            // 
            GridView1.Appearance.EvenRow.BackColor = Color.Cyan;
            GridView1.Appearance.EvenRow.Options.UseBackColor = true;
            GridView1.Appearance.FocusedRow.BackColor = Color.Fuchsia;
            GridView1.Appearance.FocusedRow.Options.UseBackColor = true;
            GridView1.Columns.AddRange(new DevExpress.XtraGrid.Columns.GridColumn[] { colNAME, colTITLE });
            GridView1.GridControl = GridControl1;
            GridView1.Name = "GridView1";
            GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.False;
            GridView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.False;
            GridView1.OptionsBehavior.Editable = false;
            GridView1.OptionsClipboard.CopyColumnHeaders = DevExpress.Utils.DefaultBoolean.False;
            GridView1.OptionsSelection.EnableAppearanceFocusedCell = false;
            GridView1.OptionsView.ColumnAutoWidth = false;
            GridView1.OptionsView.EnableAppearanceEvenRow = true;
            GridView1.OptionsView.ShowAutoFilterRow = true;
            GridView1.OptionsView.ShowGroupPanel = false;
            // 
            // colNAME
            // 
            colNAME.Caption = "Profil-Name";
            colNAME.FieldName = "NAME";
            colNAME.Name = "colNAME";
            colNAME.Visible = true;
            colNAME.VisibleIndex = 0;
            colNAME.Width = 166;
            // 
            // colTITLE
            // 
            colTITLE.Caption = "Titel";
            colTITLE.FieldName = "TITLE";
            colTITLE.Name = "colTITLE";
            colTITLE.Visible = true;
            colTITLE.VisibleIndex = 1;
            // 
            // Button3
            // 
            Button3.BackColor = Color.Transparent;
            Button3.Font = new System.Drawing.Font("Tahoma", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Button3.Image = My.Resources.Resources.Files_7954;
            Button3.ImageAlign = ContentAlignment.MiddleLeft;
            Button3.Location = new Point(1069, 25);
            Button3.Name = "Button3";
            Button3.Size = new Size(139, 34);
            Button3.TabIndex = 81;
            Button3.Text = "Daten zu Profil entfernen";
            Button3.TextAlign = ContentAlignment.MiddleRight;
            Button3.UseVisualStyleBackColor = false;
            // 
            // cmbLOGIndex
            // 
            cmbLOGIndex.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "LOG_INDEX", true));
            cmbLOGIndex.FormattingEnabled = true;
            cmbLOGIndex.Location = new Point(715, 250);
            cmbLOGIndex.Name = "cmbLOGIndex";
            cmbLOGIndex.Size = new Size(230, 24);
            cmbLOGIndex.TabIndex = 83;
            // 
            // PM_VEKTOR_INDEXComboBox
            // 
            PM_VEKTOR_INDEXComboBox.DataBindings.Add(new Binding("Text", TBPM_PROFILEBindingSource, "PM_VEKTOR_INDEX", true));
            PM_VEKTOR_INDEXComboBox.FormattingEnabled = true;
            PM_VEKTOR_INDEXComboBox.Location = new Point(715, 188);
            PM_VEKTOR_INDEXComboBox.Name = "PM_VEKTOR_INDEXComboBox";
            PM_VEKTOR_INDEXComboBox.Size = new Size(230, 24);
            PM_VEKTOR_INDEXComboBox.TabIndex = 81;
            // 
            // SORT_BY_LATESTCheckBox
            // 
            SORT_BY_LATESTCheckBox.DataBindings.Add(new Binding("CheckState", TBPM_PROFILEBindingSource, "SORT_BY_LATEST", true));
            SORT_BY_LATESTCheckBox.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            SORT_BY_LATESTCheckBox.Location = new Point(715, 31);
            SORT_BY_LATESTCheckBox.Name = "SORT_BY_LATESTCheckBox";
            SORT_BY_LATESTCheckBox.Size = new Size(238, 24);
            SORT_BY_LATESTCheckBox.TabIndex = 78;
            SORT_BY_LATESTCheckBox.Text = "Neueste Dokumente zuerst anzeigen";
            SORT_BY_LATESTCheckBox.UseVisualStyleBackColor = true;
            // 
            // TabPage6
            // 
            TabPage6.AutoScroll = true;
            TabPage6.BackColor = Color.WhiteSmoke;
            TabPage6.Controls.Add(Button1);
            TabPage6.Controls.Add(TabControlFinalIndices);
            TabPage6.Controls.Add(Label13);
            TabPage6.Controls.Add(TBPM_PROFILE_FINAL_INDEXINGBindingNavigator);
            TabPage6.Controls.Add(TBPM_PROFILE_FINAL_INDEXINGDataGridView);
            TabPage6.Controls.Add(Label6);
            TabPage6.Controls.Add(Label5);
            TabPage6.Controls.Add(GroupBox3);
            TabPage6.Location = new Point(4, 25);
            TabPage6.Name = "TabPage6";
            TabPage6.Padding = new Padding(3);
            TabPage6.Size = new Size(1227, 445);
            TabPage6.TabIndex = 1;
            TabPage6.Text = "Aktionen nach erfolgreicher Indexierung:";
            // 
            // Button1
            // 
            Button1.Image = (Image)resources.GetObject("Button1.Image");
            Button1.ImageAlign = ContentAlignment.MiddleLeft;
            Button1.Location = new Point(772, 100);
            Button1.Name = "Button1";
            Button1.Size = new Size(114, 30);
            Button1.TabIndex = 91;
            Button1.Text = "Editor Detail";
            Button1.TextAlign = ContentAlignment.MiddleRight;
            Button1.UseVisualStyleBackColor = true;
            // 
            // TabControlFinalIndices
            // 
            TabControlFinalIndices.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            TabControlFinalIndices.Controls.Add(TabPage9);
            TabControlFinalIndices.Controls.Add(TabPage10);
            TabControlFinalIndices.Enabled = false;
            TabControlFinalIndices.Location = new Point(674, 166);
            TabControlFinalIndices.Name = "TabControlFinalIndices";
            TabControlFinalIndices.SelectedIndex = 0;
            TabControlFinalIndices.Size = new Size(553, 279);
            TabControlFinalIndices.TabIndex = 90;
            // 
            // TabPage9
            // 
            TabPage9.Controls.Add(CheckBoxPMVEKTOR);
            TabPage9.Controls.Add(lblSaveFinalIndex);
            TabPage9.Controls.Add(lblIndexPMVektor);
            TabPage9.Controls.Add(Label11);
            TabPage9.Controls.Add(txtBezeichner);
            TabPage9.Controls.Add(Label10);
            TabPage9.Controls.Add(cmbIndexe);
            TabPage9.Controls.Add(Label9);
            TabPage9.Controls.Add(lblIndex);
            TabPage9.Controls.Add(grbxSystemStamps);
            TabPage9.Controls.Add(txtindexwert_final);
            TabPage9.Controls.Add(btnInsert_FinalIndex);
            TabPage9.Controls.Add(chkbxfinalIndex);
            TabPage9.Location = new Point(4, 25);
            TabPage9.Name = "TabPage9";
            TabPage9.Padding = new Padding(3);
            TabPage9.Size = new Size(531, 264);
            TabPage9.TabIndex = 0;
            TabPage9.Text = "Fester Wert";
            TabPage9.UseVisualStyleBackColor = true;
            // 
            // CheckBoxPMVEKTOR
            // 
            CheckBoxPMVEKTOR.AutoSize = true;
            CheckBoxPMVEKTOR.Location = new Point(193, 27);
            CheckBoxPMVEKTOR.Name = "CheckBoxPMVEKTOR";
            CheckBoxPMVEKTOR.Size = new Size(199, 20);
            CheckBoxPMVEKTOR.TabIndex = 87;
            CheckBoxPMVEKTOR.Text = "Wert in Vektorindex schreiben";
            CheckBoxPMVEKTOR.UseVisualStyleBackColor = true;
            // 
            // lblSaveFinalIndex
            // 
            lblSaveFinalIndex.AutoSize = true;
            lblSaveFinalIndex.BackColor = Color.Yellow;
            lblSaveFinalIndex.Location = new Point(24, 135);
            lblSaveFinalIndex.Name = "lblSaveFinalIndex";
            lblSaveFinalIndex.Size = new Size(45, 16);
            lblSaveFinalIndex.TabIndex = 89;
            lblSaveFinalIndex.Text = "Label4";
            lblSaveFinalIndex.Visible = false;
            // 
            // lblIndexPMVektor
            // 
            lblIndexPMVektor.AutoSize = true;
            lblIndexPMVektor.Location = new Point(24, 3);
            lblIndexPMVektor.Name = "lblIndexPMVektor";
            lblIndexPMVektor.Size = new Size(89, 16);
            lblIndexPMVektor.TabIndex = 78;
            lblIndexPMVektor.Text = "Index wählen:";
            // 
            // Label11
            // 
            Label11.AutoSize = true;
            Label11.Location = new Point(7, 108);
            Label11.Name = "Label11";
            Label11.Size = new Size(19, 16);
            Label11.TabIndex = 86;
            Label11.Text = "3.";
            // 
            // txtBezeichner
            // 
            txtBezeichner.Location = new Point(27, 27);
            txtBezeichner.Name = "txtBezeichner";
            txtBezeichner.Size = new Size(160, 23);
            txtBezeichner.TabIndex = 88;
            txtBezeichner.Visible = false;
            // 
            // Label10
            // 
            Label10.AutoSize = true;
            Label10.Location = new Point(7, 52);
            Label10.Name = "Label10";
            Label10.Size = new Size(19, 16);
            Label10.TabIndex = 85;
            Label10.Text = "2.";
            // 
            // cmbIndexe
            // 
            cmbIndexe.FormattingEnabled = true;
            cmbIndexe.Location = new Point(27, 25);
            cmbIndexe.Name = "cmbIndexe";
            cmbIndexe.Size = new Size(160, 24);
            cmbIndexe.TabIndex = 77;
            // 
            // Label9
            // 
            Label9.AutoSize = true;
            Label9.Location = new Point(7, 3);
            Label9.Name = "Label9";
            Label9.Size = new Size(19, 16);
            Label9.TabIndex = 84;
            Label9.Text = "1.";
            // 
            // lblIndex
            // 
            lblIndex.AutoSize = true;
            lblIndex.Location = new Point(24, 52);
            lblIndex.Name = "lblIndex";
            lblIndex.Size = new Size(21, 16);
            lblIndex.TabIndex = 79;
            lblIndex.Text = "sd";
            lblIndex.Visible = false;
            // 
            // grbxSystemStamps
            // 
            grbxSystemStamps.Controls.Add(btnStampDate);
            grbxSystemStamps.Controls.Add(btnStampUser);
            grbxSystemStamps.Location = new Point(298, 52);
            grbxSystemStamps.Name = "grbxSystemStamps";
            grbxSystemStamps.Size = new Size(153, 80);
            grbxSystemStamps.TabIndex = 83;
            grbxSystemStamps.TabStop = false;
            grbxSystemStamps.Text = "System-Stamps";
            grbxSystemStamps.Visible = false;
            // 
            // btnStampDate
            // 
            btnStampDate.Image = My.Resources.Resources.world_link;
            btnStampDate.ImageAlign = ContentAlignment.MiddleLeft;
            btnStampDate.Location = new Point(9, 51);
            btnStampDate.Name = "btnStampDate";
            btnStampDate.Size = new Size(119, 29);
            btnStampDate.TabIndex = 1;
            btnStampDate.Text = "Datumstempel";
            btnStampDate.TextAlign = ContentAlignment.MiddleRight;
            btnStampDate.UseVisualStyleBackColor = true;
            // 
            // btnStampUser
            // 
            btnStampUser.Image = My.Resources.Resources.user;
            btnStampUser.ImageAlign = ContentAlignment.MiddleLeft;
            btnStampUser.Location = new Point(9, 22);
            btnStampUser.Name = "btnStampUser";
            btnStampUser.Size = new Size(119, 23);
            btnStampUser.TabIndex = 0;
            btnStampUser.Text = "Username";
            btnStampUser.TextAlign = ContentAlignment.MiddleRight;
            btnStampUser.UseVisualStyleBackColor = true;
            // 
            // txtindexwert_final
            // 
            txtindexwert_final.Location = new Point(27, 74);
            txtindexwert_final.Name = "txtindexwert_final";
            txtindexwert_final.Size = new Size(100, 23);
            txtindexwert_final.TabIndex = 80;
            txtindexwert_final.Visible = false;
            // 
            // btnInsert_FinalIndex
            // 
            btnInsert_FinalIndex.Image = My.Resources.Resources.add;
            btnInsert_FinalIndex.ImageAlign = ContentAlignment.MiddleLeft;
            btnInsert_FinalIndex.Location = new Point(27, 101);
            btnInsert_FinalIndex.Name = "btnInsert_FinalIndex";
            btnInsert_FinalIndex.Size = new Size(136, 31);
            btnInsert_FinalIndex.TabIndex = 82;
            btnInsert_FinalIndex.Text = "Index einfügen";
            btnInsert_FinalIndex.TextAlign = ContentAlignment.MiddleRight;
            btnInsert_FinalIndex.UseVisualStyleBackColor = true;
            // 
            // chkbxfinalIndex
            // 
            chkbxfinalIndex.AutoSize = true;
            chkbxfinalIndex.Location = new Point(27, 79);
            chkbxfinalIndex.Name = "chkbxfinalIndex";
            chkbxfinalIndex.Size = new Size(15, 14);
            chkbxfinalIndex.TabIndex = 81;
            chkbxfinalIndex.UseVisualStyleBackColor = true;
            chkbxfinalIndex.Visible = false;
            // 
            // TabPage10
            // 
            TabPage10.AutoScroll = true;
            TabPage10.Controls.Add(btnEditor);
            TabPage10.Controls.Add(Label15);
            TabPage10.Controls.Add(cmbIndexe2);
            TabPage10.Controls.Add(btnSaveSQLCommand);
            TabPage10.Controls.Add(SQL_COMMANDTextBox);
            TabPage10.Controls.Add(btnShowConnections);
            TabPage10.Controls.Add(Label14);
            TabPage10.Controls.Add(cmbConnection);
            TabPage10.Controls.Add(Label4);
            TabPage10.Location = new Point(4, 25);
            TabPage10.Name = "TabPage10";
            TabPage10.Padding = new Padding(3);
            TabPage10.Size = new Size(545, 250);
            TabPage10.TabIndex = 1;
            TabPage10.Text = "Dynamisches SQL";
            TabPage10.UseVisualStyleBackColor = true;
            // 
            // btnEditor
            // 
            btnEditor.Image = (Image)resources.GetObject("btnEditor.Image");
            btnEditor.ImageAlign = ContentAlignment.MiddleLeft;
            btnEditor.Location = new Point(110, 217);
            btnEditor.Name = "btnEditor";
            btnEditor.Size = new Size(114, 30);
            btnEditor.TabIndex = 80;
            btnEditor.Text = "Editor Detail";
            btnEditor.TextAlign = ContentAlignment.MiddleRight;
            btnEditor.UseVisualStyleBackColor = true;
            // 
            // Label15
            // 
            Label15.AutoSize = true;
            Label15.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label15.Location = new Point(328, 3);
            Label15.Name = "Label15";
            Label15.Size = new Size(44, 16);
            Label15.TabIndex = 79;
            Label15.Text = "Index:";
            // 
            // cmbIndexe2
            // 
            cmbIndexe2.FormattingEnabled = true;
            cmbIndexe2.Location = new Point(331, 22);
            cmbIndexe2.Name = "cmbIndexe2";
            cmbIndexe2.Size = new Size(194, 24);
            cmbIndexe2.TabIndex = 78;
            // 
            // btnSaveSQLCommand
            // 
            btnSaveSQLCommand.Image = (Image)resources.GetObject("btnSaveSQLCommand.Image");
            btnSaveSQLCommand.ImageAlign = ContentAlignment.MiddleLeft;
            btnSaveSQLCommand.Location = new Point(9, 216);
            btnSaveSQLCommand.Name = "btnSaveSQLCommand";
            btnSaveSQLCommand.Size = new Size(95, 30);
            btnSaveSQLCommand.TabIndex = 11;
            btnSaveSQLCommand.Text = "Speichern";
            btnSaveSQLCommand.TextAlign = ContentAlignment.MiddleRight;
            btnSaveSQLCommand.UseVisualStyleBackColor = true;
            // 
            // SQL_COMMANDTextBox
            // 
            SQL_COMMANDTextBox.DataBindings.Add(new Binding("Text", TBPM_PROFILE_FINAL_INDEXINGBindingSource, "SQL_COMMAND", true));
            SQL_COMMANDTextBox.Font = new System.Drawing.Font("Courier New", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            SQL_COMMANDTextBox.Location = new Point(9, 68);
            SQL_COMMANDTextBox.Multiline = true;
            SQL_COMMANDTextBox.Name = "SQL_COMMANDTextBox";
            SQL_COMMANDTextBox.Size = new Size(516, 142);
            SQL_COMMANDTextBox.TabIndex = 10;
            // 
            // TBPM_PROFILE_FINAL_INDEXINGBindingSource
            // 
            TBPM_PROFILE_FINAL_INDEXINGBindingSource.DataMember = "TBPM_PROFILE_FINAL_INDEXING";
            TBPM_PROFILE_FINAL_INDEXINGBindingSource.DataSource = BrilaZo;
            // 
            // btnShowConnections
            // 
            btnShowConnections.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            btnShowConnections.Image = My.Resources.Resources.database_go1;
            btnShowConnections.ImageAlign = ContentAlignment.MiddleLeft;
            btnShowConnections.Location = new Point(218, 22);
            btnShowConnections.Name = "btnShowConnections";
            btnShowConnections.Size = new Size(107, 24);
            btnShowConnections.TabIndex = 9;
            btnShowConnections.Text = "Connections";
            btnShowConnections.TextAlign = ContentAlignment.MiddleRight;
            btnShowConnections.UseVisualStyleBackColor = true;
            // 
            // Label14
            // 
            Label14.AutoSize = true;
            Label14.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Label14.Location = new Point(6, 3);
            Label14.Name = "Label14";
            Label14.Size = new Size(76, 16);
            Label14.TabIndex = 8;
            Label14.Text = "Connection:";
            // 
            // cmbConnection
            // 
            cmbConnection.DataBindings.Add(new Binding("SelectedValue", TBPM_PROFILE_FINAL_INDEXINGBindingSource, "CONNECTION_ID", true));
            cmbConnection.DataSource = TBPM_CONNECTIONBindingSource;
            cmbConnection.DisplayMember = "BEZEICHNUNG";
            cmbConnection.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            cmbConnection.FormattingEnabled = true;
            cmbConnection.Location = new Point(9, 23);
            cmbConnection.Name = "cmbConnection";
            cmbConnection.Size = new Size(203, 24);
            cmbConnection.TabIndex = 7;
            cmbConnection.ValueMember = "GUID";
            // 
            // TBPM_CONNECTIONBindingSource
            // 
            TBPM_CONNECTIONBindingSource.DataMember = "TBPM_CONNECTION";
            TBPM_CONNECTIONBindingSource.DataSource = BrilaZo;
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.Location = new Point(5, 49);
            Label4.Name = "Label4";
            Label4.Size = new Size(99, 16);
            Label4.TabIndex = 0;
            Label4.Text = "SQL-Command:";
            // 
            // Label13
            // 
            Label13.AutoSize = true;
            Label13.Font = new System.Drawing.Font("Segoe UI", 9.75f, FontStyle.Italic, GraphicsUnit.Point, 0);
            Label13.Location = new Point(12, 8);
            Label13.Name = "Label13";
            Label13.Size = new Size(497, 17);
            Label13.TabIndex = 79;
            Label13.Text = "Definieren Sie hier Aktionen welche nach erfolgreicher Indexierung durchgeführt werden:";
            // 
            // TBPM_PROFILE_FINAL_INDEXINGBindingNavigator
            // 
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.AddNewItem = null;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.BindingSource = TBPM_PROFILE_FINAL_INDEXINGBindingSource;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.CountItem = BindingNavigatorCountItem4;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.DeleteItem = null;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.Dock = DockStyle.None;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem4, BindingNavigatorMovePreviousItem4, BindingNavigatorSeparator12, BindingNavigatorPositionItem4, BindingNavigatorCountItem4, BindingNavigatorSeparator13, BindingNavigatorMoveNextItem4, BindingNavigatorMoveLastItem4, BindingNavigatorSeparator14, ToolStripButton2, ToolStripButton3, ToolStripButton1 });
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.Location = new Point(13, 138);
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem4;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem4;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem4;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem4;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.Name = "TBPM_PROFILE_FINAL_INDEXINGBindingNavigator";
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.PositionItem = BindingNavigatorPositionItem4;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.Size = new Size(568, 25);
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.TabIndex = 76;
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.Text = "BindingNavigator1";
            // 
            // BindingNavigatorCountItem4
            // 
            BindingNavigatorCountItem4.Name = "BindingNavigatorCountItem4";
            BindingNavigatorCountItem4.Size = new Size(44, 22);
            BindingNavigatorCountItem4.Text = "von {0}";
            BindingNavigatorCountItem4.ToolTipText = "Die Gesamtanzahl der Elemente.";
            // 
            // BindingNavigatorMoveFirstItem4
            // 
            BindingNavigatorMoveFirstItem4.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem4.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem4.Image");
            BindingNavigatorMoveFirstItem4.Name = "BindingNavigatorMoveFirstItem4";
            BindingNavigatorMoveFirstItem4.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem4.Size = new Size(23, 22);
            BindingNavigatorMoveFirstItem4.Text = "Erste verschieben";
            // 
            // BindingNavigatorMovePreviousItem4
            // 
            BindingNavigatorMovePreviousItem4.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem4.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem4.Image");
            BindingNavigatorMovePreviousItem4.Name = "BindingNavigatorMovePreviousItem4";
            BindingNavigatorMovePreviousItem4.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem4.Size = new Size(23, 22);
            BindingNavigatorMovePreviousItem4.Text = "Vorherige verschieben";
            // 
            // BindingNavigatorSeparator12
            // 
            BindingNavigatorSeparator12.Name = "BindingNavigatorSeparator12";
            BindingNavigatorSeparator12.Size = new Size(6, 25);
            // 
            // BindingNavigatorPositionItem4
            // 
            BindingNavigatorPositionItem4.AccessibleName = "Position";
            BindingNavigatorPositionItem4.AutoSize = false;
            BindingNavigatorPositionItem4.Name = "BindingNavigatorPositionItem4";
            BindingNavigatorPositionItem4.Size = new Size(50, 23);
            BindingNavigatorPositionItem4.Text = "0";
            BindingNavigatorPositionItem4.ToolTipText = "Aktuelle Position";
            // 
            // BindingNavigatorSeparator13
            // 
            BindingNavigatorSeparator13.Name = "BindingNavigatorSeparator13";
            BindingNavigatorSeparator13.Size = new Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem4
            // 
            BindingNavigatorMoveNextItem4.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem4.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem4.Image");
            BindingNavigatorMoveNextItem4.Name = "BindingNavigatorMoveNextItem4";
            BindingNavigatorMoveNextItem4.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem4.Size = new Size(23, 22);
            BindingNavigatorMoveNextItem4.Text = "Nächste verschieben";
            // 
            // BindingNavigatorMoveLastItem4
            // 
            BindingNavigatorMoveLastItem4.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem4.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem4.Image");
            BindingNavigatorMoveLastItem4.Name = "BindingNavigatorMoveLastItem4";
            BindingNavigatorMoveLastItem4.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem4.Size = new Size(23, 22);
            BindingNavigatorMoveLastItem4.Text = "Letzte verschieben";
            // 
            // BindingNavigatorSeparator14
            // 
            BindingNavigatorSeparator14.Name = "BindingNavigatorSeparator14";
            BindingNavigatorSeparator14.Size = new Size(6, 25);
            // 
            // ToolStripButton2
            // 
            ToolStripButton2.Image = My.Resources.Resources.add;
            ToolStripButton2.ImageAlign = ContentAlignment.MiddleLeft;
            ToolStripButton2.ImageTransparentColor = Color.Magenta;
            ToolStripButton2.Name = "ToolStripButton2";
            ToolStripButton2.Size = new Size(156, 22);
            ToolStripButton2.Text = "Neuen Index hinzufügen";
            // 
            // ToolStripButton3
            // 
            ToolStripButton3.Image = My.Resources.Resources.delete_12x12;
            ToolStripButton3.ImageAlign = ContentAlignment.MiddleLeft;
            ToolStripButton3.ImageTransparentColor = Color.Magenta;
            ToolStripButton3.Name = "ToolStripButton3";
            ToolStripButton3.Size = new Size(99, 22);
            ToolStripButton3.Text = "Index löschen";
            // 
            // ToolStripButton1
            // 
            ToolStripButton1.Image = My.Resources.Resources.refresh_16xMD;
            ToolStripButton1.ImageAlign = ContentAlignment.MiddleLeft;
            ToolStripButton1.ImageTransparentColor = Color.Magenta;
            ToolStripButton1.Name = "ToolStripButton1";
            ToolStripButton1.Size = new Size(95, 22);
            ToolStripButton1.Text = "Aktualisieren";
            ToolStripButton1.TextAlign = ContentAlignment.MiddleRight;
            // 
            // TBPM_PROFILE_FINAL_INDEXINGDataGridView
            // 
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.AllowUserToAddRows = false;
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.AllowUserToDeleteRows = false;
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left;
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.AutoGenerateColumns = false;
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.Columns.AddRange(new DataGridViewColumn[] { GUID, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn29 });
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.DataSource = TBPM_PROFILE_FINAL_INDEXINGBindingSource;
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.Location = new Point(15, 166);
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.MultiSelect = false;
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.Name = "TBPM_PROFILE_FINAL_INDEXINGDataGridView";
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.Size = new Size(653, 297);
            TBPM_PROFILE_FINAL_INDEXINGDataGridView.TabIndex = 75;
            // 
            // GUID
            // 
            GUID.DataPropertyName = "GUID";
            GUID.Frozen = true;
            GUID.HeaderText = "ID";
            GUID.Name = "GUID";
            GUID.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn26
            // 
            DataGridViewTextBoxColumn26.DataPropertyName = "INDEXNAME";
            DataGridViewTextBoxColumn26.HeaderText = "Indexname";
            DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26";
            // 
            // DataGridViewTextBoxColumn27
            // 
            DataGridViewTextBoxColumn27.DataPropertyName = "VALUE";
            DataGridViewTextBoxColumn27.HeaderText = "Value";
            DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27";
            // 
            // DataGridViewTextBoxColumn28
            // 
            DataGridViewTextBoxColumn28.DataPropertyName = "ADDED_WHO";
            DataGridViewTextBoxColumn28.HeaderText = "Erstellt wer";
            DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28";
            DataGridViewTextBoxColumn28.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn29
            // 
            DataGridViewTextBoxColumn29.DataPropertyName = "ADDED_WHEN";
            DataGridViewTextBoxColumn29.HeaderText = "Erstellt wann";
            DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29";
            DataGridViewTextBoxColumn29.ReadOnly = true;
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.Font = new System.Drawing.Font("Segoe UI", 9.75f, FontStyle.Italic, GraphicsUnit.Point, 0);
            Label6.Location = new Point(12, 113);
            Label6.Name = "Label6";
            Label6.Size = new Size(583, 17);
            Label6.TabIndex = 75;
            Label6.Text = "Diese Indexe werden nach erfolgreicher Indexierung automatisch bei dem indexierten Dokument gesetzt.";
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.Font = new System.Drawing.Font("Tahoma", 12f, FontStyle.Bold, GraphicsUnit.Point, 0);
            Label5.Location = new Point(11, 88);
            Label5.Name = "Label5";
            Label5.Size = new Size(120, 19);
            Label5.TabIndex = 74;
            Label5.Text = "Finale Indexe";
            // 
            // TabPage2
            // 
            TabPage2.Controls.Add(SplitContainerProfilzuordnung);
            TabPage2.Location = new Point(4, 25);
            TabPage2.Name = "TabPage2";
            TabPage2.Padding = new Padding(3);
            TabPage2.Size = new Size(1239, 553);
            TabPage2.TabIndex = 1;
            TabPage2.Text = "Profilzuordnung und Userverwaltung";
            TabPage2.UseVisualStyleBackColor = true;
            // 
            // SplitContainerProfilzuordnung
            // 
            SplitContainerProfilzuordnung.Dock = DockStyle.Fill;
            SplitContainerProfilzuordnung.Location = new Point(3, 3);
            SplitContainerProfilzuordnung.Name = "SplitContainerProfilzuordnung";
            // 
            // SplitContainerProfilzuordnung.Panel1
            // 
            SplitContainerProfilzuordnung.Panel1.Controls.Add(TBPM_PROFILE_ZuordnungDataGridView);
            SplitContainerProfilzuordnung.Panel1.Controls.Add(TBPM_PROFILE_ZuordnungBindingNavigator);
            // 
            // SplitContainerProfilzuordnung.Panel2
            // 
            SplitContainerProfilzuordnung.Panel2.Controls.Add(SplitContainer_Profilzuordnung2);
            SplitContainerProfilzuordnung.Size = new Size(1233, 547);
            SplitContainerProfilzuordnung.SplitterDistance = 339;
            SplitContainerProfilzuordnung.TabIndex = 0;
            // 
            // TBPM_PROFILE_ZuordnungDataGridView
            // 
            TBPM_PROFILE_ZuordnungDataGridView.AllowUserToAddRows = false;
            TBPM_PROFILE_ZuordnungDataGridView.AllowUserToDeleteRows = false;
            TBPM_PROFILE_ZuordnungDataGridView.AllowUserToOrderColumns = true;
            DataGridViewCellStyle1.BackColor = Color.Cyan;
            TBPM_PROFILE_ZuordnungDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1;
            TBPM_PROFILE_ZuordnungDataGridView.AutoGenerateColumns = false;
            TBPM_PROFILE_ZuordnungDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TBPM_PROFILE_ZuordnungDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2 });
            TBPM_PROFILE_ZuordnungDataGridView.DataSource = TBPM_PROFILEBindingSource;
            TBPM_PROFILE_ZuordnungDataGridView.Dock = DockStyle.Fill;
            TBPM_PROFILE_ZuordnungDataGridView.Location = new Point(0, 25);
            TBPM_PROFILE_ZuordnungDataGridView.MultiSelect = false;
            TBPM_PROFILE_ZuordnungDataGridView.Name = "TBPM_PROFILE_ZuordnungDataGridView";
            TBPM_PROFILE_ZuordnungDataGridView.ReadOnly = true;
            TBPM_PROFILE_ZuordnungDataGridView.Size = new Size(339, 522);
            TBPM_PROFILE_ZuordnungDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn1
            // 
            DataGridViewTextBoxColumn1.DataPropertyName = "GUID";
            DataGridViewTextBoxColumn1.HeaderText = "ID";
            DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1";
            DataGridViewTextBoxColumn1.ReadOnly = true;
            DataGridViewTextBoxColumn1.Width = 70;
            // 
            // DataGridViewTextBoxColumn2
            // 
            DataGridViewTextBoxColumn2.DataPropertyName = "NAME";
            DataGridViewTextBoxColumn2.HeaderText = "Profilname";
            DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2";
            DataGridViewTextBoxColumn2.ReadOnly = true;
            DataGridViewTextBoxColumn2.Width = 180;
            // 
            // TBPM_PROFILE_ZuordnungBindingNavigator
            // 
            TBPM_PROFILE_ZuordnungBindingNavigator.AddNewItem = null;
            TBPM_PROFILE_ZuordnungBindingNavigator.BindingSource = TBPM_PROFILEBindingSource;
            TBPM_PROFILE_ZuordnungBindingNavigator.CountItem = BindingNavigatorCountItem1;
            TBPM_PROFILE_ZuordnungBindingNavigator.CountItemFormat = "von {0} Profilen";
            TBPM_PROFILE_ZuordnungBindingNavigator.DeleteItem = null;
            TBPM_PROFILE_ZuordnungBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem1, BindingNavigatorMovePreviousItem1, BindingNavigatorSeparator3, BindingNavigatorPositionItem1, BindingNavigatorCountItem1, BindingNavigatorSeparator4, BindingNavigatorMoveNextItem1, BindingNavigatorMoveLastItem1, BindingNavigatorSeparator5 });
            TBPM_PROFILE_ZuordnungBindingNavigator.Location = new Point(0, 0);
            TBPM_PROFILE_ZuordnungBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem1;
            TBPM_PROFILE_ZuordnungBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem1;
            TBPM_PROFILE_ZuordnungBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem1;
            TBPM_PROFILE_ZuordnungBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem1;
            TBPM_PROFILE_ZuordnungBindingNavigator.Name = "TBPM_PROFILE_ZuordnungBindingNavigator";
            TBPM_PROFILE_ZuordnungBindingNavigator.PositionItem = BindingNavigatorPositionItem1;
            TBPM_PROFILE_ZuordnungBindingNavigator.Size = new Size(339, 25);
            TBPM_PROFILE_ZuordnungBindingNavigator.TabIndex = 0;
            TBPM_PROFILE_ZuordnungBindingNavigator.Text = "BindingNavigator1";
            // 
            // BindingNavigatorCountItem1
            // 
            BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1";
            BindingNavigatorCountItem1.Size = new Size(88, 22);
            BindingNavigatorCountItem1.Text = "von {0} Profilen";
            BindingNavigatorCountItem1.ToolTipText = "Die Gesamtanzahl der Elemente.";
            // 
            // BindingNavigatorMoveFirstItem1
            // 
            BindingNavigatorMoveFirstItem1.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem1.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem1.Image");
            BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1";
            BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem1.Size = new Size(23, 22);
            BindingNavigatorMoveFirstItem1.Text = "Erste verschieben";
            // 
            // BindingNavigatorMovePreviousItem1
            // 
            BindingNavigatorMovePreviousItem1.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem1.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem1.Image");
            BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1";
            BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem1.Size = new Size(23, 22);
            BindingNavigatorMovePreviousItem1.Text = "Vorherige verschieben";
            // 
            // BindingNavigatorSeparator3
            // 
            BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3";
            BindingNavigatorSeparator3.Size = new Size(6, 25);
            // 
            // BindingNavigatorPositionItem1
            // 
            BindingNavigatorPositionItem1.AccessibleName = "Position";
            BindingNavigatorPositionItem1.AutoSize = false;
            BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1";
            BindingNavigatorPositionItem1.Size = new Size(50, 23);
            BindingNavigatorPositionItem1.Text = "0";
            BindingNavigatorPositionItem1.ToolTipText = "Aktuelle Position";
            // 
            // BindingNavigatorSeparator4
            // 
            BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4";
            BindingNavigatorSeparator4.Size = new Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem1
            // 
            BindingNavigatorMoveNextItem1.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem1.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem1.Image");
            BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1";
            BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem1.Size = new Size(23, 22);
            BindingNavigatorMoveNextItem1.Text = "Nächste verschieben";
            // 
            // BindingNavigatorMoveLastItem1
            // 
            BindingNavigatorMoveLastItem1.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem1.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem1.Image");
            BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1";
            BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem1.Size = new Size(23, 22);
            BindingNavigatorMoveLastItem1.Text = "Letzte verschieben";
            // 
            // BindingNavigatorSeparator5
            // 
            BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5";
            BindingNavigatorSeparator5.Size = new Size(6, 25);
            // 
            // SplitContainer_Profilzuordnung2
            // 
            SplitContainer_Profilzuordnung2.Dock = DockStyle.Fill;
            SplitContainer_Profilzuordnung2.Location = new Point(0, 0);
            SplitContainer_Profilzuordnung2.Name = "SplitContainer_Profilzuordnung2";
            SplitContainer_Profilzuordnung2.Orientation = Orientation.Horizontal;
            // 
            // SplitContainer_Profilzuordnung2.Panel1
            // 
            SplitContainer_Profilzuordnung2.Panel1.AutoScroll = true;
            SplitContainer_Profilzuordnung2.Panel1.Controls.Add(TBPROFILE_USERDataGridView);
            SplitContainer_Profilzuordnung2.Panel1.Controls.Add(TBPROFILE_USERBindingNavigator);
            // 
            // SplitContainer_Profilzuordnung2.Panel2
            // 
            SplitContainer_Profilzuordnung2.Panel2.AutoScroll = true;
            SplitContainer_Profilzuordnung2.Panel2.Controls.Add(TabControlUser);
            SplitContainer_Profilzuordnung2.Panel2.Controls.Add(TBPM_USERBindingNavigator);
            SplitContainer_Profilzuordnung2.Size = new Size(890, 547);
            SplitContainer_Profilzuordnung2.SplitterDistance = 292;
            SplitContainer_Profilzuordnung2.TabIndex = 0;
            // 
            // TBPROFILE_USERDataGridView
            // 
            TBPROFILE_USERDataGridView.AllowDrop = true;
            TBPROFILE_USERDataGridView.AllowUserToAddRows = false;
            TBPROFILE_USERDataGridView.AllowUserToDeleteRows = false;
            DataGridViewCellStyle2.BackColor = Color.Yellow;
            TBPROFILE_USERDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2;
            TBPROFILE_USERDataGridView.AutoGenerateColumns = false;
            TBPROFILE_USERDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TBPROFILE_USERDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9 });
            TBPROFILE_USERDataGridView.DataSource = TBPROFILE_USERBindingSource;
            TBPROFILE_USERDataGridView.Dock = DockStyle.Fill;
            TBPROFILE_USERDataGridView.Location = new Point(0, 25);
            TBPROFILE_USERDataGridView.MultiSelect = false;
            TBPROFILE_USERDataGridView.Name = "TBPROFILE_USERDataGridView";
            TBPROFILE_USERDataGridView.ReadOnly = true;
            TBPROFILE_USERDataGridView.Size = new Size(890, 267);
            TBPROFILE_USERDataGridView.TabIndex = 2;
            // 
            // DataGridViewTextBoxColumn4
            // 
            DataGridViewTextBoxColumn4.DataPropertyName = "GUID";
            DataGridViewTextBoxColumn4.Frozen = true;
            DataGridViewTextBoxColumn4.HeaderText = "ID";
            DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4";
            DataGridViewTextBoxColumn4.ReadOnly = true;
            DataGridViewTextBoxColumn4.Width = 40;
            // 
            // DataGridViewTextBoxColumn5
            // 
            DataGridViewTextBoxColumn5.DataPropertyName = "PRENAME";
            DataGridViewTextBoxColumn5.HeaderText = "Vorname";
            DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5";
            DataGridViewTextBoxColumn5.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn6
            // 
            DataGridViewTextBoxColumn6.DataPropertyName = "NAME";
            DataGridViewTextBoxColumn6.HeaderText = "Nachname";
            DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6";
            DataGridViewTextBoxColumn6.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn7
            // 
            DataGridViewTextBoxColumn7.DataPropertyName = "USERNAME";
            DataGridViewTextBoxColumn7.HeaderText = "User";
            DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7";
            DataGridViewTextBoxColumn7.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn8
            // 
            DataGridViewTextBoxColumn8.DataPropertyName = "ADDED_WHO";
            DataGridViewTextBoxColumn8.HeaderText = "Erstellt wer";
            DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8";
            DataGridViewTextBoxColumn8.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn9
            // 
            DataGridViewTextBoxColumn9.DataPropertyName = "ADDED_WHEN";
            DataGridViewTextBoxColumn9.HeaderText = "Wann";
            DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9";
            DataGridViewTextBoxColumn9.ReadOnly = true;
            // 
            // TBPROFILE_USERBindingSource
            // 
            TBPROFILE_USERBindingSource.DataMember = "TBPROFILE_USER";
            TBPROFILE_USERBindingSource.DataSource = BrilaZo;
            // 
            // TBPROFILE_USERBindingNavigator
            // 
            TBPROFILE_USERBindingNavigator.AddNewItem = null;
            TBPROFILE_USERBindingNavigator.BindingSource = TBPROFILE_USERBindingSource;
            TBPROFILE_USERBindingNavigator.CountItem = BindingNavigatorCountItem2;
            TBPROFILE_USERBindingNavigator.CountItemFormat = "von {0} zugeordneten Usern";
            TBPROFILE_USERBindingNavigator.DeleteItem = BindingNavigatorDeleteItem;
            TBPROFILE_USERBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem2, BindingNavigatorMovePreviousItem2, BindingNavigatorSeparator6, BindingNavigatorPositionItem2, BindingNavigatorCountItem2, BindingNavigatorSeparator7, BindingNavigatorMoveNextItem2, BindingNavigatorMoveLastItem2, BindingNavigatorSeparator8, BindingNavigatorDeleteItem, ToolStripSeparator8, ToolStripLabel2 });
            TBPROFILE_USERBindingNavigator.Location = new Point(0, 0);
            TBPROFILE_USERBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem2;
            TBPROFILE_USERBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem2;
            TBPROFILE_USERBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem2;
            TBPROFILE_USERBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem2;
            TBPROFILE_USERBindingNavigator.Name = "TBPROFILE_USERBindingNavigator";
            TBPROFILE_USERBindingNavigator.PositionItem = BindingNavigatorPositionItem2;
            TBPROFILE_USERBindingNavigator.Size = new Size(890, 25);
            TBPROFILE_USERBindingNavigator.TabIndex = 2;
            TBPROFILE_USERBindingNavigator.Text = "BindingNavigator2";
            // 
            // BindingNavigatorCountItem2
            // 
            BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2";
            BindingNavigatorCountItem2.Size = new Size(153, 22);
            BindingNavigatorCountItem2.Text = "von {0} zugeordneten Usern";
            BindingNavigatorCountItem2.ToolTipText = "Die Gesamtanzahl der Elemente.";
            // 
            // BindingNavigatorDeleteItem
            // 
            BindingNavigatorDeleteItem.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorDeleteItem.Image = (Image)resources.GetObject("BindingNavigatorDeleteItem.Image");
            BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem";
            BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem.Size = new Size(23, 22);
            BindingNavigatorDeleteItem.Text = "Löschen";
            // 
            // BindingNavigatorMoveFirstItem2
            // 
            BindingNavigatorMoveFirstItem2.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem2.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem2.Image");
            BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2";
            BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem2.Size = new Size(23, 22);
            BindingNavigatorMoveFirstItem2.Text = "Erste verschieben";
            // 
            // BindingNavigatorMovePreviousItem2
            // 
            BindingNavigatorMovePreviousItem2.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem2.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem2.Image");
            BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2";
            BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem2.Size = new Size(23, 22);
            BindingNavigatorMovePreviousItem2.Text = "Vorherige verschieben";
            // 
            // BindingNavigatorSeparator6
            // 
            BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6";
            BindingNavigatorSeparator6.Size = new Size(6, 25);
            // 
            // BindingNavigatorPositionItem2
            // 
            BindingNavigatorPositionItem2.AccessibleName = "Position";
            BindingNavigatorPositionItem2.AutoSize = false;
            BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2";
            BindingNavigatorPositionItem2.Size = new Size(50, 23);
            BindingNavigatorPositionItem2.Text = "0";
            BindingNavigatorPositionItem2.ToolTipText = "Aktuelle Position";
            // 
            // BindingNavigatorSeparator7
            // 
            BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7";
            BindingNavigatorSeparator7.Size = new Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem2
            // 
            BindingNavigatorMoveNextItem2.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem2.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem2.Image");
            BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2";
            BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem2.Size = new Size(23, 22);
            BindingNavigatorMoveNextItem2.Text = "Nächste verschieben";
            // 
            // BindingNavigatorMoveLastItem2
            // 
            BindingNavigatorMoveLastItem2.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem2.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem2.Image");
            BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2";
            BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem2.Size = new Size(23, 22);
            BindingNavigatorMoveLastItem2.Text = "Letzte verschieben";
            // 
            // BindingNavigatorSeparator8
            // 
            BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8";
            BindingNavigatorSeparator8.Size = new Size(6, 25);
            // 
            // ToolStripSeparator8
            // 
            ToolStripSeparator8.Name = "ToolStripSeparator8";
            ToolStripSeparator8.Size = new Size(6, 25);
            // 
            // ToolStripLabel2
            // 
            ToolStripLabel2.ForeColor = Color.Crimson;
            ToolStripLabel2.Name = "ToolStripLabel2";
            ToolStripLabel2.Size = new Size(285, 22);
            ToolStripLabel2.Text = "Ziehen Sie neue User per Drag Drop in diesen Bereich";
            // 
            // TabControlUser
            // 
            TabControlUser.Controls.Add(TabPage7);
            TabControlUser.Controls.Add(TabPage8);
            TabControlUser.Dock = DockStyle.Fill;
            TabControlUser.Location = new Point(0, 25);
            TabControlUser.Name = "TabControlUser";
            TabControlUser.SelectedIndex = 0;
            TabControlUser.Size = new Size(890, 226);
            TabControlUser.TabIndex = 4;
            // 
            // TabPage7
            // 
            TabPage7.Controls.Add(TBPM_USERDataGridView);
            TabPage7.Location = new Point(4, 25);
            TabPage7.Name = "TabPage7";
            TabPage7.Padding = new Padding(3);
            TabPage7.Size = new Size(882, 197);
            TabPage7.TabIndex = 0;
            TabPage7.Text = "User -Übersicht";
            TabPage7.UseVisualStyleBackColor = true;
            // 
            // TBPM_USERDataGridView
            // 
            TBPM_USERDataGridView.AllowUserToAddRows = false;
            TBPM_USERDataGridView.AllowUserToDeleteRows = false;
            DataGridViewCellStyle3.BackColor = Color.Aqua;
            TBPM_USERDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3;
            TBPM_USERDataGridView.AutoGenerateColumns = false;
            TBPM_USERDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TBPM_USERDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewCheckBoxColumn2, DataGridViewTextBoxColumn18, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21 });
            TBPM_USERDataGridView.DataSource = TBPM_USERBindingSource;
            TBPM_USERDataGridView.Dock = DockStyle.Fill;
            TBPM_USERDataGridView.Location = new Point(3, 3);
            TBPM_USERDataGridView.MultiSelect = false;
            TBPM_USERDataGridView.Name = "TBPM_USERDataGridView";
            TBPM_USERDataGridView.ReadOnly = true;
            TBPM_USERDataGridView.Size = new Size(876, 191);
            TBPM_USERDataGridView.TabIndex = 3;
            // 
            // DataGridViewTextBoxColumn3
            // 
            DataGridViewTextBoxColumn3.DataPropertyName = "GUID";
            DataGridViewTextBoxColumn3.Frozen = true;
            DataGridViewTextBoxColumn3.HeaderText = "ID";
            DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3";
            DataGridViewTextBoxColumn3.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn10
            // 
            DataGridViewTextBoxColumn10.DataPropertyName = "PRENAME";
            DataGridViewTextBoxColumn10.HeaderText = "Vorname";
            DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10";
            DataGridViewTextBoxColumn10.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn11
            // 
            DataGridViewTextBoxColumn11.DataPropertyName = "NAME";
            DataGridViewTextBoxColumn11.HeaderText = "Nachname";
            DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11";
            DataGridViewTextBoxColumn11.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn12
            // 
            DataGridViewTextBoxColumn12.DataPropertyName = "USERNAME";
            DataGridViewTextBoxColumn12.HeaderText = "UserName";
            DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12";
            DataGridViewTextBoxColumn12.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn13
            // 
            DataGridViewTextBoxColumn13.DataPropertyName = "EMAIL";
            DataGridViewTextBoxColumn13.HeaderText = "Email";
            DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13";
            DataGridViewTextBoxColumn13.ReadOnly = true;
            // 
            // DataGridViewCheckBoxColumn2
            // 
            DataGridViewCheckBoxColumn2.DataPropertyName = "ADMIN";
            DataGridViewCheckBoxColumn2.HeaderText = "Admin Ja/nein";
            DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2";
            DataGridViewCheckBoxColumn2.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn18
            // 
            DataGridViewTextBoxColumn18.DataPropertyName = "ADDED_WHO";
            DataGridViewTextBoxColumn18.HeaderText = "Erstellt wer";
            DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18";
            DataGridViewTextBoxColumn18.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn19
            // 
            DataGridViewTextBoxColumn19.DataPropertyName = "ADDED_WHEN";
            DataGridViewTextBoxColumn19.HeaderText = "Erstellt wann";
            DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19";
            DataGridViewTextBoxColumn19.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn20
            // 
            DataGridViewTextBoxColumn20.DataPropertyName = "CHANGED_WHO";
            DataGridViewTextBoxColumn20.HeaderText = "Geändert wer";
            DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20";
            DataGridViewTextBoxColumn20.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn21
            // 
            DataGridViewTextBoxColumn21.DataPropertyName = "CHANGED_WHEN";
            DataGridViewTextBoxColumn21.HeaderText = "Geändert wann";
            DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21";
            DataGridViewTextBoxColumn21.ReadOnly = true;
            // 
            // TBPM_USERBindingSource
            // 
            TBPM_USERBindingSource.DataMember = "TBPM_USER";
            TBPM_USERBindingSource.DataSource = BrilaZo;
            // 
            // TabPage8
            // 
            TabPage8.AutoScroll = true;
            TabPage8.Controls.Add(RIGHT_FILE_DELETECheckBox);
            TabPage8.Controls.Add(lblSaveUser);
            TabPage8.Controls.Add(CHANGED_WHENLabel1);
            TabPage8.Controls.Add(CHANGED_WHENTextBox1);
            TabPage8.Controls.Add(CHANGED_WHOLabel1);
            TabPage8.Controls.Add(CHANGED_WHOTextBox1);
            TabPage8.Controls.Add(ADDED_WHENLabel1);
            TabPage8.Controls.Add(ADDED_WHENTextBox1);
            TabPage8.Controls.Add(ADDED_WHOLabel1);
            TabPage8.Controls.Add(ADDED_WHOTextBox1);
            TabPage8.Controls.Add(ADMINCheckBox);
            TabPage8.Controls.Add(EMAILLabel);
            TabPage8.Controls.Add(EMAILTextBox);
            TabPage8.Controls.Add(USERNAMELabel);
            TabPage8.Controls.Add(USERNAMETextBox);
            TabPage8.Controls.Add(NAMELabel1);
            TabPage8.Controls.Add(NAMETextBox1);
            TabPage8.Controls.Add(PRENAMELabel);
            TabPage8.Controls.Add(PRENAMETextBox);
            TabPage8.Controls.Add(GUIDLabel1);
            TabPage8.Controls.Add(GUIDTextBox);
            TabPage8.Location = new Point(4, 22);
            TabPage8.Name = "TabPage8";
            TabPage8.Padding = new Padding(3);
            TabPage8.Size = new Size(882, 200);
            TabPage8.TabIndex = 1;
            TabPage8.Text = "User - Detail";
            TabPage8.UseVisualStyleBackColor = true;
            // 
            // RIGHT_FILE_DELETECheckBox
            // 
            RIGHT_FILE_DELETECheckBox.DataBindings.Add(new Binding("CheckState", TBPM_USERBindingSource, "RIGHT_FILE_DELETE", true));
            RIGHT_FILE_DELETECheckBox.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            RIGHT_FILE_DELETECheckBox.Location = new Point(624, 66);
            RIGHT_FILE_DELETECheckBox.Name = "RIGHT_FILE_DELETECheckBox";
            RIGHT_FILE_DELETECheckBox.Size = new Size(136, 24);
            RIGHT_FILE_DELETECheckBox.TabIndex = 79;
            RIGHT_FILE_DELETECheckBox.Text = "Recht Datei löschen";
            RIGHT_FILE_DELETECheckBox.UseVisualStyleBackColor = true;
            // 
            // lblSaveUser
            // 
            lblSaveUser.AutoSize = true;
            lblSaveUser.BackColor = Color.Yellow;
            lblSaveUser.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            lblSaveUser.ImeMode = ImeMode.NoControl;
            lblSaveUser.Location = new Point(517, 115);
            lblSaveUser.Name = "lblSaveUser";
            lblSaveUser.Size = new Size(143, 14);
            lblSaveUser.TabIndex = 78;
            lblSaveUser.Text = "Änderungen gespeichert";
            lblSaveUser.Visible = false;
            // 
            // CHANGED_WHENTextBox1
            // 
            CHANGED_WHENTextBox1.BackColor = Color.WhiteSmoke;
            CHANGED_WHENTextBox1.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "CHANGED_WHEN", true));
            CHANGED_WHENTextBox1.Enabled = false;
            CHANGED_WHENTextBox1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            CHANGED_WHENTextBox1.Location = new Point(268, 113);
            CHANGED_WHENTextBox1.Name = "CHANGED_WHENTextBox1";
            CHANGED_WHENTextBox1.Size = new Size(190, 22);
            CHANGED_WHENTextBox1.TabIndex = 18;
            // 
            // CHANGED_WHOTextBox1
            // 
            CHANGED_WHOTextBox1.BackColor = Color.WhiteSmoke;
            CHANGED_WHOTextBox1.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "CHANGED_WHO", true));
            CHANGED_WHOTextBox1.Enabled = false;
            CHANGED_WHOTextBox1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            CHANGED_WHOTextBox1.Location = new Point(268, 158);
            CHANGED_WHOTextBox1.Name = "CHANGED_WHOTextBox1";
            CHANGED_WHOTextBox1.Size = new Size(190, 22);
            CHANGED_WHOTextBox1.TabIndex = 16;
            // 
            // ADDED_WHENTextBox1
            // 
            ADDED_WHENTextBox1.BackColor = Color.WhiteSmoke;
            ADDED_WHENTextBox1.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "ADDED_WHEN", true));
            ADDED_WHENTextBox1.Enabled = false;
            ADDED_WHENTextBox1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            ADDED_WHENTextBox1.Location = new Point(71, 113);
            ADDED_WHENTextBox1.Name = "ADDED_WHENTextBox1";
            ADDED_WHENTextBox1.Size = new Size(188, 22);
            ADDED_WHENTextBox1.TabIndex = 14;
            // 
            // ADDED_WHOTextBox1
            // 
            ADDED_WHOTextBox1.BackColor = Color.WhiteSmoke;
            ADDED_WHOTextBox1.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "ADDED_WHO", true));
            ADDED_WHOTextBox1.Enabled = false;
            ADDED_WHOTextBox1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            ADDED_WHOTextBox1.Location = new Point(71, 158);
            ADDED_WHOTextBox1.Name = "ADDED_WHOTextBox1";
            ADDED_WHOTextBox1.Size = new Size(188, 22);
            ADDED_WHOTextBox1.TabIndex = 12;
            // 
            // ADMINCheckBox
            // 
            ADMINCheckBox.DataBindings.Add(new Binding("CheckState", TBPM_USERBindingSource, "ADMIN", true));
            ADMINCheckBox.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            ADMINCheckBox.Location = new Point(520, 66);
            ADMINCheckBox.Name = "ADMINCheckBox";
            ADMINCheckBox.Size = new Size(76, 24);
            ADMINCheckBox.TabIndex = 11;
            ADMINCheckBox.Text = "Admin?";
            ADMINCheckBox.UseVisualStyleBackColor = true;
            // 
            // EMAILTextBox
            // 
            EMAILTextBox.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "EMAIL", true));
            EMAILTextBox.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            EMAILTextBox.Location = new Point(71, 66);
            EMAILTextBox.Name = "EMAILTextBox";
            EMAILTextBox.Size = new Size(443, 22);
            EMAILTextBox.TabIndex = 9;
            // 
            // USERNAMETextBox
            // 
            USERNAMETextBox.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "USERNAME", true));
            USERNAMETextBox.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            USERNAMETextBox.Location = new Point(520, 22);
            USERNAMETextBox.Name = "USERNAMETextBox";
            USERNAMETextBox.Size = new Size(240, 22);
            USERNAMETextBox.TabIndex = 7;
            // 
            // NAMETextBox1
            // 
            NAMETextBox1.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "NAME", true));
            NAMETextBox1.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            NAMETextBox1.Location = new Point(268, 22);
            NAMETextBox1.Name = "NAMETextBox1";
            NAMETextBox1.Size = new Size(246, 22);
            NAMETextBox1.TabIndex = 5;
            // 
            // PRENAMETextBox
            // 
            PRENAMETextBox.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "PRENAME", true));
            PRENAMETextBox.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Regular, GraphicsUnit.Point, 0);
            PRENAMETextBox.Location = new Point(71, 22);
            PRENAMETextBox.Name = "PRENAMETextBox";
            PRENAMETextBox.Size = new Size(188, 22);
            PRENAMETextBox.TabIndex = 3;
            // 
            // GUIDTextBox
            // 
            GUIDTextBox.BackColor = Color.WhiteSmoke;
            GUIDTextBox.DataBindings.Add(new Binding("Text", TBPM_USERBindingSource, "GUID", true));
            GUIDTextBox.Enabled = false;
            GUIDTextBox.Font = new System.Drawing.Font("Tahoma", 9f, FontStyle.Italic, GraphicsUnit.Point, 0);
            GUIDTextBox.Location = new Point(9, 22);
            GUIDTextBox.Name = "GUIDTextBox";
            GUIDTextBox.Size = new Size(53, 22);
            GUIDTextBox.TabIndex = 1;
            // 
            // TBPM_USERBindingNavigator
            // 
            TBPM_USERBindingNavigator.AddNewItem = ToolStripButton5;
            TBPM_USERBindingNavigator.BindingSource = TBPM_USERBindingSource;
            TBPM_USERBindingNavigator.CountItem = ToolStripLabel3;
            TBPM_USERBindingNavigator.CountItemFormat = "von {0}  Usern";
            TBPM_USERBindingNavigator.DeleteItem = ToolStripButton6;
            TBPM_USERBindingNavigator.Items.AddRange(new ToolStripItem[] { ToolStripButton7, ToolStripButton8, ToolStripSeparator5, ToolStripTextBox2, ToolStripLabel3, ToolStripSeparator6, ToolStripButton9, ToolStripButton10, ToolStripSeparator7, ToolStripButton5, ToolStripButton6, ToolStripButton11, tsbtnworkUser, ToolStripButton4, ToolStripButton12 });
            TBPM_USERBindingNavigator.Location = new Point(0, 0);
            TBPM_USERBindingNavigator.MoveFirstItem = ToolStripButton7;
            TBPM_USERBindingNavigator.MoveLastItem = ToolStripButton10;
            TBPM_USERBindingNavigator.MoveNextItem = ToolStripButton9;
            TBPM_USERBindingNavigator.MovePreviousItem = ToolStripButton8;
            TBPM_USERBindingNavigator.Name = "TBPM_USERBindingNavigator";
            TBPM_USERBindingNavigator.PositionItem = ToolStripTextBox2;
            TBPM_USERBindingNavigator.Size = new Size(890, 25);
            TBPM_USERBindingNavigator.TabIndex = 3;
            TBPM_USERBindingNavigator.Text = "BindingNavigator3";
            // 
            // ToolStripButton5
            // 
            ToolStripButton5.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton5.Image = (Image)resources.GetObject("ToolStripButton5.Image");
            ToolStripButton5.Name = "ToolStripButton5";
            ToolStripButton5.RightToLeftAutoMirrorImage = true;
            ToolStripButton5.Size = new Size(23, 22);
            ToolStripButton5.Text = "Neu hinzufügen";
            // 
            // ToolStripLabel3
            // 
            ToolStripLabel3.Name = "ToolStripLabel3";
            ToolStripLabel3.Size = new Size(80, 22);
            ToolStripLabel3.Text = "von {0}  Usern";
            ToolStripLabel3.ToolTipText = "Die Gesamtanzahl der Elemente.";
            // 
            // ToolStripButton6
            // 
            ToolStripButton6.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton6.Image = (Image)resources.GetObject("ToolStripButton6.Image");
            ToolStripButton6.Name = "ToolStripButton6";
            ToolStripButton6.RightToLeftAutoMirrorImage = true;
            ToolStripButton6.Size = new Size(23, 22);
            ToolStripButton6.Text = "Löschen";
            // 
            // ToolStripButton7
            // 
            ToolStripButton7.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton7.Image = (Image)resources.GetObject("ToolStripButton7.Image");
            ToolStripButton7.Name = "ToolStripButton7";
            ToolStripButton7.RightToLeftAutoMirrorImage = true;
            ToolStripButton7.Size = new Size(23, 22);
            ToolStripButton7.Text = "Erste verschieben";
            // 
            // ToolStripButton8
            // 
            ToolStripButton8.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton8.Image = (Image)resources.GetObject("ToolStripButton8.Image");
            ToolStripButton8.Name = "ToolStripButton8";
            ToolStripButton8.RightToLeftAutoMirrorImage = true;
            ToolStripButton8.Size = new Size(23, 22);
            ToolStripButton8.Text = "Vorherige verschieben";
            // 
            // ToolStripSeparator5
            // 
            ToolStripSeparator5.Name = "ToolStripSeparator5";
            ToolStripSeparator5.Size = new Size(6, 25);
            // 
            // ToolStripTextBox2
            // 
            ToolStripTextBox2.AccessibleName = "Position";
            ToolStripTextBox2.AutoSize = false;
            ToolStripTextBox2.Name = "ToolStripTextBox2";
            ToolStripTextBox2.Size = new Size(50, 23);
            ToolStripTextBox2.Text = "0";
            ToolStripTextBox2.ToolTipText = "Aktuelle Position";
            // 
            // ToolStripSeparator6
            // 
            ToolStripSeparator6.Name = "ToolStripSeparator6";
            ToolStripSeparator6.Size = new Size(6, 25);
            // 
            // ToolStripButton9
            // 
            ToolStripButton9.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton9.Image = (Image)resources.GetObject("ToolStripButton9.Image");
            ToolStripButton9.Name = "ToolStripButton9";
            ToolStripButton9.RightToLeftAutoMirrorImage = true;
            ToolStripButton9.Size = new Size(23, 22);
            ToolStripButton9.Text = "Nächste verschieben";
            // 
            // ToolStripButton10
            // 
            ToolStripButton10.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton10.Image = (Image)resources.GetObject("ToolStripButton10.Image");
            ToolStripButton10.Name = "ToolStripButton10";
            ToolStripButton10.RightToLeftAutoMirrorImage = true;
            ToolStripButton10.Size = new Size(23, 22);
            ToolStripButton10.Text = "Letzte verschieben";
            // 
            // ToolStripSeparator7
            // 
            ToolStripSeparator7.Name = "ToolStripSeparator7";
            ToolStripSeparator7.Size = new Size(6, 25);
            // 
            // ToolStripButton11
            // 
            ToolStripButton11.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton11.Image = My.Resources.Resources.save;
            ToolStripButton11.ImageTransparentColor = Color.Magenta;
            ToolStripButton11.Name = "ToolStripButton11";
            ToolStripButton11.Size = new Size(23, 22);
            ToolStripButton11.Text = "Speichern";
            // 
            // tsbtnworkUser
            // 
            tsbtnworkUser.BackColor = Color.Transparent;
            tsbtnworkUser.Image = My.Resources.Resources.user;
            tsbtnworkUser.ImageAlign = ContentAlignment.MiddleLeft;
            tsbtnworkUser.ImageTransparentColor = Color.Magenta;
            tsbtnworkUser.Name = "tsbtnworkUser";
            tsbtnworkUser.Size = new Size(145, 22);
            tsbtnworkUser.Text = "User-Daten bearbeiten";
            tsbtnworkUser.TextAlign = ContentAlignment.MiddleRight;
            // 
            // ToolStripButton12
            // 
            ToolStripButton12.DisplayStyle = ToolStripItemDisplayStyle.Image;
            ToolStripButton12.Image = My.Resources.Resources.refresh_16xLG;
            ToolStripButton12.ImageTransparentColor = Color.Magenta;
            ToolStripButton12.Name = "ToolStripButton12";
            ToolStripButton12.Size = new Size(23, 22);
            ToolStripButton12.Text = "Refresh";
            // 
            // TabPage3
            // 
            TabPage3.Controls.Add(Button2);
            TabPage3.Controls.Add(VEKTOR_DELIMITERLabel);
            TabPage3.Controls.Add(VEKTOR_DELIMITERTextBox);
            TabPage3.Controls.Add(btnConnections);
            TabPage3.Controls.Add(btnopen_SQLAdmin);
            TabPage3.Controls.Add(EMAIL_ACTIVECheckBox);
            TabPage3.Controls.Add(grpbxEmail);
            TabPage3.Controls.Add(btnlicensemanager_open);
            TabPage3.Controls.Add(INTERVALL_CKECK_NO_OF_FILESLabel);
            TabPage3.Controls.Add(INTERVALL_CKECK_NO_OF_FILESNumericUpDown);
            TabPage3.Controls.Add(Label3);
            TabPage3.Controls.Add(GEAENDERTWANNLabel);
            TabPage3.Controls.Add(GEAENDERTWERTextBox);
            TabPage3.Controls.Add(GEAENDERTWERLabel);
            TabPage3.Controls.Add(GEAENDERTWANNTextBox);
            TabPage3.Controls.Add(btnSaveKonfig);
            TabPage3.Location = new Point(4, 25);
            TabPage3.Name = "TabPage3";
            TabPage3.Padding = new Padding(3);
            TabPage3.Size = new Size(1239, 553);
            TabPage3.TabIndex = 2;
            TabPage3.Text = "Grundeinstellungen";
            TabPage3.UseVisualStyleBackColor = true;
            // 
            // Button2
            // 
            Button2.BackColor = Color.LightGray;
            Button2.Image = My.Resources.Resources.Files_7954;
            Button2.ImageAlign = ContentAlignment.MiddleLeft;
            Button2.Location = new Point(649, 162);
            Button2.Name = "Button2";
            Button2.Size = new Size(172, 34);
            Button2.TabIndex = 15;
            Button2.Text = "File-Tabelle leeren";
            Button2.TextAlign = ContentAlignment.MiddleRight;
            Button2.UseVisualStyleBackColor = false;
            // 
            // VEKTOR_DELIMITERTextBox
            // 
            VEKTOR_DELIMITERTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "VEKTOR_DELIMITER", true));
            VEKTOR_DELIMITERTextBox.Location = new Point(182, 61);
            VEKTOR_DELIMITERTextBox.Name = "VEKTOR_DELIMITERTextBox";
            VEKTOR_DELIMITERTextBox.Size = new Size(45, 23);
            VEKTOR_DELIMITERTextBox.TabIndex = 14;
            // 
            // TBPM_KONFIGURATIONBindingSource
            // 
            TBPM_KONFIGURATIONBindingSource.DataMember = "TBPM_KONFIGURATION";
            TBPM_KONFIGURATIONBindingSource.DataSource = BrilaZo;
            // 
            // btnConnections
            // 
            btnConnections.Image = My.Resources.Resources.database_refresh;
            btnConnections.ImageAlign = ContentAlignment.MiddleLeft;
            btnConnections.Location = new Point(649, 64);
            btnConnections.Name = "btnConnections";
            btnConnections.Size = new Size(172, 30);
            btnConnections.TabIndex = 13;
            btnConnections.Text = "Connections Verwaltung";
            btnConnections.TextAlign = ContentAlignment.MiddleRight;
            btnConnections.UseVisualStyleBackColor = true;
            // 
            // btnopen_SQLAdmin
            // 
            btnopen_SQLAdmin.Image = My.Resources.Resources.database_go1;
            btnopen_SQLAdmin.ImageAlign = ContentAlignment.MiddleLeft;
            btnopen_SQLAdmin.Location = new Point(649, 104);
            btnopen_SQLAdmin.Name = "btnopen_SQLAdmin";
            btnopen_SQLAdmin.Size = new Size(172, 30);
            btnopen_SQLAdmin.TabIndex = 12;
            btnopen_SQLAdmin.Text = "SQL-Admin";
            btnopen_SQLAdmin.TextAlign = ContentAlignment.MiddleRight;
            btnopen_SQLAdmin.UseVisualStyleBackColor = true;
            // 
            // EMAIL_ACTIVECheckBox
            // 
            EMAIL_ACTIVECheckBox.DataBindings.Add(new Binding("CheckState", TBPM_KONFIGURATIONBindingSource, "EMAIL_ACTIVE", true));
            EMAIL_ACTIVECheckBox.Location = new Point(463, 32);
            EMAIL_ACTIVECheckBox.Name = "EMAIL_ACTIVECheckBox";
            EMAIL_ACTIVECheckBox.Size = new Size(162, 24);
            EMAIL_ACTIVECheckBox.TabIndex = 11;
            EMAIL_ACTIVECheckBox.Text = "Email Meldungen Aktiv";
            EMAIL_ACTIVECheckBox.UseVisualStyleBackColor = true;
            // 
            // grpbxEmail
            // 
            grpbxEmail.Controls.Add(GroupBox5);
            grpbxEmail.Controls.Add(EMAIL_REMINDER_FOOTERLabel);
            grpbxEmail.Controls.Add(EMAIL_REMINDER_FOOTERTextBox);
            grpbxEmail.Controls.Add(EMAIL_REMINDER_HEADERLabel);
            grpbxEmail.Controls.Add(EMAIL_REMINDER_HEADERTextBox);
            grpbxEmail.Controls.Add(EMAIL_PWLabel);
            grpbxEmail.Controls.Add(EMAIL_PWTextBox);
            grpbxEmail.Controls.Add(EMAIL_USERLabel);
            grpbxEmail.Controls.Add(EMAIL_USERTextBox);
            grpbxEmail.Controls.Add(EMAIL_SMTPLabel);
            grpbxEmail.Controls.Add(EMAIL_SMTPTextBox);
            grpbxEmail.Controls.Add(EMAIL_FROMLabel);
            grpbxEmail.Controls.Add(EMAIL_FROMTextBox);
            grpbxEmail.Enabled = false;
            grpbxEmail.Location = new Point(21, 90);
            grpbxEmail.Name = "grpbxEmail";
            grpbxEmail.Size = new Size(622, 324);
            grpbxEmail.TabIndex = 1;
            grpbxEmail.TabStop = false;
            grpbxEmail.Text = "E-Mail Konfiguration";
            // 
            // GroupBox5
            // 
            GroupBox5.Controls.Add(txtemailEmpfaenger);
            GroupBox5.Controls.Add(Label8);
            GroupBox5.Controls.Add(btnTest_Email);
            GroupBox5.ForeColor = Color.Blue;
            GroupBox5.Location = new Point(307, 23);
            GroupBox5.Name = "GroupBox5";
            GroupBox5.Size = new Size(303, 87);
            GroupBox5.TabIndex = 21;
            GroupBox5.TabStop = false;
            GroupBox5.Text = "Email testen";
            // 
            // txtemailEmpfaenger
            // 
            txtemailEmpfaenger.Location = new Point(112, 19);
            txtemailEmpfaenger.Name = "txtemailEmpfaenger";
            txtemailEmpfaenger.Size = new Size(185, 23);
            txtemailEmpfaenger.TabIndex = 22;
            // 
            // Label8
            // 
            Label8.AutoSize = true;
            Label8.Location = new Point(6, 22);
            Label8.Name = "Label8";
            Label8.Size = new Size(100, 16);
            Label8.TabIndex = 21;
            Label8.Text = "Testempfänger:";
            // 
            // btnTest_Email
            // 
            btnTest_Email.Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Bold, GraphicsUnit.Point, 0);
            btnTest_Email.Image = My.Resources.Resources.email_go;
            btnTest_Email.ImageAlign = ContentAlignment.MiddleLeft;
            btnTest_Email.Location = new Point(112, 51);
            btnTest_Email.Name = "btnTest_Email";
            btnTest_Email.Size = new Size(185, 30);
            btnTest_Email.TabIndex = 20;
            btnTest_Email.Text = "Email testen";
            btnTest_Email.TextAlign = ContentAlignment.MiddleRight;
            btnTest_Email.UseVisualStyleBackColor = true;
            // 
            // EMAIL_REMINDER_FOOTERTextBox
            // 
            EMAIL_REMINDER_FOOTERTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "EMAIL_REMINDER_FOOTER", true));
            EMAIL_REMINDER_FOOTERTextBox.Location = new Point(10, 258);
            EMAIL_REMINDER_FOOTERTextBox.Multiline = true;
            EMAIL_REMINDER_FOOTERTextBox.Name = "EMAIL_REMINDER_FOOTERTextBox";
            EMAIL_REMINDER_FOOTERTextBox.Size = new Size(600, 60);
            EMAIL_REMINDER_FOOTERTextBox.TabIndex = 19;
            // 
            // EMAIL_REMINDER_HEADERTextBox
            // 
            EMAIL_REMINDER_HEADERTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "EMAIL_REMINDER_HEADER", true));
            EMAIL_REMINDER_HEADERTextBox.Location = new Point(10, 177);
            EMAIL_REMINDER_HEADERTextBox.Multiline = true;
            EMAIL_REMINDER_HEADERTextBox.Name = "EMAIL_REMINDER_HEADERTextBox";
            EMAIL_REMINDER_HEADERTextBox.Size = new Size(600, 59);
            EMAIL_REMINDER_HEADERTextBox.TabIndex = 17;
            // 
            // EMAIL_PWTextBox
            // 
            EMAIL_PWTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "EMAIL_PW", true));
            EMAIL_PWTextBox.Location = new Point(307, 132);
            EMAIL_PWTextBox.Name = "EMAIL_PWTextBox";
            EMAIL_PWTextBox.Size = new Size(146, 23);
            EMAIL_PWTextBox.TabIndex = 15;
            EMAIL_PWTextBox.UseSystemPasswordChar = true;
            // 
            // EMAIL_USERTextBox
            // 
            EMAIL_USERTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "EMAIL_USER", true));
            EMAIL_USERTextBox.Location = new Point(10, 132);
            EMAIL_USERTextBox.Name = "EMAIL_USERTextBox";
            EMAIL_USERTextBox.Size = new Size(288, 23);
            EMAIL_USERTextBox.TabIndex = 13;
            // 
            // EMAIL_SMTPTextBox
            // 
            EMAIL_SMTPTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "EMAIL_SMTP", true));
            EMAIL_SMTPTextBox.Location = new Point(10, 87);
            EMAIL_SMTPTextBox.Name = "EMAIL_SMTPTextBox";
            EMAIL_SMTPTextBox.Size = new Size(288, 23);
            EMAIL_SMTPTextBox.TabIndex = 11;
            // 
            // EMAIL_FROMTextBox
            // 
            EMAIL_FROMTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "EMAIL_FROM", true));
            EMAIL_FROMTextBox.Location = new Point(9, 42);
            EMAIL_FROMTextBox.Name = "EMAIL_FROMTextBox";
            EMAIL_FROMTextBox.Size = new Size(289, 23);
            EMAIL_FROMTextBox.TabIndex = 9;
            // 
            // btnlicensemanager_open
            // 
            btnlicensemanager_open.Image = My.Resources.Resources.key;
            btnlicensemanager_open.ImageAlign = ContentAlignment.MiddleLeft;
            btnlicensemanager_open.Location = new Point(649, 28);
            btnlicensemanager_open.Name = "btnlicensemanager_open";
            btnlicensemanager_open.Size = new Size(172, 30);
            btnlicensemanager_open.TabIndex = 0;
            btnlicensemanager_open.Text = "Lizenzverwaltung";
            btnlicensemanager_open.TextAlign = ContentAlignment.MiddleRight;
            btnlicensemanager_open.UseVisualStyleBackColor = true;
            // 
            // INTERVALL_CKECK_NO_OF_FILESNumericUpDown
            // 
            INTERVALL_CKECK_NO_OF_FILESNumericUpDown.DataBindings.Add(new Binding("Value", TBPM_KONFIGURATIONBindingSource, "INTERVALL_CKECK_NO_OF_FILES", true));
            INTERVALL_CKECK_NO_OF_FILESNumericUpDown.Location = new Point(20, 33);
            INTERVALL_CKECK_NO_OF_FILESNumericUpDown.Name = "INTERVALL_CKECK_NO_OF_FILESNumericUpDown";
            INTERVALL_CKECK_NO_OF_FILESNumericUpDown.Size = new Size(43, 23);
            INTERVALL_CKECK_NO_OF_FILESNumericUpDown.TabIndex = 2;
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Location = new Point(69, 35);
            Label3.Name = "Label3";
            Label3.Size = new Size(53, 16);
            Label3.TabIndex = 6;
            Label3.Text = "Minuten";
            // 
            // GEAENDERTWERTextBox
            // 
            GEAENDERTWERTextBox.BackColor = Color.WhiteSmoke;
            GEAENDERTWERTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "GEAENDERTWER", true));
            GEAENDERTWERTextBox.Location = new Point(649, 303);
            GEAENDERTWERTextBox.Name = "GEAENDERTWERTextBox";
            GEAENDERTWERTextBox.ReadOnly = true;
            GEAENDERTWERTextBox.Size = new Size(190, 23);
            GEAENDERTWERTextBox.TabIndex = 3;
            // 
            // GEAENDERTWANNTextBox
            // 
            GEAENDERTWANNTextBox.BackColor = Color.WhiteSmoke;
            GEAENDERTWANNTextBox.DataBindings.Add(new Binding("Text", TBPM_KONFIGURATIONBindingSource, "GEAENDERTWANN", true));
            GEAENDERTWANNTextBox.Location = new Point(649, 348);
            GEAENDERTWANNTextBox.Name = "GEAENDERTWANNTextBox";
            GEAENDERTWANNTextBox.ReadOnly = true;
            GEAENDERTWANNTextBox.Size = new Size(190, 23);
            GEAENDERTWANNTextBox.TabIndex = 5;
            // 
            // btnSaveKonfig
            // 
            btnSaveKonfig.Image = My.Resources.Resources.save;
            btnSaveKonfig.ImageAlign = ContentAlignment.MiddleLeft;
            btnSaveKonfig.Location = new Point(649, 377);
            btnSaveKonfig.Name = "btnSaveKonfig";
            btnSaveKonfig.Size = new Size(203, 31);
            btnSaveKonfig.TabIndex = 7;
            btnSaveKonfig.Text = "Speichern Grundeinstellungen";
            btnSaveKonfig.TextAlign = ContentAlignment.MiddleRight;
            btnSaveKonfig.UseVisualStyleBackColor = true;
            // 
            // TabPage4
            // 
            TabPage4.Controls.Add(TBPM_ERROR_LOGDataGridView);
            TabPage4.Controls.Add(TBPM_ERROR_LOGBindingNavigator);
            TabPage4.Location = new Point(4, 25);
            TabPage4.Name = "TabPage4";
            TabPage4.Padding = new Padding(3);
            TabPage4.Size = new Size(1239, 553);
            TabPage4.TabIndex = 3;
            TabPage4.Text = "Log";
            TabPage4.UseVisualStyleBackColor = true;
            // 
            // TBPM_ERROR_LOGDataGridView
            // 
            TBPM_ERROR_LOGDataGridView.AllowUserToAddRows = false;
            DataGridViewCellStyle4.BackColor = Color.Cyan;
            TBPM_ERROR_LOGDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4;
            TBPM_ERROR_LOGDataGridView.AutoGenerateColumns = false;
            TBPM_ERROR_LOGDataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize;
            TBPM_ERROR_LOGDataGridView.Columns.AddRange(new DataGridViewColumn[] { DataGridViewTextBoxColumn17, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25 });
            TBPM_ERROR_LOGDataGridView.DataSource = TBPM_ERROR_LOGBindingSource;
            TBPM_ERROR_LOGDataGridView.Dock = DockStyle.Fill;
            TBPM_ERROR_LOGDataGridView.Location = new Point(3, 28);
            TBPM_ERROR_LOGDataGridView.Name = "TBPM_ERROR_LOGDataGridView";
            TBPM_ERROR_LOGDataGridView.ReadOnly = true;
            TBPM_ERROR_LOGDataGridView.Size = new Size(1233, 522);
            TBPM_ERROR_LOGDataGridView.TabIndex = 1;
            // 
            // DataGridViewTextBoxColumn17
            // 
            DataGridViewTextBoxColumn17.DataPropertyName = "GUID";
            DataGridViewTextBoxColumn17.HeaderText = "ID";
            DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17";
            DataGridViewTextBoxColumn17.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn22
            // 
            DataGridViewTextBoxColumn22.DataPropertyName = "PROFIL_ID";
            DataGridViewTextBoxColumn22.HeaderText = "Profil-ID";
            DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22";
            DataGridViewTextBoxColumn22.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn23
            // 
            DataGridViewTextBoxColumn23.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            DataGridViewTextBoxColumn23.DataPropertyName = "ERROR_MSG";
            DataGridViewTextBoxColumn23.HeaderText = "Error-Message";
            DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23";
            DataGridViewTextBoxColumn23.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn24
            // 
            DataGridViewTextBoxColumn24.DataPropertyName = "ADDED_WHO";
            DataGridViewTextBoxColumn24.HeaderText = "Wer";
            DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24";
            DataGridViewTextBoxColumn24.ReadOnly = true;
            // 
            // DataGridViewTextBoxColumn25
            // 
            DataGridViewTextBoxColumn25.DataPropertyName = "ADDED_WHEN";
            DataGridViewTextBoxColumn25.HeaderText = "Wann";
            DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25";
            DataGridViewTextBoxColumn25.ReadOnly = true;
            // 
            // TBPM_ERROR_LOGBindingSource
            // 
            TBPM_ERROR_LOGBindingSource.DataMember = "TBPM_ERROR_LOG";
            TBPM_ERROR_LOGBindingSource.DataSource = BrilaZo;
            // 
            // TBPM_ERROR_LOGBindingNavigator
            // 
            TBPM_ERROR_LOGBindingNavigator.AddNewItem = null;
            TBPM_ERROR_LOGBindingNavigator.BindingSource = TBPM_ERROR_LOGBindingSource;
            TBPM_ERROR_LOGBindingNavigator.CountItem = BindingNavigatorCountItem3;
            TBPM_ERROR_LOGBindingNavigator.DeleteItem = BindingNavigatorDeleteItem1;
            TBPM_ERROR_LOGBindingNavigator.Items.AddRange(new ToolStripItem[] { BindingNavigatorMoveFirstItem3, BindingNavigatorMovePreviousItem3, BindingNavigatorSeparator9, BindingNavigatorPositionItem3, BindingNavigatorCountItem3, BindingNavigatorSeparator10, BindingNavigatorMoveNextItem3, BindingNavigatorMoveLastItem3, BindingNavigatorSeparator11, BindingNavigatorDeleteItem1 });
            TBPM_ERROR_LOGBindingNavigator.Location = new Point(3, 3);
            TBPM_ERROR_LOGBindingNavigator.MoveFirstItem = BindingNavigatorMoveFirstItem3;
            TBPM_ERROR_LOGBindingNavigator.MoveLastItem = BindingNavigatorMoveLastItem3;
            TBPM_ERROR_LOGBindingNavigator.MoveNextItem = BindingNavigatorMoveNextItem3;
            TBPM_ERROR_LOGBindingNavigator.MovePreviousItem = BindingNavigatorMovePreviousItem3;
            TBPM_ERROR_LOGBindingNavigator.Name = "TBPM_ERROR_LOGBindingNavigator";
            TBPM_ERROR_LOGBindingNavigator.PositionItem = BindingNavigatorPositionItem3;
            TBPM_ERROR_LOGBindingNavigator.Size = new Size(1233, 25);
            TBPM_ERROR_LOGBindingNavigator.TabIndex = 0;
            TBPM_ERROR_LOGBindingNavigator.Text = "BindingNavigator1";
            // 
            // BindingNavigatorCountItem3
            // 
            BindingNavigatorCountItem3.Name = "BindingNavigatorCountItem3";
            BindingNavigatorCountItem3.Size = new Size(44, 22);
            BindingNavigatorCountItem3.Text = "von {0}";
            BindingNavigatorCountItem3.ToolTipText = "Die Gesamtanzahl der Elemente.";
            // 
            // BindingNavigatorDeleteItem1
            // 
            BindingNavigatorDeleteItem1.Image = (Image)resources.GetObject("BindingNavigatorDeleteItem1.Image");
            BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1";
            BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = true;
            BindingNavigatorDeleteItem1.Size = new Size(157, 22);
            BindingNavigatorDeleteItem1.Text = "Alle Logeinträge löschen";
            // 
            // BindingNavigatorMoveFirstItem3
            // 
            BindingNavigatorMoveFirstItem3.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveFirstItem3.Image = (Image)resources.GetObject("BindingNavigatorMoveFirstItem3.Image");
            BindingNavigatorMoveFirstItem3.Name = "BindingNavigatorMoveFirstItem3";
            BindingNavigatorMoveFirstItem3.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveFirstItem3.Size = new Size(23, 22);
            BindingNavigatorMoveFirstItem3.Text = "Erste verschieben";
            // 
            // BindingNavigatorMovePreviousItem3
            // 
            BindingNavigatorMovePreviousItem3.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMovePreviousItem3.Image = (Image)resources.GetObject("BindingNavigatorMovePreviousItem3.Image");
            BindingNavigatorMovePreviousItem3.Name = "BindingNavigatorMovePreviousItem3";
            BindingNavigatorMovePreviousItem3.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMovePreviousItem3.Size = new Size(23, 22);
            BindingNavigatorMovePreviousItem3.Text = "Vorherige verschieben";
            // 
            // BindingNavigatorSeparator9
            // 
            BindingNavigatorSeparator9.Name = "BindingNavigatorSeparator9";
            BindingNavigatorSeparator9.Size = new Size(6, 25);
            // 
            // BindingNavigatorPositionItem3
            // 
            BindingNavigatorPositionItem3.AccessibleName = "Position";
            BindingNavigatorPositionItem3.AutoSize = false;
            BindingNavigatorPositionItem3.Name = "BindingNavigatorPositionItem3";
            BindingNavigatorPositionItem3.Size = new Size(50, 23);
            BindingNavigatorPositionItem3.Text = "0";
            BindingNavigatorPositionItem3.ToolTipText = "Aktuelle Position";
            // 
            // BindingNavigatorSeparator10
            // 
            BindingNavigatorSeparator10.Name = "BindingNavigatorSeparator10";
            BindingNavigatorSeparator10.Size = new Size(6, 25);
            // 
            // BindingNavigatorMoveNextItem3
            // 
            BindingNavigatorMoveNextItem3.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveNextItem3.Image = (Image)resources.GetObject("BindingNavigatorMoveNextItem3.Image");
            BindingNavigatorMoveNextItem3.Name = "BindingNavigatorMoveNextItem3";
            BindingNavigatorMoveNextItem3.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveNextItem3.Size = new Size(23, 22);
            BindingNavigatorMoveNextItem3.Text = "Nächste verschieben";
            // 
            // BindingNavigatorMoveLastItem3
            // 
            BindingNavigatorMoveLastItem3.DisplayStyle = ToolStripItemDisplayStyle.Image;
            BindingNavigatorMoveLastItem3.Image = (Image)resources.GetObject("BindingNavigatorMoveLastItem3.Image");
            BindingNavigatorMoveLastItem3.Name = "BindingNavigatorMoveLastItem3";
            BindingNavigatorMoveLastItem3.RightToLeftAutoMirrorImage = true;
            BindingNavigatorMoveLastItem3.Size = new Size(23, 22);
            BindingNavigatorMoveLastItem3.Text = "Letzte verschieben";
            // 
            // BindingNavigatorSeparator11
            // 
            BindingNavigatorSeparator11.Name = "BindingNavigatorSeparator11";
            BindingNavigatorSeparator11.Size = new Size(6, 25);
            // 
            // TBPM_PROFILE_CONTROLSBindingSource
            // 
            TBPM_PROFILE_CONTROLSBindingSource.DataMember = "TBPM_PROFILE_CONTROLS";
            TBPM_PROFILE_CONTROLSBindingSource.DataSource = BrilaZo;
            // 
            // StatusStrip1
            // 
            StatusStrip1.Items.AddRange(new ToolStripItem[] { tstrpinfo });
            StatusStrip1.Location = new Point(0, 586);
            StatusStrip1.Name = "StatusStrip1";
            StatusStrip1.Size = new Size(1258, 22);
            StatusStrip1.TabIndex = 2;
            StatusStrip1.Text = "StatusStrip1";
            // 
            // tstrpinfo
            // 
            tstrpinfo.Image = My.Resources.Resources.A_1;
            tstrpinfo.Name = "tstrpinfo";
            tstrpinfo.Size = new Size(16, 17);
            tstrpinfo.Visible = false;
            // 
            // TBPROFILE_USERTableAdapter
            // 
            TBPROFILE_USERTableAdapter.ClearBeforeFill = true;
            // 
            // TBPM_USERTableAdapter
            // 
            TBPM_USERTableAdapter.ClearBeforeFill = true;
            // 
            // TBPM_KONFIGURATIONTableAdapter
            // 
            TBPM_KONFIGURATIONTableAdapter.ClearBeforeFill = true;
            // 
            // pnlMain
            // 
            pnlMain.Controls.Add(TabControl1);
            pnlMain.Dock = DockStyle.Fill;
            pnlMain.Location = new Point(0, 0);
            pnlMain.Name = "pnlMain";
            pnlMain.Size = new Size(1258, 586);
            pnlMain.TabIndex = 4;
            // 
            // TBPM_ERROR_LOGTableAdapter
            // 
            TBPM_ERROR_LOGTableAdapter.ClearBeforeFill = true;
            // 
            // TBPM_PROFILE_FINAL_INDEXINGTableAdapter
            // 
            TBPM_PROFILE_FINAL_INDEXINGTableAdapter.ClearBeforeFill = true;
            // 
            // TBPM_PROFILE_CONTROLSTableAdapter
            // 
            TBPM_PROFILE_CONTROLSTableAdapter.ClearBeforeFill = true;
            // 
            // TBPM_PROFILE_FILESBindingSource
            // 
            TBPM_PROFILE_FILESBindingSource.DataMember = "TBPM_PROFILE_FILES";
            TBPM_PROFILE_FILESBindingSource.DataSource = BrilaZo;
            // 
            // TBPM_PROFILE_FILESTableAdapter
            // 
            TBPM_PROFILE_FILESTableAdapter.ClearBeforeFill = true;
            // 
            // TBPM_CONNECTIONTableAdapter
            // 
            TBPM_CONNECTIONTableAdapter.ClearBeforeFill = true;
            // 
            // frmProfileDesigner
            // 
            AutoScaleDimensions = new SizeF(7f, 16f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(1258, 608);
            Controls.Add(pnlMain);
            Controls.Add(StatusStrip1);
            Font = new System.Drawing.Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, 0);
            Icon = (Icon)resources.GetObject("$this.Icon");
            Margin = new Padding(3, 4, 3, 4);
            Name = "frmProfileDesigner";
            Text = "Profil-Verwaltung";
            ((System.ComponentModel.ISupportInitialize)BrilaZo).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILEBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILEBindingNavigator).EndInit();
            TBPM_PROFILEBindingNavigator.ResumeLayout(false);
            TBPM_PROFILEBindingNavigator.PerformLayout();
            GroupBox4.ResumeLayout(false);
            GroupBox4.PerformLayout();
            GroupBox2.ResumeLayout(false);
            GroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_TYPEBindingSource).EndInit();
            GroupBox3.ResumeLayout(false);
            GroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PRIORITYNumericUpDown).EndInit();
            TabControl1.ResumeLayout(false);
            TabPage1.ResumeLayout(false);
            TabPage1.PerformLayout();
            tabctrl_Profilkonfig.ResumeLayout(false);
            TabPage5.ResumeLayout(false);
            TabPage5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)GridControl1).EndInit();
            ((System.ComponentModel.ISupportInitialize)GridView1).EndInit();
            TabPage6.ResumeLayout(false);
            TabPage6.PerformLayout();
            TabControlFinalIndices.ResumeLayout(false);
            TabPage9.ResumeLayout(false);
            TabPage9.PerformLayout();
            grbxSystemStamps.ResumeLayout(false);
            TabPage10.ResumeLayout(false);
            TabPage10.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FINAL_INDEXINGBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_CONNECTIONBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FINAL_INDEXINGBindingNavigator).EndInit();
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.ResumeLayout(false);
            TBPM_PROFILE_FINAL_INDEXINGBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FINAL_INDEXINGDataGridView).EndInit();
            TabPage2.ResumeLayout(false);
            SplitContainerProfilzuordnung.Panel1.ResumeLayout(false);
            SplitContainerProfilzuordnung.Panel1.PerformLayout();
            SplitContainerProfilzuordnung.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)SplitContainerProfilzuordnung).EndInit();
            SplitContainerProfilzuordnung.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_ZuordnungDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_ZuordnungBindingNavigator).EndInit();
            TBPM_PROFILE_ZuordnungBindingNavigator.ResumeLayout(false);
            TBPM_PROFILE_ZuordnungBindingNavigator.PerformLayout();
            SplitContainer_Profilzuordnung2.Panel1.ResumeLayout(false);
            SplitContainer_Profilzuordnung2.Panel1.PerformLayout();
            SplitContainer_Profilzuordnung2.Panel2.ResumeLayout(false);
            SplitContainer_Profilzuordnung2.Panel2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)SplitContainer_Profilzuordnung2).EndInit();
            SplitContainer_Profilzuordnung2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)TBPROFILE_USERDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPROFILE_USERBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPROFILE_USERBindingNavigator).EndInit();
            TBPROFILE_USERBindingNavigator.ResumeLayout(false);
            TBPROFILE_USERBindingNavigator.PerformLayout();
            TabControlUser.ResumeLayout(false);
            TabPage7.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)TBPM_USERDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_USERBindingSource).EndInit();
            TabPage8.ResumeLayout(false);
            TabPage8.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_USERBindingNavigator).EndInit();
            TBPM_USERBindingNavigator.ResumeLayout(false);
            TBPM_USERBindingNavigator.PerformLayout();
            TabPage3.ResumeLayout(false);
            TabPage3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_KONFIGURATIONBindingSource).EndInit();
            grpbxEmail.ResumeLayout(false);
            grpbxEmail.PerformLayout();
            GroupBox5.ResumeLayout(false);
            GroupBox5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)INTERVALL_CKECK_NO_OF_FILESNumericUpDown).EndInit();
            TabPage4.ResumeLayout(false);
            TabPage4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_ERROR_LOGDataGridView).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_ERROR_LOGBindingSource).EndInit();
            ((System.ComponentModel.ISupportInitialize)TBPM_ERROR_LOGBindingNavigator).EndInit();
            TBPM_ERROR_LOGBindingNavigator.ResumeLayout(false);
            TBPM_ERROR_LOGBindingNavigator.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_CONTROLSBindingSource).EndInit();
            StatusStrip1.ResumeLayout(false);
            StatusStrip1.PerformLayout();
            pnlMain.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)TBPM_PROFILE_FILESBindingSource).EndInit();
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
