Option Strict Off
Option Explicit On

Partial Public Class BrilaZo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBPM_TYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableTBPM_TYPE As TBPM_TYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEZEICHNUNG() As String
            Get
                Return CType(Me(Me.tableTBPM_TYPE.BEZEICHNUNGColumn),String)
            End Get
            Set
                Me(Me.tableTBPM_TYPE.BEZEICHNUNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDED_WHO() As String
            Get
                Return CType(Me(Me.tableTBPM_TYPE.ADDED_WHOColumn),String)
            End Get
            Set
                Me(Me.tableTBPM_TYPE.ADDED_WHOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDED_WHEN() As Date
            Get
                Return CType(Me(Me.tableTBPM_TYPE.ADDED_WHENColumn),Date)
            End Get
            Set
                Me(Me.tableTBPM_TYPE.ADDED_WHENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHANGED_WHO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBPM_TYPE.CHANGED_WHOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CHANGED_WHO in Tabelle TBPM_TYPE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBPM_TYPE.CHANGED_WHOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHANGED_WHEN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTBPM_TYPE.CHANGED_WHENColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CHANGED_WHEN in Tabelle TBPM_TYPE ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBPM_TYPE.CHANGED_WHENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHANGED_WHONull() As Boolean
            Return Me.IsNull(Me.tableTBPM_TYPE.CHANGED_WHOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHANGED_WHONull()
            Me(Me.tableTBPM_TYPE.CHANGED_WHOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHANGED_WHENNull() As Boolean
            Return Me.IsNull(Me.tableTBPM_TYPE.CHANGED_WHENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHANGED_WHENNull()
            Me(Me.tableTBPM_TYPE.CHANGED_WHENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTBPM_PROFILERows() As TBPM_PROFILERow()
            If (Me.Table.ChildRelations("FK_TBPM_PROFILE_TYPE1") Is Nothing) Then
                Return New TBPM_PROFILERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TBPM_PROFILE_TYPE1")),TBPM_PROFILERow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBPM_ERROR_LOGRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBPM_ERROR_LOG As TBPM_ERROR_LOGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBPM_ERROR_LOG = CType(Me.Table,TBPM_ERROR_LOGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As Integer
            Get
                Return CType(Me(Me.tableTBPM_ERROR_LOG.GUIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBPM_ERROR_LOG.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROFIL_ID() As Integer
            Get
                Return CType(Me(Me.tableTBPM_ERROR_LOG.PROFIL_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTBPM_ERROR_LOG.PROFIL_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ERROR_MSG() As String
            Get
                Return CType(Me(Me.tableTBPM_ERROR_LOG.ERROR_MSGColumn),String)
            End Get
            Set
                Me(Me.tableTBPM_ERROR_LOG.ERROR_MSGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDED_WHO() As String
            Get
                Return CType(Me(Me.tableTBPM_ERROR_LOG.ADDED_WHOColumn),String)
            End Get
            Set
                Me(Me.tableTBPM_ERROR_LOG.ADDED_WHOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDED_WHEN() As Date
            Get
                Return CType(Me(Me.tableTBPM_ERROR_LOG.ADDED_WHENColumn),Date)
            End Get
            Set
                Me(Me.tableTBPM_ERROR_LOG.ADDED_WHENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TBPM_PROFILERow() As TBPM_PROFILERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TBPM_ERROR_LOG_PROFILE1")),TBPM_PROFILERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TBPM_ERROR_LOG_PROFILE1"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VWPM_CONTROL_INDEXRow
        Inherits Global.System.Data.DataRow
        
        Private tableVWPM_CONTROL_INDEX As VWPM_CONTROL_INDEXDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVWPM_CONTROL_INDEX = CType(Me.Table,VWPM_CONTROL_INDEXDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUID() As Integer
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.GUIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROFIL_ID() As Integer
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.PROFIL_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.PROFIL_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROFIL_NAME() As String
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.PROFIL_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.PROFIL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CTRL_NAME() As String
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.CTRL_NAMEColumn),String)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.CTRL_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CTRL_TYPE() As String
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.CTRL_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.CTRL_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CTRL_TEXT() As String
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.CTRL_TEXTColumn),String)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.CTRL_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property X_LOC() As Double
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.X_LOCColumn),Double)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.X_LOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Y_LOC() As Double
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.Y_LOCColumn),Double)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.Y_LOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INDEX_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.INDEX_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte INDEX_NAME in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.INDEX_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALIDATION() As Boolean
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.VALIDATIONColumn),Boolean)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.VALIDATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TYP() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.TYPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TYP in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.TYPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONNECTION_ID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.CONNECTION_IDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CONNECTION_ID in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.CONNECTION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SQL_UEBERPRUEFUNG() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.SQL_UEBERPRUEFUNGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SQL_UEBERPRUEFUNG in Tabelle VWPM_CONTROL_INDEX ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.SQL_UEBERPRUEFUNGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHOICE_LIST() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.CHOICE_LISTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CHOICE_LIST in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.CHOICE_LISTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FONT_COLOR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.FONT_COLORColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FONT_COLOR in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.FONT_COLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FONT_FAMILY() As String
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.FONT_FAMILYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FONT_FAMILY in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.FONT_FAMILYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FONT_SIZE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.FONT_SIZEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FONT_SIZE in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.FONT_SIZEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FONT_STYLE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.FONT_STYLEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FONT_STYLE in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.FONT_STYLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WIDTH() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.WIDTHColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WIDTH in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.WIDTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HEIGHT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVWPM_CONTROL_INDEX.HEIGHTColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HEIGHT in Tabelle VWPM_CONTROL_INDEX ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.HEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property READ_ONLY() As Boolean
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.READ_ONLYColumn),Boolean)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.READ_ONLYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOAD_IDX_VALUE() As Boolean
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.LOAD_IDX_VALUEColumn),Boolean)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.LOAD_IDX_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOG_INDEX() As String
            Get
                Return CType(Me(Me.tableVWPM_CONTROL_INDEX.LOG_INDEXColumn),String)
            End Get
            Set
                Me(Me.tableVWPM_CONTROL_INDEX.LOG_INDEXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINDEX_NAMENull() As Boolean
            Return Me.IsNull(Me.tableVWPM_CONTROL_INDEX.INDEX_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINDEX_NAMENull()
            Me(Me.tableVWPM_CONTROL_INDEX.INDEX_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTYPNull() As Boolean
            Return Me.IsNull(Me.tableVWPM_CONTROL_INDEX.TYPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTYPNull()
            Me(Me.tableVWPM_CONTROL_INDEX.TYPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONNECTION_IDNull() As Boolean
            Return Me.IsNull(Me.tableVWPM_CONTROL_INDEX.CONNECTION_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONNECTION_IDNull()
            Me(Me.tableVWPM_CONTROL_INDEX.CONNECTION_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSQL_UEBERPRUEFUNGNull() As Boolean
            Return Me.IsNull(Me.tableVWPM_CONTROL_INDEX.SQL_UEBERPRUEFUNGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSQL_UEBERPRUEFUNGNull()
            Me(Me.tableVWPM_CONTROL_INDEX.SQL_UEBERPRUEFUNGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHOICE_LISTNull() As Boolean
            Return Me.IsNull(Me.tableVWPM_CONTROL_INDEX.CHOICE_LISTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHOICE_LISTNull()
            Me(Me.tableVWPM_CONTROL_INDEX.CHOICE_LISTColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
