Namespace CALDATOR
Partial Class frmFormDesigner
    Inherits System.Windows.Forms.Form

    Friend WithEvents BrilaZo As CALDATOR.BrilaZo
    Friend WithEvents TBPM_PROFILE_CONTROLSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_PROFILE_CONTROLSTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_CONTROLSTableAdapter
    Friend WithEvents TableAdapterManager As CALDATOR.BrilaZoTableAdapters.TableAdapterManager
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDesign As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnlabel As System.Windows.Forms.Button
    Friend WithEvents btntextbox As System.Windows.Forms.Button
    Friend WithEvents pnldesigner As System.Windows.Forms.Panel
    Friend WithEvents btndtp As System.Windows.Forms.Button
    Friend WithEvents btncmb As System.Windows.Forms.Button
    Friend WithEvents gbxControl As System.Windows.Forms.GroupBox
    Friend WithEvents lblBeschriftung As System.Windows.Forms.Label
    Friend WithEvents lblCtrlName As System.Windows.Forms.Label
    Friend WithEvents lblhintergrund As System.Windows.Forms.Label
    Friend WithEvents lblIndex As System.Windows.Forms.Label
    Friend WithEvents cmbIndex As System.Windows.Forms.ComboBox
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents lblAuswahlliste As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAuswahlliste As System.Windows.Forms.CheckBox
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CHOICE_LISTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VALIDATIONCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CTRL_TEXTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents X_LOCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Y_LOCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CHANGED_WHOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tslblAenderungen As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CHANGED_WHENTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabControlEigenschaften As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btnwidth_minus As System.Windows.Forms.Button
    Friend WithEvents btnwidth_plus As System.Windows.Forms.Button
    Friend WithEvents btnheight_minus As System.Windows.Forms.Button
    Friend WithEvents btnheight_plus As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HEIGHTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WIDTHTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnVektor As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TBPM_CONNECTIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_CONNECTIONTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_CONNECTIONTableAdapter
    Friend WithEvents pnlAuswahlliste As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbConnection As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SQL_CommandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnCheckbox As System.Windows.Forms.Button
    Friend WithEvents rbVektor As System.Windows.Forms.RadioButton
    Friend WithEvents rbIndex As System.Windows.Forms.RadioButton
    Friend WithEvents INDEX_NAMETextBox As System.Windows.Forms.TextBox
    Friend WithEvents INDEX_NAME_VALUE As System.Windows.Forms.TextBox
End Class
End Namespace
