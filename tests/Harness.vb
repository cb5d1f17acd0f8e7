Imports System.Data.Odbc
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite
Imports SqlServerStandIn

''' <summary>
''' Runs the program's forms for the tests: on a UI thread of their own, with the host database
''' stand-in started once, and with the modal dialogs they open answered in turn.
''' </summary>
Friend Module Harness

    Private ReadOnly mHostFile As String = Path.Combine(Path.GetTempPath(), "assettrac-tests-" & Guid.NewGuid().ToString("N") & ".db")
    Private ReadOnly mHost As New Lazy(Of TdsServer)(Function() New TdsServer(0, mHostFile, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema", "CurrentTagLocation.sql")))

    Public ReadOnly Property Settings As AssetTrac_Reporting.My.MySettings
        Get
            Return AssetTrac_Reporting.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Connection string of the host database stand-in, started on first use.
    ''' </summary>
    Public Function HostConnectionString() As String
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog=RFIDWarehouse;User ID=report;Password=report", mHost.Value.Port)
    End Function

    ''' <summary>
    ''' A connection string to a port on this machine where nothing listens.
    ''' </summary>
    Public Function OfflineConnectionString() As String
        Dim Listener As New TcpListener(IPAddress.Loopback, 0)
        Listener.Start()
        Dim Port As Integer = CType(Listener.LocalEndpoint, IPEndPoint).Port
        Listener.Stop()
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog=RFIDWarehouse;User ID=report;Password=report;Connect Timeout=3", Port)
    End Function

    ''' <summary>
    ''' Replaces the host table's rows: container ID and location name each.
    ''' </summary>
    Public Sub SetHostRows(ByVal ParamArray Rows As String()())
        HostConnectionString()
        Using Conn As New SqliteConnection("Data Source=" & mHostFile)
            Conn.Open()
            Using Clear As New SqliteCommand("DELETE FROM CurrentTagLocation", Conn)
                Clear.ExecuteNonQuery()
            End Using
            For Each Row As String() In Rows
                Using Insert As New SqliteCommand("INSERT INTO CurrentTagLocation VALUES (@ContainerID, @LocationName, @Seen, 'E2801160', 'READER-01', 1, -52)", Conn)
                    Insert.Parameters.AddWithValue("@ContainerID", Row(0))
                    Insert.Parameters.AddWithValue("@LocationName", Row(1))
                    Insert.Parameters.AddWithValue("@Seen", New Date(2026, 12, 1, 8, 30, 0))
                    Insert.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Replaces the rows of the Oracle stand-in's table: container and location each.
    ''' </summary>
    Public Sub SetOracleRows(ByVal ParamArray Rows As String()())
        Using Conn As New OdbcConnection(Settings.OracleConnectionString)
            Conn.Open()
            Using Clear As New OdbcCommand("DELETE FROM GEPSVTOOLSD.MI2K_ORCL_TOOL_RECONCILE", Conn)
                Clear.ExecuteNonQuery()
            End Using
            For Each Row As String() In Rows
                Using Insert As New OdbcCommand("INSERT INTO GEPSVTOOLSD.MI2K_ORCL_TOOL_RECONCILE (CONTAINER, LOCATION) VALUES (?, ?)", Conn)
                    Insert.Parameters.AddWithValue("@CONTAINER", Row(0))
                    Insert.Parameters.AddWithValue("@LOCATION", Row(1))
                    Insert.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Public Function LogPath() As String
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppLog.txt")
    End Function

    ''' <summary>
    ''' Runs the test body on a UI thread of its own, with the settings back at their defaults as
    ''' after the first start, and the host string on the stand-in; the forms it leaves open are closed.
    ''' </summary>
    Public Sub OnUiThread(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim Worker As New Thread(
            Sub()
                Try
                    Settings.Reset()
                    Settings.SettingsUpgraded = True
                    Settings.HostDBConnectionString = HostConnectionString()
                    Body()
                Catch ex As Exception
                    Failure = ex
                Finally
                    For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                        Open.Dispose()
                    Next
                End Try
            End Sub)
        Worker.SetApartmentState(ApartmentState.STA)
        Worker.Start()
        Worker.Join()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>
    ''' frmMain, shown as the program shows it, so that its Load runs.
    ''' </summary>
    Public Function ShowMain() As frmMain
        Dim Main As New frmMain()
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    ''' <summary>
    ''' An answer that types the password into frmEnterPassword and clicks OK.
    ''' </summary>
    Public Function TypePassword(ByVal Password As String) As Action(Of Form)
        Return Sub(Dialog As Form)
                   DirectCast(Dialog, frmEnterPassword).txtPassword.Text = Password
                   DirectCast(Dialog, frmEnterPassword).btnOK.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' An answer that closes a dialog, such as a message box, with the result given.
    ''' </summary>
    Public Function Answer(ByVal Result As DialogResult) As Action(Of Form)
        Return Sub(Dialog As Form) Dialog.DialogResult = Result
    End Function

    ''' <summary>
    ''' An answer for frmOptions.
    ''' </summary>
    Public Function InOptions(ByVal Act As Action(Of frmOptions)) As Action(Of Form)
        Return Sub(Dialog As Form) Act(DirectCast(Dialog, frmOptions))
    End Function

End Module

''' <summary>
''' Answers each modal dialog that comes to the top with the next answer, and writes down what it
''' saw: a message box's text, else the form's name. A dialog with no answer left, or one that
''' stays on top for seconds after its answer, is cancelled.
''' </summary>
Friend Class DialogAnswers

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly mAnswers As New Queue(Of Action(Of Form))
    Private ReadOnly mTimer As New System.Windows.Forms.Timer With {.Interval = 50}
    Private mLastAnswered As Form
    Private mTicksOnTop As Integer

    Public Sub New(ByVal ParamArray Answers As Action(Of Form)())
        For Each Reply As Action(Of Form) In Answers
            mAnswers.Enqueue(Reply)
        Next
        AddHandler mTimer.Tick, AddressOf Tick
        mTimer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        Dim Dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If Dialog Is Nothing Then Exit Sub
        If Dialog Is mLastAnswered Then
            mTicksOnTop += 1
            If mTicksOnTop > 100 Then Dialog.DialogResult = DialogResult.Cancel
            Exit Sub
        End If
        mLastAnswered = Dialog
        mTicksOnTop = 0
        Dim Text As Object = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(Dialog)
        Seen.Add(If(Text, Dialog.Name).ToString())
        Dim Act As Action(Of Form) = If(mAnswers.Count > 0, mAnswers.Dequeue(), Answer(DialogResult.Cancel))
        ' The answer runs from the dialog's own message loop, so that a dialog it opens is answered too.
        Dialog.BeginInvoke(Act, Dialog)
    End Sub

End Class
