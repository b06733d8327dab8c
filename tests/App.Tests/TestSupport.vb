' Helpers of the tests: the SQL Server stand-in that test.sh starts (with TestData/CALDATOR.sql), the program's
' settings file pointed at it, and a watcher that answers the program's message boxes and keeps their texts.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSupport
    Public ReadOnly ConnectionString As String = "Data Source=127.0.0.1," & If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433") &
        ";Initial Catalog=CALDATOR;User ID=sa;Password=caldator;Persist Security Info=True"

    ''' <summary>The program's UserConfig.xml with the connection to the stand-in, then its settings loaded as at a start.</summary>
    Public Sub UseStandIn()
        Dim dt As New DataTable("MyConfig")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("ConfigName", GetType(String))
        dt.Columns.Add("Value", GetType(String))
        Dim values = {"MyConnectionString", ConnectionString, "LogErrorsOnly", "False", "UniversalViewer", "", "PDFXChangeViewer", "",
                      "SumatraViewer", "", "PDFViewer_ZoomMode", "3", "vpdfviewer", "internal", "Viewer", "docview",
                      "IDX_DMS_ERSTELLT", "DMS erstellt", "IDX_DMS_ERSTELLT_ZEIT", "DMS erstellt (Zeit)"}
        For i = 0 To values.Length - 1 Step 2
            dt.Rows.Add(i \ 2, values(i), values(i + 1))
        Next
        Directory.CreateDirectory(Application.UserAppDataPath)
        dt.WriteXml(Path.Combine(Application.UserAppDataPath, "UserConfig.xml"))
        ModuleMySettings.Settings_Load()
        ' a new user's window settings (Mono saves the settings it did not change as empty values)
        Global.My.MySettings.Default.Reset()
    End Sub

    ''' <summary>The program's start as My.Application makes it: the main window, whose splash runs the start steps first.</summary>
    Public Function StartProgram() As frmMain
        ERROR_STATE = ""
        UseStandIn()
        Dim main As New frmMain()
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Shows a window as the program opens it, with the settings loaded as at a start.</summary>
    Public Function ShowForm(Of T As {Form, New})() As T
        UseStandIn()
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Raises an event as Windows Forms does, through the protected On... method, and lets it run.</summary>
    Public Sub Raise(target As Object, onMethod As String, e As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>Runs xdotool (mouse and keys of a user on the X display) while the windows go on, then lets them
    ''' take what it sent.</summary>
    Public Sub XdoTool(arguments As String)
        Dim user = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False})
        While Not user.HasExited
            Application.DoEvents()
        End While
        Dim until = Now.AddSeconds(1)
        While Now < until
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>Closes a form as the user does and lets its closing run to the end.</summary>
    Public Sub CloseForm(form As Form)
        form.Close()
        Dim until = Now.AddSeconds(10)
        While Not form.IsDisposed AndAlso form.Visible AndAlso Now < until
            Application.DoEvents()
        End While
        Application.DoEvents()
    End Sub

    Public Function Scalar(sql As String) As Object
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Execute(sql As String)
        Using con As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module

''' <summary>
''' Answers every message box the program shows while it lives, on any thread, with Answer, and keeps the texts
''' (caption and message) in Texts. Forms is called for each other open form, so a test can act on a dialog. An
''' exception the program leaves unhandled on a window's thread fails the test when the watcher ends.
''' </summary>
Public NotInheritable Class MessageBoxes
    Implements IDisposable
    Public Answer As DialogResult = DialogResult.Yes
    Public ReadOnly Texts As New List(Of String)
    Public Forms As Action(Of Form)
    Private ReadOnly watcher As Thread
    Private stopping As Boolean

    Public ReadOnly Errors As New List(Of Exception)

    Public Sub New()
        ' the program's windows post to this thread as under Application.Run (xunit leaves another context here)
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        AddHandler Application.ThreadException, AddressOf Failed
        ' its own thread, so that the thread pool stays free for the program's background workers
        watcher = New Thread(Sub()
                                 While Not stopping
                                     Look(Nothing)
                                     Thread.Sleep(200)
                                 End While
                             End Sub) With {.IsBackground = True}
        watcher.Start()
    End Sub

    Private Sub Failed(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Errors.Add(e.Exception)
    End Sub

    Private Sub Look(state As Object)
        Dim open As Form()
        SyncLock Texts
            Try
                open = Application.OpenForms.Cast(Of Form)().ToArray()
            Catch ex As InvalidOperationException
                Return
            End Try
            For Each f In open
                If f.GetType().Name = "MessageBoxForm" Then
                    If f.Tag IsNot "answered" Then
                        f.Tag = "answered"
                        Dim text = String.Join(" | ", From fi In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                                                      Where fi.FieldType Is GetType(String) Select CStr(fi.GetValue(f)))
                        Texts.Add(f.Text & " | " & text)
                        f.BeginInvoke(New Action(Sub() f.DialogResult = Answer))
                    End If
                ElseIf Forms IsNot Nothing Then
                    Forms(f)
                End If
            Next
        End SyncLock
    End Sub

    Public Function Shown(part As String) As Boolean
        SyncLock Texts
            Return Texts.Any(Function(t) t.Contains(part))
        End SyncLock
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        stopping = True
        watcher.Join()
        RemoveHandler Application.ThreadException, AddressOf Failed
        If Errors.Count > 0 Then Throw New InvalidOperationException("The program failed: " & Errors(0).Message, Errors(0))
    End Sub
End Class

''' <summary>
''' Starts a short-lived process every few milliseconds until disposed, so that processes end while the program lists
''' them (under Mono a process's name is read only when asked for).
''' </summary>
Public NotInheritable Class EndingProcesses
    Implements IDisposable
    Private ReadOnly starter As Thread
    Private stopping As Boolean

    Public Sub New()
        starter = New Thread(Sub()
                                 While Not stopping
                                     Process.Start(New ProcessStartInfo("sleep", "0.02") With {.UseShellExecute = False}).Dispose()
                                     Thread.Sleep(2)
                                 End While
                             End Sub) With {.IsBackground = True}
        starter.Start()
        Thread.Sleep(100)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        stopping = True
        starter.Join()
    End Sub
End Class
