Namespace CALDATOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmValidator
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmValidator))
        Me.BarAndDockingController3 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.BarAndDockingController2 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tstrplblError = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tstrlbl_Info = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslblDocID = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DateiÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateieigenschaftenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TITLELabel1 = New System.Windows.Forms.Label()
        Me.VWPM_PROFILE_USERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrilaZo = New CALDATOR.BrilaZo()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNavigatornext = New System.Windows.Forms.Button()
        Me.DESCRIPTIONLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtErstellt = New System.Windows.Forms.TextBox()
        Me.txtDateipfad = New System.Windows.Forms.TextBox()
        Me.pnldesigner = New System.Windows.Forms.Panel()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.VWPM_PROFILE_USERTableAdapter = New CALDATOR.BrilaZoTableAdapters.VWPM_PROFILE_USERTableAdapter()
        Me.TableAdapterManager = New CALDATOR.BrilaZoTableAdapters.TableAdapterManager()
        Me.TBPM_CONNECTIONTableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_CONNECTIONTableAdapter()
        Me.TBPM_CONTROL_TABLETableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_CONTROL_TABLETableAdapter()
        Me.TBPM_FILES_USER_NOT_INDEXEDTableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_FILES_USER_NOT_INDEXEDTableAdapter()
        Me.TBPM_KONFIGURATIONTableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_KONFIGURATIONTableAdapter()
        Me.TBPM_PROFILE_CONTROLSTableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_CONTROLSTableAdapter()
        Me.TBPM_PROFILE_FILESTableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_FILESTableAdapter()
        Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_FINAL_INDEXINGTableAdapter()
        Me.TBPM_PROFILETableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_PROFILETableAdapter()
        Me.VWPM_CONTROL_INDEXBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VWPM_CONTROL_INDEXTableAdapter = New CALDATOR.BrilaZoTableAdapters.VWPM_CONTROL_INDEXTableAdapter()
        Me.TBPM_FILES_USER_NOT_INDEXEDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_PROFILE_CONTROLSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_CONNECTIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_PROFILE_FILESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_PROFILE_FINAL_INDEXINGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_PROFILEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_KONFIGURATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_CONTROL_TABLEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlpdf = New System.Windows.Forms.Panel()
        Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PdfFileOpenBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem()
        Me.PdfFileSaveAsBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFileSaveAsBarItem()
        Me.PdfFilePrintBarItem2 = New DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem()
        Me.PdfPreviousPageBarItem2 = New DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem()
        Me.PdfNextPageBarItem2 = New DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem()
        Me.PdfFindTextBarItem2 = New DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem()
        Me.PdfZoomOutBarItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem()
        Me.PdfZoomInBarItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem()
        Me.PdfExactZoomListBarSubItem2 = New DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem()
        Me.PdfZoom10CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem()
        Me.PdfZoom25CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem()
        Me.PdfZoom50CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem()
        Me.PdfZoom75CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem()
        Me.PdfZoom100CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem()
        Me.PdfZoom125CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem()
        Me.PdfZoom150CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem()
        Me.PdfZoom200CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem()
        Me.PdfZoom400CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem()
        Me.PdfZoom500CheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem()
        Me.PdfSetActualSizeZoomModeCheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem()
        Me.PdfSetPageLevelZoomModeCheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem()
        Me.PdfSetFitWidthZoomModeCheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem()
        Me.PdfSetFitVisibleZoomModeCheckItem2 = New DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.pdfstatuslblPageNumber = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.PdfFilePrintBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem()
        Me.PdfPreviousPageBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem()
        Me.PdfNextPageBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem()
        Me.PdfFindTextBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem()
        Me.PdfZoomOutBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem()
        Me.PdfZoomInBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem()
        Me.PdfExactZoomListBarSubItem1 = New DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem()
        Me.PdfZoom10CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem()
        Me.PdfZoom25CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem()
        Me.PdfZoom50CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem()
        Me.PdfZoom75CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem()
        Me.PdfZoom100CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem()
        Me.PdfZoom125CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem()
        Me.PdfZoom150CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem()
        Me.PdfZoom200CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem()
        Me.PdfZoom400CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem()
        Me.PdfZoom500CheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem()
        Me.PdfSetActualSizeZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem()
        Me.PdfSetPageLevelZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem()
        Me.PdfSetFitWidthZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem()
        Me.PdfSetFitVisibleZoomModeCheckItem1 = New DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem()
        Me.PdfRibbonPage1 = New DevExpress.XtraPdfViewer.Bars.PdfRibbonPage()
        Me.PdfFileRibbonPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfFileRibbonPageGroup()
        Me.PdfNavigationRibbonPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfNavigationRibbonPageGroup()
        Me.PdfZoomRibbonPageGroup1 = New DevExpress.XtraPdfViewer.Bars.PdfZoomRibbonPageGroup()
        Me.PdfBarController1 = New DevExpress.XtraPdfViewer.Bars.PdfBarController()
        Me.PdfBarController2 = New DevExpress.XtraPdfViewer.Bars.PdfBarController()
        Me.WebBrowser = New System.Windows.Forms.WebBrowser()
        Me.StatusStrip3 = New System.Windows.Forms.StatusStrip()
        Me.tslblWebbrowser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpBetreff = New System.Windows.Forms.GroupBox()
        Me.txtBetreff = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.grpbxMailBody = New System.Windows.Forms.GroupBox()
        CType(Me.BarAndDockingController3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.VWPM_PROFILE_USERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrilaZo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.VWPM_CONTROL_INDEXBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_FILES_USER_NOT_INDEXEDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_PROFILE_CONTROLSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_CONNECTIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_PROFILE_FILESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_PROFILE_FINAL_INDEXINGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_PROFILEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_KONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_CONTROL_TABLEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlpdf.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PdfBarController2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip3.SuspendLayout()
        Me.grpBetreff.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.grpbxMailBody.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarAndDockingController3
        '
        Me.BarAndDockingController3.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController3.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'BarAndDockingController2
        '
        Me.BarAndDockingController2.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController2.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tstrplblError, Me.tstrlbl_Info, Me.tsslblDocID})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 621)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(962, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tstrplblError
        '
        Me.tstrplblError.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tstrplblError.ForeColor = System.Drawing.Color.Red
        Me.tstrplblError.Name = "tstrplblError"
        Me.tstrplblError.Size = New System.Drawing.Size(22, 17)
        Me.tstrplblError.Text = "sss"
        Me.tstrplblError.Visible = False
        '
        'tstrlbl_Info
        '
        Me.tstrlbl_Info.Name = "tstrlbl_Info"
        Me.tstrlbl_Info.Size = New System.Drawing.Size(89, 17)
        Me.tstrlbl_Info.Text = "Anzahl Dateien:"
        '
        'tsslblDocID
        '
        Me.tsslblDocID.Name = "tsslblDocID"
        Me.tsslblDocID.Size = New System.Drawing.Size(82, 17)
        Me.tsslblDocID.Text = "Document-ID:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Panel1.Controls.Add(Me.TITLELabel1)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnNavigatornext)
        Me.Panel1.Controls.Add(Me.DESCRIPTIONLabel)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.pnldesigner)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(477, 621)
        Me.Panel1.TabIndex = 24
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiÖffnenToolStripMenuItem, Me.DateieigenschaftenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(176, 48)
        '
        'DateiÖffnenToolStripMenuItem
        '
        Me.DateiÖffnenToolStripMenuItem.Image = Global.My.Resources.Resources.book_open
        Me.DateiÖffnenToolStripMenuItem.Name = "DateiÖffnenToolStripMenuItem"
        Me.DateiÖffnenToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.DateiÖffnenToolStripMenuItem.Text = "Datei öffnen"
        '
        'DateieigenschaftenToolStripMenuItem
        '
        Me.DateieigenschaftenToolStripMenuItem.Image = Global.My.Resources.Resources.world_link
        Me.DateieigenschaftenToolStripMenuItem.Name = "DateieigenschaftenToolStripMenuItem"
        Me.DateieigenschaftenToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.DateieigenschaftenToolStripMenuItem.Text = "Dateieigenschaften"
        '
        'TITLELabel1
        '
        Me.TITLELabel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TITLELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VWPM_PROFILE_USERBindingSource, "TITLE", True))
        Me.TITLELabel1.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITLELabel1.Location = New System.Drawing.Point(3, 4)
        Me.TITLELabel1.Name = "TITLELabel1"
        Me.TITLELabel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TITLELabel1.Size = New System.Drawing.Size(455, 29)
        Me.TITLELabel1.TabIndex = 1
        Me.TITLELabel1.Text = "Label1"
        Me.TITLELabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VWPM_PROFILE_USERBindingSource
        '
        Me.VWPM_PROFILE_USERBindingSource.DataMember = "VWPM_PROFILE_USER"
        Me.VWPM_PROFILE_USERBindingSource.DataSource = Me.BrilaZo
        '
        'BrilaZo
        '
        Me.BrilaZo.DataSetName = "BrilaZo"
        Me.BrilaZo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btnSave.Image = Global.My.Resources.Resources.flag_pink
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(7, 564)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(450, 50)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "Validierung speichern  - Nächstes  Dokument"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnNavigatornext
        '
        Me.btnNavigatornext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNavigatornext.Image = Global.My.Resources.Resources.Nextrequest_10302
        Me.btnNavigatornext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNavigatornext.Location = New System.Drawing.Point(287, 119)
        Me.btnNavigatornext.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNavigatornext.Name = "btnNavigatornext"
        Me.btnNavigatornext.Size = New System.Drawing.Size(171, 35)
        Me.btnNavigatornext.TabIndex = 3
        Me.btnNavigatornext.TabStop = False
        Me.btnNavigatornext.Text = "Datei überspringen"
        Me.btnNavigatornext.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNavigatornext.UseVisualStyleBackColor = True
        '
        'DESCRIPTIONLabel
        '
        Me.DESCRIPTIONLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DESCRIPTIONLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VWPM_PROFILE_USERBindingSource, "DESCRIPTION", True))
        Me.DESCRIPTIONLabel.Location = New System.Drawing.Point(5, 33)
        Me.DESCRIPTIONLabel.Name = "DESCRIPTIONLabel"
        Me.DESCRIPTIONLabel.Size = New System.Drawing.Size(469, 67)
        Me.DESCRIPTIONLabel.TabIndex = 1
        Me.DESCRIPTIONLabel.Text = "Label3"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtErstellt)
        Me.GroupBox1.Controls.Add(Me.txtDateipfad)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 428)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(450, 131)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Allgemeine Eigenschaften:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "DMS Erstellt wann:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Speicherort:"
        '
        'txtErstellt
        '
        Me.txtErstellt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtErstellt.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtErstellt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtErstellt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.txtErstellt.Location = New System.Drawing.Point(6, 97)
        Me.txtErstellt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtErstellt.Multiline = True
        Me.txtErstellt.Name = "txtErstellt"
        Me.txtErstellt.ReadOnly = True
        Me.txtErstellt.Size = New System.Drawing.Size(443, 23)
        Me.txtErstellt.TabIndex = 20
        Me.txtErstellt.TabStop = False
        '
        'txtDateipfad
        '
        Me.txtDateipfad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDateipfad.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtDateipfad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDateipfad.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic)
        Me.txtDateipfad.Location = New System.Drawing.Point(7, 35)
        Me.txtDateipfad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDateipfad.Multiline = True
        Me.txtDateipfad.Name = "txtDateipfad"
        Me.txtDateipfad.ReadOnly = True
        Me.txtDateipfad.Size = New System.Drawing.Size(443, 41)
        Me.txtDateipfad.TabIndex = 19
        Me.txtDateipfad.TabStop = False
        '
        'pnldesigner
        '
        Me.pnldesigner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnldesigner.AutoScroll = True
        Me.pnldesigner.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnldesigner.Location = New System.Drawing.Point(8, 162)
        Me.pnldesigner.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnldesigner.Name = "pnldesigner"
        Me.pnldesigner.Size = New System.Drawing.Size(450, 258)
        Me.pnldesigner.TabIndex = 18
        '
        'btnDelete
        '
        Me.btnDelete.Image = Global.My.Resources.Resources.delete_12x12
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(8, 119)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(117, 35)
        Me.btnDelete.TabIndex = 21
        Me.btnDelete.TabStop = False
        Me.btnDelete.Text = "Löschen"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'VWPM_PROFILE_USERTableAdapter
        '
        Me.VWPM_PROFILE_USERTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TBPM_CONNECTIONTableAdapter = Me.TBPM_CONNECTIONTableAdapter
        Me.TableAdapterManager.TBPM_CONTROL_TABLETableAdapter = Me.TBPM_CONTROL_TABLETableAdapter
        Me.TableAdapterManager.TBPM_ERROR_LOGTableAdapter = Nothing
        Me.TableAdapterManager.TBPM_FILES_USER_NOT_INDEXEDTableAdapter = Me.TBPM_FILES_USER_NOT_INDEXEDTableAdapter
        Me.TableAdapterManager.TBPM_KONFIGURATIONTableAdapter = Me.TBPM_KONFIGURATIONTableAdapter
        Me.TableAdapterManager.TBPM_PROFILE_CONTROLSTableAdapter = Me.TBPM_PROFILE_CONTROLSTableAdapter
        Me.TableAdapterManager.TBPM_PROFILE_FILESTableAdapter = Me.TBPM_PROFILE_FILESTableAdapter
        Me.TableAdapterManager.TBPM_PROFILE_FINAL_INDEXINGTableAdapter = Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter
        Me.TableAdapterManager.TBPM_PROFILETableAdapter = Me.TBPM_PROFILETableAdapter
        Me.TableAdapterManager.TBPM_TYPETableAdapter = Nothing
        Me.TableAdapterManager.TBPM_USERTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CALDATOR.BrilaZoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TBPM_CONNECTIONTableAdapter
        '
        Me.TBPM_CONNECTIONTableAdapter.ClearBeforeFill = True
        '
        'TBPM_CONTROL_TABLETableAdapter
        '
        Me.TBPM_CONTROL_TABLETableAdapter.ClearBeforeFill = True
        '
        'TBPM_FILES_USER_NOT_INDEXEDTableAdapter
        '
        Me.TBPM_FILES_USER_NOT_INDEXEDTableAdapter.ClearBeforeFill = True
        '
        'TBPM_KONFIGURATIONTableAdapter
        '
        Me.TBPM_KONFIGURATIONTableAdapter.ClearBeforeFill = True
        '
        'TBPM_PROFILE_CONTROLSTableAdapter
        '
        Me.TBPM_PROFILE_CONTROLSTableAdapter.ClearBeforeFill = True
        '
        'TBPM_PROFILE_FILESTableAdapter
        '
        Me.TBPM_PROFILE_FILESTableAdapter.ClearBeforeFill = True
        '
        'TBPM_PROFILE_FINAL_INDEXINGTableAdapter
        '
        Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.ClearBeforeFill = True
        '
        'TBPM_PROFILETableAdapter
        '
        Me.TBPM_PROFILETableAdapter.ClearBeforeFill = True
        '
        'VWPM_CONTROL_INDEXBindingSource
        '
        Me.VWPM_CONTROL_INDEXBindingSource.DataMember = "VWPM_CONTROL_INDEX"
        Me.VWPM_CONTROL_INDEXBindingSource.DataSource = Me.BrilaZo
        '
        'VWPM_CONTROL_INDEXTableAdapter
        '
        Me.VWPM_CONTROL_INDEXTableAdapter.ClearBeforeFill = True
        '
        'TBPM_FILES_USER_NOT_INDEXEDBindingSource
        '
        Me.TBPM_FILES_USER_NOT_INDEXEDBindingSource.DataMember = "TBPM_FILES_USER_NOT_INDEXED"
        Me.TBPM_FILES_USER_NOT_INDEXEDBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_PROFILE_CONTROLSBindingSource
        '
        Me.TBPM_PROFILE_CONTROLSBindingSource.DataMember = "TBPM_PROFILE_CONTROLS"
        Me.TBPM_PROFILE_CONTROLSBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_CONNECTIONBindingSource
        '
        Me.TBPM_CONNECTIONBindingSource.DataMember = "TBPM_CONNECTION"
        Me.TBPM_CONNECTIONBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_PROFILE_FILESBindingSource
        '
        Me.TBPM_PROFILE_FILESBindingSource.DataMember = "TBPM_PROFILE_FILES"
        Me.TBPM_PROFILE_FILESBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_PROFILE_FINAL_INDEXINGBindingSource
        '
        Me.TBPM_PROFILE_FINAL_INDEXINGBindingSource.DataMember = "TBPM_PROFILE_FINAL_INDEXING"
        Me.TBPM_PROFILE_FINAL_INDEXINGBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_PROFILEBindingSource
        '
        Me.TBPM_PROFILEBindingSource.DataMember = "TBPM_PROFILE"
        Me.TBPM_PROFILEBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_KONFIGURATIONBindingSource
        '
        Me.TBPM_KONFIGURATIONBindingSource.DataMember = "TBPM_KONFIGURATION"
        Me.TBPM_KONFIGURATIONBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_CONTROL_TABLEBindingSource
        '
        Me.TBPM_CONTROL_TABLEBindingSource.DataMember = "TBPM_CONTROL_TABLE"
        Me.TBPM_CONTROL_TABLEBindingSource.DataSource = Me.BrilaZo
        '
        'pnlpdf
        '
        Me.pnlpdf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlpdf.Controls.Add(Me.PdfViewer1)
        Me.pnlpdf.Controls.Add(Me.StatusStrip2)
        Me.pnlpdf.Controls.Add(Me.RibbonControl1)
        Me.pnlpdf.Location = New System.Drawing.Point(279, 119)
        Me.pnlpdf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnlpdf.Name = "pnlpdf"
        Me.pnlpdf.Size = New System.Drawing.Size(146, 362)
        Me.pnlpdf.TabIndex = 26
        Me.pnlpdf.Visible = False
        '
        'PdfViewer1
        '
        Me.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewer1.Location = New System.Drawing.Point(0, 141)
        Me.PdfViewer1.MenuManager = Me.BarManager1
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.Size = New System.Drawing.Size(146, 199)
        Me.PdfViewer1.TabIndex = 5
        Me.PdfViewer1.TabStop = False
        '
        'BarManager1
        '
        Me.BarManager1.Controller = Me.BarAndDockingController3
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.PdfFileOpenBarItem1, Me.PdfFileSaveAsBarItem1, Me.PdfFilePrintBarItem2, Me.PdfPreviousPageBarItem2, Me.PdfNextPageBarItem2, Me.PdfFindTextBarItem2, Me.PdfZoomOutBarItem2, Me.PdfZoomInBarItem2, Me.PdfExactZoomListBarSubItem2, Me.PdfZoom10CheckItem2, Me.PdfZoom25CheckItem2, Me.PdfZoom50CheckItem2, Me.PdfZoom75CheckItem2, Me.PdfZoom100CheckItem2, Me.PdfZoom125CheckItem2, Me.PdfZoom150CheckItem2, Me.PdfZoom200CheckItem2, Me.PdfZoom400CheckItem2, Me.PdfZoom500CheckItem2, Me.PdfSetActualSizeZoomModeCheckItem2, Me.PdfSetPageLevelZoomModeCheckItem2, Me.PdfSetFitWidthZoomModeCheckItem2, Me.PdfSetFitVisibleZoomModeCheckItem2, Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 24
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(962, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 643)
        Me.barDockControlBottom.Size = New System.Drawing.Size(962, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 643)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(962, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 643)
        '
        'PdfFileOpenBarItem1
        '
        Me.PdfFileOpenBarItem1.Id = 1
        Me.PdfFileOpenBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O))
        Me.PdfFileOpenBarItem1.Name = "PdfFileOpenBarItem1"
        '
        'PdfFileSaveAsBarItem1
        '
        Me.PdfFileSaveAsBarItem1.Id = 2
        Me.PdfFileSaveAsBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.PdfFileSaveAsBarItem1.Name = "PdfFileSaveAsBarItem1"
        '
        'PdfFilePrintBarItem2
        '
        Me.PdfFilePrintBarItem2.Id = 3
        Me.PdfFilePrintBarItem2.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.PdfFilePrintBarItem2.Name = "PdfFilePrintBarItem2"
        '
        'PdfPreviousPageBarItem2
        '
        Me.PdfPreviousPageBarItem2.Id = 4
        Me.PdfPreviousPageBarItem2.Name = "PdfPreviousPageBarItem2"
        '
        'PdfNextPageBarItem2
        '
        Me.PdfNextPageBarItem2.Id = 5
        Me.PdfNextPageBarItem2.Name = "PdfNextPageBarItem2"
        '
        'PdfFindTextBarItem2
        '
        Me.PdfFindTextBarItem2.Id = 6
        Me.PdfFindTextBarItem2.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F))
        Me.PdfFindTextBarItem2.Name = "PdfFindTextBarItem2"
        '
        'PdfZoomOutBarItem2
        '
        Me.PdfZoomOutBarItem2.Id = 7
        Me.PdfZoomOutBarItem2.Name = "PdfZoomOutBarItem2"
        '
        'PdfZoomInBarItem2
        '
        Me.PdfZoomInBarItem2.Id = 8
        Me.PdfZoomInBarItem2.Name = "PdfZoomInBarItem2"
        '
        'PdfExactZoomListBarSubItem2
        '
        Me.PdfExactZoomListBarSubItem2.Id = 9
        Me.PdfExactZoomListBarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom10CheckItem2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom25CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom50CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom75CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom100CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom125CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom150CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom200CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom400CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom500CheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetActualSizeZoomModeCheckItem2, True), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetPageLevelZoomModeCheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetFitWidthZoomModeCheckItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetFitVisibleZoomModeCheckItem2)})
        Me.PdfExactZoomListBarSubItem2.Name = "PdfExactZoomListBarSubItem2"
        Me.PdfExactZoomListBarSubItem2.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PdfZoom10CheckItem2
        '
        Me.PdfZoom10CheckItem2.Id = 10
        Me.PdfZoom10CheckItem2.Name = "PdfZoom10CheckItem2"
        '
        'PdfZoom25CheckItem2
        '
        Me.PdfZoom25CheckItem2.Id = 11
        Me.PdfZoom25CheckItem2.Name = "PdfZoom25CheckItem2"
        '
        'PdfZoom50CheckItem2
        '
        Me.PdfZoom50CheckItem2.Id = 12
        Me.PdfZoom50CheckItem2.Name = "PdfZoom50CheckItem2"
        '
        'PdfZoom75CheckItem2
        '
        Me.PdfZoom75CheckItem2.Id = 13
        Me.PdfZoom75CheckItem2.Name = "PdfZoom75CheckItem2"
        '
        'PdfZoom100CheckItem2
        '
        Me.PdfZoom100CheckItem2.Id = 14
        Me.PdfZoom100CheckItem2.Name = "PdfZoom100CheckItem2"
        '
        'PdfZoom125CheckItem2
        '
        Me.PdfZoom125CheckItem2.Id = 15
        Me.PdfZoom125CheckItem2.Name = "PdfZoom125CheckItem2"
        '
        'PdfZoom150CheckItem2
        '
        Me.PdfZoom150CheckItem2.Id = 16
        Me.PdfZoom150CheckItem2.Name = "PdfZoom150CheckItem2"
        '
        'PdfZoom200CheckItem2
        '
        Me.PdfZoom200CheckItem2.Id = 17
        Me.PdfZoom200CheckItem2.Name = "PdfZoom200CheckItem2"
        '
        'PdfZoom400CheckItem2
        '
        Me.PdfZoom400CheckItem2.Id = 18
        Me.PdfZoom400CheckItem2.Name = "PdfZoom400CheckItem2"
        '
        'PdfZoom500CheckItem2
        '
        Me.PdfZoom500CheckItem2.Id = 19
        Me.PdfZoom500CheckItem2.Name = "PdfZoom500CheckItem2"
        '
        'PdfSetActualSizeZoomModeCheckItem2
        '
        Me.PdfSetActualSizeZoomModeCheckItem2.Id = 20
        Me.PdfSetActualSizeZoomModeCheckItem2.Name = "PdfSetActualSizeZoomModeCheckItem2"
        '
        'PdfSetPageLevelZoomModeCheckItem2
        '
        Me.PdfSetPageLevelZoomModeCheckItem2.Id = 21
        Me.PdfSetPageLevelZoomModeCheckItem2.Name = "PdfSetPageLevelZoomModeCheckItem2"
        '
        'PdfSetFitWidthZoomModeCheckItem2
        '
        Me.PdfSetFitWidthZoomModeCheckItem2.Id = 22
        Me.PdfSetFitWidthZoomModeCheckItem2.Name = "PdfSetFitWidthZoomModeCheckItem2"
        '
        'PdfSetFitVisibleZoomModeCheckItem2
        '
        Me.PdfSetFitVisibleZoomModeCheckItem2.Id = 23
        Me.PdfSetFitVisibleZoomModeCheckItem2.Name = "PdfSetFitVisibleZoomModeCheckItem2"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.pdfstatuslblPageNumber, Me.ToolStripDropDownButton1})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 340)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(146, 22)
        Me.StatusStrip2.TabIndex = 2
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'pdfstatuslblPageNumber
        '
        Me.pdfstatuslblPageNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.pdfstatuslblPageNumber.Image = Global.My.Resources.Resources.page_red
        Me.pdfstatuslblPageNumber.Name = "pdfstatuslblPageNumber"
        Me.pdfstatuslblPageNumber.Size = New System.Drawing.Size(139, 16)
        Me.pdfstatuslblPageNumber.Text = "ToolStripStatusLabel1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.Image = Global.My.Resources.Resources.magifier_zoom_out1
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(153, 20)
        Me.ToolStripDropDownButton1.Text = "Seitenansicht Minimal"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.PdfFilePrintBarItem1, Me.PdfPreviousPageBarItem1, Me.PdfNextPageBarItem1, Me.PdfFindTextBarItem1, Me.PdfZoomOutBarItem1, Me.PdfZoomInBarItem1, Me.PdfExactZoomListBarSubItem1, Me.PdfZoom10CheckItem1, Me.PdfZoom25CheckItem1, Me.PdfZoom50CheckItem1, Me.PdfZoom75CheckItem1, Me.PdfZoom100CheckItem1, Me.PdfZoom125CheckItem1, Me.PdfZoom150CheckItem1, Me.PdfZoom200CheckItem1, Me.PdfZoom400CheckItem1, Me.PdfZoom500CheckItem1, Me.PdfSetActualSizeZoomModeCheckItem1, Me.PdfSetPageLevelZoomModeCheckItem1, Me.PdfSetFitWidthZoomModeCheckItem1, Me.PdfSetFitVisibleZoomModeCheckItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 25
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.PdfRibbonPage1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.Size = New System.Drawing.Size(146, 141)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'PdfFilePrintBarItem1
        '
        Me.PdfFilePrintBarItem1.Id = 3
        Me.PdfFilePrintBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.PdfFilePrintBarItem1.Name = "PdfFilePrintBarItem1"
        '
        'PdfPreviousPageBarItem1
        '
        Me.PdfPreviousPageBarItem1.Id = 4
        Me.PdfPreviousPageBarItem1.Name = "PdfPreviousPageBarItem1"
        '
        'PdfNextPageBarItem1
        '
        Me.PdfNextPageBarItem1.Id = 5
        Me.PdfNextPageBarItem1.Name = "PdfNextPageBarItem1"
        '
        'PdfFindTextBarItem1
        '
        Me.PdfFindTextBarItem1.Id = 6
        Me.PdfFindTextBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F))
        Me.PdfFindTextBarItem1.Name = "PdfFindTextBarItem1"
        '
        'PdfZoomOutBarItem1
        '
        Me.PdfZoomOutBarItem1.Id = 7
        Me.PdfZoomOutBarItem1.Name = "PdfZoomOutBarItem1"
        '
        'PdfZoomInBarItem1
        '
        Me.PdfZoomInBarItem1.Id = 8
        Me.PdfZoomInBarItem1.Name = "PdfZoomInBarItem1"
        '
        'PdfExactZoomListBarSubItem1
        '
        Me.PdfExactZoomListBarSubItem1.Id = 9
        Me.PdfExactZoomListBarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom10CheckItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom25CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom50CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom75CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom100CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom125CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom150CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom200CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom400CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfZoom500CheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetActualSizeZoomModeCheckItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetPageLevelZoomModeCheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetFitWidthZoomModeCheckItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.PdfSetFitVisibleZoomModeCheckItem1)})
        Me.PdfExactZoomListBarSubItem1.Name = "PdfExactZoomListBarSubItem1"
        Me.PdfExactZoomListBarSubItem1.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'PdfZoom10CheckItem1
        '
        Me.PdfZoom10CheckItem1.Id = 10
        Me.PdfZoom10CheckItem1.Name = "PdfZoom10CheckItem1"
        '
        'PdfZoom25CheckItem1
        '
        Me.PdfZoom25CheckItem1.Id = 11
        Me.PdfZoom25CheckItem1.Name = "PdfZoom25CheckItem1"
        '
        'PdfZoom50CheckItem1
        '
        Me.PdfZoom50CheckItem1.Id = 12
        Me.PdfZoom50CheckItem1.Name = "PdfZoom50CheckItem1"
        '
        'PdfZoom75CheckItem1
        '
        Me.PdfZoom75CheckItem1.Id = 13
        Me.PdfZoom75CheckItem1.Name = "PdfZoom75CheckItem1"
        '
        'PdfZoom100CheckItem1
        '
        Me.PdfZoom100CheckItem1.Id = 14
        Me.PdfZoom100CheckItem1.Name = "PdfZoom100CheckItem1"
        '
        'PdfZoom125CheckItem1
        '
        Me.PdfZoom125CheckItem1.Id = 15
        Me.PdfZoom125CheckItem1.Name = "PdfZoom125CheckItem1"
        '
        'PdfZoom150CheckItem1
        '
        Me.PdfZoom150CheckItem1.Id = 16
        Me.PdfZoom150CheckItem1.Name = "PdfZoom150CheckItem1"
        '
        'PdfZoom200CheckItem1
        '
        Me.PdfZoom200CheckItem1.Id = 17
        Me.PdfZoom200CheckItem1.Name = "PdfZoom200CheckItem1"
        '
        'PdfZoom400CheckItem1
        '
        Me.PdfZoom400CheckItem1.Id = 18
        Me.PdfZoom400CheckItem1.Name = "PdfZoom400CheckItem1"
        '
        'PdfZoom500CheckItem1
        '
        Me.PdfZoom500CheckItem1.Id = 19
        Me.PdfZoom500CheckItem1.Name = "PdfZoom500CheckItem1"
        '
        'PdfSetActualSizeZoomModeCheckItem1
        '
        Me.PdfSetActualSizeZoomModeCheckItem1.Id = 20
        Me.PdfSetActualSizeZoomModeCheckItem1.Name = "PdfSetActualSizeZoomModeCheckItem1"
        '
        'PdfSetPageLevelZoomModeCheckItem1
        '
        Me.PdfSetPageLevelZoomModeCheckItem1.Id = 21
        Me.PdfSetPageLevelZoomModeCheckItem1.Name = "PdfSetPageLevelZoomModeCheckItem1"
        '
        'PdfSetFitWidthZoomModeCheckItem1
        '
        Me.PdfSetFitWidthZoomModeCheckItem1.Id = 22
        Me.PdfSetFitWidthZoomModeCheckItem1.Name = "PdfSetFitWidthZoomModeCheckItem1"
        '
        'PdfSetFitVisibleZoomModeCheckItem1
        '
        Me.PdfSetFitVisibleZoomModeCheckItem1.Id = 23
        Me.PdfSetFitVisibleZoomModeCheckItem1.Name = "PdfSetFitVisibleZoomModeCheckItem1"
        '
        'PdfRibbonPage1
        '
        Me.PdfRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PdfFileRibbonPageGroup1, Me.PdfNavigationRibbonPageGroup1, Me.PdfZoomRibbonPageGroup1})
        Me.PdfRibbonPage1.Name = "PdfRibbonPage1"
        '
        'PdfFileRibbonPageGroup1
        '
        Me.PdfFileRibbonPageGroup1.ItemLinks.Add(Me.PdfFilePrintBarItem1)
        Me.PdfFileRibbonPageGroup1.Name = "PdfFileRibbonPageGroup1"
        '
        'PdfNavigationRibbonPageGroup1
        '
        Me.PdfNavigationRibbonPageGroup1.ItemLinks.Add(Me.PdfPreviousPageBarItem1)
        Me.PdfNavigationRibbonPageGroup1.ItemLinks.Add(Me.PdfNextPageBarItem1)
        Me.PdfNavigationRibbonPageGroup1.ItemLinks.Add(Me.PdfFindTextBarItem1)
        Me.PdfNavigationRibbonPageGroup1.Name = "PdfNavigationRibbonPageGroup1"
        '
        'PdfZoomRibbonPageGroup1
        '
        Me.PdfZoomRibbonPageGroup1.ItemLinks.Add(Me.PdfZoomOutBarItem1)
        Me.PdfZoomRibbonPageGroup1.ItemLinks.Add(Me.PdfZoomInBarItem1)
        Me.PdfZoomRibbonPageGroup1.ItemLinks.Add(Me.PdfExactZoomListBarSubItem1)
        Me.PdfZoomRibbonPageGroup1.Name = "PdfZoomRibbonPageGroup1"
        '
        'PdfBarController2
        '
        Me.PdfBarController2.BarItems.Add(Me.PdfFileOpenBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfFileSaveAsBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfFilePrintBarItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfPreviousPageBarItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfNextPageBarItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfFindTextBarItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoomOutBarItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoomInBarItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfExactZoomListBarSubItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom10CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom25CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom50CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom75CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom100CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom125CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom150CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom200CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom400CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom500CheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetActualSizeZoomModeCheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetPageLevelZoomModeCheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetFitWidthZoomModeCheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetFitVisibleZoomModeCheckItem2)
        Me.PdfBarController2.BarItems.Add(Me.PdfFilePrintBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfPreviousPageBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfNextPageBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfFindTextBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoomOutBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoomInBarItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfExactZoomListBarSubItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom10CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom25CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom50CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom75CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom100CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom125CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom150CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom200CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom400CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfZoom500CheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetActualSizeZoomModeCheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetPageLevelZoomModeCheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetFitWidthZoomModeCheckItem1)
        Me.PdfBarController2.BarItems.Add(Me.PdfSetFitVisibleZoomModeCheckItem1)
        Me.PdfBarController2.Control = Me.PdfViewer1
        '
        'WebBrowser
        '
        Me.WebBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser.Location = New System.Drawing.Point(3, 21)
        Me.WebBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser.Name = "WebBrowser"
        Me.WebBrowser.Size = New System.Drawing.Size(194, 54)
        Me.WebBrowser.TabIndex = 2
        Me.WebBrowser.TabStop = False
        '
        'StatusStrip3
        '
        Me.StatusStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslblWebbrowser})
        Me.StatusStrip3.Location = New System.Drawing.Point(3, 75)
        Me.StatusStrip3.Name = "StatusStrip3"
        Me.StatusStrip3.Size = New System.Drawing.Size(194, 22)
        Me.StatusStrip3.TabIndex = 0
        Me.StatusStrip3.Text = "StatusStrip3"
        '
        'tslblWebbrowser
        '
        Me.tslblWebbrowser.Name = "tslblWebbrowser"
        Me.tslblWebbrowser.Size = New System.Drawing.Size(121, 17)
        Me.tslblWebbrowser.Text = "ToolStripStatusLabel1"
        '
        'grpBetreff
        '
        Me.grpBetreff.Controls.Add(Me.txtBetreff)
        Me.grpBetreff.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.grpBetreff.Location = New System.Drawing.Point(26, 19)
        Me.grpBetreff.Name = "grpBetreff"
        Me.grpBetreff.Size = New System.Drawing.Size(200, 57)
        Me.grpBetreff.TabIndex = 31
        Me.grpBetreff.TabStop = False
        Me.grpBetreff.Text = "Betreff"
        Me.grpBetreff.Visible = False
        '
        'txtBetreff
        '
        Me.txtBetreff.BackColor = System.Drawing.SystemColors.Info
        Me.txtBetreff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBetreff.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.txtBetreff.Location = New System.Drawing.Point(3, 21)
        Me.txtBetreff.Name = "txtBetreff"
        Me.txtBetreff.ReadOnly = True
        Me.txtBetreff.Size = New System.Drawing.Size(194, 25)
        Me.txtBetreff.TabIndex = 0
        Me.txtBetreff.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpbxMailBody)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlpdf)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grpBetreff)
        Me.SplitContainer1.Size = New System.Drawing.Size(962, 621)
        Me.SplitContainer1.SplitterDistance = 477
        Me.SplitContainer1.TabIndex = 37
        '
        'grpbxMailBody
        '
        Me.grpbxMailBody.Controls.Add(Me.WebBrowser)
        Me.grpbxMailBody.Controls.Add(Me.StatusStrip3)
        Me.grpbxMailBody.Location = New System.Drawing.Point(29, 102)
        Me.grpbxMailBody.Name = "grpbxMailBody"
        Me.grpbxMailBody.Size = New System.Drawing.Size(200, 100)
        Me.grpbxMailBody.TabIndex = 33
        Me.grpbxMailBody.TabStop = False
        Me.grpbxMailBody.Text = "Body:"
        '
        'frmValidator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 643)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmValidator"
        Me.Text = "frmValidator"
        CType(Me.BarAndDockingController3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.VWPM_PROFILE_USERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrilaZo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.VWPM_CONTROL_INDEXBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_FILES_USER_NOT_INDEXEDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_PROFILE_CONTROLSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_CONNECTIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_PROFILE_FILESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_PROFILE_FINAL_INDEXINGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_PROFILEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_KONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_CONTROL_TABLEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlpdf.ResumeLayout(False)
        Me.pnlpdf.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PdfBarController2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip3.ResumeLayout(False)
        Me.StatusStrip3.PerformLayout()
        Me.grpBetreff.ResumeLayout(False)
        Me.grpBetreff.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.grpbxMailBody.ResumeLayout(False)
        Me.grpbxMailBody.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()


    End Sub
    Friend WithEvents BarAndDockingController3 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents BarAndDockingController2 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tstrplblError As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tstrlbl_Info As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsslblDocID As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DateiÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateieigenschaftenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TITLELabel1 As System.Windows.Forms.Label
    Friend WithEvents VWPM_PROFILE_USERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BrilaZo As CALDATOR.BrilaZo
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnNavigatornext As System.Windows.Forms.Button
    Friend WithEvents DESCRIPTIONLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtErstellt As System.Windows.Forms.TextBox
    Friend WithEvents txtDateipfad As System.Windows.Forms.TextBox
    Friend WithEvents pnldesigner As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents VWPM_PROFILE_USERTableAdapter As CALDATOR.BrilaZoTableAdapters.VWPM_PROFILE_USERTableAdapter
    Friend WithEvents TableAdapterManager As CALDATOR.BrilaZoTableAdapters.TableAdapterManager
    Friend WithEvents TBPM_CONNECTIONTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_CONNECTIONTableAdapter
    Friend WithEvents TBPM_CONTROL_TABLETableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_CONTROL_TABLETableAdapter
    Friend WithEvents TBPM_FILES_USER_NOT_INDEXEDTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_FILES_USER_NOT_INDEXEDTableAdapter
    Friend WithEvents TBPM_KONFIGURATIONTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_KONFIGURATIONTableAdapter
    Friend WithEvents TBPM_PROFILE_CONTROLSTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_CONTROLSTableAdapter
    Friend WithEvents TBPM_PROFILE_FILESTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_FILESTableAdapter
    Friend WithEvents TBPM_PROFILE_FINAL_INDEXINGTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_FINAL_INDEXINGTableAdapter
    Friend WithEvents TBPM_PROFILETableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILETableAdapter
    Friend WithEvents VWPM_CONTROL_INDEXBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VWPM_CONTROL_INDEXTableAdapter As CALDATOR.BrilaZoTableAdapters.VWPM_CONTROL_INDEXTableAdapter
    Friend WithEvents TBPM_FILES_USER_NOT_INDEXEDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_PROFILE_CONTROLSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_CONNECTIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_PROFILE_FILESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_PROFILE_FINAL_INDEXINGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_PROFILEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_KONFIGURATIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_CONTROL_TABLEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pnlpdf As System.Windows.Forms.Panel
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PdfFileOpenBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem
    Friend WithEvents PdfFileSaveAsBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFileSaveAsBarItem
    Friend WithEvents PdfFilePrintBarItem2 As DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem
    Friend WithEvents PdfPreviousPageBarItem2 As DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem
    Friend WithEvents PdfNextPageBarItem2 As DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem
    Friend WithEvents PdfFindTextBarItem2 As DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem
    Friend WithEvents PdfZoomOutBarItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem
    Friend WithEvents PdfZoomInBarItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem
    Friend WithEvents PdfExactZoomListBarSubItem2 As DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem
    Friend WithEvents PdfZoom10CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem
    Friend WithEvents PdfZoom25CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem
    Friend WithEvents PdfZoom50CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem
    Friend WithEvents PdfZoom75CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem
    Friend WithEvents PdfZoom100CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem
    Friend WithEvents PdfZoom125CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem
    Friend WithEvents PdfZoom150CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem
    Friend WithEvents PdfZoom200CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem
    Friend WithEvents PdfZoom400CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem
    Friend WithEvents PdfZoom500CheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem
    Friend WithEvents PdfSetActualSizeZoomModeCheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem
    Friend WithEvents PdfSetPageLevelZoomModeCheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem
    Friend WithEvents PdfSetFitWidthZoomModeCheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem
    Friend WithEvents PdfSetFitVisibleZoomModeCheckItem2 As DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents pdfstatuslblPageNumber As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents PdfFilePrintBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFilePrintBarItem
    Friend WithEvents PdfPreviousPageBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfPreviousPageBarItem
    Friend WithEvents PdfNextPageBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfNextPageBarItem
    Friend WithEvents PdfFindTextBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFindTextBarItem
    Friend WithEvents PdfZoomOutBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoomOutBarItem
    Friend WithEvents PdfZoomInBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoomInBarItem
    Friend WithEvents PdfExactZoomListBarSubItem1 As DevExpress.XtraPdfViewer.Bars.PdfExactZoomListBarSubItem
    Friend WithEvents PdfZoom10CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom10CheckItem
    Friend WithEvents PdfZoom25CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom25CheckItem
    Friend WithEvents PdfZoom50CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom50CheckItem
    Friend WithEvents PdfZoom75CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom75CheckItem
    Friend WithEvents PdfZoom100CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom100CheckItem
    Friend WithEvents PdfZoom125CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom125CheckItem
    Friend WithEvents PdfZoom150CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom150CheckItem
    Friend WithEvents PdfZoom200CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom200CheckItem
    Friend WithEvents PdfZoom400CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom400CheckItem
    Friend WithEvents PdfZoom500CheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfZoom500CheckItem
    Friend WithEvents PdfSetActualSizeZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetActualSizeZoomModeCheckItem
    Friend WithEvents PdfSetPageLevelZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetPageLevelZoomModeCheckItem
    Friend WithEvents PdfSetFitWidthZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetFitWidthZoomModeCheckItem
    Friend WithEvents PdfSetFitVisibleZoomModeCheckItem1 As DevExpress.XtraPdfViewer.Bars.PdfSetFitVisibleZoomModeCheckItem
    Friend WithEvents PdfRibbonPage1 As DevExpress.XtraPdfViewer.Bars.PdfRibbonPage
    Friend WithEvents PdfFileRibbonPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfFileRibbonPageGroup
    Friend WithEvents PdfNavigationRibbonPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfNavigationRibbonPageGroup
    Friend WithEvents PdfZoomRibbonPageGroup1 As DevExpress.XtraPdfViewer.Bars.PdfZoomRibbonPageGroup
    Friend WithEvents PdfBarController1 As DevExpress.XtraPdfViewer.Bars.PdfBarController
    Friend WithEvents PdfBarController2 As DevExpress.XtraPdfViewer.Bars.PdfBarController
    Friend WithEvents WebBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents StatusStrip3 As System.Windows.Forms.StatusStrip
    Friend WithEvents tslblWebbrowser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grpBetreff As System.Windows.Forms.GroupBox
    Friend WithEvents txtBetreff As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents grpbxMailBody As System.Windows.Forms.GroupBox

End Class
End Namespace
