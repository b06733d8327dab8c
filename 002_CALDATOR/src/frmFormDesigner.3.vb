' Builds the controls of a form designer surface on pnldesigner and handles their selection. Each
' control type has an add_new function and an add_exisiting function. The add_new function places
' a fresh control at the mouse position, records it through
' TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage and takes its database ID into Tag. The
' add_exisiting function recreates a stored control from its ID, name, position and size without
' writing anything. Both kinds wire the same click and mouse handlers, and the click handlers set
' the shared CURRENT_CONTROL, call Load_Control(0) and show or hide the property editors that fit
' the type.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Printing
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors.Repository

Namespace CALDATOR
Partial Public Class frmFormDesigner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates a read-only 200x27 text box under the pointer and records it with type code TXT,
    ''' passing height before width (27, 200) to match the size set here. Any failure shows a
    ''' message box, and the function returns Nothing on both paths.
    ''' </summary>
    Public Function add_newtextbox(ByVal txtname As String)
        Try
            Dim textbox As New TextBox
            textbox.Name = txtname
            textbox.Size = New System.Drawing.Size(200, 27)
            textbox.Cursor = Cursors.Hand
            textbox.ReadOnly = True
            ' PointToClient turns the screen cursor position into panel coordinates; for example,
            ' a cursor at screen (500, 300) over a panel whose client origin sits at screen (200,
            ' 100) gives (300, 200).
            Dim point As Point = pnldesigner.PointToClient(System.Windows.Forms.Cursor.Position)
            textbox.Location = New Point(point)
            textbox.BackColor = Color.White
            pnldesigner.Controls.Add(textbox)
            CURRENT_CONTROL = textbox
            AddHandler textbox.Click, AddressOf OntxtClick
            AddHandler textbox.MouseDown, AddressOf MovableText_MouseDown
            AddHandler textbox.MouseUp, AddressOf MovableCtrl_MouseUp
            AddHandler textbox.MouseMove, AddressOf Control_MouseMove

            ' GetLastID is called only after this insert, so the Tag it supplies on the next line
            ' is read once the new row exists.
            TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage(CURRENT_ProfilGUID, textbox.Name, "TXT", txtname, textbox.Location.X, textbox.Location.Y, Environment.UserName, 27, 200)

            CURRENT_CONTROL.Tag = GetLastID()

            btnsave.Visible = True
            Return Nothing
        Catch ex As Exception
            MsgBox("Fehler bei Anlegen TextBox: " & vbNewLine & ex.Message, vbCritical)
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds a stored text box from its saved ID, name, position and size, keeping the ID in Tag
    ''' so the handlers can relate the control to its record; nothing is written to the database
    ''' here.
    ''' </summary>
    Public Function add_exisiting_textbox(ByVal ID As Integer, ByVal txtname As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer)
        Dim textbox As New TextBox
        textbox.Tag = ID
        textbox.Name = txtname
        ' A single-line TextBox keeps the height its font needs, so stored heights above 27 switch
        ' Multiline on to let the saved height apply: height 27 gives a one-line box, height 60 a
        ' multiline box 60 pixels tall.
        If vheight > 27 Then
            textbox.Multiline = True
        Else
            textbox.Multiline = False
        End If
        textbox.Size = New System.Drawing.Size(vwidth, vheight)
        textbox.Cursor = Cursors.Hand
        textbox.ReadOnly = True
        textbox.Location = New Point(x, y)
        textbox.BackColor = Color.White
        pnldesigner.Controls.Add(textbox)

        AddHandler textbox.Click, AddressOf OntxtClick
        AddHandler textbox.MouseDown, AddressOf MovableText_MouseDown
        AddHandler textbox.MouseUp, AddressOf MovableCtrl_MouseUp
        AddHandler textbox.MouseMove, AddressOf Control_MouseMove

        btnsave.Visible = True
        Return Nothing
    End Function
    ''' <summary>
    ''' Follows the add_newtextbox pattern with AutoSize on, so the placeholder caption decides the
    ''' size; the 27 and 200 passed to the insert are fixed values, not the measured size of the
    ''' checkbox.
    ''' </summary>
    Public Function add_newCheckbox(ByVal chkname As String)
        Try
            Dim checkbox As New CheckBox
            checkbox.Name = chkname
            checkbox.AutoSize = True
            checkbox.Text = "Beschriftung def."
            checkbox.Cursor = Cursors.Hand
            Dim point As Point = pnldesigner.PointToClient(System.Windows.Forms.Cursor.Position)
            checkbox.Location = New Point(point)
            pnldesigner.Controls.Add(checkbox)
            CURRENT_CONTROL = checkbox
            AddHandler checkbox.Click, AddressOf OnchkboxClick
            AddHandler checkbox.MouseDown, AddressOf MovableChk_MouseDown
            AddHandler checkbox.MouseUp, AddressOf MovableCtrl_MouseUp
            AddHandler checkbox.MouseMove, AddressOf Control_MouseMove

            TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage(CURRENT_ProfilGUID, checkbox.Name, "CHK", chkname, checkbox.Location.X, checkbox.Location.Y, Environment.UserName, 27, 200)

            CURRENT_CONTROL.Tag = GetLastID()
            ' Load_Control(0) runs only after Tag has been set from GetLastID.
            Load_Control(0)
            btnsave.Visible = True
            Return Nothing
        Catch ex As Exception
            MsgBox("Fehler bei Anlegen Checkbox: " & vbNewLine & ex.Message, vbCritical)
        End Try
    End Function

    ''' <summary>
    ''' Restores a stored checkbox with its saved caption; vwidth and vheight are accepted, but
    ''' AutoSize lets the text decide the size.
    ''' </summary>
    Public Function add_exisiting_Checkbox(ByVal ID As Integer, ByVal chkname As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer)
        Dim checkbox As New CheckBox
        checkbox.Tag = ID
        checkbox.Name = chkname
        checkbox.AutoSize = True
        checkbox.Text = text
        checkbox.Cursor = Cursors.Hand
        checkbox.Location = New Point(x, y)
        pnldesigner.Controls.Add(checkbox)

        AddHandler checkbox.Click, AddressOf OnchkboxClick
        AddHandler checkbox.MouseDown, AddressOf MovableChk_MouseDown
        AddHandler checkbox.MouseUp, AddressOf MovableCtrl_MouseUp
        AddHandler checkbox.MouseMove, AddressOf Control_MouseMove
        btnsave.Visible = True
        Return Nothing
    End Function
    ''' <summary>
    ''' Creates a 180x24 combobox under the pointer and records it with type code CMB, passing 24
    ''' then 180 as height and width.
    ''' </summary>
    Public Function add_newCombobox(ByVal cmbname As String)
        Try
            Dim combobox As New ComboBox
            combobox.Name = cmbname
            combobox.Size = New System.Drawing.Size(180, 24)
            combobox.Cursor = Cursors.Hand
            Dim point As Point = pnldesigner.PointToClient(System.Windows.Forms.Cursor.Position)
            combobox.Location = New Point(point)
            pnldesigner.Controls.Add(combobox)
            CURRENT_CONTROL = combobox
            AddHandler combobox.Click, AddressOf OncmbClick
            AddHandler combobox.MouseDown, AddressOf Movablecmb_MouseDown
            AddHandler combobox.MouseUp, AddressOf MovableCtrl_MouseUp
            AddHandler combobox.MouseMove, AddressOf Control_MouseMove

            TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage(CURRENT_ProfilGUID, combobox.Name, "CMB", cmbname, combobox.Location.X, combobox.Location.Y, Environment.UserName, 24, 180)

            CURRENT_CONTROL.Tag = GetLastID()
            Load_Control(0)
            btnsave.Visible = True
            Return Nothing
        Catch ex As Exception
            MsgBox("Fehler bei Anlegen Combobox: " & vbNewLine & ex.Message, vbCritical)
        End Try
    End Function

    ''' <summary>
    ''' Restores a stored combobox at its saved position and size, with its ID in Tag.
    ''' </summary>
    Public Function add_exisiting_Combobox(ByVal ID As Integer, ByVal cmbname As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer)
        Dim combobox As New ComboBox
        combobox.Tag = ID
        combobox.Name = cmbname
        combobox.Size = New System.Drawing.Size(vwidth, vheight)
        combobox.Cursor = Cursors.Hand
        combobox.Location = New Point(x, y)
        pnldesigner.Controls.Add(combobox)

        AddHandler combobox.Click, AddressOf OncmbClick
        AddHandler combobox.MouseDown, AddressOf Movablecmb_MouseDown
        AddHandler combobox.MouseUp, AddressOf MovableCtrl_MouseUp
        AddHandler combobox.MouseMove, AddressOf Control_MouseMove
        btnsave.Visible = True
        Return Nothing
    End Function

    ''' <summary>
    ''' Restores a date picker in the short date format that new pickers also use, so stored and
    ''' freshly added pickers look alike.
    ''' </summary>
    Public Function add_exisiting_DTP(ByVal ID As Integer, ByVal dtpname As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer)
        Dim dtp As New DateTimePicker
        dtp.Tag = ID
        dtp.Name = dtpname
        dtp.Size = New System.Drawing.Size(vwidth, vheight)
        dtp.Cursor = Cursors.Hand
        dtp.Location = New Point(x, y)
        dtp.Format = DateTimePickerFormat.Short
        pnldesigner.Controls.Add(dtp)

        AddHandler dtp.Click, AddressOf OndtpClick
        AddHandler dtp.MouseDown, AddressOf Movabledtp_MouseDown
        AddHandler dtp.MouseUp, AddressOf MovableCtrl_MouseUp
        AddHandler dtp.MouseMove, AddressOf Control_MouseMove
        btnsave.Visible = True
        Return Nothing
    End Function

    ''' <summary>
    ''' Creates a 180x24 short-format date picker under the pointer and records it with type code
    ''' DTP.
    ''' </summary>
    Public Function add_newDTP(ByVal dtpname As String)
        Try
            Dim dtp As New DateTimePicker
            dtp.Name = dtpname
            dtp.Size = New System.Drawing.Size(180, 24)
            dtp.Cursor = Cursors.Hand
            dtp.Format = DateTimePickerFormat.Short
            Dim point As Point = pnldesigner.PointToClient(System.Windows.Forms.Cursor.Position)
            dtp.Location = New Point(point)
            pnldesigner.Controls.Add(dtp)
            CURRENT_CONTROL = dtp
            AddHandler dtp.Click, AddressOf OndtpClick
            AddHandler dtp.MouseDown, AddressOf Movabledtp_MouseDown
            AddHandler dtp.MouseUp, AddressOf MovableCtrl_MouseUp
            AddHandler dtp.MouseMove, AddressOf Control_MouseMove

            TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage(CURRENT_ProfilGUID, dtp.Name, "DTP", dtpname, dtp.Location.X, dtp.Location.Y, Environment.UserName, 24, 180)

            CURRENT_CONTROL.Tag = GetLastID()
            Load_Control(0)
            Return Nothing
        Catch ex As Exception
            MsgBox("Fehler bei Anlegen DatetimePicker: " & vbNewLine & ex.Message, vbCritical)
        End Try
    End Function
    ''' <summary>
    ''' Restores a single-column grid of type DGV at its stored geometry; the parameter named
    ''' dtpname carries the grid name. Users cannot add, delete or resize rows or columns, so the
    ''' grid keeps the layout built here.
    ''' </summary>
    Public Function add_exisitingDGV(ByVal ID As Integer, ByVal dtpname As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer)
        Dim DGV As New DataGridView
        DGV.Tag = ID
        DGV.Name = dtpname
        DGV.Size = New System.Drawing.Size(vwidth, vheight)
        DGV.Cursor = Cursors.Hand
        DGV.Location = New Point(x, y)
        DGV.AllowUserToAddRows = False
        DGV.AllowUserToDeleteRows = False
        DGV.AllowUserToResizeColumns = False
        DGV.AllowUserToResizeRows = False
        Dim txtColumn As New DataGridViewTextBoxColumn
        txtColumn.HeaderText = ""
        txtColumn.Name = "column1"
        DGV.Columns.Add(txtColumn)
        pnldesigner.Controls.Add(DGV)

        AddHandler DGV.Click, AddressOf OndgvClick
        AddHandler DGV.MouseDown, AddressOf MovableDGV_MouseDown
        AddHandler DGV.MouseUp, AddressOf MovableCtrl_MouseUp
        ' Grids use dgv_MouseMove instead of the Control_MouseMove shared by the other types,
        ' while MouseUp is shared.
        AddHandler DGV.MouseMove, AddressOf dgv_MouseMove
        btnsave.Visible = True
        Return Nothing
    End Function
    ''' <summary>
    ''' Creates a 130x150 single-column grid under the pointer and records it with type code DGV,
    ''' passing height 150 and width 130.
    ''' </summary>
    Public Function add_newDGV(ByVal dgvName As String)
        Try
            Dim DGV As New DataGridView
            DGV.Name = dgvName
            DGV.Size = New System.Drawing.Size(130, 150)
            DGV.Cursor = Cursors.Hand
            Dim point As Point = pnldesigner.PointToClient(System.Windows.Forms.Cursor.Position)
            DGV.Location = New Point(point)
            DGV.AllowUserToAddRows = False
            DGV.AllowUserToDeleteRows = False
            DGV.AllowUserToResizeColumns = False
            DGV.AllowUserToResizeRows = False
            Dim txtColumn As New DataGridViewTextBoxColumn
            txtColumn.HeaderText = ""
            txtColumn.Name = "column1"
            DGV.Columns.Add(txtColumn)
            pnldesigner.Controls.Add(DGV)
            CURRENT_CONTROL = DGV
            AddHandler DGV.Click, AddressOf OndgvClick
            AddHandler DGV.MouseDown, AddressOf MovableDGV_MouseDown
            AddHandler DGV.MouseUp, AddressOf MovableCtrl_MouseUp
            AddHandler DGV.MouseMove, AddressOf dgv_MouseMove


            TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage(CURRENT_ProfilGUID, DGV.Name, "DGV", dgvName, DGV.Location.X, DGV.Location.Y, Environment.UserName, 150, 130)

            CURRENT_CONTROL.Tag = GetLastID()
            Load_Control(0)
            Return Nothing
        Catch ex As Exception
            MsgBox("Fehler bei Anlegen DGV: " & vbNewLine & ex.Message, vbCritical)
        End Try
    End Function
    ''' <summary>
    ''' Creates a 200x150 two-column table under the pointer; unlike the DGV type, column resizing
    ''' is allowed and header clicks go to table_ColumnHeaderMouseClick.
    ''' </summary>
    Public Function add_newTABLE(ByVal tableName As String)
        Try
            Dim DGV As New DataGridView
            DGV.Name = tableName
            DGV.Size = New System.Drawing.Size(200, 150)
            DGV.Cursor = Cursors.Hand
            Dim point As Point = pnldesigner.PointToClient(System.Windows.Forms.Cursor.Position)
            DGV.Location = New Point(point)
            DGV.AllowUserToAddRows = False
            DGV.AllowUserToDeleteRows = False
            DGV.AllowUserToResizeColumns = True
            DGV.AllowUserToResizeRows = False
            Dim txtColumn As New DataGridViewTextBoxColumn
            txtColumn.HeaderText = "Column1"
            txtColumn.Name = "column1"
            DGV.Columns.Add(txtColumn)
            Dim txtColumn2 As New DataGridViewTextBoxColumn
            txtColumn2.HeaderText = "Column2"
            txtColumn2.Name = "column2"
            DGV.Columns.Add(txtColumn2)
            pnldesigner.Controls.Add(DGV)
            CURRENT_CONTROL = DGV
            AddHandler DGV.Click, AddressOf OndgvClick
            AddHandler DGV.MouseDown, AddressOf MovableDGV_MouseDown
            AddHandler DGV.MouseUp, AddressOf MovableCtrl_MouseUp
            AddHandler DGV.MouseMove, AddressOf dgv_MouseMove
            AddHandler DGV.ColumnHeaderMouseClick, AddressOf table_ColumnHeaderMouseClick
            TBPM_PROFILE_CONTROLSTableAdapter.cmdInsertAnlage(CURRENT_ProfilGUID, DGV.Name, "TABLE", tableName, DGV.Location.X, DGV.Location.Y, Environment.UserName, 150, 200)
            ' Tag must be set before the two column rows below, because they are inserted with the
            ' Tag value as their key; each column is stored with width 95.
            CURRENT_CONTROL.Tag = GetLastID()
            TBPM_CONTROL_TABLETableAdapter.Insert(CURRENT_CONTROL.Tag, "column1", "Column1", 95, Environment.UserName)
            TBPM_CONTROL_TABLETableAdapter.Insert(CURRENT_CONTROL.Tag, "column2", "Column2", 95, Environment.UserName)
            Load_Control(0)
            Return Nothing
        Catch ex As Exception
            MsgBox("Fehler bei Anlegen Tabelle: " & vbNewLine & ex.Message, vbCritical)
        End Try
    End Function

    ''' <summary>
    ''' Restores a table by filling BrilaZo.TBPM_CONTROL_TABLE and adding one text column per row,
    ''' with header, name and width taken from SPALTEN_HEADER, SPALTENNAME and SPALTENBREITE. With
    ''' no rows, the grid is shown with no columns.
    ''' </summary>
    Public Function add_exisitingTABLE(ByVal ID As Integer, ByVal tableName As String, ByVal x As Integer, ByVal y As Integer, ByVal vwidth As Integer, ByVal vheight As Integer)
        Dim DGV As New DataGridView
        DGV.Tag = ID
        DGV.Name = tableName
        DGV.Size = New System.Drawing.Size(vwidth, vheight)
        DGV.Cursor = Cursors.Hand
        DGV.Location = New Point(x, y)
        DGV.AllowUserToAddRows = False
        DGV.AllowUserToDeleteRows = False
        DGV.AllowUserToResizeColumns = True
        DGV.AllowUserToResizeRows = False
        ' CURRENT_CONTROL is left pointing at this grid after loading, so the last table restored
        ' becomes the current control.
        CURRENT_CONTROL = DGV
        ' The Tag set from ID above is the parameter given to Fill, and the loop below reads the
        ' filled table.
        Me.TBPM_CONTROL_TABLETableAdapter.Fill(Me.BrilaZo.TBPM_CONTROL_TABLE, DGV.Tag)
        Dim DT As DataTable = Me.BrilaZo.TBPM_CONTROL_TABLE
        If DT.Rows.Count > 0 Then
            For Each row As DataRow In DT.Rows
                Dim TBPM_CONTROL_TABLE As New DataGridViewTextBoxColumn
                TBPM_CONTROL_TABLE.HeaderText = row.Item("SPALTEN_HEADER")
                TBPM_CONTROL_TABLE.Name = row.Item("SPALTENNAME")
                TBPM_CONTROL_TABLE.Width = row.Item("SPALTENBREITE")
                DGV.Columns.Add(TBPM_CONTROL_TABLE)
            Next
        End If
        pnldesigner.Controls.Add(DGV)
        AddHandler DGV.Click, AddressOf OndgvClick
        AddHandler DGV.MouseDown, AddressOf MovableDGV_MouseDown
        AddHandler DGV.MouseUp, AddressOf MovableCtrl_MouseUp
        AddHandler DGV.MouseMove, AddressOf dgv_MouseMove
        AddHandler DGV.ColumnHeaderMouseClick, AddressOf table_ColumnHeaderMouseClick
        btnsave.Visible = True
        Return Nothing
    End Function
    ''' <summary>
    ''' Marks CURRENT_CONTROL in dark orange and resets every other text box and combobox to white
    ''' and every other label to transparent; other types keep their colour. Controls are matched by
    ''' Name, so a control sharing the current control's name is not reset. CURRENT_CONTROL must be
    ''' set before the call.
    ''' </summary>
    Public Sub Set_Active_Color()
        CURRENT_CONTROL.BackColor = Color.DarkOrange
        For Each contr As Control In pnldesigner.Controls
            If contr.Name <> CURRENT_CONTROL.Name Then
                ' Matching uses the full type name string, so only these exact classes match and
                ' subclasses fall through unchanged.
                Select Case contr.GetType.ToString
                    Case "System.Windows.Forms.TextBox"
                        contr.BackColor = Color.White
                    Case "System.Windows.Forms.ComboBox"
                        contr.BackColor = Color.White
                    Case "System.Windows.Forms.Label"
                        contr.BackColor = Color.Transparent
                End Select
            End If
        Next
    End Sub
    ''' <summary>
    ''' Selects a label by setting CURRENT_CONTROL before Set_Active_Color reads it. It then shows
    ''' the caption editor and hides the index, validation, choice list, read-only and index-value
    ''' editors.
    ''' </summary>
    Public Sub OnlblClick(ByVal sender As Object, ByVal e As EventArgs)
        CURRENT_CONTROL = CType(sender, Control)
        Set_Active_Color()
        Dim thisTextbox As Label = CType(sender, Label)
        CURRENT_CONTROL = thisTextbox
        Load_Control(0)
        lblBeschriftung.Visible = True
        CTRL_TEXTTextBox.Visible = True
        lblIndex.Visible = False
        cmbIndex.Visible = False
        rbIndex.Visible = False
        rbVektor.Visible = False
        VALIDATIONCheckBox.Visible = False
        CheckBoxAuswahlliste.Visible = False
        CHOICE_LISTTextBox.Visible = False
        lblAuswahlliste.Visible = False
        gbxControl.Visible = True
        READ_ONLYCheckBox.Visible = False
        LOAD_IDX_VALUECheckBox.Visible = False
        INDEX_NAMETextBox.Visible = False
    End Sub
    ''' <summary>
    ''' Selects a text box, showing the index editors, validation, read-only and load-index-value
    ''' options while the caption editor and choice list stay hidden; Load_indexe runs before
    ''' Load_Control(0).
    ''' </summary>
    Public Sub OntxtClick(ByVal sender As Object, ByVal e As EventArgs)
        CURRENT_CONTROL = CType(sender, Control)
        Dim thisTextbox As TextBox = CType(sender, TextBox)
        Set_Active_Color()
        Load_indexe()
        Load_Control(0)
        lblBeschriftung.Visible = False
        CTRL_TEXTTextBox.Visible = False
        lblIndex.Visible = True
        cmbIndex.Visible = True
        rbIndex.Visible = True
        rbVektor.Visible = True
        CheckBoxAuswahlliste.Visible = False
        VALIDATIONCheckBox.Visible = True
        CheckBoxAuswahlliste.Visible = False
        CHOICE_LISTTextBox.Visible = False
        lblAuswahlliste.Visible = False
        gbxControl.Visible = True
        READ_ONLYCheckBox.Visible = True
        LOAD_IDX_VALUECheckBox.Visible = True
    End Sub
    ''' <summary>
    ''' Selects a checkbox with the same editors as a text box, plus the caption editor, since a
    ''' checkbox carries visible text.
    ''' </summary>
    Public Sub OnchkboxClick(ByVal sender As Object, ByVal e As EventArgs)
        CURRENT_CONTROL = CType(sender, Control)
        Dim thischkbox As CheckBox = CType(sender, CheckBox)
        Set_Active_Color()
        CURRENT_CONTROL = thischkbox
        Load_indexe()
        Load_Control(0)
        lblBeschriftung.Visible = True
        CTRL_TEXTTextBox.Visible = True
        lblIndex.Visible = True
        cmbIndex.Visible = True
        rbIndex.Visible = True
        rbVektor.Visible = True
        VALIDATIONCheckBox.Visible = True
        CheckBoxAuswahlliste.Visible = False
        CHOICE_LISTTextBox.Visible = False
        lblAuswahlliste.Visible = False
        gbxControl.Visible = True
        READ_ONLYCheckBox.Visible = True
        LOAD_IDX_VALUECheckBox.Visible = True
    End Sub
    ''' <summary>
    ''' Selects a combobox; this is the only handler here that shows CheckBoxAuswahlliste.
    ''' </summary>
    Public Sub OncmbClick(ByVal sender As Object, ByVal e As EventArgs)
        CURRENT_CONTROL = CType(sender, Control)
        Dim thiscmb As ComboBox = CType(sender, ComboBox)
        Set_Active_Color()
        Load_indexe()
        lblBeschriftung.Visible = False
        CTRL_TEXTTextBox.Visible = False
        lblIndex.Visible = True
        cmbIndex.Visible = True
        rbIndex.Visible = True
        rbVektor.Visible = True
        CheckBoxAuswahlliste.Visible = True
        VALIDATIONCheckBox.Visible = True
        gbxControl.Visible = True
        Load_Control(0)
        ' This test must follow Load_Control(0), because the tick reflects whatever
        ' CHOICE_LISTTextBox holds after that call: any non-empty text ticks it and empty text
        ' clears it.
        If Not CHOICE_LISTTextBox.Text = "" Then
            CheckBoxAuswahlliste.Checked = True
        Else
            CheckBoxAuswahlliste.Checked = False
        End If
        READ_ONLYCheckBox.Visible = True
        LOAD_IDX_VALUECheckBox.Visible = True
    End Sub
    ''' <summary>
    ''' Selects a date picker with the same editor set as a text box; Set_Active_Color is not called
    ''' here, so the highlighting is left as it was.
    ''' </summary>
    Public Sub OndtpClick(ByVal sender As Object, ByVal e As EventArgs)
        CURRENT_CONTROL = CType(sender, Control)
        Dim thisdtp As DateTimePicker = CType(sender, DateTimePicker)
        CURRENT_CONTROL = thisdtp
        Load_indexe()
        Load_Control(0)
        lblBeschriftung.Visible = False
        CTRL_TEXTTextBox.Visible = False
        lblIndex.Visible = True
        cmbIndex.Visible = True
        rbIndex.Visible = True
        rbVektor.Visible = True
        CheckBoxAuswahlliste.Visible = False
        VALIDATIONCheckBox.Visible = True
        gbxControl.Visible = True
        CHOICE_LISTTextBox.Visible = False
        READ_ONLYCheckBox.Visible = True
        LOAD_IDX_VALUECheckBox.Visible = True
    End Sub
    ''' <summary>
    ''' Selects a grid. With more than one column it is handled as a table: the vector option is
    ''' hidden, Load_Indexe_Vektor is called and COLUMN_GUID may be looked up. With one column,
    ''' Load_indexe is used, the vector option is shown and COLUMN_GUID is cleared.
    ''' </summary>
    Public Sub OndgvClick(ByVal sender As Object, ByVal e As EventArgs)
        CURRENT_CONTROL = CType(sender, Control)
        Dim thisdgv As DataGridView = CType(sender, DataGridView)
        CURRENT_CONTROL = thisdgv
        If thisdgv.ColumnCount > 1 Then
            rbVektor.Visible = False
            Load_Indexe_Vektor()
            Dim SelectedColumErranz As Integer = thisdgv.Columns.GetColumnCount(DataGridViewElementStates.Selected)
            ' The lookup uses the last entry of SelectedColumns; for example, with one selected
            ' column the count is 1 and SelectedColumns(0) is used, and with none, COLUMN_GUID
            ' keeps its earlier value.
            If SelectedColumErranz > 0 Then
                COLUMN_GUID = Me.TBPM_CONTROL_TABLETableAdapter.getColumnID(CURRENT_CONTROL_ID, thisdgv.SelectedColumns(SelectedColumErranz - 1).Name)
            End If
        Else
            Load_indexe()
            rbVektor.Visible = True
            COLUMN_GUID = Nothing
        End If
        Load_Control(0)
        lblBeschriftung.Visible = False
        CTRL_TEXTTextBox.Visible = False
        lblIndex.Visible = True
        cmbIndex.Visible = True
        rbIndex.Visible = True
        CheckBoxAuswahlliste.Visible = False
        CHOICE_LISTTextBox.Visible = False
        lblAuswahlliste.Visible = False
        VALIDATIONCheckBox.Visible = True
        gbxControl.Visible = True
        CHOICE_LISTTextBox.Visible = False
        READ_ONLYCheckBox.Visible = True
        LOAD_IDX_VALUECheckBox.Visible = True

    End Sub


    ''' <summary>
    ''' Opens column configuration for the clicked header. e.ColumnIndex picks the column, and its
    ''' name together with CURRENT_CONTROL_ID gives COLUMN_GUID. The detail form is then filled with
    ''' that ID and captioned with the column name.
    ''' </summary>
    Public Sub table_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
        CURRENT_CONTROL = CType(sender, Control)
        Dim thisdgv As DataGridView = CType(sender, DataGridView)
        CURRENT_CONTROL = thisdgv
        rbVektor.Visible = False
        Dim selectedColumn As DataGridViewColumn
        selectedColumn = thisdgv.Columns(e.ColumnIndex)
        COLUMN_GUID = Me.TBPM_CONTROL_TABLETableAdapter.getColumnID(CURRENT_CONTROL_ID, selectedColumn.Name)
        ' An open frmControl_Detail is reused instead of opening a second one, and it is reached
        ' through frmTableColumn, so that field has to refer to the open instance whenever one
        ' exists.
        If Application.OpenForms().OfType(Of frmControl_Detail).Any Then
        Else
            frmTableColumn = New frmControl_Detail
            frmTableColumn.Show()
        End If
        frmTableColumn.FillData(COLUMN_GUID)
        frmTableColumn.Text = "Konfiguration von Spalte: " & selectedColumn.Name
        ' Unlike a click in the grid body, a header click shows the caption editor as well as the
        ' index editors.
        Load_Control(0)
        lblBeschriftung.Visible = True
        CTRL_TEXTTextBox.Visible = True
        lblIndex.Visible = True
        cmbIndex.Visible = True
        rbIndex.Visible = True
        CheckBoxAuswahlliste.Visible = False
        CHOICE_LISTTextBox.Visible = False
        lblAuswahlliste.Visible = False
        VALIDATIONCheckBox.Visible = True
        gbxControl.Visible = True
        READ_ONLYCheckBox.Visible = True
        LOAD_IDX_VALUECheckBox.Visible = True
    End Sub

    ''' <summary>
    ''' Selects in cmbIndex the index name stored for the named control in the current profile: the
    ''' profile GUID and control name give the control's ID, which in turn gives the index name.
    ''' FindStringExact returns -1 when no entry matches, which clears the selection instead of
    ''' failing. Lookup errors are shown in a message box titled IDX_CMB:.
    ''' </summary>
    Public Sub IDX_CMB(ByVal controlname As String)
        Try

            Dim CONTROL_ID As Integer = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetGUID(CURRENT_ProfilGUID, controlname)
            Dim indexname As String = TBPM_PROFILE_CONTROLSTableAdapter.cmdGetIndexname(CONTROL_ID)
            cmbIndex.SelectedIndex = cmbIndex.FindStringExact(indexname)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "IDX_CMB:")
        End Try
    End Sub

End Class
End Namespace
