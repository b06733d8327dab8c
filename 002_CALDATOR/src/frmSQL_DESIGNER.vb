' Lets a user edit an SQL command, insert `[%name]` placeholders for document indices or profile
' controls, test the command against a stored connection and save it. Loading reads the connection
' list and the first row of CURRENT_DT_SQL_CONFIG_TABLE, then fills the index list through
' ClassPMWindream. For the INPUT_INDEX design type it also loads the profile's control names.
' Every text change rescans the command and lists its placeholders in a grid. The test button
' substitutes the grid values and runs the result through ExecuteWithConnection. Saving goes
' through a table adapter or a direct UPDATE, chosen by CURRENT_DESIGN_TYPE.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Namespace CALDATOR
Public Class frmSQL_DESIGNER

    Private _windreamPM As ClassPMWindream

    Private CurrentPosition As Integer = 0
    Private CurrentPlaceholders As New Placeholders
    Private CurrentTableType As String

    ''' <summary>
    ''' Validate commits the focused control's edit, and EndEdit pushes the binding source's pending
    ''' row into the dataset; without them UpdateAll would not see the last change.
    ''' </summary>
    Private Sub TBPM_PROFILE_FINAL_INDEXINGBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TBPM_PROFILE_FINAL_INDEXINGBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BrilaZo)
    End Sub

    Private Sub frmSQL_FINAL_INDICES_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            lblSaveFinalIndex.Visible = False

            Me.TBPM_CONNECTIONTableAdapter.Connection.ConnectionString = MyConnectionString
            Me.TBPM_CONNECTIONTableAdapter.Fill(Me.BrilaZo.TBPM_CONNECTION)

            Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.Connection.ConnectionString = MyConnectionString

            ' Assumes the config table holds at least one row; if it is empty, Rows(0) throws and
            ' the outer Catch reports the load error.
            cmbConnection.SelectedValue = CURRENT_DT_SQL_CONFIG_TABLE.Rows(0)("CONNECTION_ID")
            cmbConnection.FindStringExact(CURRENT_DT_SQL_CONFIG_TABLE.Rows(0)("CON_STRING"))
            SQL_COMMANDTextBox.Text = CURRENT_DT_SQL_CONFIG_TABLE.Rows(0)("SQL_COMMAND")

            ' Kept in its own Try so that a failed initialisation only leaves the index list empty
            ' instead of aborting the whole load.
            Try
                _windreamPM = New ClassPMWindream
                _windreamPM.Init()
            Catch ex As Exception
                MsgBox("Fehler bei Initialisieren von windream: " & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Achtung:")
                _windreamPM = Nothing
            End Try

            cmbIndexe.Items.Clear()
            ' When _windreamPM was reset to Nothing above, indices stays Nothing and the index
            ' combo remains empty.
            Dim indices = If(_windreamPM Is Nothing, Nothing, _windreamPM.GetIndicesByObjecttype(CURRENT_OBJECTTYPE))
            If Not indices Is Nothing Then
                For Each strIndexName In indices
                    cmbIndexe.Items.Add(strIndexName)
                Next
                ' No index is preselected, so btnAddIndex does nothing until the user picks one.
                cmbIndexe.SelectedIndex = -1
            End If

            If CURRENT_DESIGN_TYPE = "INPUT_INDEX" Then
                ' Label controls are excluded, so only controls that can carry a value are offered
                ' as placeholders.
                Dim stmt As String = String.Format("SELECT NAME FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = {0} AND CTRL_TYPE <> 'LBL' ORDER BY NAME", CURRENT_ProfilGUID)
                Dim dt As DataTable = ClassDatabase.Return_Datatable(stmt, True)

                cmbControls.DataSource = dt
                cmbControls.DisplayMember = dt.Columns(0).ColumnName
                cmbControls.Visible = True
                lblControls.Visible = True
                btnAddControl.Visible = True
            Else
                cmbControls.Visible = False
                lblControls.Visible = False
                btnAddControl.Visible = False
            End If
        Catch ex As Exception
            MsgBox("Unexpected Error while loading form: " & ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    Public Property Value As String

        Get
            Return SQL_COMMANDTextBox.Text
        End Get
        Set(value As String)
            SQL_COMMANDTextBox.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Matches "[%" followed by one or more listed characters (letters, digits, umlauts, space,
    ''' punctuation) and a closing "]". For example, in "WHERE NR = '[%Kunde Nr]'" the match is
    ''' "[%Kunde Nr]"; "[" and "]" are not in the class, so a match cannot span two placeholders.
    ''' </summary>
    Dim AtPlaceholderPattern As String = "\[%{1}[a-zA-Z0-9\!\$\&\/\(\)\=\?\,\.\-\;\:_öÖüÜäÄ\#\'\+\*\~\{\}\@\€\<\>\ ]+]{1}"

    ''' <summary>
    ''' Also runs on Click, so clicking only moves the caret but still refreshes the placeholder
    ''' list.
    ''' </summary>
    Private Sub SQL_COMMANDTextBox_TextChanged(sender As Object, e As EventArgs) Handles SQL_COMMANDTextBox.TextChanged, SQL_COMMANDTextBox.Click
        CurrentPosition = SQL_COMMANDTextBox.SelectionStart

        ' The placeholder grid can only be edited when the command contains non-blank text.
        If SQL_COMMANDTextBox.Text.Trim.Count = 0 Then
            dgvPlaceholders.Enabled = False
        Else
            dgvPlaceholders.Enabled = True
        End If

        CheckForPlaceholders()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on every call, so replacement values typed earlier are lost
    ''' whenever the text changes. A placeholder used twice produces two rows.
    ''' </summary>
    Private Sub CheckForPlaceholders()


        Dim currentPosistion As Integer = 0
        Dim strSQL = Me.Value
        Dim AtPlaceholder As New Regex(AtPlaceholderPattern, RegexOptions.IgnoreCase)
        Dim Ergebnisse As MatchCollection = AtPlaceholder.Matches(strSQL)


        dgvPlaceholders.Rows.Clear()

        For Each itm As Match In Ergebnisse
            dgvPlaceholders.Rows.Add(New Object() {itm.Value, ""})
        Next
    End Sub

    Private Sub btnTestSQL_Click(sender As System.Object, e As System.EventArgs) Handles btnTestSQL.Click

        Dim curSQL As String = SQL_COMMANDTextBox.Text

        'get PlaceHolderReplaces From DataGridView
        For Each row As DataGridViewRow In dgvPlaceholders.Rows
            Dim key As String = row.Cells(0).Value
            Dim repl As String = row.Cells(1).Value

            ' Every listed placeholder needs a value; the first empty one stops the test before
            ' anything runs.
            If Not String.IsNullOrEmpty(repl) Then
                ' String.Replace substitutes every occurrence, so a duplicate row later finds
                ' nothing left to replace. The value goes into the SQL text exactly as typed, so
                ' text values must carry their own quotes.
                curSQL = curSQL.Replace(key, repl)
            Else
                MsgBox("Bitte geben Sie für den Platzhalter " & key & " einen Wert an!", vbExclamation + vbOKOnly, "Fehlende Platzhalter Ersetzung")
                Return
            End If

        Next

        Dim Result = ExecuteWithConnection(cmbConnection.SelectedValue, curSQL)
        ' ExecuteWithConnection returns Nothing after an error it has already reported, so the
        ' result grid keeps its previous contents.
        If Not Result Is Nothing Then
            dgvResult.DataSource = Result.Tables(0)
        End If

    End Sub

    ''' <summary>
    ''' Picks the provider from the shape of the stored connection string and returns the filled
    ''' DataSet, or Nothing on an empty string or any exception.
    ''' </summary>
    Private Function ExecuteWithConnection(connectionId As Integer, sql As String) As DataSet
        Dim con As String
        Dim ds As DataSet = Nothing
        Try

            con = ClassDatabase.Get_ConnectionString(connectionId)

            If Not con = "" Then

                ' "Server=...;Database=..." selects SqlClient and a string containing "dsn="
                ' selects ODBC (both checks are case-sensitive). Anything else is treated as
                ' Oracle.
                If con.StartsWith("Server=") And con.Contains("Database=") Then

                    Dim sqlconn As SqlConnection
                    Dim sqlComm As SqlCommand
                    Dim sqlDataAdap As New SqlDataAdapter
                    Dim dSet As New DataSet

                    'OPEN CONNECTION
                    sqlconn = New SqlConnection(con)
                    ' The Finally disposes the connection even when Open or Fill throws; the
                    ' exception then reaches the outer Catch, which logs it, shows it and sets ds
                    ' to Nothing.
                    Try
                    sqlconn.Open()

                    'CREATE COMMAND
                    sqlComm = New SqlCommand(sql, sqlconn)
                    sqlDataAdap.SelectCommand = sqlComm

                    'EXECUTE
                    sqlDataAdap.Fill(dSet)

                    ds = dSet
                    Finally
                        sqlconn.Dispose()
                    End Try

                ElseIf con.Contains("dsn=") Then
                    Dim sqlconn As Odbc.OdbcConnection
                    Dim sqlComm As Odbc.OdbcCommand
                    Dim sqlDataAdap As New Odbc.OdbcDataAdapter
                    Dim dSet As New DataSet


                    'OPEN CONNECTION
                    sqlconn = New Odbc.OdbcConnection(con)
                    Try
                    sqlconn.Open()

                    'CREATE COMMAND
                    sqlComm = New Odbc.OdbcCommand(sql, sqlconn)
                    sqlDataAdap.SelectCommand = sqlComm

                    'EXECUTE
                    sqlDataAdap.Fill(dSet)

                    ds = dSet
                    Finally
                        sqlconn.Dispose()
                    End Try
                Else 'Oracle DataSource
                    ' This informational entry is written only when logging is not restricted to
                    ' errors.
                    If LogErrorsOnly = False Then
                        ClassLogger.Add(" >> It's an Oracle-Connection (ExecuteWithConnection)", False)
                    End If
                    Dim sqlconn As Oracle.ManagedDataAccess.Client.OracleConnection
                    Dim sqlComm As Oracle.ManagedDataAccess.Client.OracleCommand
                    Dim sqlDataAdap As New Oracle.ManagedDataAccess.Client.OracleDataAdapter
                    Dim dSet As New DataSet


                    'OPEN CONNECTION
                    sqlconn = New Oracle.ManagedDataAccess.Client.OracleConnection(con)
                    Try
                    sqlconn.Open()

                    'CREATE COMMAND
                    sqlComm = New Oracle.ManagedDataAccess.Client.OracleCommand(sql, sqlconn)
                    sqlDataAdap.SelectCommand = sqlComm

                    'EXECUTE
                    sqlDataAdap.Fill(dSet)

                    ds = dSet
                    Finally
                        sqlconn.Dispose()
                    End Try
                End If
            Else
                MsgBox("Keine gültige ConnectionID", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ClassLogger.Add(" - Unvorhergesehener Fehler bei TestSQL - Fehler: " & vbNewLine & ex.Message, True)
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler bei TestSQL:")
            ds = Nothing
        End Try
        Return ds

    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles btnAddIndex.Click
        If Not cmbIndexe.SelectedIndex = -1 Then
            ' Builds the same "[%name]" form that AtPlaceholderPattern recognises, so the inserted
            ' index appears in the placeholder grid.
            Dim indexname As String = "[%" & cmbIndexe.Text() & "]"

            Dim currentPos As Integer = SQL_COMMANDTextBox.SelectionStart

            ' Setting Text raises TextChanged, which rescans the placeholders. The caret is then
            ' placed after the insert: caret 10 plus "[%Nr]" (5 characters) gives 15.
            SQL_COMMANDTextBox.Text = SQL_COMMANDTextBox.Text.Insert(currentPos, indexname)
            SQL_COMMANDTextBox.SelectionStart = currentPos + indexname.Length

        End If

    End Sub

    Private Sub btnSaveSQLCommand_Click(sender As Object, e As EventArgs) Handles btnSaveSQLCommand.Click
        If CURRENT_DESIGN_TYPE = "FINAL_INDEX" Then
            ' The connection id is narrowed with CShort to fit the adapter's parameter type.
            Me.TBPM_PROFILE_FINAL_INDEXINGTableAdapter.cmdUpdateSQL(CShort(cmbConnection.SelectedValue), SQL_COMMANDTextBox.Text, Environment.UserName, CURRENT_INDEX_ID)
            lblSaveFinalIndex.Visible = True
            lblSaveFinalIndex.Text = "SQL für finalen Index wurde erfolgreich gespeichert! " & Now.ToString
        ElseIf CURRENT_DESIGN_TYPE = "INPUT_INDEX" Then

            Dim sqlText = SQL_COMMANDTextBox.Text
            ' Doubles single quotes so the command survives being embedded in the quoted literal
            ' of the UPDATE below: "A = 'x'" becomes "A = ''x''".
            sqlText = sqlText.Replace("'", "''")

            Dim stmt As String = String.Format("UPDATE TBPM_PROFILE_CONTROLS SET CONNECTION_ID = {0} , SQL_UEBERPRUEFUNG = '{1}' WHERE GUID = {2}", cmbConnection.SelectedValue, sqlText, CURRENT_CONTROL_ID)
            ' The success label is shown only when the update reports success; otherwise it is
            ' hidden so no stale success message remains.
            If ClassDatabase.Execute_non_Query(stmt, True) Then
                lblSaveFinalIndex.Visible = True
                lblSaveFinalIndex.Text = "SQL für Indexdisplay wurde erfolgreich gespeichert! " & Now.ToString
            Else
                lblSaveFinalIndex.Visible = False
            End If
        End If
    End Sub

    Private Sub btnAddControl_Click(sender As Object, e As EventArgs) Handles btnAddControl.Click
        ' Same insertion as for indices, but using a profile control name, which is only available
        ' for the INPUT_INDEX design type.
        If Not cmbControls.SelectedIndex = -1 Then
            Dim controlName As String = "[%" & cmbControls.Text() & "]"

            Dim currentPos As Integer = SQL_COMMANDTextBox.SelectionStart

            SQL_COMMANDTextBox.Text = SQL_COMMANDTextBox.Text.Insert(currentPos, controlName)
            SQL_COMMANDTextBox.SelectionStart = currentPos + controlName.Length
        End If
    End Sub

    Public Class Placeholders
        Property RecordId As Integer
        Property ParentRecordId As Integer
        Property FormId As Integer
    End Class
End Class
End Namespace
