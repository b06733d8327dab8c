' Shows and edits one control-table row, loaded by its GUID. A caller passes an ID to FillData,
' the user edits the bound fields, and btnSave writes them back through the adapter's update
' command, stamped with the current Windows user, then reloads the row. The window position is
' kept in a user setting between FormClosing and the next Load, and Load sets the adapter's
' connection string before any fill.
Namespace CALDATOR
Public Class frmControl_Detail

    Private Sub TBPM_CONTROL_TABLEBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.TBPM_CONTROL_TABLEBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BrilaZo)

    End Sub

    ''' <summary>
    ''' Returns True after a successful fill. On an error it shows the message and falls through, so
    ''' the caller gets Nothing instead of False.
    ''' </summary>
    Function FillData(ID As Integer)
        Try
            TBPM_CONTROL_TABLETableAdapter.FillByGUID(Me.BrilaZo.TBPM_CONTROL_TABLE, ID)

            Return True
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Fehler beim Laden der Daten:")
        End Try
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            'zuerst alle Änderungen speichern, nach Änderungen checken
            TBPM_CONTROL_TABLEBindingSource.EndEdit()
            ' EndEdit runs first so pending control edits reach the row and GetChanges can see
            ' them. With no changes nothing is written and the status label is hidden.
            If BrilaZo.TBPM_CONTROL_TABLE.GetChanges IsNot Nothing Then

                'Felder aktualisieren
                CHANGED_WHOTextBox.Text = Environment.UserName
                ' A second EndEdit pushes the stamped user name into the bound row as well.
                TBPM_CONTROL_TABLEBindingSource.EndEdit()

                ' CInt throws on non-numeric width or GUID text. The Catch then reports the error
                ' and nothing is saved.
                TBPM_CONTROL_TABLETableAdapter.cmdUpdate(SPALTENNAMETextBox.Text,
                                                         SPALTEN_HEADERTextBox.Text,
                                                         CInt(SPALTENBREITETextBox.Text),
                                                         True,
                                                         READ_ONLYCheckBox.Checked,
                                                         LOAD_IDX_VALUECheckBox.Checked,
                                                         CHANGED_WHOTextBox.Text,
                                                         CInt(GUIDTextBox.Text))
                tslblAenderungen.Visible = True
                tslblAenderungen.Text = "Änderungen gespeichert - " & Now()
                ' Reloading refreshes the bound fields from the database after the direct update.
                FillData(CInt(GUIDTextBox.Text))
            Else
                tslblAenderungen.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Fehler beim Speichern:")
        End Try
    End Sub

    Private Sub frmControl_Detail_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.frmTableColumns_Position = Me.Location
    End Sub

    Private Sub frmControl_Detail_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' A saved point is restored only when both X and Y are positive. Otherwise the default
            ' location stays.
            If My.Settings.frmTableColumns_Position.IsEmpty = False Then
                If My.Settings.frmTableColumns_Position.X > 0 And My.Settings.frmTableColumns_Position.Y > 0 Then
                    Me.Location = My.Settings.frmTableColumns_Position
                End If
            End If

            Me.TBPM_CONTROL_TABLETableAdapter.Connection.ConnectionString = ModuleMySettings.MyConnectionString

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Fehler beim Laden der Formulardaten:")
        End Try
    End Sub
End Class
End Namespace
