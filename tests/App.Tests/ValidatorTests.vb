' The validator: frmMain opens it for the chosen profile; it shows the profile's queued documents one
' at a time and writes the inputs to the DMS. Each test queues its own copies of the test document for profile 1
' ('Pruefung': txt1 Titel mandatory, txt2 Betrag, cmb1 Kategorie; vector index PM-Vektor, log index PM-Log), keeps
' the other queued files from it (in work for someone else) and puts everything back afterwards.
Imports System.IO
Imports System.Xml.Linq

Public Class ValidatorTests
    Implements IDisposable

    Private ReadOnly store As String = Environment.GetEnvironmentVariable("DMS_STORE")
    Private ReadOnly names As New List(Of String)
    Private ReadOnly cleanup As New List(Of String)

    Public Sub New()
        ClassLogger.Init("", Environment.UserName) ' as the program's start does
        UseStandIn()
        Execute("UPDATE TBPM_PROFILE_FILES SET IN_WORK = 1, WORK_USER = 'andere' WHERE IN_WORK = 0")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each statement As String In cleanup
            Execute(statement)
        Next
        Execute("UPDATE TBPM_PROFILE_FILES SET IN_WORK = 0, WORK_USER = NULL WHERE WORK_USER = 'andere'")
        Dim file = Path.Combine(store, "documents.xml")
        Dim doc = XDocument.Load(file)
        doc.Root.Elements("document").Where(Function(d) names.Contains(Path.GetFileName(d.@path))).Remove()
        doc.Save(file)
        For Each name In names
            Execute("DELETE FROM TBPM_PROFILE_FILES WHERE FILE_PATH LIKE '%/" & name & "'")
            Execute("DELETE FROM TBPM_FILES_USER_NOT_INDEXED WHERE FILE_PATH LIKE '%/" & name & "'")
            IO.File.Delete(Path.Combine(store, "docs", name))
        Next
    End Sub

    ''' <summary>A copy of the test document queued for profile 1, with index values in the DMS store; its path.</summary>
    Private Function Queue(name As String, Optional values As String = "") As String
        Dim file = Path.Combine(store, "docs", name)
        IO.File.Copy(Path.Combine(store, "docs", "Beleg_A.pdf"), file, True)
        names.Add(name)
        Dim xml = Path.Combine(store, "documents.xml")
        Dim doc = XDocument.Load(xml)
        doc.Root.Add(XElement.Parse("<document path=""docs/" & name & """ objecttype=""Dokument"">" & values & "</document>"))
        doc.Save(xml)
        Execute("INSERT INTO TBPM_PROFILE_FILES (PROFIL_ID, FILE_PATH) VALUES (1, '" & file & "')")
        Return file
    End Function

    ''' <summary>The values of an index of a document, as the DMS store holds them.</summary>
    Private Function Stored(name As String, index As String) As List(Of String)
        Dim doc = XDocument.Load(Path.Combine(store, "documents.xml"))
        Dim value = doc.Root.Elements("document").Single(Function(d) d.@path = "docs/" & name).Elements("value").
            SingleOrDefault(Function(v) v.@index = index)
        If value Is Nothing Then Return New List(Of String)
        If value.Elements("item").Any() Then Return value.Elements("item").Select(Function(i) i.Value).ToList()
        Return New List(Of String) From {value.Value}
    End Function

    ''' <summary>Opens the validator for profile 1 as frmMain.Load_Profil does.</summary>
    Private Shared Function Open() As frmValidator
        CURRENT_ProfilGUID = 1
        CURRENT_ProfilName = ClassDatabase.Execute_Scalar("SELECT NAME FROM TBPM_PROFILE WHERE GUID = " & CURRENT_ProfilGUID, ModuleMySettings.MyConnectionString, False)
        Dim form As New frmValidator()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Input(form As frmValidator, name As String) As Control
        Return form.pnldesigner.Controls(name)
    End Function

    Private Shared Sub Fill(form As frmValidator, titel As String, betrag As String, kategorie As String)
        Input(form, "txt1").Text = titel
        Input(form, "txt2").Text = betrag
        Dim cmb = CType(Input(form, "cmb1"), ComboBox)
        cmb.SelectedIndex = cmb.FindStringExact(kategorie)
    End Sub

    Private Shared Function Field(name As String, column As String) As Object
        Return Scalar("SELECT " & column & " FROM TBPM_PROFILE_FILES WHERE FILE_PATH LIKE '%/" & name & "'")
    End Function

    <Fact>
    Public Sub The_main_window_opens_the_validator_with_the_profiles_next_document()
        Dim file = Queue("J4_Beleg.pdf")
        Using boxes As New MessageBoxes()
            ERROR_STATE = ""
            UseStandIn()
            Dim main As New frmMain()
            main.Show()
            Application.DoEvents()
            Dim shown As String = Nothing
            boxes.Forms = Sub(f)
                              If TypeOf f Is frmValidator AndAlso f.Visible AndAlso shown Is Nothing Then
                                  shown = ""
                                  f.BeginInvoke(New Action(Sub()
                                                               shown = CType(f, frmValidator).txtDateipfad.Text
                                                               f.Close()
                                                           End Sub))
                              End If
                          End Sub
            Try
                main.ListViewProfile.Items(0).Selected = True
                main.Load_Profil()
                Assert.Equal(file, shown)
                Assert.True(main.Visible)
                Assert.False(CBool(Field("J4_Beleg.pdf", "IN_WORK")))
            Finally
                CloseForm(main)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Saving_writes_the_inputs_to_the_DMS_and_takes_the_file_from_the_queue()
        Queue("Save.pdf")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Fill(form, "Neuer Titel", "42", "Gutschrift")
            form.btnSave.PerformClick()
            Assert.Equal({"Neuer Titel"}, Stored("Save.pdf", "Titel"))
            Assert.Equal({"42"}, Stored("Save.pdf", "Betrag"))
            Assert.Equal({"Gutschrift"}, Stored("Save.pdf", "Kategorie"))
            Assert.True(CBool(Field("Save.pdf", "EDIT")))
            Assert.False(CBool(Field("Save.pdf", "IN_WORK")))
            Assert.True(boxes.Shown("keine weiteren Dateien"))
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub A_missing_mandatory_input_is_refused_and_the_file_stays()
        Queue("Missing.pdf")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                Fill(form, "", "42", "Rechnung")
                form.btnSave.PerformClick()
                Assert.True(boxes.Shown("Missing input in textbox 'txt1'"))
                Assert.Empty(Stored("Missing.pdf", "Titel"))
                Assert.False(CBool(Field("Missing.pdf", "EDIT")))
                Assert.False(form.IsDisposed)
            Finally
                CloseForm(form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Closing_releases_the_file_and_keeps_the_layout()
        Queue("Close.pdf")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Assert.True(CBool(Field("Close.pdf", "IN_WORK")))
            form.Size = New System.Drawing.Size(900, 700)
            CloseForm(form)
            Assert.False(CBool(Field("Close.pdf", "IN_WORK")))
            Assert.Equal(New System.Drawing.Size(900, 700), Global.My.MySettings.Default.frmValidatorSize)
        End Using
    End Sub

    <Fact>
    Public Sub A_skipped_file_is_not_shown_again_to_this_user()
        Queue("Skip.pdf")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            form.btnNavigatornext.PerformClick()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_FILES_USER_NOT_INDEXED WHERE USR_NAME = '" & Environment.UserName & "' AND FILE_PATH LIKE '%/Skip.pdf'")))
            Assert.False(CBool(Field("Skip.pdf", "IN_WORK")))
            Assert.False(CBool(Field("Skip.pdf", "EDIT")))
            Assert.True(form.IsDisposed)
            Open()
            Assert.Equal(2, boxes.Texts.Where(Function(t) t.Contains("keine weiteren Dateien")).Count())
        End Using
    End Sub

    <Fact>
    Public Sub Deleting_removes_the_file_and_its_queue_row_after_confirmation()
        Dim file = Queue("Delete.pdf")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            form.btnDelete.PerformClick()
            Assert.True(boxes.Shown("wirklich löschen"))
            Assert.False(IO.File.Exists(file))
            Assert.Null(Field("Delete.pdf", "GUID"))
        End Using
    End Sub

    <Fact>
    Public Sub Saving_writes_the_final_indices_and_moves_the_file_to_the_profiles_folder()
        Dim file = Queue("Final.pdf")
        Dim folder = Path.Combine(store, "erledigt")
        Directory.CreateDirectory(folder)
        Execute("INSERT INTO TBPM_CONNECTION (BEZEICHNUNG, SQL_PROVIDER, SERVER, DATENBANK, USERNAME, PASSWORD, ERSTELLTWER) " &
                "VALUES ('Test', 'MS-SQL', '127.0.0.1," & Environment.GetEnvironmentVariable("SQL_PORT") & "', 'CALDATOR', 'sa', 'caldator', 'TEST')")
        Dim connection = CInt(Scalar("SELECT MAX(GUID) FROM TBPM_CONNECTION"))
        cleanup.Add("DELETE FROM TBPM_CONNECTION WHERE GUID = " & connection)
        cleanup.Add("DELETE FROM TBPM_PROFILE_FINAL_INDEXING WHERE ADDED_WHO = 'TEST'")
        cleanup.Add("UPDATE TBPM_PROFILE SET MOVE2FOLDER = NULL WHERE GUID = 1")
        Execute("INSERT INTO TBPM_PROFILE_FINAL_INDEXING (PROFIL_ID, INDEXNAME, VALUE, ADDED_WHO, CONNECTION_ID, SQL_COMMAND) VALUES " &
                "(1, 'Erledigt', '1', 'TEST', 0, ''), (1, '[%VKTGeprueft', 'vUserName', 'TEST', 0, ''), " &
                "(1, 'Stichworte', 'SQL-Command', 'TEST', " & connection & ", 'SELECT TITLE FROM TBPM_PROFILE WHERE GUID = 1')")
        Execute("UPDATE TBPM_PROFILE SET MOVE2FOLDER = '" & folder & "' WHERE GUID = 1")
        Try
            Using boxes As New MessageBoxes()
                Dim form = Open()
                Fill(form, "Titel", "", "Rechnung")
                form.btnSave.PerformClick()
                Assert.Equal({"True"}, Stored("Final.pdf", "Erledigt"))
                Assert.Equal({"Pruefung;Geprueft;" & Environment.UserName}, Stored("Final.pdf", "PM-Vektor"))
                Assert.Equal({"Belege pruefen"}, Stored("Final.pdf", "Stichworte"))
                Assert.True(CBool(Field("Final.pdf", "EDIT")))
                Assert.False(IO.File.Exists(file))
                Assert.True(IO.File.Exists(Path.Combine(folder, "Final.pdf")))
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub A_changed_value_leaves_its_old_and_new_value_in_the_log_index()
        Queue("Log.pdf", "<value index=""Titel"">Alt</value><value index=""Kategorie"">Rechnung</value>")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Fill(form, "Neu", "", "Rechnung")
            form.btnSave.PerformClick()
            Dim log = Stored("Log.pdf", "PM-Log")
            Assert.Single(log) ' the unchanged Kategorie and the empty Betrag leave none
            Assert.EndsWith(";" & Environment.UserName & ";Titel;Alt;Neu", log(0))
        End Using
    End Sub

    <Fact>
    Public Sub A_ticked_check_box_leaves_the_fields_old_value_in_the_log_index()
        Execute("INSERT INTO TBPM_PROFILE_CONTROLS (PROFIL_ID, NAME, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, ADDED_WHO, INDEX_NAME, TYP, VALIDATION, HEIGHT, WIDTH) " &
                "VALUES (1, 'chk9', 'CHK', 'Erledigt', 200, 62, 'TEST', 'Erledigt', 'BOOLEAN', 0, 20, 120)")
        cleanup.Add("DELETE FROM TBPM_PROFILE_CONTROLS WHERE NAME = 'chk9'")
        Queue("LogCheck.pdf", "<value index=""Titel"">Titel</value><value index=""Kategorie"">Rechnung</value><value index=""Erledigt"">False</value>")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Fill(form, "Titel", "", "Rechnung")
            CType(Input(form, "chk9"), CheckBox).Checked = True
            form.btnSave.PerformClick()
            Assert.Equal({"True"}, Stored("LogCheck.pdf", "Erledigt"))
            Assert.EndsWith(";" & Environment.UserName & ";Erledigt;False;True", Assert.Single(Stored("LogCheck.pdf", "PM-Log")))
        End Using
    End Sub

    <Fact>
    Public Sub An_input_marked_to_load_its_index_shows_the_documents_value()
        Execute("UPDATE TBPM_PROFILE_CONTROLS SET LOAD_IDX_VALUE = 1 WHERE NAME IN ('txt1', 'cmb1')")
        cleanup.Add("UPDATE TBPM_PROFILE_CONTROLS SET LOAD_IDX_VALUE = 0")
        Queue("Load.pdf", "<value index=""Titel"">Vorhanden</value><value index=""Kategorie"">Lieferschein</value><value index=""Betrag"">5</value>")
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Try
                Assert.Equal("Vorhanden", Input(form, "txt1").Text)
                Assert.Equal("Lieferschein", Input(form, "cmb1").Text)
                Assert.Equal("", Input(form, "txt2").Text) ' not marked
            Finally
                CloseForm(form)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub A_vector_input_adds_an_entry_only_when_it_differs_from_the_newest_for_its_name()
        Execute("INSERT INTO TBPM_PROFILE_CONTROLS (PROFIL_ID, NAME, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, ADDED_WHO, INDEX_NAME, TYP, VALIDATION, HEIGHT, WIDTH) " &
                "VALUES (1, 'txt9', 'TXT', '', 200, 62, 'TEST', '[%VKTPruefer', 'VARCHAR', 0, 20, 120)")
        cleanup.Add("DELETE FROM TBPM_PROFILE_CONTROLS WHERE NAME = 'txt9'")
        Dim entries = "<value index=""PM-Vektor""><item>Pruefung;Pruefer;Meier</item><item>Pruefung;Pruefer;Schulz</item></value>"
        Queue("Vektor1.pdf", entries)
        Queue("Vektor2.pdf", entries)
        Using boxes As New MessageBoxes()
            Dim form = Open()
            Fill(form, "Titel", "", "Rechnung")
            Input(form, "txt9").Text = "Schulz"
            form.btnSave.PerformClick()
            Assert.Equal(2, Stored("Vektor1.pdf", "PM-Vektor").Count)
            Fill(form, "Titel", "", "Rechnung")
            Input(form, "txt9").Text = "Meier"
            form.btnSave.PerformClick()
            Assert.Equal("Pruefung;Pruefer;Meier", Stored("Vektor2.pdf", "PM-Vektor").Last())
            Assert.Equal(3, Stored("Vektor2.pdf", "PM-Vektor").Count)
        End Using
    End Sub
End Class
