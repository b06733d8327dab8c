' Index values written to a document through ClassPMWindream, created as the program creates it, and read back from
' the DMS (the test DMS store). Each test works on its own copy of the test document and removes it afterwards.
Imports System.IO
Imports System.Xml.Linq

Public Class DmsTests
    Implements IDisposable

    ''' <summary>
    ''' DMS_STORE must be set. Path.Combine throws on a null path, so without it the construction of
    ''' the class fails on the next field.
    ''' </summary>
    Private ReadOnly store As String = Environment.GetEnvironmentVariable("DMS_STORE")
    ''' <summary>
    ''' Every test writes to this copy and never to Beleg_A.pdf itself.
    ''' </summary>
    Private ReadOnly file As String = Path.Combine(store, "docs", "Dms.pdf")
    Private ReadOnly dms As ClassPMWindream

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this setup and Dispose wrap every test. The
    ''' copy overwrites any Dms.pdf left behind.
    ''' </summary>
    Public Sub New()
        ClassLogger.Init("", Environment.UserName) ' as the program's start does
        UseStandIn()
        IO.File.Copy(Path.Combine(store, "docs", "Beleg_A.pdf"), file, True)
        dms = New ClassPMWindream()
    End Sub

    ''' <summary>
    ''' Removes the document element whose path attribute is docs/Dms.pdf from documents.xml, then
    ''' deletes the copy itself.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim xml = Path.Combine(store, "documents.xml")
        Dim doc = XDocument.Load(xml)
        doc.Root.Elements("document").Where(Function(d) d.@path = "docs/Dms.pdf").Remove()
        doc.Save(xml)
        IO.File.Delete(file)
    End Sub

    Private Function Document() As WINDREAMLib.WMObject
        ' Each call looks the document up again by its full path, so every read below goes through
        ' a fresh lookup.
        Return dms.oSession.GetWMObjectByPath(WINDREAMLib.WMEntity.WMEntityDocument, file)
    End Function

    <Fact>
    Public Sub An_index_value_written_is_read_back()
        ' Values are passed as strings even for Betrag, which is read back and compared as the
        ' number 12.
        Assert.True(CBool(dms.RunIndexing(Document(), {"Titel", "Betrag"}, {"Lieferung 7", "12"})))
        Assert.Equal("Lieferung 7", Document().GetVariableValue("Titel"))
        Assert.Equal(12, CInt(Document().GetVariableValue("Betrag")))
    End Sub

    <Fact>
    Public Sub A_value_for_an_index_with_a_default_value_is_written()
        Assert.True(CBool(dms.RunIndexing(Document(), {"Notiz"}, {"eilig"})))
        Assert.Equal("eilig", Document().GetVariableValue("Notiz"))
    End Sub

    <Fact>
    Public Sub Text_in_a_number_index_is_refused_and_nothing_is_written()
        ' Cleared first, so the Contains below can only match a message raised by this call.
        frmValidator.idxerr_message = ""
        Assert.False(CBool(dms.RunIndexing(Document(), {"Betrag"}, {"zwölf"})))
        Assert.Contains("Unerlaubte Eingabe in Numerisches Feld", frmValidator.idxerr_message)
        ' The refused value leaves Betrag unset, and the read returns Nothing.
        Assert.Null(Document().GetVariableValue("Betrag"))
    End Sub

    <Fact>
    Public Sub A_vector_index_takes_all_values_and_gives_them_back_as_a_list()
        Assert.True(CBool(dms.RunIndexing(Document(), {"Stichworte"}, {"Büro", "Material"})))
        ' Both values for the one vector index come back as an object array, in the order they
        ' were given.
        Assert.Equal(New Object() {"Büro", "Material"}, Document().GetVariableValue("Stichworte"))
    End Sub
End Class
