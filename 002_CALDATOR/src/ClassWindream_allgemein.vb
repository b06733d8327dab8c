' Wraps a windream server session for the rest of the program. The constructor calls Init, which
' creates a session for the server the server browser reports, logs in if needed, switches off COM
' events and caches the document types. The lookup methods all go through the shared oSession
' field, so they depend on Init having succeeded first; if it fails, the constructor ends the
' process. Most errors are shown in message boxes and then turned into Nothing, 0, False or an
' empty string rather than being thrown.
Imports WINDREAMLib
Imports WMOBRWSLib


Namespace CALDATOR
Public Class ClassWindream_allgemein

    Const DEBUG As Integer = 0
    Const AUS As Integer = 0
    Const WINDREAM As Integer = 1
    Const VARIABLEN As Integer = 2

    ''' <summary>
    ''' Late-bound session and connect objects created by Init. Every query method reads oSession,
    ''' so it must be set before any of them is called.
    ''' </summary>
    Public oConnect, oSession As Object
    ''' <summary>
    ''' Created with the instance, before the constructor runs Init, because Init asks it for the
    ''' server name.
    ''' </summary>
    Public oBrowser As WMOBRWSLib.ServerBrowser = New WMOBRWSLib.ServerBrowser()
    ''' <summary>
    ''' Filled only in Init's login branch, so it stays Nothing when the session already reported
    ''' itself as logged in.
    ''' </summary>
    Public oDokumentTypen As WMObjects


    ''' <summary>
    ''' A failed login is not recovered from here: after the message the process is killed, so
    ''' callers never receive an uninitialised instance.
    ''' </summary>
    Public Sub New()

        '' Login an windream
        If Not Init() Then
            MsgBox("Es trat ein Fehler bei der Initialisierung der Klasse windream auf. Bitte prüfen Sie ob der windream-Server aktiv ist und alle Dienste gestartet sind.", MsgBoxStyle.Exclamation, "Fehler bei Initialisierung")
            Process.GetCurrentProcess().Kill()
        End If


    End Sub

    ''' <summary>
    ''' Returns True when a logged-in session exists. Errors while creating the COM objects return
    ''' False silently. Errors during login reach the outer handler, which shows a message.
    ''' </summary>
    Public Function Init() As Boolean

        Try

            Try
                ' GetCurrentServer is called again for the log line. If it fails, it shows its own
                ' message and yields an empty server name.
                oSession = CreateObject("Windream.WMSession", GetCurrentServer())
                If Not ModuleMySettings.LogErrorsOnly Then ClassLogger.Add(" >> windream-Server: '" & GetCurrentServer() & "'", False)

                oConnect = CreateObject("Windream.WMConnect", "")
            Catch ex As Exception
                Return False
            End Try

            If Not IsLoggedIn() Then

                ' ModuleID and MinReqVersion are set before LoginSession so that the login uses
                ' them.
                oConnect.ModuleID = 0   ' Modulnr
                oConnect.MinReqVersion = "3" ' min. erforderliche V.

                '' try login
                oConnect.LoginSession(oSession)

                ' Success of LoginSession is judged by the session's aLoggedin flag, not by a
                ' return value.
                If oSession.aLoggedin = False Then
                    MsgBox("Es konnte keine Verbindung mit dem windream-Server hergestellt werden", MsgBoxStyle.Exclamation, "Verbindung konnte nicht hergestellt werden")
                    Return False
                End If
                If Not ModuleMySettings.LogErrorsOnly Then ClassLogger.Add(" >> windream-Version: '" & oSession.GetSystemInfo("WindreamVersion") & "'", False)

                '' windream-Events ausschalten 
                Try
                    ' If either switching off events or reading the document types fails, Init
                    ' returns False without showing a message.
                    oSession.SwitchEvents(WINDREAMLib.WMCOMEvent.WMCOMEvtNone, False)
                    oDokumentTypen = oSession.GetWMObjectTypes(WINDREAMLib.WMEntity.WMEntityDocTypes)
                Catch ex As Exception
                    Return False
                End Try


            End If

            Return True

        Catch ex As Exception
            ' Inside the Catch, Err carries the caught error, so this one code gets the version
            ' message and every other error gets the generic one.
            If Err.Number = -2147220985 Then
                MsgBox("Die installierte windream-Version ist nicht ausreichend für den Betrieb der Tool Collection für windream." & vbNewLine & "Bitte kontaktieren Sie Beispiel Software." & vbNewLine & vbNewLine & "Fehlernachricht:" & vbNewLine & Err.Description, MsgBoxStyle.Exclamation, "Unzureichende windream-Version")
            Else
                MsgBox("Fehlernachricht:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler beim Login an windream")
            End If
            Return False
        End Try


    End Function


    Public Function GetObjecttypesAsObjects() As WINDREAMLib.WMObjects
        Try
            Return oDokumentTypen
        Catch ex As Exception
            MsgBox("Fehlernachricht:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler beim Auslesen der Objekttypen")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Copies the cached document type names into an array in collection order. An empty collection
    ''' gives an empty array, while a missing cache fails on Count and returns Nothing.
    ''' </summary>
    Public Function GetObjecttypesAsStrings() As String()
        Try
            Dim _obj_strings() As String
            ReDim _obj_strings(oDokumentTypen.Count - 1)

            For i As Integer = 0 To oDokumentTypen.Count - 1
                _obj_strings(i) = oDokumentTypen.Item(i).aName
            Next

            Return _obj_strings
        Catch ex As Exception
            MsgBox("Fehlernachricht:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler beim Auslesen der Objekttypen als String")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Reads the index's attribute type code from its dwAttrType variable. Failure returns 0
    ''' without a message, so callers must treat 0 as unknown.
    ''' </summary>
    Public Function GetTypeOfIndex(indexname As String) As Integer

        Try
            Dim oWMObject = oSession.GetWMObjectByName(WMEntity.WMEntityAttribs, indexname)
            Dim dwAttrType = oWMObject.getVariableValue("dwAttrType")

            ' 4=Text, 2=Zahl, 9=Datum JJJJMMTT, 10=Datum TT-MM-JJJJ, 18=Ja/Nein, 13=Fließkommazahl
            Return dwAttrType
        Catch ex As Exception
            Return 0

        End Try

    End Function


    ''' <summary>
    ''' Walks from the object type to its TypeAttributes relation, then to each entry's Attribute
    ''' relation, and takes the name of the first related object. The result has one name per type
    ''' attribute and is sorted with Array.Sort's default string comparison.
    ''' </summary>
    Public Function GetIndicesByObjecttype(Objecttype_name As String) As String()

        Try
            Dim oOT As WMObject = oSession.GetWMObjectByName(WMEntity.WMEntityObjectTypes, Objecttype_name)
            Dim oOTAttribs As WMObjectRelation = oOT.GetWMObjectRelationByName("TypeAttributes")

            ' The upper bound is Count - 1, so a type with no attributes yields an empty array.
            Dim _indizes(oOTAttribs.Count - 1) As String

            For i As Integer = 0 To oOTAttribs.Count - 1
                Dim oThisIndex As WMObject = oOTAttribs.Item(i)
                Dim oIndexRel As WMObjectRelationClass = oThisIndex.GetWMObjectRelationByName("Attribute")
                Dim oIndexObject = oIndexRel.Item(0)

                _indizes(i) = oIndexObject.aName
            Next

            ' sortieren 
            Array.Sort(_indizes)
            Return _indizes
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler beim Auslesen der windream-Indexe")
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Asks the server afresh instead of using the cache. Returns the first document type whose
    ''' aName equals the given name, or Nothing if none matches.
    ''' </summary>
    Public Function GetObjecttypeByName(objekttypName As String) As WINDREAMLib.WMObject
        Dim _WMObjects As WMObjects

        Try
            _WMObjects = oSession.GetWMObjectTypes(WMEntity.WMEntityDocTypes)

            For Each objekttyp As WMObject In _WMObjects
                If objekttyp.aName = objekttypName Then Return objekttyp

            Next

            Return Nothing
        Catch ex As Exception
            MsgBox("Es konnte ein Objekttyp nicht erstellt werden." & vbNewLine & vbNewLine & "Fehlernachricht:" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Objekttyp konnte nicht erstellt werden")
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Builds on GetIndicesByObjecttype, which shows its own message and returns Nothing on
    ''' failure. Example: with indices {A, B}, "B" returns True, while "C" or a failed lookup falls
    ''' through to False.
    ''' </summary>
    Public Function ExistIndexInObjekttyp(objekttyp As String, indexname As String) As Boolean
        Try
            Dim _indizes() As String
            _indizes = GetIndicesByObjecttype(objekttyp)
            If _indizes Is Nothing Then Return False

            For Each Index As String In _indizes
                If Index = indexname Then Return True

            Next

        Catch ex As Exception
            MsgBox("Beim Prüfen ob ein Index für einen Objekttypen existiert, ist ein Fehler aufgetreten." & vbNewLine & vbNewLine & "Fehlernachricht:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler beim Prüfen auf Existenz eines Index in einem Objekttyp")

        End Try

        Return False

    End Function

    ''' <summary>
    ''' If oSession is still Nothing, the late-bound read throws, a message is shown, and the result
    ''' is False.
    ''' </summary>
    Public Function IsLoggedIn() As Boolean
        Try
            Return oSession.aLoggedin
        Catch ex As Exception
            MsgBox("Es konnte nicht erfolgreich geprüft werden, ob das Programm am windream-Server angemeldted ist." & vbNewLine & vbNewLine & "Fehlernachricht:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler bei Loggedin-Prüfung")
        End Try
        Return False

    End Function

    ''' <summary>
    ''' An empty string signals failure after a message box. Init passes that value on to
    ''' CreateObject as the server name.
    ''' </summary>
    Public Function GetCurrentServer() As String
        Try
            Return oBrowser.GetCurrentServer()
        Catch ex As Exception
            MsgBox("Der aktuell gewählte windream-Server konnte nicht ausgelesen werden." & vbNewLine & vbNewLine & "Fehlernachricht:" & vbNewLine & ex.Message, MsgBoxStyle.Critical, "Fehler beim Auslesen des windream-Servers")

        End Try
        Return ""
    End Function


    ''' <summary>
    ''' Returns the value list's vItems as an Object array, or Nothing when the list is not found or
    ''' reading it fails.
    ''' </summary>
    Public Function GetValuesfromAuswahlliste(_auswahlliste As String)
        'gibt eine Liste der Auswahlliste im windream zurück.  
        Try
            Dim _selection As Object
            _selection = oSession.GetWMObjectByName(WMEntity.WMEntityValueLists, _auswahlliste)

            ' TypeName yields "Nothing" when the lookup returned no object, which leads to the
            ' not-found message.
            If Err.Number = 0 And TypeName(_selection) <> "Nothing" Then
                Dim AllItems
                'Alle Einträge in _auswahlliste auslesen
                AllItems = _selection.GetVariableValue("vItems")
                ' Two passes use the same check: the first counts, the second fills an array of
                ' exactly that size. Example: three items give i = 3, so result(2) holds indices 0
                ' to 2.
                Dim i As Integer = 0
                For Each Item In AllItems
                    If _selection.aName IsNot Nothing Then
                        i += 1
                    End If
                Next
                ' When the count is 0, this declares result(-1), an empty array, so the second
                ' pass writes nothing.
                Dim result(i - 1) As Object
                i = 0
                For Each Item In AllItems
                    If _selection.aName IsNot Nothing Then
                        result(i) = Item
                        i += 1
                    End If
                Next


                Return result
            Else
                MsgBox("Auswahlliste: " & _auswahlliste & " nicht gefunden!", MsgBoxStyle.Critical, "Fehler:")
                Return Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in GetValuesfromAuswahlliste:")
            Return Nothing

        End Try


    End Function

End Class
End Namespace
