' Part of a designer-managed form that holds binding sources and table adapters for two tables,
' checkboxes, buttons and private state for mouse dragging, per-kind position counters and a
' loading flag; Dispose releases the component container before the base form.
Namespace CALDATOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormDesigner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the form's controls through InitializeComponent before the instance is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, not from finalization, and only
            ' if a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TBWH_CHECK_PROFILE_CONTROLSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBWH_CHECK_PROFILE_CONTROLSTableAdapter As BrilaZoTableAdapters.TBWH_CHECK_PROFILE_CONTROLSTableAdapter
    Friend WithEvents LOAD_IDX_VALUECheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents READ_ONLYCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnTabelle As System.Windows.Forms.Button
    Friend WithEvents TBPM_CONTROL_TABLEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBPM_CONTROL_TABLETableAdapter As BrilaZoTableAdapters.TBPM_CONTROL_TABLETableAdapter
    Friend WithEvents btnrefresh As System.Windows.Forms.Button
    Friend WithEvents btnShowConnections As System.Windows.Forms.Button
    Friend WithEvents btnEditor As System.Windows.Forms.Button
    Friend WithEvents GUIDTextBox As System.Windows.Forms.TextBox

    Dim _windreamPM As ClassPMWindream
    Dim CursorPosition As Point
    ''' <summary>
    ''' Declared without a type, so it holds an Object.
    ''' </summary>
    Dim COLUMN_GUID

    Dim MouseIsDown As Boolean = False
    Dim m_Moving As Boolean
    Dim begin_location As Point
    Dim end_location As Point

    '--------------Position[iterator]--------------

    Dim idxlbl As Integer = 0
    Dim idxtxt As Integer = 0
    Dim idxcmb As Integer = 0
    Dim idxdtp As Integer = 0
    Dim idxdgv As Integer = 0
    Dim idxchk As Integer = 0
    Dim _loading As Boolean = False

    ''' <summary>
    ''' Created together with this form and kept for its whole lifetime.
    ''' </summary>
    Private frmTableColumn As New frmControl_Detail
    Dim CURRENT_CONTROL As Control
End Class
End Namespace
