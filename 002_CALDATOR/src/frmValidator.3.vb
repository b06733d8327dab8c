Namespace CALDATOR
Partial Public Class frmValidator
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Strings aus dem DMS werden zerlegt und im System entsprechend zusammengesetzt
    ''' </summary>
    ''' <returns>LEER wenn alles ok war spezielle Fehlermeldung wenn etwas schief ging</returns>
    ''' <remarks></remarks>
    Private Function Windream_get_Doc_info()
        ' Holds the return value: "" once both values are read and shown, otherwise the logged
        ' error text. Load_Next_Document discards it, so failures here show only in the log.
        Dim result As Object = Nothing
        Dim DMSErstellt As String
        Dim DMSErstelltZeit As String
        Try
            Try
                ' The index name differs by DMS language. A "not found" message for it is caught
                ' by the filter below, which switches to the other name pair.
                DMSErstellt = CStr(aktivesDokument.GetVariableValue(CStr(IDX_DMS_ERSTELLT)))
            Catch ex As Exception When ex.Message.Contains("Variable: " & IDX_DMS_ERSTELLT & " not found!")
                ClassLogger.Add("1. Ausnahme in Windream_get_Doc_info: Variable: " & IDX_DMS_ERSTELLT & " not found", True)
                ClassLogger.Add("1. Ausnahme-Fehler: " & ex.Message)
                ' The date and time names are swapped together and saved to the settings, so later
                ' documents start with the pair that worked.
                If IDX_DMS_ERSTELLT = "DMS Created" Then
                    SaveMySettingsValue("IDX_DMS_ERSTELLT", "DMS erstellt")
                    IDX_DMS_ERSTELLT = "DMS erstellt"
                    IDX_DMS_ERSTELLT_ZEIT = "DMS erstellt (Zeit)"
                    SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS erstellt (Zeit)")
                Else
                    IDX_DMS_ERSTELLT = "DMS Created"
                    SaveMySettingsValue("IDX_DMS_ERSTELLT", "DMS Created")
                    IDX_DMS_ERSTELLT_ZEIT = "DMS Created Time"
                    SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS Created Time")
                End If
                ' The read is retried once. If it fails again, the exception leaves this Catch and
                ' ends in the outer (GENERELL) handler.
                DMSErstellt = CStr(aktivesDokument.GetVariableValue(CStr(IDX_DMS_ERSTELLT)))
            Catch ex As Exception
                ' Any other read error returns at once with its own message.
                ClassLogger.Add("Fehler in Windream_get_Doc_info 1: " & ex.Message, True)
                result = "Fehler in Windream_get_Doc_info 1: " & ex.Message
                Return result
            End Try

            If Not LogErrorsOnly Then ClassLogger.Add(" >> DMS-Erstellt aus WD: " & DMSErstellt)
            Try
                DMSErstelltZeit = CStr(aktivesDokument.GetVariableValue(CStr(IDX_DMS_ERSTELLT_ZEIT)))
            Catch ex As Exception When ex.Message.Contains("Variable: " & IDX_DMS_ERSTELLT_ZEIT & " not found!")
                ClassLogger.Add("1. Ausnahme in Windream_get_Doc_info: Variable: " & IDX_DMS_ERSTELLT_ZEIT & " not found", True)
                ' Only the time name is swapped; the date name was read successfully above.
                If IDX_DMS_ERSTELLT_ZEIT = "DMS Created Time" Then
                    IDX_DMS_ERSTELLT_ZEIT = "DMS erstellt (Zeit)"
                    SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS erstellt (Zeit)")
                Else
                    IDX_DMS_ERSTELLT_ZEIT = "DMS Created Time"
                    SaveMySettingsValue("IDX_DMS_ERSTELLT_ZEIT", "DMS Created Time")
                End If
                DMSErstelltZeit = CStr(aktivesDokument.GetVariableValue(CStr(IDX_DMS_ERSTELLT_ZEIT)))
            Catch ex As Exception
                ClassLogger.Add("Fehler in Windream_get_Doc_info 3: " & ex.Message, True)
                result = "Fehler in Windream_get_Doc_info 3: " & ex.Message
                Return result
            End Try

            If Not LogErrorsOnly Then ClassLogger.Add(" >> DMSErstelltZeit aus WD: " & DMSErstelltZeit)
            ' A value longer than 11 characters loses its first 10, so a 19-character time keeps
            ' its last 9. Shorter values are appended whole.
            If DMSErstelltZeit.Length > 11 Then
                txtErstellt.Text = DMSErstellt & " " & DMSErstelltZeit.Substring(10)
            Else
                txtErstellt.Text = DMSErstellt & " " & DMSErstelltZeit
            End If

            result = ""
        Catch ex As Exception
            ClassLogger.Add("Fehler in Windream_get_Doc_info (GENERELL): " & ex.Message, True)
            result = "Fehler in Windream_get_Doc_info (GENERELL): " & ex.Message
        End Try

        Return result
    End Function

    '''<summary>
    ''' Profilmodul: Rückgabe des Indexwerts "aus dem Vektor"
    '''</summary>
    '''<param name="VKTBezeichner">Profilbezeichner, z.B. "KundenNr" in der Form "[%VKT" + Profilbezeichner + "%]"</param>
    '''<returns>Wert</returns>
    Private Function ReturnVektor_IndexValue(ByVal VKTBezeichner As String)
        Dim strVKTWertListe() As String = Nothing
        Dim RückgabeWert As Object = Nothing
        Try
            ' Only the prefix is removed, so "[%VKTKundenNr" gives "KundenNr".
            Dim strVKTWert As String = VKTBezeichner.Replace("[%VKT", "")
            Dim iArray As Integer = 0
            Dim vektorValues As Object = aktivesDokument.GetVariableValue(PROFIL_VEKTORINDEX)
            ' Only a multi-value result, whose type name is "System.Object[]", is searched. A
            ' single value leaves RückgabeWert as Nothing, so "" is returned.
            If vektorValues IsNot Nothing AndAlso vektorValues.GetType().ToString().Contains("System.Object") Then
                For Each oVektorIndex As Object In vektorValues
                    If oVektorIndex IsNot Nothing Then
                        ' Nothing entries are dropped, and the array grows by one for each kept
                        ' entry.
                        Array.Resize(strVKTWertListe, iArray + 1)
                        strVKTWertListe(iArray) = oVektorIndex.ToString()
                        iArray = iArray + 1
                    End If
                Next

                ' The search runs from the end, so the entry appended last by
                ' Indexiere_VektorfeldPM wins over older ones with the same name. With no kept
                ' entry the list stays Nothing, and Reverse throws into the Catch.
                For Each strVektorIndex As String In System.Linq.Enumerable.Reverse(strVKTWertListe)
                    ' Entries have the Return_PM_VEKTOR form of profile, name and value. With ";"
                    ' as Delimiter, "P;KundenNr;4711" gives name "KundenNr" and value "4711". The
                    ' name match ignores case, and an entry with fewer than three parts throws
                    ' into the Catch.
                    Dim strVktPartWert() As String = Split(strVektorIndex, Delimiter, -1, Microsoft.VisualBasic.CompareMethod.Binary)
                    If strVktPartWert(1).ToString().ToLower() = strVKTWert.ToLower() Then
                        RückgabeWert = strVktPartWert(2)
                        Exit For
                    End If
                Next
            End If

            ' When no entry matches, "" is returned, the same as on a failure.
            If RückgabeWert Is Nothing Then RückgabeWert = ""
        Catch ex As Exception
            ' The error is shown and logged, and "" is returned, so callers continue as if the
            ' value were empty.
            MsgBox("Fehler in ReturnVektor_IndexValue: " & vbCrLf & ex.Message, Microsoft.VisualBasic.MsgBoxStyle.Critical)
            ClassLogger.Add("Fehler in ReturnVektor_IndexValue: " & ex.Message, True)
            RückgabeWert = ""
        End Try

        Return RückgabeWert
    End Function
End Class
End Namespace
