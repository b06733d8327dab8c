' The profiles of the admin console (frmProfileDesigner): browse, edit and save, the licence-bound new profile, the
' test of the DMS search file, copy, delete, removing queued files and opening the form designer.
Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Every test starts from the same database state: profile 1, "Pruefung", is the only profile.
''' Tests that add rows remove them again in Finally blocks, so later tests still find that state.
''' </summary>
Public Class ProfileTests
    ''' <summary>The admin console as the main window opens it, after the start's settings and log.</summary>
    Private Shared Function Open() As frmProfileDesigner
        ' Sets up logging as the start does. ShowForm then rewrites and loads the settings file
        ' before it creates and shows the console.
        Call New ClassInit().InitLogger()
        Return ShowForm(Of frmProfileDesigner)()
    End Function

    ''' <summary>A second profile, named name, with a control, a column of it, a final index, a log entry, a user and a queued file.</summary>
    Private Shared Function AddProfile(name As String) As Integer
        Execute("INSERT INTO TBPM_PROFILE (NAME, TITLE, WD_SEARCH, ADDED_WHO, WD_OBJECTTYPE) VALUES ('" & name & "', 'Titel " & name & "', '', 'TEST', 'Dokument')")
        ' The insert gives no GUID, so the key the database assigned is read back through the name
        ' just written.
        Dim id = CInt(Scalar("SELECT GUID FROM TBPM_PROFILE WHERE NAME = '" & name & "'"))
        Execute("INSERT INTO TBPM_PROFILE_CONTROLS (PROFIL_ID, NAME, CTRL_TYPE, CTRL_TEXT, X_LOC, Y_LOC, ADDED_WHO) VALUES (" & id & ", 'tab1', 'TABLE', '', 10, 10, 'TEST')")
        ' INSERT ... SELECT attaches the column to every control of the profile. Here that is only
        ' 'tab1', so exactly one TBPM_CONTROL_TABLE row is added.
        Execute("INSERT INTO TBPM_CONTROL_TABLE (CONTROL_ID, SPALTENNAME, SPALTEN_HEADER, SPALTENBREITE, ADDED_WHO) SELECT GUID, 'Pos', 'Pos', 80, 'TEST' FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = " & id)
        Execute("INSERT INTO TBPM_PROFILE_FINAL_INDEXING (PROFIL_ID, INDEXNAME, VALUE, ADDED_WHO) VALUES (" & id & ", 'Erledigt', 'True', 'TEST')")
        Execute("INSERT INTO TBPM_ERROR_LOG (PROFIL_ID, ERROR_MSG, ADDED_WHO) VALUES (" & id & ", 'Fehler', 'TEST')")
        Execute("INSERT INTO TBPROFILE_USER (PROFIL_ID, USER_ID, ADDED_WHO) VALUES (" & id & ", 1, 'TEST')")
        Execute("INSERT INTO TBPM_PROFILE_FILES (PROFIL_ID, FILE_PATH) VALUES (" & id & ", 'x.pdf')")
        Return id
    End Function

    ''' <summary>
    ''' Counts what is left of a profile: its rows in the five PROFIL_ID tables, its own
    ''' TBPM_PROFILE row, and every column whose control no longer exists. After AddProfile it is 5
    ''' + 1 + 0 = 6. After a full delete it must be 0. The orphan term is not limited to id, so a
    ''' stray column of any profile also counts.
    ''' </summary>
    Private Shared Function Rows(id As Integer) As Integer
        Dim count = 0
        For Each table In {"TBPM_PROFILE_CONTROLS", "TBPM_PROFILE_FINAL_INDEXING", "TBPM_ERROR_LOG", "TBPROFILE_USER", "TBPM_PROFILE_FILES"}
            count += CInt(Scalar("SELECT COUNT(*) FROM " & table & " WHERE PROFIL_ID = " & id))
        Next
        Return count + CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE WHERE GUID = " & id)) +
            CInt(Scalar("SELECT COUNT(*) FROM TBPM_CONTROL_TABLE WHERE CONTROL_ID NOT IN (SELECT GUID FROM TBPM_PROFILE_CONTROLS)"))
    End Function

    ''' <summary>
    ''' Columns are deleted first because they are found only through the profile's controls. Once
    ''' the controls are gone, this query could no longer reach them. Deleting rows that are already
    ''' missing does nothing, so the Finally blocks may call this after the console has deleted the
    ''' profile itself.
    ''' </summary>
    Private Shared Sub RemoveProfile(id As Integer)
        Execute("DELETE FROM TBPM_CONTROL_TABLE WHERE CONTROL_ID IN (SELECT GUID FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = " & id & ")")
        For Each table In {"TBPM_PROFILE_CONTROLS", "TBPM_PROFILE_FINAL_INDEXING", "TBPM_ERROR_LOG", "TBPROFILE_USER", "TBPM_PROFILE_FILES"}
            Execute("DELETE FROM " & table & " WHERE PROFIL_ID = " & id)
        Next
        Execute("DELETE FROM TBPM_PROFILE WHERE GUID = " & id)
    End Sub

    <Fact>
    Public Sub Picking_a_profile_in_the_grid_shows_it_and_an_edit_is_saved()
        Dim id = AddProfile("Zweites")
        Try
            Using boxes As New MessageBoxes()
                Dim designer = Open()
                Try
                    ' The grid control hosts a single DataGridView. Single throws if there is none
                    ' or more than one.
                    Dim grid = designer.GridControl1.Controls.OfType(Of DataGridView)().Single()
                    ' Two rows: the seed profile 1 and the one just added.
                    Assert.Equal(2, grid.Rows.Count)
                    grid.CurrentCell = grid.Rows(1).Cells(0) ' ORDER BY NAME: Pruefung, Zweites
                    ' Lets the cell change reach the binding source before its Position is read.
                    Application.DoEvents()
                    Assert.Equal(1, designer.TBPM_PROFILEBindingSource.Position)
                    Assert.Equal("Zweites", designer.NAMETextBox.Text)
                    Assert.Equal(id.ToString(), designer.PROFILGUIDTextBox.Text)

                    ' The focus moves from the description box to the title box. The description
                    ' edit is therefore left the way a user leaves a field, while the title edit
                    ' is still in the focused box when the save runs.
                    designer.ActiveControl = designer.DESCRIPTIONTextBox
                    designer.DESCRIPTIONTextBox.Text = "geändert"
                    designer.ActiveControl = designer.TITLETextBox
                    designer.TITLETextBox.Text = "Neuer Titel" ' typed and saved straight away: the toolbar button takes no focus
                    designer.VWPM_PROFILE_USERBindingNavigatorSaveItem.PerformClick()
                    ' The values are read from the database, not from the form, so the asserts
                    ' prove what the save wrote.
                    Assert.Equal("geändert", Scalar("SELECT DESCRIPTION FROM TBPM_PROFILE WHERE GUID = " & id))
                    Assert.Equal("Neuer Titel", Scalar("SELECT TITLE FROM TBPM_PROFILE WHERE GUID = " & id))
                    Assert.InRange(designer.Width, 1, Screen.PrimaryScreen.Bounds.Width) ' the run's screen is wide enough for the console
                    ' Profile 1 keeps its seed description, so the save changed only the selected
                    ' row.
                    Assert.Equal("Testprofil", Scalar("SELECT DESCRIPTION FROM TBPM_PROFILE WHERE GUID = 1"))
                Finally
                    ' The form is closed inside the Using, so message boxes shown while it closes
                    ' are still answered. An unhandled error raised during closing fails the test
                    ' when the watcher is disposed.
                    CloseForm(designer)
                End Try
            End Using
        Finally
            ' Runs even if opening the console failed, so the added profile never stays behind.
            RemoveProfile(id)
        End Try
    End Sub

    <Fact>
    Public Sub A_new_profile_needs_a_licence()
        Using boxes As New MessageBoxes()
            Dim designer = Open()
            Try
                designer.tstrpbtn_add.PerformClick()
                ' The licence count of the run is 0, which is why the message shows "(0)".
                Assert.True(boxes.Shown("Sie haben die maximale Anzahl (0) von lizensierten Profilen erreicht!"))
                ' The binding source still holds only profile 1, so no new row was added.
                Assert.Equal(1, designer.TBPM_PROFILEBindingSource.Count)
            Finally
                CloseForm(designer)
            End Try
        End Using
    End Sub

    ' Mono 6.8 never hands a document to xdg-open: its shell execute finds the handler but keeps the failure of the
    ' first attempt (w32process-unix.c), so "Teste Suche" shows "Access denied" under Mono. The test runs where the
    ' runtime opens documents through the shell.
    <Fact(Skip:="Mono's shell execute does not reach xdg-open (see above)")>
    Public Sub The_search_test_opens_the_search_file_through_the_shell_and_waits()
        ' The shell's handler for the search file (XML), in the run's XDG folders (test.sh), is a script that writes
        ' the path it was given after a second.
        Dim config = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME"), data = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        ' Stops early when the run's XDG folders are missing, because the handler below is written
        ' into them.
        Assert.False(String.IsNullOrEmpty(config) OrElse String.IsNullOrEmpty(data), "test.sh sets the XDG folders of the run")
        Dim dir = Path.Combine(data, "dmssearch")
        Directory.CreateDirectory(dir)
        Directory.CreateDirectory(Path.Combine(data, "applications"))
        Directory.CreateDirectory(config)
        ' The file's content is XML, the type that the handler registered below serves.
        Dim search = Path.Combine(dir, "Eingang.wdf")
        File.WriteAllText(search, "<?xml version=""1.0"" encoding=""utf-8""?>" & vbLf &
                          "<search target=""WMOSrch.WMIndexSearch"" objecttype=""Dokument""><condition index=""Erledigt"" value=""False""/></search>")
        Dim opened = Path.Combine(dir, "opened.txt")
        Dim handler = Path.Combine(dir, "search.sh")
        ' The handler waits a second before it writes. If opened.txt exists right after the click,
        ' the click must have waited for the handler.
        File.WriteAllText(handler, "#!/bin/sh" & vbLf & "sleep 1; echo ""$1"" > '" & opened & "'" & vbLf)
        Dim chmod As New ProcessStartInfo("chmod", "+x " & handler) With {.UseShellExecute = False}
        Process.Start(chmod).WaitForExit()
        Dim entry = Path.Combine(data, "applications", "dmssearch.desktop"), mimeapps = Path.Combine(config, "mimeapps.list")
        File.WriteAllText(entry, "[Desktop Entry]" & vbLf & "Type=Application" & vbLf & "Name=DMS-Suche" & vbLf & "Exec=" & handler & " %f" & vbLf & "MimeType=application/xml;" & vbLf)
        ' Makes the desktop entry above the default application for application/xml in the run's
        ' config folder.
        File.WriteAllText(mimeapps, "[Default Applications]" & vbLf & "application/xml=dmssearch.desktop" & vbLf)
        Try
            Using boxes As New MessageBoxes()
                Dim designer = Open()
                Try
                    designer.WD_SEARCHTextBox.Text = search
                    designer.btnopenSuche.PerformClick()
                    Assert.True(File.Exists(opened)) ' the click returns only after the handler ended
                    Assert.Equal(search, File.ReadAllText(opened).Trim())
                Finally
                    CloseForm(designer)
                End Try
            End Using
        Finally
            ' Removes the registration, so later shell opens in the run are not routed to the
            ' script.
            File.Delete(entry)
            File.Delete(mimeapps)
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub A_copied_profile_is_inactive_with_the_controls_and_final_indices()
        ' Gives profile 1 a final index, so there is one for the copy to take along.
        Execute("INSERT INTO TBPM_PROFILE_FINAL_INDEXING (PROFIL_ID, INDEXNAME, VALUE, ADDED_WHO) VALUES (1, 'Erledigt', 'True', 'TEST')")
        Dim copy As Integer
        Try
            Using boxes As New MessageBoxes()
                Dim designer = Open()
                Try
                    ' With the final indices' tab selected, the copy also refreshes that tab. The
                    ' assert after the copy checks that the refresh's error message did not
                    ' appear.
                    designer.tabctrl_Profilkonfig.SelectedIndex = 1 ' the final indices' tab stays open
                    designer.tsbtnProfilkopieren.PerformClick()
                    Assert.True(boxes.Shown("Das Profil Pruefung wurde erfolgreich kopiert!"))
                    Assert.False(boxes.Shown("Fehler bei Refresh_Final_indexe"))
                    ' The copy's name is "KOPIE_VON_" plus the source's name, and its title is the
                    ' source's title plus "_COPY".
                    copy = CInt(Scalar("SELECT GUID FROM TBPM_PROFILE WHERE NAME = 'KOPIE_VON_Pruefung'"))
                    Assert.Equal("Belege pruefen_COPY", Scalar("SELECT TITLE FROM TBPM_PROFILE WHERE GUID = " & copy))
                    Assert.False(CBool(Scalar("SELECT ACTIVE FROM TBPM_PROFILE WHERE GUID = " & copy)))
                    ' The seed profile 1 has four controls, so the copy must have four as well.
                    Assert.Equal(4, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = " & copy)))
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = " & copy & " AND NAME = 'cmb1' AND INDEX_NAME = 'Kategorie'")))
                    Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_FINAL_INDEXING WHERE PROFIL_ID = " & copy & " AND INDEXNAME = 'Erledigt'")))
                    Assert.Equal(2, designer.TBPM_PROFILEBindingSource.Count)
                    ' the tab shows the final indices of the profile now shown
                    Assert.Equal(1, designer.TBPM_PROFILE_FINAL_INDEXINGBindingSource.Count)
                    ' Whichever profile is shown after the copy, the final index in the binding
                    ' source must be that profile's own. Each profile has exactly one here, so
                    ' Scalar's single GUID can be compared directly.
                    Assert.Equal(Scalar("SELECT GUID FROM TBPM_PROFILE_FINAL_INDEXING WHERE PROFIL_ID = " & designer.PROFILGUIDTextBox.Text),
                                 CType(designer.TBPM_PROFILE_FINAL_INDEXINGBindingSource.Current, DataRowView)("GUID"))
                Finally
                    CloseForm(designer)
                End Try
            End Using
        Finally
            Execute("DELETE FROM TBPM_PROFILE_FINAL_INDEXING WHERE PROFIL_ID = 1")
            ' Scalar returns Nothing when the copy was never made; RemoveProfile is then skipped.
            Dim made = Scalar("SELECT GUID FROM TBPM_PROFILE WHERE NAME = 'KOPIE_VON_Pruefung'")
            If made IsNot Nothing Then RemoveProfile(CInt(made))
        End Try
    End Sub

    <Fact>
    Public Sub Deleting_a_profile_removes_its_dependent_rows()
        Dim id = AddProfile("Weg")
        Try
            Using boxes As New MessageBoxes()
                Dim designer = Open()
                Try
                    ' Find gives the row index of the GUID. Moving Position there makes the delete
                    ' act on this profile and not on profile 1.
                    designer.TBPM_PROFILEBindingSource.Position = designer.TBPM_PROFILEBindingSource.Find("GUID", id)
                    designer.tsbtndeleteProfil.PerformClick()
                    Assert.True(boxes.Shown("Das Profil Weg wurde erfolgreich gelöscht!"))
                    ' 0 means the profile row, all its dependent rows and its column are gone.
                    Assert.Equal(0, Rows(id))
                    ' Profile 1's four controls are untouched by the delete.
                    Assert.Equal(4, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_CONTROLS WHERE PROFIL_ID = 1")))
                    Assert.Equal(1, designer.TBPM_PROFILEBindingSource.Count)
                Finally
                    CloseForm(designer)
                End Try
            End Using
        Finally
            RemoveProfile(id)
        End Try
    End Sub

    <Fact>
    Public Sub Queued_files_are_removed_for_one_profile_or_all()
        Dim id = AddProfile("Zweites")
        ' Profile 1's queued files are saved first, because the "all" button below empties the
        ' whole table. The Finally block puts them back with their GUIDs and paths.
        Dim queued As New DataTable()
        Using adapter As New SqlDataAdapter("SELECT GUID, PROFIL_ID, FILE_PATH FROM TBPM_PROFILE_FILES WHERE PROFIL_ID = 1", ConnectionString)
            adapter.Fill(queued)
        End Using
        Try
            Using boxes As New MessageBoxes()
                Dim designer = Open()
                Try
                    designer.TBPM_PROFILEBindingSource.Position = designer.TBPM_PROFILEBindingSource.Find("GUID", id)
                    ' Removes only the queued files of the profile selected above.
                    designer.Button3.PerformClick()
                    Assert.True(boxes.Shown("Die Dateien zum Profil wurden erfolgreich gelöscht!"))
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_FILES WHERE PROFIL_ID = " & id)))
                    ' Profile 1's two queued files are still there.
                    Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_FILES WHERE PROFIL_ID = 1")))

                    ' The button lies on that page. The page is selected so the click reaches a
                    ' visible button.
                    designer.TabControl1.SelectedTab = designer.TabPage3 ' Globale Konfiguration
                    designer.Button2.PerformClick()
                    Assert.True(boxes.Shown("Der Inhalt der Tabelle TBPM_PROFILE_FILES wurde erfolgreich gelöscht!"))
                    ' The whole table is now empty, including profile 1's files, which is why they
                    ' are restored below.
                    Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM TBPM_PROFILE_FILES")))
                Finally
                    CloseForm(designer)
                End Try
            End Using
        Finally
            RemoveProfile(id)
            Execute("DELETE FROM TBPM_PROFILE_FILES WHERE PROFIL_ID = 1")
            For Each row As DataRow In queued.Rows
                Execute("INSERT INTO TBPM_PROFILE_FILES (GUID, PROFIL_ID, FILE_PATH) VALUES (" & row("GUID") & ", 1, '" & row("FILE_PATH") & "')")
            Next
        End Try
    End Sub

    <Fact>
    Public Sub The_form_designer_opens_for_the_current_profile()
        Using boxes As New MessageBoxes()
            Dim designer = Open()
            Dim shown As String = Nothing
            ' The watcher passes every open form that is not a message box to Forms. This action
            ' catches the label text of the frmFormDesigner that opens, so the assert can check
            ' what it showed.
            boxes.Forms = Dialogs.Close(Of frmFormDesigner)(Sub(f) shown = f.lblDesign.Text)
            Try
                designer.tsbtnDesigner_open.PerformClick()
                Assert.Equal("FormDesigner für Profil: Pruefung", shown)
                ' Opening the designer leaves the global current profile set to profile 1, the
                ' profile shown.
                Assert.Equal(1, CURRENT_ProfilGUID)
            Finally
                CloseForm(designer)
            End Try
        End Using
    End Sub
End Class
