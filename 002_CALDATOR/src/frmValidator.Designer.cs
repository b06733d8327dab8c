using DevExpress.XtraBars;
using DevExpress.XtraPdfViewer;

namespace CALDATOR
{
	public partial class frmValidator : System.Windows.Forms.Form
	{
		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmValidator));
			this.BarAndDockingController3 = new DevExpress.XtraBars.BarAndDockingController(this.components);
			this.BarAndDockingController2 = new DevExpress.XtraBars.BarAndDockingController(this.components);
			this.BarAndDockingController1 = new DevExpress.XtraBars.BarAndDockingController(this.components);
			this.StatusStrip1 = new System.Windows.Forms.StatusStrip();
			this.tstrplblError = new System.Windows.Forms.ToolStripStatusLabel();
			this.tstrlbl_Info = new System.Windows.Forms.ToolStripStatusLabel();
			this.tsslblDocID = new System.Windows.Forms.ToolStripStatusLabel();
			this.Panel1 = new System.Windows.Forms.Panel();
			this.ContextMenuStrip1 = new System.Windows.Forms.ContextMenuStrip(this.components);
			this.DateiÖffnenToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.DateieigenschaftenToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
			this.TITLELabel1 = new System.Windows.Forms.Label();
			this.VWPM_PROFILE_USERBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.BrilaZo = new BrilaZo();
			this.btnSave = new System.Windows.Forms.Button();
			this.btnNavigatornext = new System.Windows.Forms.Button();
			this.DESCRIPTIONLabel = new System.Windows.Forms.Label();
			this.GroupBox1 = new System.Windows.Forms.GroupBox();
			this.Label2 = new System.Windows.Forms.Label();
			this.Label1 = new System.Windows.Forms.Label();
			this.txtErstellt = new System.Windows.Forms.TextBox();
			this.txtDateipfad = new System.Windows.Forms.TextBox();
			this.pnldesigner = new System.Windows.Forms.Panel();
			this.btnDelete = new System.Windows.Forms.Button();
			this.VWPM_PROFILE_USERTableAdapter = new BrilaZoTableAdapters.VWPM_PROFILE_USERTableAdapter();
			this.TableAdapterManager = new BrilaZoTableAdapters.TableAdapterManager();
			this.TBPM_CONNECTIONTableAdapter = new BrilaZoTableAdapters.TBPM_CONNECTIONTableAdapter();
			this.TBPM_CONTROL_TABLETableAdapter = new BrilaZoTableAdapters.TBPM_CONTROL_TABLETableAdapter();
			this.TBPM_FILES_USER_NOT_INDEXEDTableAdapter = new BrilaZoTableAdapters.TBPM_FILES_USER_NOT_INDEXEDTableAdapter();
			this.TBPM_KONFIGURATIONTableAdapter = new BrilaZoTableAdapters.TBPM_KONFIGURATIONTableAdapter();
			this.TBPM_PROFILE_CONTROLSTableAdapter = new BrilaZoTableAdapters.TBPM_PROFILE_CONTROLSTableAdapter();
			this.TBPM_PROFILE_FILESTableAdapter = new BrilaZoTableAdapters.TBPM_PROFILE_FILESTableAdapter();
			this.TBPM_PROFILE_FINAL_INDEXINGTableAdapter = new BrilaZoTableAdapters.TBPM_PROFILE_FINAL_INDEXINGTableAdapter();
			this.TBPM_PROFILETableAdapter = new BrilaZoTableAdapters.TBPM_PROFILETableAdapter();
			this.VWPM_CONTROL_INDEXBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.VWPM_CONTROL_INDEXTableAdapter = new BrilaZoTableAdapters.VWPM_CONTROL_INDEXTableAdapter();
			this.TBPM_FILES_USER_NOT_INDEXEDBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.TBPM_PROFILE_CONTROLSBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.TBPM_CONNECTIONBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.TBPM_PROFILE_FILESBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.TBPM_PROFILE_FINAL_INDEXINGBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.TBPM_PROFILEBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.TBPM_KONFIGURATIONBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.TBPM_CONTROL_TABLEBindingSource = new System.Windows.Forms.BindingSource(this.components);
			this.pnlpdf = new System.Windows.Forms.Panel();
			this.PdfViewer1 = new DevExpress.XtraPdfViewer.PdfViewer();
			this.BarManager1 = new DevExpress.XtraBars.BarManager(this.components);
			this.barDockControlTop = new DevExpress.XtraBars.BarDockControl();
			this.barDockControlBottom = new DevExpress.XtraBars.BarDockControl();
			this.barDockControlLeft = new DevExpress.XtraBars.BarDockControl();
			this.barDockControlRight = new DevExpress.XtraBars.BarDockControl();
			this.PdfFileOpenBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem();
			this.PdfFileSaveAsBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfFileSaveAsBarItem();
			this.PdfFilePrintBarItem2 = new DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem();
			this.PdfPreviousPageBarItem2 = new DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem();
			this.PdfNextPageBarItem2 = new DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem();
			this.PdfFindTextBarItem2 = new DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem();
			this.PdfZoomOutBarItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem();
			this.PdfZoomInBarItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem();
			this.PdfExactZoomListBarSubItem2 = new DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem();
			this.PdfZoom10CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem();
			this.PdfZoom25CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem();
			this.PdfZoom50CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem();
			this.PdfZoom75CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem();
			this.PdfZoom100CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem();
			this.PdfZoom125CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem();
			this.PdfZoom150CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem();
			this.PdfZoom200CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem();
			this.PdfZoom400CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem();
			this.PdfZoom500CheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem();
			this.PdfSetActualSizeZoomModeCheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem();
			this.PdfSetPageLevelZoomModeCheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem();
			this.PdfSetFitWidthZoomModeCheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem();
			this.PdfSetFitVisibleZoomModeCheckItem2 = new DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem();
			this.BarButtonItem1 = new DevExpress.XtraBars.BarButtonItem();
			this.StatusStrip2 = new System.Windows.Forms.StatusStrip();
			this.pdfstatuslblPageNumber = new System.Windows.Forms.ToolStripStatusLabel();
			this.ToolStripDropDownButton1 = new System.Windows.Forms.ToolStripDropDownButton();
			this.RibbonControl1 = new DevExpress.XtraBars.Ribbon.RibbonControl();
			this.PdfFilePrintBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem();
			this.PdfPreviousPageBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem();
			this.PdfNextPageBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem();
			this.PdfFindTextBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem();
			this.PdfZoomOutBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem();
			this.PdfZoomInBarItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem();
			this.PdfExactZoomListBarSubItem1 = new DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem();
			this.PdfZoom10CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem();
			this.PdfZoom25CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem();
			this.PdfZoom50CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem();
			this.PdfZoom75CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem();
			this.PdfZoom100CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem();
			this.PdfZoom125CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem();
			this.PdfZoom150CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem();
			this.PdfZoom200CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem();
			this.PdfZoom400CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem();
			this.PdfZoom500CheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem();
			this.PdfSetActualSizeZoomModeCheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem();
			this.PdfSetPageLevelZoomModeCheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem();
			this.PdfSetFitWidthZoomModeCheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem();
			this.PdfSetFitVisibleZoomModeCheckItem1 = new DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem();
			this.PdfRibbonPage1 = new DevExpress.XtraPdfViewer.Bars.PdfRibbonPage();
			this.PdfFileRibbonPageGroup1 = new DevExpress.XtraPdfViewer.Bars.PdfFileRibbonPageGroup();
			this.PdfNavigationRibbonPageGroup1 = new DevExpress.XtraPdfViewer.Bars.PdfNavigationRibbonPageGroup();
			this.PdfZoomRibbonPageGroup1 = new DevExpress.XtraPdfViewer.Bars.PdfZoomRibbonPageGroup();
			this.PdfBarController1 = new DevExpress.XtraPdfViewer.Bars.PdfBarController();
			this.PdfBarController2 = new DevExpress.XtraPdfViewer.Bars.PdfBarController();
			this.WebBrowser = new System.Windows.Forms.WebBrowser();
			this.StatusStrip3 = new System.Windows.Forms.StatusStrip();
			this.tslblWebbrowser = new System.Windows.Forms.ToolStripStatusLabel();
			this.grpBetreff = new System.Windows.Forms.GroupBox();
			this.txtBetreff = new System.Windows.Forms.TextBox();
			this.SplitContainer1 = new System.Windows.Forms.SplitContainer();
			this.grpbxMailBody = new System.Windows.Forms.GroupBox();
			((System.ComponentModel.ISupportInitialize)this.BarAndDockingController3).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.BarAndDockingController2).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.BarAndDockingController1).BeginInit();
			this.StatusStrip1.SuspendLayout();
			this.Panel1.SuspendLayout();
			this.ContextMenuStrip1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.VWPM_PROFILE_USERBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.BrilaZo).BeginInit();
			this.GroupBox1.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.VWPM_CONTROL_INDEXBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_FILES_USER_NOT_INDEXEDBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILE_CONTROLSBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_CONNECTIONBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILE_FILESBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILE_FINAL_INDEXINGBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILEBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_KONFIGURATIONBindingSource).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_CONTROL_TABLEBindingSource).BeginInit();
			this.pnlpdf.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.BarManager1).BeginInit();
			this.StatusStrip2.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.RibbonControl1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.PdfBarController1).BeginInit();
			((System.ComponentModel.ISupportInitialize)this.PdfBarController2).BeginInit();
			this.StatusStrip3.SuspendLayout();
			this.grpBetreff.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)this.SplitContainer1).BeginInit();
			this.SplitContainer1.Panel1.SuspendLayout();
			this.SplitContainer1.Panel2.SuspendLayout();
			this.SplitContainer1.SuspendLayout();
			this.grpbxMailBody.SuspendLayout();
			this.SuspendLayout();
			// 
			// BarAndDockingController3
			// 
			this.BarAndDockingController3.PropertiesBar.DefaultGlyphSize = new System.Drawing.Size(16, 16);
			this.BarAndDockingController3.PropertiesBar.DefaultLargeGlyphSize = new System.Drawing.Size(32, 32);
			// 
			// BarAndDockingController2
			// 
			this.BarAndDockingController2.PropertiesBar.DefaultGlyphSize = new System.Drawing.Size(16, 16);
			this.BarAndDockingController2.PropertiesBar.DefaultLargeGlyphSize = new System.Drawing.Size(32, 32);
			// 
			// BarAndDockingController1
			// 
			this.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = new System.Drawing.Size(16, 16);
			this.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = new System.Drawing.Size(32, 32);
			// 
			// StatusStrip1
			// 
			this.StatusStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.tstrplblError,
            this.tstrlbl_Info,
            this.tsslblDocID});
			this.StatusStrip1.Location = new System.Drawing.Point(0, 621);
			this.StatusStrip1.Name = "StatusStrip1";
			this.StatusStrip1.Padding = new System.Windows.Forms.Padding(1, 0, 16, 0);
			this.StatusStrip1.Size = new System.Drawing.Size(962, 22);
			this.StatusStrip1.TabIndex = 4;
			this.StatusStrip1.Text = "StatusStrip1";
			// 
			// tstrplblError
			// 
			this.tstrplblError.Font = new System.Drawing.Font("Segoe UI", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.tstrplblError.ForeColor = System.Drawing.Color.Red;
			this.tstrplblError.Name = "tstrplblError";
			this.tstrplblError.Size = new System.Drawing.Size(22, 17);
			this.tstrplblError.Text = "sss";
			this.tstrplblError.Visible = false;
			// 
			// tstrlbl_Info
			// 
			this.tstrlbl_Info.Name = "tstrlbl_Info";
			this.tstrlbl_Info.Size = new System.Drawing.Size(89, 17);
			this.tstrlbl_Info.Text = "Anzahl Dateien:";
			// 
			// tsslblDocID
			// 
			this.tsslblDocID.Name = "tsslblDocID";
			this.tsslblDocID.Size = new System.Drawing.Size(82, 17);
			this.tsslblDocID.Text = "Document-ID:";
			// 
			// Panel1
			// 
			this.Panel1.BackColor = System.Drawing.SystemColors.ControlLight;
			this.Panel1.ContextMenuStrip = this.ContextMenuStrip1;
			this.Panel1.Controls.Add(this.TITLELabel1);
			this.Panel1.Controls.Add(this.btnSave);
			this.Panel1.Controls.Add(this.btnNavigatornext);
			this.Panel1.Controls.Add(this.DESCRIPTIONLabel);
			this.Panel1.Controls.Add(this.GroupBox1);
			this.Panel1.Controls.Add(this.pnldesigner);
			this.Panel1.Controls.Add(this.btnDelete);
			this.Panel1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.Panel1.Location = new System.Drawing.Point(0, 0);
			this.Panel1.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.Panel1.Name = "Panel1";
			this.Panel1.Size = new System.Drawing.Size(477, 621);
			this.Panel1.TabIndex = 24;
			// 
			// ContextMenuStrip1
			// 
			this.ContextMenuStrip1.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.DateiÖffnenToolStripMenuItem,
            this.DateieigenschaftenToolStripMenuItem});
			this.ContextMenuStrip1.Name = "ContextMenuStrip1";
			this.ContextMenuStrip1.Size = new System.Drawing.Size(176, 48);
			// 
			// DateiÖffnenToolStripMenuItem
			// 
			this.DateiÖffnenToolStripMenuItem.Image = global::CALDATOR.My.Resources.Resources.book_open;
			this.DateiÖffnenToolStripMenuItem.Name = "DateiÖffnenToolStripMenuItem";
			this.DateiÖffnenToolStripMenuItem.Size = new System.Drawing.Size(175, 22);
			this.DateiÖffnenToolStripMenuItem.Text = "Datei öffnen";
			// 
			// DateieigenschaftenToolStripMenuItem
			// 
			this.DateieigenschaftenToolStripMenuItem.Image = global::CALDATOR.My.Resources.Resources.world_link;
			this.DateieigenschaftenToolStripMenuItem.Name = "DateieigenschaftenToolStripMenuItem";
			this.DateieigenschaftenToolStripMenuItem.Size = new System.Drawing.Size(175, 22);
			this.DateieigenschaftenToolStripMenuItem.Text = "Dateieigenschaften";
			// 
			// TITLELabel1
			// 
			this.TITLELabel1.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
			this.TITLELabel1.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VWPM_PROFILE_USERBindingSource, "TITLE", true));
			this.TITLELabel1.Font = new System.Drawing.Font("Segoe UI Symbol", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.TITLELabel1.Location = new System.Drawing.Point(3, 4);
			this.TITLELabel1.Name = "TITLELabel1";
			this.TITLELabel1.RightToLeft = System.Windows.Forms.RightToLeft.No;
			this.TITLELabel1.Size = new System.Drawing.Size(455, 29);
			this.TITLELabel1.TabIndex = 1;
			this.TITLELabel1.Text = "Label1";
			this.TITLELabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// VWPM_PROFILE_USERBindingSource
			// 
			this.VWPM_PROFILE_USERBindingSource.DataMember = "VWPM_PROFILE_USER";
			this.VWPM_PROFILE_USERBindingSource.DataSource = this.BrilaZo;
			// 
			// BrilaZo
			// 
			this.BrilaZo.DataSetName = "BrilaZo";
			this.BrilaZo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema;
			// 
			// btnSave
			// 
			this.btnSave.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
			this.btnSave.Font = new System.Drawing.Font("Tahoma", 9.75F);
			this.btnSave.Image = global::CALDATOR.My.Resources.Resources.flag_pink;
			this.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.btnSave.Location = new System.Drawing.Point(7, 564);
			this.btnSave.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.btnSave.Name = "btnSave";
			this.btnSave.Size = new System.Drawing.Size(450, 50);
			this.btnSave.TabIndex = 11;
			this.btnSave.Text = "Validierung speichern  - Nächstes  Dokument";
			this.btnSave.UseVisualStyleBackColor = true;
			// 
			// btnNavigatornext
			// 
			this.btnNavigatornext.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right));
			this.btnNavigatornext.Image = global::CALDATOR.My.Resources.Resources.Nextrequest_10302;
			this.btnNavigatornext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.btnNavigatornext.Location = new System.Drawing.Point(287, 119);
			this.btnNavigatornext.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.btnNavigatornext.Name = "btnNavigatornext";
			this.btnNavigatornext.Size = new System.Drawing.Size(171, 35);
			this.btnNavigatornext.TabIndex = 3;
			this.btnNavigatornext.TabStop = false;
			this.btnNavigatornext.Text = "Datei überspringen";
			this.btnNavigatornext.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			this.btnNavigatornext.UseVisualStyleBackColor = true;
			// 
			// DESCRIPTIONLabel
			// 
			this.DESCRIPTIONLabel.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
			this.DESCRIPTIONLabel.DataBindings.Add(new System.Windows.Forms.Binding("Text", this.VWPM_PROFILE_USERBindingSource, "DESCRIPTION", true));
			this.DESCRIPTIONLabel.Location = new System.Drawing.Point(5, 33);
			this.DESCRIPTIONLabel.Name = "DESCRIPTIONLabel";
			this.DESCRIPTIONLabel.Size = new System.Drawing.Size(469, 67);
			this.DESCRIPTIONLabel.TabIndex = 1;
			this.DESCRIPTIONLabel.Text = "Label3";
			// 
			// GroupBox1
			// 
			this.GroupBox1.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
			this.GroupBox1.Controls.Add(this.Label2);
			this.GroupBox1.Controls.Add(this.Label1);
			this.GroupBox1.Controls.Add(this.txtErstellt);
			this.GroupBox1.Controls.Add(this.txtDateipfad);
			this.GroupBox1.Font = new System.Drawing.Font("Tahoma", 8.25F);
			this.GroupBox1.Location = new System.Drawing.Point(9, 428);
			this.GroupBox1.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.GroupBox1.Name = "GroupBox1";
			this.GroupBox1.Padding = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.GroupBox1.Size = new System.Drawing.Size(450, 131);
			this.GroupBox1.TabIndex = 20;
			this.GroupBox1.TabStop = false;
			this.GroupBox1.Text = "Allgemeine Eigenschaften:";
			// 
			// Label2
			// 
			this.Label2.AutoSize = true;
			this.Label2.Location = new System.Drawing.Point(6, 80);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(97, 13);
			this.Label2.TabIndex = 22;
			this.Label2.Text = "DMS Erstellt wann:";
			// 
			// Label1
			// 
			this.Label1.AutoSize = true;
			this.Label1.Location = new System.Drawing.Point(6, 18);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(66, 13);
			this.Label1.TabIndex = 21;
			this.Label1.Text = "Speicherort:";
			// 
			// txtErstellt
			// 
			this.txtErstellt.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
			this.txtErstellt.BackColor = System.Drawing.SystemColors.ControlLight;
			this.txtErstellt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtErstellt.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Italic);
			this.txtErstellt.Location = new System.Drawing.Point(6, 97);
			this.txtErstellt.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.txtErstellt.Multiline = true;
			this.txtErstellt.Name = "txtErstellt";
			this.txtErstellt.ReadOnly = true;
			this.txtErstellt.Size = new System.Drawing.Size(443, 23);
			this.txtErstellt.TabIndex = 20;
			this.txtErstellt.TabStop = false;
			// 
			// txtDateipfad
			// 
			this.txtDateipfad.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
			this.txtDateipfad.BackColor = System.Drawing.SystemColors.ControlLight;
			this.txtDateipfad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.txtDateipfad.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Italic);
			this.txtDateipfad.Location = new System.Drawing.Point(7, 35);
			this.txtDateipfad.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.txtDateipfad.Multiline = true;
			this.txtDateipfad.Name = "txtDateipfad";
			this.txtDateipfad.ReadOnly = true;
			this.txtDateipfad.Size = new System.Drawing.Size(443, 41);
			this.txtDateipfad.TabIndex = 19;
			this.txtDateipfad.TabStop = false;
			// 
			// pnldesigner
			// 
			this.pnldesigner.Anchor = (System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right));
			this.pnldesigner.AutoScroll = true;
			this.pnldesigner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.pnldesigner.Location = new System.Drawing.Point(8, 162);
			this.pnldesigner.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.pnldesigner.Name = "pnldesigner";
			this.pnldesigner.Size = new System.Drawing.Size(450, 258);
			this.pnldesigner.TabIndex = 18;
			// 
			// btnDelete
			// 
			this.btnDelete.Image = global::CALDATOR.My.Resources.Resources.delete_12x12;
			this.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
			this.btnDelete.Location = new System.Drawing.Point(8, 119);
			this.btnDelete.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.btnDelete.Name = "btnDelete";
			this.btnDelete.Size = new System.Drawing.Size(117, 35);
			this.btnDelete.TabIndex = 21;
			this.btnDelete.TabStop = false;
			this.btnDelete.Text = "Löschen";
			this.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			this.btnDelete.UseVisualStyleBackColor = true;
			this.btnDelete.Visible = false;
			// 
			// VWPM_PROFILE_USERTableAdapter
			// 
			this.VWPM_PROFILE_USERTableAdapter.ClearBeforeFill = true;
			// 
			// TableAdapterManager
			// 
			this.TableAdapterManager.BackupDataSetBeforeUpdate = false;
			this.TableAdapterManager.TBPM_CONNECTIONTableAdapter = this.TBPM_CONNECTIONTableAdapter;
			this.TableAdapterManager.TBPM_CONTROL_TABLETableAdapter = this.TBPM_CONTROL_TABLETableAdapter;
			this.TableAdapterManager.TBPM_ERROR_LOGTableAdapter = null;
			this.TableAdapterManager.TBPM_FILES_USER_NOT_INDEXEDTableAdapter = this.TBPM_FILES_USER_NOT_INDEXEDTableAdapter;
			this.TableAdapterManager.TBPM_KONFIGURATIONTableAdapter = this.TBPM_KONFIGURATIONTableAdapter;
			this.TableAdapterManager.TBPM_PROFILE_CONTROLSTableAdapter = this.TBPM_PROFILE_CONTROLSTableAdapter;
			this.TableAdapterManager.TBPM_PROFILE_FILESTableAdapter = this.TBPM_PROFILE_FILESTableAdapter;
			this.TableAdapterManager.TBPM_PROFILE_FINAL_INDEXINGTableAdapter = this.TBPM_PROFILE_FINAL_INDEXINGTableAdapter;
			this.TableAdapterManager.TBPM_PROFILETableAdapter = this.TBPM_PROFILETableAdapter;
			this.TableAdapterManager.TBPM_TYPETableAdapter = null;
			this.TableAdapterManager.TBPM_USERTableAdapter = null;
			this.TableAdapterManager.UpdateOrder = BrilaZoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete;
			// 
			// TBPM_CONNECTIONTableAdapter
			// 
			this.TBPM_CONNECTIONTableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_CONTROL_TABLETableAdapter
			// 
			this.TBPM_CONTROL_TABLETableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_FILES_USER_NOT_INDEXEDTableAdapter
			// 
			this.TBPM_FILES_USER_NOT_INDEXEDTableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_KONFIGURATIONTableAdapter
			// 
			this.TBPM_KONFIGURATIONTableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_PROFILE_CONTROLSTableAdapter
			// 
			this.TBPM_PROFILE_CONTROLSTableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_PROFILE_FILESTableAdapter
			// 
			this.TBPM_PROFILE_FILESTableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_PROFILE_FINAL_INDEXINGTableAdapter
			// 
			this.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_PROFILETableAdapter
			// 
			this.TBPM_PROFILETableAdapter.ClearBeforeFill = true;
			// 
			// VWPM_CONTROL_INDEXBindingSource
			// 
			this.VWPM_CONTROL_INDEXBindingSource.DataMember = "VWPM_CONTROL_INDEX";
			this.VWPM_CONTROL_INDEXBindingSource.DataSource = this.BrilaZo;
			// 
			// VWPM_CONTROL_INDEXTableAdapter
			// 
			this.VWPM_CONTROL_INDEXTableAdapter.ClearBeforeFill = true;
			// 
			// TBPM_FILES_USER_NOT_INDEXEDBindingSource
			// 
			this.TBPM_FILES_USER_NOT_INDEXEDBindingSource.DataMember = "TBPM_FILES_USER_NOT_INDEXED";
			this.TBPM_FILES_USER_NOT_INDEXEDBindingSource.DataSource = this.BrilaZo;
			// 
			// TBPM_PROFILE_CONTROLSBindingSource
			// 
			this.TBPM_PROFILE_CONTROLSBindingSource.DataMember = "TBPM_PROFILE_CONTROLS";
			this.TBPM_PROFILE_CONTROLSBindingSource.DataSource = this.BrilaZo;
			// 
			// TBPM_CONNECTIONBindingSource
			// 
			this.TBPM_CONNECTIONBindingSource.DataMember = "TBPM_CONNECTION";
			this.TBPM_CONNECTIONBindingSource.DataSource = this.BrilaZo;
			// 
			// TBPM_PROFILE_FILESBindingSource
			// 
			this.TBPM_PROFILE_FILESBindingSource.DataMember = "TBPM_PROFILE_FILES";
			this.TBPM_PROFILE_FILESBindingSource.DataSource = this.BrilaZo;
			// 
			// TBPM_PROFILE_FINAL_INDEXINGBindingSource
			// 
			this.TBPM_PROFILE_FINAL_INDEXINGBindingSource.DataMember = "TBPM_PROFILE_FINAL_INDEXING";
			this.TBPM_PROFILE_FINAL_INDEXINGBindingSource.DataSource = this.BrilaZo;
			// 
			// TBPM_PROFILEBindingSource
			// 
			this.TBPM_PROFILEBindingSource.DataMember = "TBPM_PROFILE";
			this.TBPM_PROFILEBindingSource.DataSource = this.BrilaZo;
			// 
			// TBPM_KONFIGURATIONBindingSource
			// 
			this.TBPM_KONFIGURATIONBindingSource.DataMember = "TBPM_KONFIGURATION";
			this.TBPM_KONFIGURATIONBindingSource.DataSource = this.BrilaZo;
			// 
			// TBPM_CONTROL_TABLEBindingSource
			// 
			this.TBPM_CONTROL_TABLEBindingSource.DataMember = "TBPM_CONTROL_TABLE";
			this.TBPM_CONTROL_TABLEBindingSource.DataSource = this.BrilaZo;
			// 
			// pnlpdf
			// 
			this.pnlpdf.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right));
			this.pnlpdf.Controls.Add(this.PdfViewer1);
			this.pnlpdf.Controls.Add(this.StatusStrip2);
			this.pnlpdf.Controls.Add(this.RibbonControl1);
			this.pnlpdf.Location = new System.Drawing.Point(279, 119);
			this.pnlpdf.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.pnlpdf.Name = "pnlpdf";
			this.pnlpdf.Size = new System.Drawing.Size(146, 362);
			this.pnlpdf.TabIndex = 26;
			this.pnlpdf.Visible = false;
			// 
			// PdfViewer1
			// 
			this.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.PdfViewer1.Location = new System.Drawing.Point(0, 141);
			this.PdfViewer1.MenuManager = this.BarManager1;
			this.PdfViewer1.Name = "PdfViewer1";
			this.PdfViewer1.Size = new System.Drawing.Size(146, 199);
			this.PdfViewer1.TabIndex = 5;
			this.PdfViewer1.TabStop = false;
			// 
			// BarManager1
			// 
			this.BarManager1.Controller = this.BarAndDockingController3;
			this.BarManager1.DockControls.Add(this.barDockControlTop);
			this.BarManager1.DockControls.Add(this.barDockControlBottom);
			this.BarManager1.DockControls.Add(this.barDockControlLeft);
			this.BarManager1.DockControls.Add(this.barDockControlRight);
			this.BarManager1.Form = this;
			this.BarManager1.Items.AddRange(new DevExpress.XtraBars.BarItem[] {
            this.PdfFileOpenBarItem1,
            this.PdfFileSaveAsBarItem1,
            this.PdfFilePrintBarItem2,
            this.PdfPreviousPageBarItem2,
            this.PdfNextPageBarItem2,
            this.PdfFindTextBarItem2,
            this.PdfZoomOutBarItem2,
            this.PdfZoomInBarItem2,
            this.PdfExactZoomListBarSubItem2,
            this.PdfZoom10CheckItem2,
            this.PdfZoom25CheckItem2,
            this.PdfZoom50CheckItem2,
            this.PdfZoom75CheckItem2,
            this.PdfZoom100CheckItem2,
            this.PdfZoom125CheckItem2,
            this.PdfZoom150CheckItem2,
            this.PdfZoom200CheckItem2,
            this.PdfZoom400CheckItem2,
            this.PdfZoom500CheckItem2,
            this.PdfSetActualSizeZoomModeCheckItem2,
            this.PdfSetPageLevelZoomModeCheckItem2,
            this.PdfSetFitWidthZoomModeCheckItem2,
            this.PdfSetFitVisibleZoomModeCheckItem2,
            this.BarButtonItem1});
			this.BarManager1.MaxItemId = 24;
			// 
			// barDockControlTop
			// 
			this.barDockControlTop.CausesValidation = false;
			this.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top;
			this.barDockControlTop.Location = new System.Drawing.Point(0, 0);
			this.barDockControlTop.Size = new System.Drawing.Size(962, 0);
			// 
			// barDockControlBottom
			// 
			this.barDockControlBottom.CausesValidation = false;
			this.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom;
			this.barDockControlBottom.Location = new System.Drawing.Point(0, 643);
			this.barDockControlBottom.Size = new System.Drawing.Size(962, 0);
			// 
			// barDockControlLeft
			// 
			this.barDockControlLeft.CausesValidation = false;
			this.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left;
			this.barDockControlLeft.Location = new System.Drawing.Point(0, 0);
			this.barDockControlLeft.Size = new System.Drawing.Size(0, 643);
			// 
			// barDockControlRight
			// 
			this.barDockControlRight.CausesValidation = false;
			this.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right;
			this.barDockControlRight.Location = new System.Drawing.Point(962, 0);
			this.barDockControlRight.Size = new System.Drawing.Size(0, 643);
			// 
			// PdfFileOpenBarItem1
			// 
			this.PdfFileOpenBarItem1.Id = 1;
			this.PdfFileOpenBarItem1.ItemShortcut = new DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.O));
			this.PdfFileOpenBarItem1.Name = "PdfFileOpenBarItem1";
			// 
			// PdfFileSaveAsBarItem1
			// 
			this.PdfFileSaveAsBarItem1.Id = 2;
			this.PdfFileSaveAsBarItem1.ItemShortcut = new DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.S));
			this.PdfFileSaveAsBarItem1.Name = "PdfFileSaveAsBarItem1";
			// 
			// PdfFilePrintBarItem2
			// 
			this.PdfFilePrintBarItem2.Id = 3;
			this.PdfFilePrintBarItem2.ItemShortcut = new DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.P));
			this.PdfFilePrintBarItem2.Name = "PdfFilePrintBarItem2";
			// 
			// PdfPreviousPageBarItem2
			// 
			this.PdfPreviousPageBarItem2.Id = 4;
			this.PdfPreviousPageBarItem2.Name = "PdfPreviousPageBarItem2";
			// 
			// PdfNextPageBarItem2
			// 
			this.PdfNextPageBarItem2.Id = 5;
			this.PdfNextPageBarItem2.Name = "PdfNextPageBarItem2";
			// 
			// PdfFindTextBarItem2
			// 
			this.PdfFindTextBarItem2.Id = 6;
			this.PdfFindTextBarItem2.ItemShortcut = new DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.F));
			this.PdfFindTextBarItem2.Name = "PdfFindTextBarItem2";
			// 
			// PdfZoomOutBarItem2
			// 
			this.PdfZoomOutBarItem2.Id = 7;
			this.PdfZoomOutBarItem2.Name = "PdfZoomOutBarItem2";
			// 
			// PdfZoomInBarItem2
			// 
			this.PdfZoomInBarItem2.Id = 8;
			this.PdfZoomInBarItem2.Name = "PdfZoomInBarItem2";
			// 
			// PdfExactZoomListBarSubItem2
			// 
			this.PdfExactZoomListBarSubItem2.Id = 9;
			this.PdfExactZoomListBarSubItem2.LinksPersistInfo.AddRange(new DevExpress.XtraBars.LinkPersistInfo[] {
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom10CheckItem2, true),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom25CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom50CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom75CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom100CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom125CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom150CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom200CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom400CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom500CheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetActualSizeZoomModeCheckItem2, true),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetPageLevelZoomModeCheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetFitWidthZoomModeCheckItem2),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetFitVisibleZoomModeCheckItem2)});
			this.PdfExactZoomListBarSubItem2.Name = "PdfExactZoomListBarSubItem2";
			this.PdfExactZoomListBarSubItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu;
			// 
			// PdfZoom10CheckItem2
			// 
			this.PdfZoom10CheckItem2.Id = 10;
			this.PdfZoom10CheckItem2.Name = "PdfZoom10CheckItem2";
			// 
			// PdfZoom25CheckItem2
			// 
			this.PdfZoom25CheckItem2.Id = 11;
			this.PdfZoom25CheckItem2.Name = "PdfZoom25CheckItem2";
			// 
			// PdfZoom50CheckItem2
			// 
			this.PdfZoom50CheckItem2.Id = 12;
			this.PdfZoom50CheckItem2.Name = "PdfZoom50CheckItem2";
			// 
			// PdfZoom75CheckItem2
			// 
			this.PdfZoom75CheckItem2.Id = 13;
			this.PdfZoom75CheckItem2.Name = "PdfZoom75CheckItem2";
			// 
			// PdfZoom100CheckItem2
			// 
			this.PdfZoom100CheckItem2.Id = 14;
			this.PdfZoom100CheckItem2.Name = "PdfZoom100CheckItem2";
			// 
			// PdfZoom125CheckItem2
			// 
			this.PdfZoom125CheckItem2.Id = 15;
			this.PdfZoom125CheckItem2.Name = "PdfZoom125CheckItem2";
			// 
			// PdfZoom150CheckItem2
			// 
			this.PdfZoom150CheckItem2.Id = 16;
			this.PdfZoom150CheckItem2.Name = "PdfZoom150CheckItem2";
			// 
			// PdfZoom200CheckItem2
			// 
			this.PdfZoom200CheckItem2.Id = 17;
			this.PdfZoom200CheckItem2.Name = "PdfZoom200CheckItem2";
			// 
			// PdfZoom400CheckItem2
			// 
			this.PdfZoom400CheckItem2.Id = 18;
			this.PdfZoom400CheckItem2.Name = "PdfZoom400CheckItem2";
			// 
			// PdfZoom500CheckItem2
			// 
			this.PdfZoom500CheckItem2.Id = 19;
			this.PdfZoom500CheckItem2.Name = "PdfZoom500CheckItem2";
			// 
			// PdfSetActualSizeZoomModeCheckItem2
			// 
			this.PdfSetActualSizeZoomModeCheckItem2.Id = 20;
			this.PdfSetActualSizeZoomModeCheckItem2.Name = "PdfSetActualSizeZoomModeCheckItem2";
			// 
			// PdfSetPageLevelZoomModeCheckItem2
			// 
			this.PdfSetPageLevelZoomModeCheckItem2.Id = 21;
			this.PdfSetPageLevelZoomModeCheckItem2.Name = "PdfSetPageLevelZoomModeCheckItem2";
			// 
			// PdfSetFitWidthZoomModeCheckItem2
			// 
			this.PdfSetFitWidthZoomModeCheckItem2.Id = 22;
			this.PdfSetFitWidthZoomModeCheckItem2.Name = "PdfSetFitWidthZoomModeCheckItem2";
			// 
			// PdfSetFitVisibleZoomModeCheckItem2
			// 
			this.PdfSetFitVisibleZoomModeCheckItem2.Id = 23;
			this.PdfSetFitVisibleZoomModeCheckItem2.Name = "PdfSetFitVisibleZoomModeCheckItem2";
			// 
			// BarButtonItem1
			// 
			this.BarButtonItem1.Caption = "BarButtonItem1";
			this.BarButtonItem1.Id = 0;
			this.BarButtonItem1.Name = "BarButtonItem1";
			// 
			// StatusStrip2
			// 
			this.StatusStrip2.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.pdfstatuslblPageNumber,
            this.ToolStripDropDownButton1});
			this.StatusStrip2.Location = new System.Drawing.Point(0, 340);
			this.StatusStrip2.Name = "StatusStrip2";
			this.StatusStrip2.Size = new System.Drawing.Size(146, 22);
			this.StatusStrip2.TabIndex = 2;
			this.StatusStrip2.Text = "StatusStrip2";
			// 
			// pdfstatuslblPageNumber
			// 
			this.pdfstatuslblPageNumber.Font = new System.Drawing.Font("Segoe UI Semibold", 9F, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Italic);
			this.pdfstatuslblPageNumber.Image = global::CALDATOR.My.Resources.Resources.page_red;
			this.pdfstatuslblPageNumber.Name = "pdfstatuslblPageNumber";
			this.pdfstatuslblPageNumber.Size = new System.Drawing.Size(139, 16);
			this.pdfstatuslblPageNumber.Text = "ToolStripStatusLabel1";
			// 
			// ToolStripDropDownButton1
			// 
			this.ToolStripDropDownButton1.Image = global::CALDATOR.My.Resources.Resources.magifier_zoom_out1;
			this.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta;
			this.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1";
			this.ToolStripDropDownButton1.Size = new System.Drawing.Size(153, 20);
			this.ToolStripDropDownButton1.Text = "Seitenansicht Minimal";
			// 
			// RibbonControl1
			// 
			this.RibbonControl1.ExpandCollapseItem.Id = 0;
			this.RibbonControl1.Items.AddRange(new DevExpress.XtraBars.BarItem[] {
            this.RibbonControl1.ExpandCollapseItem,
            this.PdfFilePrintBarItem1,
            this.PdfPreviousPageBarItem1,
            this.PdfNextPageBarItem1,
            this.PdfFindTextBarItem1,
            this.PdfZoomOutBarItem1,
            this.PdfZoomInBarItem1,
            this.PdfExactZoomListBarSubItem1,
            this.PdfZoom10CheckItem1,
            this.PdfZoom25CheckItem1,
            this.PdfZoom50CheckItem1,
            this.PdfZoom75CheckItem1,
            this.PdfZoom100CheckItem1,
            this.PdfZoom125CheckItem1,
            this.PdfZoom150CheckItem1,
            this.PdfZoom200CheckItem1,
            this.PdfZoom400CheckItem1,
            this.PdfZoom500CheckItem1,
            this.PdfSetActualSizeZoomModeCheckItem1,
            this.PdfSetPageLevelZoomModeCheckItem1,
            this.PdfSetFitWidthZoomModeCheckItem1,
            this.PdfSetFitVisibleZoomModeCheckItem1});
			this.RibbonControl1.Location = new System.Drawing.Point(0, 0);
			this.RibbonControl1.MaxItemId = 25;
			this.RibbonControl1.Name = "RibbonControl1";
			this.RibbonControl1.Pages.AddRange(new DevExpress.XtraBars.Ribbon.RibbonPage[] {
            this.PdfRibbonPage1});
			this.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010;
			this.RibbonControl1.Size = new System.Drawing.Size(146, 141);
			this.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden;
			// 
			// PdfFilePrintBarItem1
			// 
			this.PdfFilePrintBarItem1.Id = 3;
			this.PdfFilePrintBarItem1.ItemShortcut = new DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.P));
			this.PdfFilePrintBarItem1.Name = "PdfFilePrintBarItem1";
			// 
			// PdfPreviousPageBarItem1
			// 
			this.PdfPreviousPageBarItem1.Id = 4;
			this.PdfPreviousPageBarItem1.Name = "PdfPreviousPageBarItem1";
			// 
			// PdfNextPageBarItem1
			// 
			this.PdfNextPageBarItem1.Id = 5;
			this.PdfNextPageBarItem1.Name = "PdfNextPageBarItem1";
			// 
			// PdfFindTextBarItem1
			// 
			this.PdfFindTextBarItem1.Id = 6;
			this.PdfFindTextBarItem1.ItemShortcut = new DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control | System.Windows.Forms.Keys.F));
			this.PdfFindTextBarItem1.Name = "PdfFindTextBarItem1";
			// 
			// PdfZoomOutBarItem1
			// 
			this.PdfZoomOutBarItem1.Id = 7;
			this.PdfZoomOutBarItem1.Name = "PdfZoomOutBarItem1";
			// 
			// PdfZoomInBarItem1
			// 
			this.PdfZoomInBarItem1.Id = 8;
			this.PdfZoomInBarItem1.Name = "PdfZoomInBarItem1";
			// 
			// PdfExactZoomListBarSubItem1
			// 
			this.PdfExactZoomListBarSubItem1.Id = 9;
			this.PdfExactZoomListBarSubItem1.LinksPersistInfo.AddRange(new DevExpress.XtraBars.LinkPersistInfo[] {
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom10CheckItem1, true),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom25CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom50CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom75CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom100CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom125CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom150CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom200CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom400CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfZoom500CheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetActualSizeZoomModeCheckItem1, true),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetPageLevelZoomModeCheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetFitWidthZoomModeCheckItem1),
            new DevExpress.XtraBars.LinkPersistInfo(this.PdfSetFitVisibleZoomModeCheckItem1)});
			this.PdfExactZoomListBarSubItem1.Name = "PdfExactZoomListBarSubItem1";
			this.PdfExactZoomListBarSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu;
			// 
			// PdfZoom10CheckItem1
			// 
			this.PdfZoom10CheckItem1.Id = 10;
			this.PdfZoom10CheckItem1.Name = "PdfZoom10CheckItem1";
			// 
			// PdfZoom25CheckItem1
			// 
			this.PdfZoom25CheckItem1.Id = 11;
			this.PdfZoom25CheckItem1.Name = "PdfZoom25CheckItem1";
			// 
			// PdfZoom50CheckItem1
			// 
			this.PdfZoom50CheckItem1.Id = 12;
			this.PdfZoom50CheckItem1.Name = "PdfZoom50CheckItem1";
			// 
			// PdfZoom75CheckItem1
			// 
			this.PdfZoom75CheckItem1.Id = 13;
			this.PdfZoom75CheckItem1.Name = "PdfZoom75CheckItem1";
			// 
			// PdfZoom100CheckItem1
			// 
			this.PdfZoom100CheckItem1.Id = 14;
			this.PdfZoom100CheckItem1.Name = "PdfZoom100CheckItem1";
			// 
			// PdfZoom125CheckItem1
			// 
			this.PdfZoom125CheckItem1.Id = 15;
			this.PdfZoom125CheckItem1.Name = "PdfZoom125CheckItem1";
			// 
			// PdfZoom150CheckItem1
			// 
			this.PdfZoom150CheckItem1.Id = 16;
			this.PdfZoom150CheckItem1.Name = "PdfZoom150CheckItem1";
			// 
			// PdfZoom200CheckItem1
			// 
			this.PdfZoom200CheckItem1.Id = 17;
			this.PdfZoom200CheckItem1.Name = "PdfZoom200CheckItem1";
			// 
			// PdfZoom400CheckItem1
			// 
			this.PdfZoom400CheckItem1.Id = 18;
			this.PdfZoom400CheckItem1.Name = "PdfZoom400CheckItem1";
			// 
			// PdfZoom500CheckItem1
			// 
			this.PdfZoom500CheckItem1.Id = 19;
			this.PdfZoom500CheckItem1.Name = "PdfZoom500CheckItem1";
			// 
			// PdfSetActualSizeZoomModeCheckItem1
			// 
			this.PdfSetActualSizeZoomModeCheckItem1.Id = 20;
			this.PdfSetActualSizeZoomModeCheckItem1.Name = "PdfSetActualSizeZoomModeCheckItem1";
			// 
			// PdfSetPageLevelZoomModeCheckItem1
			// 
			this.PdfSetPageLevelZoomModeCheckItem1.Id = 21;
			this.PdfSetPageLevelZoomModeCheckItem1.Name = "PdfSetPageLevelZoomModeCheckItem1";
			// 
			// PdfSetFitWidthZoomModeCheckItem1
			// 
			this.PdfSetFitWidthZoomModeCheckItem1.Id = 22;
			this.PdfSetFitWidthZoomModeCheckItem1.Name = "PdfSetFitWidthZoomModeCheckItem1";
			// 
			// PdfSetFitVisibleZoomModeCheckItem1
			// 
			this.PdfSetFitVisibleZoomModeCheckItem1.Id = 23;
			this.PdfSetFitVisibleZoomModeCheckItem1.Name = "PdfSetFitVisibleZoomModeCheckItem1";
			// 
			// PdfRibbonPage1
			// 
			this.PdfRibbonPage1.Groups.AddRange(new DevExpress.XtraBars.Ribbon.RibbonPageGroup[] {
            this.PdfFileRibbonPageGroup1,
            this.PdfNavigationRibbonPageGroup1,
            this.PdfZoomRibbonPageGroup1});
			this.PdfRibbonPage1.Name = "PdfRibbonPage1";
			// 
			// PdfFileRibbonPageGroup1
			// 
			this.PdfFileRibbonPageGroup1.ItemLinks.Add(this.PdfFilePrintBarItem1);
			this.PdfFileRibbonPageGroup1.Name = "PdfFileRibbonPageGroup1";
			// 
			// PdfNavigationRibbonPageGroup1
			// 
			this.PdfNavigationRibbonPageGroup1.ItemLinks.Add(this.PdfPreviousPageBarItem1);
			this.PdfNavigationRibbonPageGroup1.ItemLinks.Add(this.PdfNextPageBarItem1);
			this.PdfNavigationRibbonPageGroup1.ItemLinks.Add(this.PdfFindTextBarItem1);
			this.PdfNavigationRibbonPageGroup1.Name = "PdfNavigationRibbonPageGroup1";
			// 
			// PdfZoomRibbonPageGroup1
			// 
			this.PdfZoomRibbonPageGroup1.ItemLinks.Add(this.PdfZoomOutBarItem1);
			this.PdfZoomRibbonPageGroup1.ItemLinks.Add(this.PdfZoomInBarItem1);
			this.PdfZoomRibbonPageGroup1.ItemLinks.Add(this.PdfExactZoomListBarSubItem1);
			this.PdfZoomRibbonPageGroup1.Name = "PdfZoomRibbonPageGroup1";
			// 
			// PdfBarController2
			// 
			this.PdfBarController2.BarItems.Add(this.PdfFileOpenBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfFileSaveAsBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfFilePrintBarItem2);
			this.PdfBarController2.BarItems.Add(this.PdfPreviousPageBarItem2);
			this.PdfBarController2.BarItems.Add(this.PdfNextPageBarItem2);
			this.PdfBarController2.BarItems.Add(this.PdfFindTextBarItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoomOutBarItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoomInBarItem2);
			this.PdfBarController2.BarItems.Add(this.PdfExactZoomListBarSubItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom10CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom25CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom50CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom75CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom100CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom125CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom150CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom200CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom400CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfZoom500CheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfSetActualSizeZoomModeCheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfSetPageLevelZoomModeCheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfSetFitWidthZoomModeCheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfSetFitVisibleZoomModeCheckItem2);
			this.PdfBarController2.BarItems.Add(this.PdfFilePrintBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfPreviousPageBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfNextPageBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfFindTextBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoomOutBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoomInBarItem1);
			this.PdfBarController2.BarItems.Add(this.PdfExactZoomListBarSubItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom10CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom25CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom50CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom75CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom100CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom125CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom150CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom200CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom400CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfZoom500CheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfSetActualSizeZoomModeCheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfSetPageLevelZoomModeCheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfSetFitWidthZoomModeCheckItem1);
			this.PdfBarController2.BarItems.Add(this.PdfSetFitVisibleZoomModeCheckItem1);
			this.PdfBarController2.Control = this.PdfViewer1;
			// 
			// WebBrowser
			// 
			this.WebBrowser.Dock = System.Windows.Forms.DockStyle.Fill;
			this.WebBrowser.Location = new System.Drawing.Point(3, 21);
			this.WebBrowser.MinimumSize = new System.Drawing.Size(20, 20);
			this.WebBrowser.Name = "WebBrowser";
			this.WebBrowser.Size = new System.Drawing.Size(194, 54);
			this.WebBrowser.TabIndex = 2;
			this.WebBrowser.TabStop = false;
			// 
			// StatusStrip3
			// 
			this.StatusStrip3.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.tslblWebbrowser});
			this.StatusStrip3.Location = new System.Drawing.Point(3, 75);
			this.StatusStrip3.Name = "StatusStrip3";
			this.StatusStrip3.Size = new System.Drawing.Size(194, 22);
			this.StatusStrip3.TabIndex = 0;
			this.StatusStrip3.Text = "StatusStrip3";
			// 
			// tslblWebbrowser
			// 
			this.tslblWebbrowser.Name = "tslblWebbrowser";
			this.tslblWebbrowser.Size = new System.Drawing.Size(121, 17);
			this.tslblWebbrowser.Text = "ToolStripStatusLabel1";
			// 
			// grpBetreff
			// 
			this.grpBetreff.Controls.Add(this.txtBetreff);
			this.grpBetreff.Font = new System.Drawing.Font("Segoe UI Semibold", 9.75F, ((System.Drawing.FontStyle)((System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Italic))));
			this.grpBetreff.Location = new System.Drawing.Point(26, 19);
			this.grpBetreff.Name = "grpBetreff";
			this.grpBetreff.Size = new System.Drawing.Size(200, 57);
			this.grpBetreff.TabIndex = 31;
			this.grpBetreff.TabStop = false;
			this.grpBetreff.Text = "Betreff";
			this.grpBetreff.Visible = false;
			// 
			// txtBetreff
			// 
			this.txtBetreff.BackColor = System.Drawing.SystemColors.Info;
			this.txtBetreff.Dock = System.Windows.Forms.DockStyle.Fill;
			this.txtBetreff.Font = new System.Drawing.Font("Segoe UI", 9.75F, System.Drawing.FontStyle.Italic);
			this.txtBetreff.Location = new System.Drawing.Point(3, 21);
			this.txtBetreff.Name = "txtBetreff";
			this.txtBetreff.ReadOnly = true;
			this.txtBetreff.Size = new System.Drawing.Size(194, 25);
			this.txtBetreff.TabIndex = 0;
			this.txtBetreff.TabStop = false;
			// 
			// SplitContainer1
			// 
			this.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
			this.SplitContainer1.Location = new System.Drawing.Point(0, 0);
			this.SplitContainer1.Name = "SplitContainer1";
			// 
			// SplitContainer1.Panel1
			// 
			this.SplitContainer1.Panel1.Controls.Add(this.Panel1);
			// 
			// SplitContainer1.Panel2
			// 
			this.SplitContainer1.Panel2.Controls.Add(this.grpbxMailBody);
			this.SplitContainer1.Panel2.Controls.Add(this.pnlpdf);
			this.SplitContainer1.Panel2.Controls.Add(this.grpBetreff);
			this.SplitContainer1.Size = new System.Drawing.Size(962, 621);
			this.SplitContainer1.SplitterDistance = 477;
			this.SplitContainer1.TabIndex = 37;
			// 
			// grpbxMailBody
			// 
			this.grpbxMailBody.Controls.Add(this.WebBrowser);
			this.grpbxMailBody.Controls.Add(this.StatusStrip3);
			this.grpbxMailBody.Location = new System.Drawing.Point(29, 102);
			this.grpbxMailBody.Name = "grpbxMailBody";
			this.grpbxMailBody.Size = new System.Drawing.Size(200, 100);
			this.grpbxMailBody.TabIndex = 33;
			this.grpbxMailBody.TabStop = false;
			this.grpbxMailBody.Text = "Body:";
			// 
			// frmValidator
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 17F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(962, 643);
			this.Controls.Add(this.SplitContainer1);
			this.Controls.Add(this.StatusStrip1);
			this.Controls.Add(this.barDockControlLeft);
			this.Controls.Add(this.barDockControlRight);
			this.Controls.Add(this.barDockControlBottom);
			this.Controls.Add(this.barDockControlTop);
			this.Font = new System.Drawing.Font("Segoe UI", 9.75F);
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.KeyPreview = true;
			this.Margin = new System.Windows.Forms.Padding(3, 4, 3, 4);
			this.Name = "frmValidator";
			this.Text = "frmValidator";
			((System.ComponentModel.ISupportInitialize)this.BarAndDockingController3).EndInit();
			((System.ComponentModel.ISupportInitialize)this.BarAndDockingController2).EndInit();
			((System.ComponentModel.ISupportInitialize)this.BarAndDockingController1).EndInit();
			this.StatusStrip1.ResumeLayout(false);
			this.StatusStrip1.PerformLayout();
			this.Panel1.ResumeLayout(false);
			this.ContextMenuStrip1.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)this.VWPM_PROFILE_USERBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.BrilaZo).EndInit();
			this.GroupBox1.ResumeLayout(false);
			this.GroupBox1.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.VWPM_CONTROL_INDEXBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_FILES_USER_NOT_INDEXEDBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILE_CONTROLSBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_CONNECTIONBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILE_FILESBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILE_FINAL_INDEXINGBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_PROFILEBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_KONFIGURATIONBindingSource).EndInit();
			((System.ComponentModel.ISupportInitialize)this.TBPM_CONTROL_TABLEBindingSource).EndInit();
			this.pnlpdf.ResumeLayout(false);
			this.pnlpdf.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.BarManager1).EndInit();
			this.StatusStrip2.ResumeLayout(false);
			this.StatusStrip2.PerformLayout();
			((System.ComponentModel.ISupportInitialize)this.RibbonControl1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.PdfBarController1).EndInit();
			((System.ComponentModel.ISupportInitialize)this.PdfBarController2).EndInit();
			this.StatusStrip3.ResumeLayout(false);
			this.StatusStrip3.PerformLayout();
			this.grpBetreff.ResumeLayout(false);
			this.grpBetreff.PerformLayout();
			this.SplitContainer1.Panel1.ResumeLayout(false);
			this.SplitContainer1.Panel2.ResumeLayout(false);
			((System.ComponentModel.ISupportInitialize)this.SplitContainer1).EndInit();
			this.SplitContainer1.ResumeLayout(false);
			this.grpbxMailBody.ResumeLayout(false);
			this.grpbxMailBody.PerformLayout();
			this.ResumeLayout(false);
			this.PerformLayout();

		}
	}
}
