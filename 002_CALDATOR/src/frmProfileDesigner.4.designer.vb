Namespace CALDATOR
    Partial Class frmProfileDesigner
        Inherits System.Windows.Forms.Form

        Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorMoveFirstItem3 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorMovePreviousItem3 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorSeparator9 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents BindingNavigatorPositionItem3 As System.Windows.Forms.ToolStripTextBox
        Friend WithEvents BindingNavigatorSeparator10 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents BindingNavigatorMoveNextItem3 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorMoveLastItem3 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorSeparator11 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents TBPM_ERROR_LOGBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents TBPM_ERROR_LOGTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_ERROR_LOGTableAdapter
        Friend WithEvents TBPM_ERROR_LOGDataGridView As System.Windows.Forms.DataGridView
        Friend WithEvents tabctrl_Profilkonfig As System.Windows.Forms.TabControl
        Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
        Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents TBPM_PROFILE_FINAL_INDEXINGBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents TBPM_PROFILE_FINAL_INDEXINGTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_FINAL_INDEXINGTableAdapter
        Friend WithEvents TBPM_PROFILE_FINAL_INDEXINGDataGridView As System.Windows.Forms.DataGridView
        Friend WithEvents TBPM_PROFILE_FINAL_INDEXINGBindingNavigator As System.Windows.Forms.BindingNavigator
        Friend WithEvents BindingNavigatorCountItem4 As System.Windows.Forms.ToolStripLabel
        Friend WithEvents BindingNavigatorMoveFirstItem4 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorMovePreviousItem4 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorSeparator12 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents BindingNavigatorPositionItem4 As System.Windows.Forms.ToolStripTextBox
        Friend WithEvents BindingNavigatorSeparator13 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents BindingNavigatorMoveNextItem4 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorMoveLastItem4 As System.Windows.Forms.ToolStripButton
        Friend WithEvents BindingNavigatorSeparator14 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents lblIndexPMVektor As System.Windows.Forms.Label
        Friend WithEvents cmbIndexe As System.Windows.Forms.ComboBox
        Friend WithEvents chkbxfinalIndex As System.Windows.Forms.CheckBox
        Friend WithEvents txtindexwert_final As System.Windows.Forms.TextBox
        Friend WithEvents lblIndex As System.Windows.Forms.Label
        Friend WithEvents btnInsert_FinalIndex As System.Windows.Forms.Button
        Friend WithEvents GUID As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
        Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
        Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
        Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents tsbtnProfilkopieren As System.Windows.Forms.ToolStripButton
        Friend WithEvents TBPM_PROFILE_CONTROLSBindingSource As System.Windows.Forms.BindingSource
        Friend WithEvents TBPM_PROFILE_CONTROLSTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_PROFILE_CONTROLSTableAdapter
        Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
        Friend WithEvents tsbtndeleteProfil As System.Windows.Forms.ToolStripButton
        Friend WithEvents EMAIL_REMINDER_FOOTERTextBox As System.Windows.Forms.TextBox
        Friend WithEvents EMAIL_REMINDER_HEADERTextBox As System.Windows.Forms.TextBox
        Friend WithEvents EMAIL_PWTextBox As System.Windows.Forms.TextBox
        Friend WithEvents EMAIL_USERTextBox As System.Windows.Forms.TextBox
        Friend WithEvents EMAIL_SMTPTextBox As System.Windows.Forms.TextBox
        Friend WithEvents EMAIL_FROMTextBox As System.Windows.Forms.TextBox
        Friend WithEvents btnTest_Email As System.Windows.Forms.Button
        Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
        Friend WithEvents txtemailEmpfaenger As System.Windows.Forms.TextBox
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents EMAIL_ACTIVECheckBox As System.Windows.Forms.CheckBox
        Friend WithEvents grbxSystemStamps As System.Windows.Forms.GroupBox
        Friend WithEvents btnStampUser As System.Windows.Forms.Button
    End Class
End Namespace
