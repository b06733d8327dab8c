' Holds a control's name, a show flag and a short number as plain properties. Their attributes
' describe them to property-grid designers: category, description, default value and editability.
' CtrlName is marked as the default property, so a grid selects it first.
Imports System.ComponentModel

Namespace CALDATOR
<DefaultProperty("CtrlName")>
Public Class ClassControl_Properties

    Private _Bez As String
    <Browsable(True), _
     Category("Controlangaben"), _
     Description("Enter Title for the application"), _
     DefaultValue(""), _
     [ReadOnly](False), _
     Bindable(False), DesignOnly(False)>
    Public Property CtrlName() As String
        Get
            Return _Bez
        End Get
        Set(ByVal Value As String)
            _Bez = Value
        End Set
    End Property
    Private _Show As Boolean
    <Browsable(True), _
     Category("Application"), _
     Description("Show option"), _
     DefaultValue(False), _
     [ReadOnly](False), _
     Bindable(False), DesignOnly(False)>
    Public Property Show() As Boolean
        Get
            Return _Show
        End Get
        Set(ByVal Value As Boolean)
            _Show = Value
        End Set
    End Property

    ''' <summary>
    ''' The default is given as a Short so that it has the same type as the property; DefaultValue
    ''' equality then matches 0 and the grid can tell whether the value was changed.
    ''' </summary>
    Private _Number As Short
    <Browsable(True), _
      Category("Application"), _
      Description("Enter a number"), _
      DefaultValue(CShort(0)), _
      [ReadOnly](False), _
      Bindable(False), DesignOnly(False)>
    Public Property Number() As Short
        Get
            Return _Number
        End Get
        Set(ByVal Value As Short)
            _Number = Value
        End Set
    End Property
End Class
End Namespace
