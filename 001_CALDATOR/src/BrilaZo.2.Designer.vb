Option Strict Off
Option Explicit On

Partial Public Class BrilaZo
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTBPM_PROFILE_FINAL_INDEXING = CType(MyBase.Tables("TBPM_PROFILE_FINAL_INDEXING"),TBPM_PROFILE_FINAL_INDEXINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_PROFILE_FINAL_INDEXING) Is Nothing) Then
                Me.tableTBPM_PROFILE_FINAL_INDEXING.InitVars
            End If
        End If
        Me.tableVWPM_PROFILE_USER = CType(MyBase.Tables("VWPM_PROFILE_USER"),VWPM_PROFILE_USERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWPM_PROFILE_USER) Is Nothing) Then
                Me.tableVWPM_PROFILE_USER.InitVars
            End If
        End If
        Me.tableTBPM_KONFIGURATION = CType(MyBase.Tables("TBPM_KONFIGURATION"),TBPM_KONFIGURATIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_KONFIGURATION) Is Nothing) Then
                Me.tableTBPM_KONFIGURATION.InitVars
            End If
        End If
        Me.tableTBPM_USER = CType(MyBase.Tables("TBPM_USER"),TBPM_USERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_USER) Is Nothing) Then
                Me.tableTBPM_USER.InitVars
            End If
        End If
        Me.tableTBPM_TYPE = CType(MyBase.Tables("TBPM_TYPE"),TBPM_TYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_TYPE) Is Nothing) Then
                Me.tableTBPM_TYPE.InitVars
            End If
        End If
        Me.tableTBPM_ERROR_LOG = CType(MyBase.Tables("TBPM_ERROR_LOG"),TBPM_ERROR_LOGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_ERROR_LOG) Is Nothing) Then
                Me.tableTBPM_ERROR_LOG.InitVars
            End If
        End If
        Me.tableVWPM_CONTROL_INDEX = CType(MyBase.Tables("VWPM_CONTROL_INDEX"),VWPM_CONTROL_INDEXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVWPM_CONTROL_INDEX) Is Nothing) Then
                Me.tableVWPM_CONTROL_INDEX.InitVars
            End If
        End If
        Me.tableTBPM_CONNECTION = CType(MyBase.Tables("TBPM_CONNECTION"),TBPM_CONNECTIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_CONNECTION) Is Nothing) Then
                Me.tableTBPM_CONNECTION.InitVars
            End If
        End If
        Me.tableTBPROFILE_USER = CType(MyBase.Tables("TBPROFILE_USER"),TBPROFILE_USERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPROFILE_USER) Is Nothing) Then
                Me.tableTBPROFILE_USER.InitVars
            End If
        End If
        Me.tableTBPM_PROFILE_FILES = CType(MyBase.Tables("TBPM_PROFILE_FILES"),TBPM_PROFILE_FILESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_PROFILE_FILES) Is Nothing) Then
                Me.tableTBPM_PROFILE_FILES.InitVars
            End If
        End If
        Me.tableTBPM_FILES_USER_NOT_INDEXED = CType(MyBase.Tables("TBPM_FILES_USER_NOT_INDEXED"),TBPM_FILES_USER_NOT_INDEXEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_FILES_USER_NOT_INDEXED) Is Nothing) Then
                Me.tableTBPM_FILES_USER_NOT_INDEXED.InitVars
            End If
        End If
        Me.tableTBPM_PROFILE = CType(MyBase.Tables("TBPM_PROFILE"),TBPM_PROFILEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_PROFILE) Is Nothing) Then
                Me.tableTBPM_PROFILE.InitVars
            End If
        End If
        Me.tableTBWH_CHECK_PROFILE_CONTROLS = CType(MyBase.Tables("TBWH_CHECK_PROFILE_CONTROLS"),TBWH_CHECK_PROFILE_CONTROLSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_CHECK_PROFILE_CONTROLS) Is Nothing) Then
                Me.tableTBWH_CHECK_PROFILE_CONTROLS.InitVars
            End If
        End If
        Me.tableTBPM_PROFILE_CONTROLS = CType(MyBase.Tables("TBPM_PROFILE_CONTROLS"),TBPM_PROFILE_CONTROLSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_PROFILE_CONTROLS) Is Nothing) Then
                Me.tableTBPM_PROFILE_CONTROLS.InitVars
            End If
        End If
        Me.tableTBPM_CONTROL_TABLE = CType(MyBase.Tables("TBPM_CONTROL_TABLE"),TBPM_CONTROL_TABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBPM_CONTROL_TABLE) Is Nothing) Then
                Me.tableTBPM_CONTROL_TABLE.InitVars
            End If
        End If
        Me.tableTBWH_CONNECTION = CType(MyBase.Tables("TBWH_CONNECTION"),TBWH_CONNECTIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBWH_CONNECTION) Is Nothing) Then
                Me.tableTBWH_CONNECTION.InitVars
            End If
        End If
        Me.relationFK_TBPM_ERROR_LOG_PROFILE1 = Me.Relations("FK_TBPM_ERROR_LOG_PROFILE1")
        Me.relationFK_TBPM_PROFILE_TYPE1 = Me.Relations("FK_TBPM_PROFILE_TYPE1")
        Me.relationFK_TBPM_PROFILE_CONTROLS_PROFILE1 = Me.Relations("FK_TBPM_PROFILE_CONTROLS_PROFILE1")
        Me.relationFK_TBPM_CONTROL_TABLE_CONTROL1 = Me.Relations("FK_TBPM_CONTROL_TABLE_CONTROL1")
        Me.relationFK_TBPM_CONTROL_TABLE_CONTROL = Me.Relations("FK_TBPM_CONTROL_TABLE_CONTROL")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "BrilaZo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BrilaZo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTBPM_PROFILE_FINAL_INDEXING = New TBPM_PROFILE_FINAL_INDEXINGDataTable()
        MyBase.Tables.Add(Me.tableTBPM_PROFILE_FINAL_INDEXING)
        Me.tableVWPM_PROFILE_USER = New VWPM_PROFILE_USERDataTable()
        MyBase.Tables.Add(Me.tableVWPM_PROFILE_USER)
        Me.tableTBPM_KONFIGURATION = New TBPM_KONFIGURATIONDataTable()
        MyBase.Tables.Add(Me.tableTBPM_KONFIGURATION)
        Me.tableTBPM_USER = New TBPM_USERDataTable()
        MyBase.Tables.Add(Me.tableTBPM_USER)
        Me.tableTBPM_TYPE = New TBPM_TYPEDataTable()
        MyBase.Tables.Add(Me.tableTBPM_TYPE)
        Me.tableTBPM_ERROR_LOG = New TBPM_ERROR_LOGDataTable()
        MyBase.Tables.Add(Me.tableTBPM_ERROR_LOG)
        Me.tableVWPM_CONTROL_INDEX = New VWPM_CONTROL_INDEXDataTable()
        MyBase.Tables.Add(Me.tableVWPM_CONTROL_INDEX)
        Me.tableTBPM_CONNECTION = New TBPM_CONNECTIONDataTable()
        MyBase.Tables.Add(Me.tableTBPM_CONNECTION)
        Me.tableTBPROFILE_USER = New TBPROFILE_USERDataTable()
        MyBase.Tables.Add(Me.tableTBPROFILE_USER)
        Me.tableTBPM_PROFILE_FILES = New TBPM_PROFILE_FILESDataTable()
        MyBase.Tables.Add(Me.tableTBPM_PROFILE_FILES)
        Me.tableTBPM_FILES_USER_NOT_INDEXED = New TBPM_FILES_USER_NOT_INDEXEDDataTable()
        MyBase.Tables.Add(Me.tableTBPM_FILES_USER_NOT_INDEXED)
        Me.tableTBPM_PROFILE = New TBPM_PROFILEDataTable()
        MyBase.Tables.Add(Me.tableTBPM_PROFILE)
        Me.tableTBWH_CHECK_PROFILE_CONTROLS = New TBWH_CHECK_PROFILE_CONTROLSDataTable()
        MyBase.Tables.Add(Me.tableTBWH_CHECK_PROFILE_CONTROLS)
        Me.tableTBPM_PROFILE_CONTROLS = New TBPM_PROFILE_CONTROLSDataTable()
        MyBase.Tables.Add(Me.tableTBPM_PROFILE_CONTROLS)
        Me.tableTBPM_CONTROL_TABLE = New TBPM_CONTROL_TABLEDataTable()
        MyBase.Tables.Add(Me.tableTBPM_CONTROL_TABLE)
        Me.tableTBWH_CONNECTION = New TBWH_CONNECTIONDataTable()
        MyBase.Tables.Add(Me.tableTBWH_CONNECTION)
        Me.relationFK_TBPM_ERROR_LOG_PROFILE1 = New Global.System.Data.DataRelation("FK_TBPM_ERROR_LOG_PROFILE1", New Global.System.Data.DataColumn() {Me.tableTBPM_PROFILE.GUIDColumn}, New Global.System.Data.DataColumn() {Me.tableTBPM_ERROR_LOG.PROFIL_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBPM_ERROR_LOG_PROFILE1)
        Me.relationFK_TBPM_PROFILE_TYPE1 = New Global.System.Data.DataRelation("FK_TBPM_PROFILE_TYPE1", New Global.System.Data.DataColumn() {Me.tableTBPM_TYPE.GUIDColumn}, New Global.System.Data.DataColumn() {Me.tableTBPM_PROFILE.TYPEColumn}, false)
        Me.Relations.Add(Me.relationFK_TBPM_PROFILE_TYPE1)
        Me.relationFK_TBPM_PROFILE_CONTROLS_PROFILE1 = New Global.System.Data.DataRelation("FK_TBPM_PROFILE_CONTROLS_PROFILE1", New Global.System.Data.DataColumn() {Me.tableTBPM_PROFILE.GUIDColumn}, New Global.System.Data.DataColumn() {Me.tableTBPM_PROFILE_CONTROLS.PROFIL_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBPM_PROFILE_CONTROLS_PROFILE1)
        Me.relationFK_TBPM_CONTROL_TABLE_CONTROL1 = New Global.System.Data.DataRelation("FK_TBPM_CONTROL_TABLE_CONTROL1", New Global.System.Data.DataColumn() {Me.tableTBPM_PROFILE_CONTROLS.GUIDColumn}, New Global.System.Data.DataColumn() {Me.tableTBPM_CONTROL_TABLE.CONTROL_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBPM_CONTROL_TABLE_CONTROL1)
        Me.relationFK_TBPM_CONTROL_TABLE_CONTROL = New Global.System.Data.DataRelation("FK_TBPM_CONTROL_TABLE_CONTROL", New Global.System.Data.DataColumn() {Me.tableTBWH_CHECK_PROFILE_CONTROLS.GUIDColumn}, New Global.System.Data.DataColumn() {Me.tableTBPM_CONTROL_TABLE.CONTROL_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_TBPM_CONTROL_TABLE_CONTROL)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_PROFILE_FINAL_INDEXING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVWPM_PROFILE_USER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_KONFIGURATION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_USER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_TYPE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_ERROR_LOG() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVWPM_CONTROL_INDEX() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_CONNECTION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPROFILE_USER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_PROFILE_FILES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_FILES_USER_NOT_INDEXED() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_PROFILE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBWH_CHECK_PROFILE_CONTROLS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_PROFILE_CONTROLS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBPM_CONTROL_TABLE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTBWH_CONNECTION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As BrilaZo = New BrilaZo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBPM_PROFILE_FINAL_INDEXINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBPM_PROFILE_FINAL_INDEXINGRow)
        
        Private columnINDEXNAME As Global.System.Data.DataColumn
        
        Private columnVALUE As Global.System.Data.DataColumn
        
        Private columnADDED_WHO As Global.System.Data.DataColumn
        
        Private columnADDED_WHEN As Global.System.Data.DataColumn
        
        Private columnCHANGED_WHO As Global.System.Data.DataColumn
        
        Private columnCHANGED_WHEN As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnCONNECTION_ID As Global.System.Data.DataColumn
        
        Private columnSQL_COMMAND As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBPM_PROFILE_FINAL_INDEXING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INDEXNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDEXNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADDED_WHOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDED_WHO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADDED_WHENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDED_WHEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHANGED_WHOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHANGED_WHO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHANGED_WHENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHANGED_WHEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONNECTION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONNECTION_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SQL_COMMANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQL_COMMAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBPM_PROFILE_FINAL_INDEXINGRow
            Get
                Return CType(Me.Rows(index),TBPM_PROFILE_FINAL_INDEXINGRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBPM_PROFILE_FINAL_INDEXINGRowChanging As TBPM_PROFILE_FINAL_INDEXINGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBPM_PROFILE_FINAL_INDEXINGRowChanged As TBPM_PROFILE_FINAL_INDEXINGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBPM_PROFILE_FINAL_INDEXINGRowDeleting As TBPM_PROFILE_FINAL_INDEXINGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBPM_PROFILE_FINAL_INDEXINGRowDeleted As TBPM_PROFILE_FINAL_INDEXINGRowChangeEventHandler
        
    End Class
    
End Class
