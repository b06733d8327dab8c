' Partial, designer-marked form class that declares a label, a combo box and three buttons as
' event-bound controls, plus fields for a windream helper, a mail helper, a public profile
' identifier, and some state flags.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Oracle.ManagedDataAccess.Client
Imports DevExpress.Printing.Native
Imports Independentsoft

Namespace CALDATOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProfileDesigner
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbIndexe2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnShowConnections As System.Windows.Forms.Button
    Friend WithEvents btnEditor As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

#Region "Members"
    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned, unlike the mail helper below.
    ''' </summary>
    Dim _windreamPM As ClassPMWindream
    ''' <summary>
    ''' Private; created with the form, so every handler can send mail.
    ''' </summary>
    Dim email As New ClassEmail
    ''' <summary>
    ''' Public Integer that reads 0 until a value is assigned.
    ''' </summary>
    Public profile_guid As Integer
    ''' <summary>
    ''' Boolean fields start as False until set.
    ''' </summary>
    Private formloaded As Boolean
    Dim INSERT_ACTIVE As Boolean
    Dim zuordnungsprofil As Integer
#End Region
End Class
End Namespace
