' Lets the user pick a domain group and copy its user accounts into the TBPM_USER table. On load,
' every domain group is queried, and only groups with at least one user member go into lbGroups.
' Selecting a group refills clbUsers with that group's UserPrincipal objects. The add button then
' inserts each checked user whose account name is not yet stored, and reports how many inserts
' succeeded.
Imports System.DirectoryServices.AccountManagement

Namespace CALDATOR
Public Class frmUserKonfig_AddUsers
    Private Sub formUserConfig_AddUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception from the directory query stops the load, so lbGroups stays empty and only
        ' the error message is shown.
        Try
            For Each group As String In Me.GetActiveDirectoryGroups()
                lbGroups.Items.Add(group)
            Next
        Catch ex As Exception
            MsgBox("Error in Load Groups:" & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try

        'Back to default cursor type
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs GetUsersForGroup once for every group found, so loading costs one extra directory
    ''' lookup per group; the ToString text of each group is both the name that is listed and the
    ''' identity that is looked up later.
    ''' </summary>
    Public Function GetActiveDirectoryGroups() As List(Of String)
        Dim AllActiveGroups As New List(Of String)
        Using pc As New PrincipalContext(ContextType.Domain)
        ' A GroupPrincipal with no properties set acts as a match-all filter for the searcher, so
        ' FindAll returns every group in the domain.
        Using allGroups As New GroupPrincipal(pc)
        Using srch As New PrincipalSearcher(allGroups)
        Using results As PrincipalSearchResult(Of Principal) = srch.FindAll()

        For Each group As Principal In results

            Dim list As List(Of UserPrincipal) = GetUsersForGroup(group.ToString())

            If list.Count <> 0 Then

                AllActiveGroups.Add(group.ToString())
            End If
        Next

        End Using
        End Using
        End Using
        End Using

        Return AllActiveGroups
    End Function

    Public Function GetUsersForGroup(ByVal strGroup As String) As List(Of UserPrincipal)
        Dim lstUsers As New List(Of UserPrincipal)
        Dim pc As New PrincipalContext(ContextType.Domain)
        Dim group As GroupPrincipal = GroupPrincipal.FindByIdentity(pc, strGroup)

        ' Passing True expands nested groups, so users who belong only to a sub-group are also
        ' counted as members.
        Dim members As PrincipalSearchResult(Of Principal) = group.GetMembers(True)

        For Each p As Principal In members
            ' Keeps only objects whose type is exactly UserPrincipal, leaving out computers and
            ' nested group objects.
            If p.[GetType]().Name = "UserPrincipal" Then
                lstUsers.Add(DirectCast(p, UserPrincipal))
            End If
        Next

        Return lstUsers
    End Function

    Private Sub lbGroups_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbGroups.SelectedIndexChanged
        Dim groupname As String = CStr(Me.lbGroups.SelectedItem)
        Dim userlist As List(Of UserPrincipal) = Me.GetUsersForGroup(groupname)

        ' Clearing first drops the previous group's users and their check states before the new
        ' list is shown.
        clbUsers.Items.Clear()
        For Each user As UserPrincipal In userlist
            ' The UserPrincipal objects themselves are stored, so btnAddUsers_Click can read them
            ' back directly from CheckedItems.
            clbUsers.Items.Add(user)
        Next
    End Sub

    Private Sub btnAddUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUsers.Click
        Dim userlist As CheckedListBox.CheckedItemCollection = clbUsers.CheckedItems
        Dim counter As Integer = 0

        If userlist.Count = 0 Then
            MsgBox("Keine Benutzer ausgewählt")
            Exit Sub
        End If

        For Each user As UserPrincipal In userlist

            With user
                Dim firstName As String = .GivenName
                Dim lastName As String = .Surname
                ' The account name is stored in lowercase; UserExists compares without regard to
                ' case, so "JDoe" and "jdoe" count as the same user.
                Dim username As String = .SamAccountName.ToLower
                Dim email As String = .EmailAddress

                'Zurerst Prüfen, ob User schon in Datenbank ist

                If UserExists(username) = False Then

                    ' Doubling apostrophes keeps each value inside its SQL literal, e.g. O'Neil
                    ' becomes O''Neil.
                    Dim datname = "INSERT INTO TBPM_USER(PRENAME, NAME, USERNAME, EMAIL) VALUES('" &
                                                 Replace(firstName, "'", "''") & "', '" &
                                                 Replace(lastName, "'", "''") & "', '" &
                                                 Replace(username, "'", "''") & "','" &
                                                 Replace(email, "'", "''") & "')"

                    ' The counter only goes up when the insert reports success, so users who
                    ' already exist and failed inserts are both left out.
                    If ClassDatabase.Execute_non_Query(datname, False) = True Then

                        counter = counter + 1

                    End If

                End If

            End With
        Next


        ' A count of zero covers both cases: every checked user already existed, or every insert
        ' failed.
        If counter = 1 Then
            MsgBox(CStr(counter) & " neuer Benutzer hinzugefügt", MsgBoxStyle.Information)
        ElseIf counter > 1 Then
            MsgBox(CStr(counter) & " neue Benutzer hinzugefügt", MsgBoxStyle.Information)
        ElseIf counter = 0 Then
            MsgBox("Es wurde kein neuer Benutzer hinzugefügt", MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Function UserExists(ByVal username As String) As Boolean

        Try

            Dim sql As String = "SELECT GUID FROM TBPM_USER WHERE UPPER(USERNAME) = UPPER('" & Replace(username, "'", "''") & "')"
            Dim temp As Object = ClassDatabase.Execute_Scalar(sql, MyConnectionString, False)

            ' The scalar query returns no value when no row matches, which is reported as "not
            ' found".
            If temp = Nothing Then
                Return False
            Else
                Return True
            End If

        Catch mexc As Exception
            MsgBox("Error in UserExists: " & vbCrLf & mexc.Message)
            ' After showing the error it returns False, so the caller still tries the insert.
            Return False
        End Try
    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub tbSelectEverything_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSelectEverything.Click
        Dim iterate As Integer

        ' Checks every listed user; tbSelectNone_Click uses the same loop to uncheck them all.
        For iterate = 0 To clbUsers.Items.Count - 1
            clbUsers.SetItemChecked(iterate, True)
        Next

    End Sub

    Private Sub tbSelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbSelectNone.Click
        Dim iterate As Integer

        For iterate = 0 To clbUsers.Items.Count - 1
            clbUsers.SetItemChecked(iterate, False)
        Next
    End Sub
End Class
End Namespace
