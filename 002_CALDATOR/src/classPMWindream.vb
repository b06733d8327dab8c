' Writes index values to windream documents and reads them back, converting each value to the
' attribute's type, and it also runs saved search profiles to fetch or count result documents.
' Attribute definitions and documents are looked up through the shared oSession. Every attribute's
' dwAttrType picks the conversion in RunIndexing and SetfinalIndex. Both writers follow the same
' order: check aLocked, lock, set values, Save, unlock. Problems are reported through ClassLogger,
' frmValidator.idxerr_message or message boxes, and the methods return False, Nothing, 0 or ""
' instead of raising.
Imports System.Runtime.InteropServices
Imports WINDREAMLib
Namespace CALDATOR
Public Class ClassPMWindream
    Inherits ClassWindream_allgemein
    ''' <summary>
    ''' Helper used only in RunIndexing's Catch block, to write a failure entry through
    ''' Insert_LogEntry for the current profile GUID.
    ''' </summary>
    Dim allgFunk As New ClassAllgemeineFunktionen

    ''' <summary>
    ''' Protected constants that derived classes can share; the methods below pass literal values
    ''' instead of these names.
    ''' </summary>
    Protected Const WMObjectEditModeObject = &H1F
    Protected Const WMObjectStreamOpenModeReadWrite = 2
    Protected Const WMEntityObjectType = 10
    Protected Const WMEntityDocument = 1


    ''' <summary>
    ''' Base type codes of an attribute's dwAttrType value, matched against the masked type in
    ''' RunIndexing's Select Case and, unmasked, in SetfinalIndex.
    ''' </summary>
    Const WMObjectVariableValueTypeUndefined = 0
    Const WMObjectVariableValueTypeString = 1
    Const WMObjectVariableValueTypeInteger = 2
    Const WMObjectVariableValueTypeFloat = 3
    Const WMObjectVariableValueTypeBoolean = 4
    Const WMObjectVariableValueTypeDate = 5
    Const WMObjectVariableValueTypeFixedPoint = 6
    Const WMObjectVariableValueTypeTimeStamp = 7
    Const WMObjectVariableValueTypeCurrency = 8
    Const WMObjectVariableValueTypeTime = 9

    Const WMObjectVariableValueTypeVariant = 10
    ''' <summary>
    ''' The type mask and flag mask split dwAttrType into two parts: the low twelve bits hold the
    ''' base type code, and the upper bits hold modifier flags.
    ''' </summary>
    Const WMObjectVariableValueTypeMask = &HFFF
    Const WMObjectVariableValueFlagMask = &HFFFFF000
    ''' <summary>
    ''' Added to a base code to mark a multi-value (vector) attribute. For example, &amp;H1000 +
    ''' WMObjectVariableValueTypeString (1) = 4097 and &amp;H1000 + WMObjectVariableValueTypeBoolean
    ''' (4) = 4100, which are the values the vector cases in RunIndexing match.
    ''' </summary>
    Const WMObjectVariableValueTypeVector = &H1000
    Const WMObjectVariableValueTypeFulltext = &H2000
    ''' <summary>
    ''' RunIndexing clears this flag before matching, so a type code that carries a default value is
    ''' still recognised as its base type.
    ''' </summary>
    Const WMObjectVariableValueTypeDefaultValue = &H4000


    ''' <summary>
    ''' The search controller is created late-bound from its ProgID when the class is instantiated.
    ''' It is then reused by every GetSearchDocuments call to read the target ProgID and settings of
    ''' a search profile file.
    ''' </summary>
    Dim oController As BrabeVik.WMOSearchController = CreateObject("WMOSrch.WMOSearchController")


    ''' <summary>
    ''' Returns a boxed Boolean. Nothing and the empty string give False, and any other value gives
    ''' True, including 0, False or a string of spaces. RunIndexing uses this to skip empty entries,
    ''' and SetfinalIndex uses it on the index name.
    ''' </summary>
    Private Function IsNotEmpty(ByVal aValue As Object) As Object
        If Not aValue Is Nothing Then
            Select Case aValue.GetType
                Case GetType(String)
                    If Not (aValue = "") Then Return True
                    Return False
                Case Else
                    Return True
            End Select
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Private overload that returns the runtime Type of the given value. It throws when the value
    ''' is Nothing because GetType is called on it.
    ''' </summary>
    Private Function return_type(ByVal _wert As Object)
        Return _wert.GetType()
    End Function


    ''' <summary>
    ''' Looks the choice list up as an attribute object by its name and returns its "vItems"
    ''' variable value unchanged. On any failure it shows a critical message box and returns
    ''' Nothing, so callers must handle Nothing.
    ''' </summary>
    Public Function GetValuesfromAuswahlliste(listname As String)
        Try
            Dim oItemsdef = oSession.GetWMObjectByName(WMEntity.WMEntityAttribute, listname)
            Dim oItemarray = oItemsdef.getVariableValue("vItems")
            Return oItemarray
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in GetValuesfromAuswahlliste:")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Public overload keyed by index name. It reads the attribute's raw dwAttrType, without
    ''' clearing any flags, and returns it as a string such as "1" or "16385". After a message box
    ''' it returns "" on failure.
    ''' </summary>
    Public Function return_type(Indexname As String)
        Try
            Dim oItemsdef = oSession.GetWMObjectByName(WMEntity.WMEntityAttribute, Indexname)
            Dim oitemtype = oItemsdef.getVariableValue("dwAttrType")
            Return oitemtype.ToString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fehler in Return_Type:")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Indizes and aValues are paired by position, so aValues(n) belongs to Indizes(n). For vector
    ''' attributes, however, the whole aValues array is written to that one index. A return of False
    ''' tells the caller to stop its work items; reasons include a locked document, a failed
    ''' conversion or an exception.
    ''' </summary>
    Public Function RunIndexing(oDocument As WMObject, Indizes() As String, aValues() As Object)
        'Merksatz: Return = "False" bedeutet, dass die Arbeitspakete NICHT abgearbeitet werden sollen (z.B. wegen fehlender Indizes oder Editierung) (Struktur analog zu Funktion Thermo_Return (bei TUI)
        'Return = "True" = nächsten Index abarbeiten
        Dim vType As Object
        Dim newVALUE As Object
        Try

            ' When either array is Nothing, neither branch runs, the document is never locked, and
            ' the function ends without an explicit return value, which gives Nothing.
            If Not Indizes Is Nothing And Not aValues Is Nothing Then
                ' A document that is already locked is not touched. The caller gets False, and the
                ' message names the document.
                If Not oDocument.aLocked Then
                    oDocument.lock()
                    Dim count As Integer = 0
                    ' A single empty value is only logged here. IsNotEmpty later skips it, so the
                    ' loop still runs, and the document is saved and unlocked without any index
                    ' being changed.
                    If aValues.Length = 1 And CStr(aValues(0)) = "" Then
                        If LogErrorsOnly = False Then ClassLogger.Add(" >> Indexwert ist leer/Nothing - Keine Indexierung", False)
                    End If
                    Dim Indexname As String
                    For Each i As String In Indizes
                        Indexname = i
                        ' The attribute definition is fetched for each index to read its type. If
                        ' aValues is shorter than Indizes, aValues(count) throws and the outer
                        ' Catch saves, unlocks and returns False.
                        Dim oItem = oSession.GetWMObjectByName(WMEntity.WMEntityAttribute, Indizes(count))
                        vType = oItem.getVariableValue("dwAttrType")
                        ' An empty entry leaves that index unchanged. No value is written for it,
                        ' and it is not cleared either.
                        If IsNotEmpty(aValues(count)) Then
                            ' These flags record which target type was chosen. The matching cast
                            ' is then applied again when SetVariableValue is called further down.
                            Dim default_bool As Boolean = False
                            Dim default_date As Boolean = False
                            Dim default_double As Boolean = False
                            Dim default_bool2 As Boolean = False
                            If LogErrorsOnly = False Then ClassLogger.Add(" ### Indexierung von Index: " & Indexname & " ####", False)
                            Dim Value = aValues(count)
                            Dim dontindex As Boolean = False
                            ' Clearing the default-value flag exposes the plain type. For example,
                            ' 16385 (&H4000 + 1) becomes 1 and is handled as a string, while 4097
                            ' has no such bit and stays a vector code.
                            vType = vType And Not WMObjectVariableValueTypeDefaultValue
                            Select Case vType
                                Case WMObjectVariableValueTypeString
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeString", False)
                                    newVALUE = CStr(Value)
                                Case WMObjectVariableValueTypeInteger
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeInteger", False)

                                    ' A non-numeric entry stops the whole run. Indexes written
                                    ' earlier in this loop are still saved by Save before unlock,
                                    ' and the remaining indexes are not processed.
                                    If Not IsNumeric(Value) Then
                                        frmValidator.idxerr_message = "Unerlaubte Eingabe in Numerisches Feld: " & Value
                                        If LogErrorsOnly = False Then ClassLogger.Add(" >> Achtung: Value " & Value & " kann nicht in Zahl konvertiert werden!", False)
                                        oDocument.Save()
                                        oDocument.unlock()
                                        Return False
                                    End If

                                    newVALUE = CInt(Value)
                                    default_bool = True
                                Case WMObjectVariableValueTypeFloat
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeFloat", False)
                                    ' A failed CDbl has the same effect as the integer check:
                                    ' earlier writes are saved, the document is unlocked, and
                                    ' False is returned with a message for the validator form.
                                    Try
                                        newVALUE = CDbl(Value)
                                    Catch ex As Exception
                                        frmValidator.idxerr_message = "Could't convert value '" & Value & "' to double!"
                                        oDocument.Save()
                                        oDocument.unlock()
                                        Return False
                                    End Try
                                Case WMObjectVariableValueTypeFixedPoint
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeFixedPoint", False)
                                    Try
                                        newVALUE = CDbl(Value)
                                    Catch ex As Exception
                                        frmValidator.idxerr_message = "Could't convert value '" & Value & "' to double!"
                                        oDocument.Save()
                                        oDocument.unlock()
                                        Return False
                                    End Try
                                    default_double = True
                                Case WMObjectVariableValueTypeBoolean
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeBoolean", False)
                                    ' CBool follows Visual Basic conversion rules, so "True",
                                    ' "False" and numeric strings convert. Other text throws into
                                    ' the outer Catch, which saves, unlocks and returns False.
                                    newVALUE = CBool(Value)
                                    default_bool2 = True
                                Case WMObjectVariableValueTypeDate
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeDate", False)
                                    ' The date value stays unconverted at this point. CDate is
                                    ' applied only at the SetVariableValue call, and a failure
                                    ' there is handled by the outer Catch.
                                    default_date = True
                                    newVALUE = Value
                                Case WMObjectVariableValueTypeTimeStamp
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeTimeStamp", False)
                                    ' Timestamp values are converted with CInt, so the input must
                                    ' be an integer-compatible number.
                                    newVALUE = CInt(Value)
                                Case WMObjectVariableValueTypeCurrency
                                    ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeCurrency", False)
                                    ' CurrencyWrapper from System.Runtime.InteropServices makes
                                    ' COM interop pass the decimal as a currency (VT_CY) value
                                    ' rather than a plain decimal.
                                    Dim currencyValue As CurrencyWrapper
                                    currencyValue = New CurrencyWrapper(CDec(Value))
                                    newVALUE = currencyValue
                                Case WMObjectVariableValueTypeTime
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeTime", False)
                                    newVALUE = Value
                                Case WMObjectVariableValueTypeVariant
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeVariant", False)
                                    newVALUE = CStr(Value)
                                Case WMObjectVariableValueTypeFulltext
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: WMObjectVariableValueTypeFulltext", False)
                                    newVALUE = CStr(Value)
                                ' The vector cases only set dontindex. The actual array is built
                                ' after this Select, from all entries of aValues.
                                Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeBoolean
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: 4100 Vektor Boolean", False)
                                    dontindex = True
                                Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeDate
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: 4101 Vektor Date", False)
                                    dontindex = True
                                Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeCurrency
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: 4104 Vektor Currency", False)
                                    dontindex = True
                                Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeString
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: 4097 Vektor alphanumerisch", False)
                                    dontindex = True
                                Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeInteger
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: 4098 Vektor Numerisch", False)
                                    dontindex = True
                                Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeFloat
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: 4099 Vektor Kommazahl", False)
                                    dontindex = True

                                ' Type code 36865 is treated as a string vector, both here and
                                ' when its array is built below.
                                Case 36865
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes: 36865 Vektor alphanumerisch", False)
                                    dontindex = True

                                ' Type values are matched exactly once the default-value flag is
                                ' cleared, so a type carrying any other flag bit not listed above
                                ' ends here and the index is written with an empty string.
                                Case Else
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Typ des windream-Indexes konnte nicht bestimmt werden!", False)
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Versuch des Auslesens (vType): " & vType)
                                    newVALUE = ""
                            End Select


                            If dontindex = False Then
                                If Not newVALUE.ToString Is Nothing Then If LogErrorsOnly = False Then ClassLogger.Add(" >> Konvertierter Wert: '" & newVALUE.ToString & "'", False)

                            End If

                            If dontindex = False Then
                                If Not newVALUE.ToString Is Nothing Then
                                    ' The log line is wrapped in its own Try so that a failure
                                    ' while formatting the value is only logged and does not stop
                                    ' the write that follows.
                                    Try
                                        If LogErrorsOnly = False Then ClassLogger.Add(" >> Jetzt indexieren: oDocument.SetVariableValue(" & Indexname & ", " & newVALUE.ToString & ")", False)
                                    Catch ex As Exception
                                        ClassLogger.Add(" >> Unexpected Error in Logging SetVariableValue for " & i & ": " & ex.Message, False)
                                    End Try

                                    ' The flag decides the final cast. For example, an integer
                                    ' index with value "42" is written as CInt("42") = 42, and a
                                    ' date index passes its raw value through CDate. Every other
                                    ' case writes newVALUE as converted above.
                                    If default_bool = True Then
                                        oDocument.SetVariableValue(Indexname, CInt(newVALUE))
                                    ElseIf default_date = True Then
                                        oDocument.SetVariableValue(Indexname, CDate(newVALUE))
                                    ElseIf default_bool2 = True Then
                                        oDocument.SetVariableValue(Indexname, CBool(newVALUE))
                                    ElseIf default_double = True Then
                                        oDocument.SetVariableValue(Indexname, CDbl(newVALUE))
                                    Else
                                        oDocument.SetVariableValue(Indexname, newVALUE)
                                    End If
                                    'Schreiben des Index*****
                                    If LogErrorsOnly = False Then ClassLogger.Add(" >> Index '" & Indexname & "' wurde geschrieben", False)
                                Else
                                    ClassLogger.Add(" >> Kein Indexwert vorhanden", False)
                                End If
                            Else
                                'Vektorfeld ist eigentlich ein Multivalue-Feld ****BEGIN****
                                If LogErrorsOnly = False Then ClassLogger.Add(" >> VEKTORFELD: Vorbereiten des Arrays", False)
                                ' One element per entry of aValues, so a vector index always
                                ' receives as many entries as the caller passed values.
                                Dim vectorValue() As Object

                                Select Case vType
                                    '4100 = vektor boolean
                                    Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeBoolean
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        ' German and English words are mapped before CBool. For
                                        ' example, {"Ja", "nein", "True"} is lowercased and
                                        ' becomes {True, False, True}; any text that is neither a
                                        ' mapped word nor convertible makes CBool throw.
                                        For Each ent In aValues
                                            Dim Arrayvalue As String = ent.ToString.ToLower
                                            Select Case Arrayvalue
                                                Case "falsch"
                                                    ent = False
                                                Case "wahr"
                                                    ent = True
                                                Case "nein"
                                                    ent = False
                                                Case "ja"
                                                    ent = True
                                            End Select
                                            vectorValue(counti) = CBool(ent)
                                            counti = counti + 1
                                        Next
                                    Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeDate
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        For Each ent In aValues
                                            Dim Arrayvalue As Object = ent
                                            vectorValue(counti) = CDate(Arrayvalue)
                                            counti = counti + 1
                                        Next
                                        'Vektor Currency => 4104
                                    Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeCurrency
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        For Each ent In aValues
                                            Dim Arrayvalue As Object = ent
                                            Dim currencyValue As New CurrencyWrapper(CDec(Arrayvalue))
                                            vectorValue(counti) = currencyValue
                                            counti = counti + 1
                                        Next
                                        'Vektor Alphanumerisch => 4097
                                    Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeString
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        For Each ent In aValues
                                            Dim Arrayvalue As Object = ent
                                            vectorValue(counti) = CStr(Arrayvalue)
                                            counti = counti + 1
                                        Next
                                        'Vektor Numerisch => 4098
                                    Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeInteger
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        For Each ent In aValues
                                            Dim Arrayvalue As Object = ent
                                            vectorValue(counti) = CInt(Arrayvalue)
                                            counti = counti + 1
                                        Next
                                        'Vektor Kommazahl => 4099
                                    Case WMObjectVariableValueTypeVector + WMObjectVariableValueTypeFloat
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        For Each ent In aValues
                                            Dim Arrayvalue As Object = ent
                                            Dim StringValue As String
                                            StringValue = CStr(Arrayvalue)
                                            ' Points are turned into commas before CDbl, which
                                            ' parses with the current culture. For example, "2.5"
                                            ' becomes "2,5", which reads as 2.5 where the comma is
                                            ' the decimal separator.
                                            vectorValue(counti) = CDbl(StringValue.Replace(".", ","))
                                            counti = counti + 1
                                        Next
                                        'Casting nicht möglich --> als UNICODE-String übergeben...36865 Vektor numerisch
                                    Case 36865
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        For Each ent In aValues
                                            Dim Arrayvalue As Object = ent
                                            vectorValue(counti) = CStr(Arrayvalue)
                                            counti = counti + 1
                                        Next
                                    ' Vector types not listed above are written as an array of
                                    ' strings.
                                    Case Else
                                        ReDim vectorValue(aValues.Length - 1)
                                        Dim counti As Integer = 0
                                        For Each ent In aValues
                                            Dim Arrayvalue As Object = ent
                                            vectorValue(counti) = CStr(Arrayvalue)
                                            counti = counti + 1
                                        Next
                                End Select
                                ' The complete array replaces the attribute's value in a single
                                ' SetVariableValue call.
                                oDocument.SetVariableValue(Indexname, vectorValue)
                                If LogErrorsOnly = False Then ClassLogger.Add(" >> 'SetVariableValue' für VEKTOR erfolgreich", False)
                                'Vektorfeld ist eigentlich ein Multivalue-Feld ****ENDE****
                            End If
                        End If
                        count = count + 1
                    Next
                    ' Save runs once after all indexes are set. Unlock must come after Save
                    ' because the lock taken before the loop is held until this point.
                    oDocument.Save()
                    oDocument.unlock()
                    If LogErrorsOnly = False Then ClassLogger.Add(" ### Indexierung erfolgreich beendet (Save und Unlock durchgeführt) ###", False)
                    Return True
                Else
                    ClassLogger.Add(" ### Dokument ist gesperrt, Indexierung nicht möglich! ###", False)
                    frmValidator.idxerr_message = "Dokument " & oDocument.aName & " ist gesperrt, Indexierung nicht möglich"
                    Return False
                End If
            End If
        Catch ex As Exception
            ' Any exception, including a failed cast or a missing attribute, is logged, shown to
            ' the validator form and written to the profile log. The document is then saved and
            ' unlocked, so values already set in this run are kept.
            ClassLogger.Add("ClassSearchResult.RunIndexing - " & ex.Message, True)
            frmValidator.idxerr_message = "Unvorhergesehener Fehler in Indexing: " & ex.Message & vbNewLine & "vType: " & Convert.ToString(vType)
            allgFunk.Insert_LogEntry(CURRENT_ProfilGUID, "Unvorhergesehener Fehler beim Indexieren der Datei: " & oDocument.aName & " - ERROR: " & ex.Message, Environment.UserName)
            oDocument.Save()
            oDocument.unlock()
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Writes _state to a single index, but only when that attribute is boolean. A locked document
    ''' is left for the next run; the final outcome is only logged, and there is no return value.
    ''' </summary>
    Public Sub SetfinalIndex(oDocument As WMObject, Indexname As String, _state As Boolean)
        Try

            If Not Indexname Is Nothing Then
                If Not oDocument.aLocked Then
                    oDocument.lock()
                    Dim count As Integer = 0

                    Dim Item = oSession.GetWMObjectByName(WMEntity.WMEntityAttribute, Indexname)
                    ' Unlike RunIndexing, the type code is compared here without clearing the
                    ' default-value flag, so only the plain code 4 counts as boolean.
                    Dim vType = Item.getVariableValue("dwAttrType")

                    If IsNotEmpty(Indexname) Then
                        Dim newvalue As Object
                        Dim convertValue As Boolean
                        convertValue = _state
                        If LogErrorsOnly = False Then ClassLogger.Add(">> Typ des windream-Indexes: " & vType.ToString, True)

                        Select Case vType
                            Case WMObjectVariableValueTypeBoolean
                                newvalue = convertValue
                            ' For a non-boolean attribute, nothing is written. The document is
                            ' unlocked without saving, and the method exits.
                            Case Else
                                ClassLogger.Add(">> Typ des windream-Indexes ist nicht BOOLEAN also Abbruch:", True)
                                oDocument.unlock()
                                Exit Sub
                        End Select

                        oDocument.SetVariableValue(Indexname, newvalue)
                        'Schreiben des Index*****
                        If LogErrorsOnly = False Then ClassLogger.Add(">> Index '" & Indexname & "' wurde gesetzt", True)
                        oDocument.Save()
                        oDocument.unlock()
                        ClassLogger.Add(">> DATEI wurde erfolgreich als fertig nachindexiert gekennzeichnet", True)
                    End If

                Else
                    ' The document is not changed, and the log entry notes that it will be handled
                    ' in a later pass.
                    ClassLogger.Add(">> Dokument ist gesperrt, Indexierung erst im nächsten Durchlauf!", True)
                End If
            End If

        Catch ex As Exception
            ' On an exception, whatever has been set is saved and the document is unlocked, so the
            ' lock taken above is released.
            ClassLogger.Add("ClassSearchResult.SetfinalIndex - " & ex.Message, True)
            oDocument.Save()
            oDocument.unlock()
        End Try
    End Sub


    ''' <summary>
    ''' Returns the number of documents that the search profile file finds, or 0 when the file is
    ''' missing, nothing is found or an error occurs. A missing file also raises a message box.
    ''' </summary>
    Public Function Get_No_Documents(ByVal Profil As String, ByVal WD_Search As String)

        Try
            If Not System.IO.File.Exists(WD_Search) Then
                ClassLogger.Add(">> Windream Suche für Profil: '" & Profil & "' konnte nicht ausgeführt werden! Die Datei '" & WD_Search & "' existiert nicht!", False)
                MsgBox("Windream Suche für Profil: '" & Profil & "' konnte nicht ausgeführt werden!" & vbNewLine & "Die Datei '" & WD_Search & "' existiert nicht!", MsgBoxStyle.Exclamation, "Achtung:")
                Return 0
            End If
            ' When GetSearchDocuments returns Nothing, reading Count throws, and the Catch turns
            ' that into 0.
            Dim documents As WMObjects = GetSearchDocuments(WD_Search)

            If documents.Count > 0 Then
                Return documents.Count
            Else
                Return 0
            End If
        Catch ex As Exception
            ClassLogger.Add(ex.Message, True)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Runs a saved search profile file and returns the result of its Execute call. It returns
    ''' Nothing when the file does not exist, the profile's search type is unknown, or any step
    ''' fails.
    ''' </summary>
    Public Function GetSearchDocuments(ByVal wdfLocation As String)

        ' Schritt 1:Dateiname aus Verzeichnissen isolieren
        If System.IO.File.Exists(wdfLocation) Then
            Try

                ' Splits the path at the last backslash. For example, "C:\Profile\Suche.wdf" gives
                ' PROFILNAME "Suche.wdf" and Profilpath "C:\Profile\", because the trailing
                ' backslash stays in the directory part.
                Dim PROFILNAME As String = wdfLocation.Substring(wdfLocation.LastIndexOf("\") + 1)
                Dim Profilpath As String = wdfLocation.Substring(0, wdfLocation.Length - PROFILNAME.Length)

                ' The controller inspects the profile file, using its lowercased path, so that
                ' SearchProfileTargetProgID can report which search object the profile was saved
                ' for.
                oController.CheckSearchProfile(wdfLocation.ToLower)


                Dim SearchProgID As String = oController.SearchProfileTargetProgID

                Dim searchExSettings As Object = oController.SearchProfileExSettings

                If searchExSettings = 0 Then
                    searchExSettings = 7
                End If

                Dim Search As Object
                ' All three search objects are created on every call, but only the one matching
                ' the profile's ProgID is used.
                Dim oQuickSearch As BrabeVik.WMQuickSearch = CreateObject("WMOSrch.WMQuickSearch")
                Dim oIndexSearch As BrabeVik.WMIndexSearch = CreateObject("WMOSrch.WMIndexSearch")
                Dim oObjectTypeSearch As BrabeVik.WMObjectTypeSearch = CreateObject("WMOSrch.WMObjectTypeSearch")

                ' The ProgID is matched case-insensitively by upper-casing it. Each branch gets a
                ' new session on the current server, logs it in through oConnect, and then loads
                ' the profile into that object.
                Select Case SearchProgID.ToString.ToUpper
                    Case "WMOSRCH.WMQUICKSEARCH"
                        'SUCHMASKE
                        oQuickSearch.WMSession = CreateObject("Windream.WMSession", GetCurrentServer)
                        ' Give the search a valid session. Note, however, in a "real" environment, you would probably want
                        ' to re-use the session of the session objects already available. You will need to perform additional
                        ' error checks in such a "real" environment.
                        oConnect.LoginSession(oQuickSearch.WMSession)
                        ' The search is cleared before the profile path and file name are set, so
                        ' criteria from an earlier load do not carry over. LoadSearchProfile needs
                        ' the path to be set first, because it is given only the file name.
                        oQuickSearch.ClearSearch()
                        oQuickSearch.SearchProfilePath = Profilpath
                        oQuickSearch.LoadSearchProfile(PROFILNAME)
                        Search = oQuickSearch.GetSearch
                    Case "WMOSRCH.WMINDEXSEARCH"
                        'TABELLENANSICHT
                        oIndexSearch.WMSession = CreateObject("Windream.WMSession", GetCurrentServer)
                        ' Give the search a valid session. Note, however, in a "real" environment, you would probably want
                        ' to re-use the session of the session objects already available. You will need to perform additional
                        ' error checks in such a "real" environment.
                        oConnect.LoginSession(oIndexSearch.WMSession)
                        oIndexSearch.ClearSearch()
                        oIndexSearch.SearchProfilePath = Profilpath
                        oIndexSearch.LoadSearchProfile(PROFILNAME)
                        Search = oIndexSearch.GetSearch
                    Case "WMOSRCH.WMOBJECTTYPESEARCH"
                        'SUCHMASKE
                        oObjectTypeSearch.WMSession = CreateObject("Windream.WMSession", GetCurrentServer)
                        ' Give the search a valid session. Note, however, in a "real" environment, you would probably want
                        ' to re-use the session of the session objects already available. You will need to perform additional
                        ' error checks in such a "real" environment.
                        oConnect.LoginSession(oObjectTypeSearch.WMSession)
                        oObjectTypeSearch.ClearSearch()
                        oObjectTypeSearch.SearchProfilePath = Profilpath
                        oObjectTypeSearch.LoadSearchProfile(PROFILNAME)
                        Search = oObjectTypeSearch.GetSearch
                    ' An unrecognised search type is only logged, and the caller receives Nothing.
                    Case Else
                        ClassLogger.Add("KEIN GÜLTIGER WINDREAM-SUCHTYP", True)
                        Return Nothing
                End Select

                Dim execute = Search.Execute()
                ' The value returned is whatever Execute yields; Get_No_Documents uses it as a
                ' WMObjects collection and reads its Count.
                Return Search.execute()
            Catch ex As Exception
                ClassLogger.Add("Fehler in GetSearchDocuments - " & ex.Message, True)
                Return Nothing
            End Try

        Else
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' Reads one index value of the document at the given full path and returns it as a string. It
    ''' returns Nothing if the document or index cannot be read, or if the value is Nothing, since
    ''' ToString then throws.
    ''' </summary>
    Public Function GetValueforIndex(_fullfilepath As String, _indexname As String)
        Try
            Dim vValue As Object = Nothing
            Dim Doc As WMObject = Nothing
            ' Entity type 1, the same value as WMEntityDocument, so the path is resolved as a
            ' document.
            Doc = oSession.GetWMObjectByPath(1, _fullfilepath)
            vValue = Doc.GetVariableValue(_indexname)
            Return vValue.ToString
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

End Class
End Namespace
