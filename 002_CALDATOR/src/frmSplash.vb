Imports System.ComponentModel

Namespace CALDATOR
Public NotInheritable Class frmSplash


    ''' <summary>
    ''' Divisor for CalcProgress; each step is worth 100 / InitSteps percent.
    ''' </summary>
    Private InitSteps As Integer = 4
    Private bw As New BackgroundWorker

    Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Set information in the About box
        Version.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)
        Copyright.Text = My.Application.Info.Copyright & " " & My.Application.Info.CompanyName

        'Find it!
        Me.BringToFront()

        Dim p As Process
        Dim procs As Process()
        Dim procCount As Integer = 0
        procs = Process.GetProcesses

        For Each p In procs
            Try
                If p.ProcessName.Contains("lobal_Indexe") Then
                    procCount += 1
                End If
            Catch ex As InvalidOperationException
                ' Mono reads the name only now: a process that has ended since GetProcesses is passed over
            End Try
        Next

        InitProgram()

    End Sub

    Private Sub InitProgram()
        bw.WorkerReportsProgress = True
        AddHandler bw.DoWork, AddressOf bw_DoWork
        AddHandler bw.ProgressChanged, AddressOf bw_ProgressChanged
        AddHandler bw.RunWorkerCompleted, AddressOf bw_RunWorkerCompleted

        ' DoWork runs off the UI thread, while ProgressChanged and RunWorkerCompleted are raised
        ' back on the UI thread that started the worker.
        bw.RunWorkerAsync()
    End Sub

    Private Function CalcProgress(ByVal _step As Integer)
        ' The / operator divides as floating point, so step 3 gives 3 * 25.0 = 75.
        Return _step * (100 / InitSteps)
    End Function

    <STAThread()>
    Private Sub bw_DoWork(sender As Object, e As DoWorkEventArgs)
        Dim oInit As New ClassInit

        'Init Logging
        bw.ReportProgress(CalcProgress(1), "Initialize Logging")
        oInit.InitLogger()
        System.Threading.Thread.Sleep(600)

        'Init User Settings
        bw.ReportProgress(CalcProgress(2), "Initialize User Settings")
        oInit.InitUserConfig()
        System.Threading.Thread.Sleep(600)

        'Init Database
        bw.ReportProgress(CalcProgress(3), "Initialize Database")
        ' When InitDatabase returns False, the user login and windream steps are skipped and the
        ' worker finishes normally.
        If oInit.InitDatabase = True Then
            System.Threading.Thread.Sleep(600)
            bw.ReportProgress(CalcProgress(4), "Initialize UserConfiguration")
            oInit.InitUserLogin()
            System.Threading.Thread.Sleep(600)

            bw.ReportProgress(CalcProgress(5), "Initialize windream-Settings")
            oInit.InitWindream()
            System.Threading.Thread.Sleep(500)
        End If

    End Sub

    Private Sub bw_ProgressChanged(sender As Object, e As ProgressChangedEventArgs)
        pbStatus.Value = e.ProgressPercentage
        ' UserState carries the step text passed to ReportProgress.
        lblStatus.Text = e.UserState.ToString
    End Sub

    Private Sub bw_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        ' An exception thrown inside DoWork arrives here as e.Error rather than being raised.
        If Not e.Error Is Nothing Then
            MsgBox(e.Error.Message, MsgBoxStyle.Critical, "Unexpected error in Initializing application")
            System.Windows.Forms.Application.Exit()
        End If
        Close()
    End Sub

End Class
End Namespace
