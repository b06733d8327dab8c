Namespace CALDATOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoginAdmin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtPW = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnAbbruch = New System.Windows.Forms.Button()
        Me.btnok = New System.Windows.Forms.Button()
        Me.BrilaZo = New CALDATOR.BrilaZo()
        Me.TBPM_KONFIGURATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBPM_KONFIGURATIONTableAdapter = New CALDATOR.BrilaZoTableAdapters.TBPM_KONFIGURATIONTableAdapter()
        Me.TableAdapterManager = New CALDATOR.BrilaZoTableAdapters.TableAdapterManager()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.BrilaZo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBPM_KONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPW
        '
        Me.txtPW.Location = New System.Drawing.Point(12, 38)
        Me.txtPW.Name = "txtPW"
        Me.txtPW.Size = New System.Drawing.Size(248, 25)
        Me.txtPW.TabIndex = 7
        Me.txtPW.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Passwort:"
        '
        'btnAbbruch
        '
        Me.btnAbbruch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbbruch.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbbruch.Location = New System.Drawing.Point(98, 87)
        Me.btnAbbruch.Name = "btnAbbruch"
        Me.btnAbbruch.Size = New System.Drawing.Size(81, 33)
        Me.btnAbbruch.TabIndex = 5
        Me.btnAbbruch.Text = "Abbruch"
        Me.btnAbbruch.UseVisualStyleBackColor = True
        '
        'btnok
        '
        Me.btnok.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnok.Location = New System.Drawing.Point(185, 87)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 33)
        Me.btnok.TabIndex = 4
        Me.btnok.Text = "Weiter"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'BrilaZo
        '
        Me.BrilaZo.DataSetName = "BrilaZo"
        Me.BrilaZo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBPM_KONFIGURATIONBindingSource
        '
        Me.TBPM_KONFIGURATIONBindingSource.DataMember = "TBPM_KONFIGURATION"
        Me.TBPM_KONFIGURATIONBindingSource.DataSource = Me.BrilaZo
        '
        'TBPM_KONFIGURATIONTableAdapter
        '
        Me.TBPM_KONFIGURATIONTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TBPM_CONNECTIONTableAdapter = Nothing
        Me.TableAdapterManager.TBPM_CONTROL_TABLETableAdapter = Nothing
        Me.TableAdapterManager.TBPM_ERROR_LOGTableAdapter = Nothing
        Me.TableAdapterManager.TBPM_FILES_USER_NOT_INDEXEDTableAdapter = Nothing
        Me.TableAdapterManager.TBPM_KONFIGURATIONTableAdapter = Me.TBPM_KONFIGURATIONTableAdapter
        Me.TableAdapterManager.TBPM_PROFILE_CONTROLSTableAdapter = Nothing
        Me.TableAdapterManager.TBPM_PROFILE_FILESTableAdapter = Nothing
        Me.TableAdapterManager.TBPM_PROFILE_FINAL_INDEXINGTableAdapter = Nothing
        Me.TableAdapterManager.TBPM_PROFILETableAdapter = Nothing
        Me.TableAdapterManager.TBPM_TYPETableAdapter = Nothing
        Me.TableAdapterManager.TBPM_USERTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CALDATOR.BrilaZoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.asterisk_yellow
        Me.Button1.Location = New System.Drawing.Point(12, 92)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmLoginAdmin
        '
        Me.AcceptButton = Me.btnok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAbbruch
        Me.ClientSize = New System.Drawing.Size(281, 122)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtPW)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAbbruch)
        Me.Controls.Add(Me.btnok)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmLoginAdmin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Anmeldung notwendig"
        CType(Me.BrilaZo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBPM_KONFIGURATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtPW As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents BrilaZo As CALDATOR.BrilaZo
    Friend WithEvents TBPM_KONFIGURATIONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_KONFIGURATIONTableAdapter As CALDATOR.BrilaZoTableAdapters.TBPM_KONFIGURATIONTableAdapter
    Friend WithEvents TableAdapterManager As CALDATOR.BrilaZoTableAdapters.TableAdapterManager
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
End Namespace
