Namespace CALDATOR
Partial Class frmProfileDesigner
    Inherits System.Windows.Forms.Form

    Friend WithEvents BrilaZo As CALDATOR.BrilaZo
    Friend WithEvents TableAdapterManager As CALDATOR.BrilaZoTableAdapters.TableAdapterManager
    Friend WithEvents TBPM_PROFILEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_PROFILETableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILETableAdapter
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VWPM_PROFILE_USERBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmbProfiles As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents TBPM_PROFILEBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents btnWDSuche As System.Windows.Forms.Button
    Friend WithEvents TITLETextBox As System.Windows.Forms.TextBox
    Friend WithEvents PROFILGUIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents DESCRIPTIONTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WD_SEARCHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ACTIVECheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FINAL_PROFILECheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ADDED_WHOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ADDED_WHENTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CHANGED_WHOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CHANGED_WHENTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FINAL_TEXTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dlgWindreamsuche As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnopenSuche As System.Windows.Forms.Button
    Friend WithEvents tstrpbtn_add As System.Windows.Forms.ToolStripButton
    Friend WithEvents PRIORITYNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents tstrlblSave As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbtnDesigner_open As System.Windows.Forms.ToolStripButton
    Friend WithEvents TBPM_TYPEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_TYPETableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_TYPETableAdapter
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnmovetoFolderDialog As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents MOVE2FOLDERTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbObjekttypen As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SplitContainerProfilzuordnung As System.Windows.Forms.SplitContainer
    Friend WithEvents TBPM_PROFILE_ZuordnungDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TBPM_PROFILE_ZuordnungBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
End Class
End Namespace
