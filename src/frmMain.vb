' Runs the main window of the RFID management tool. On load it migrates user settings, seeds a
' hashed settings password, sets up file logging from the verbose flag and checks that the host
' database can be reached. The settings button is gated by CheckPasswordEntry, opens frmOptions,
' and re-applies logging or re-checks the database only when those settings changed. The reports
' button fills a report table from the host database and, when enabled, adds an Oracle location
' for each container. Load, settings, reports, the password check and the database check all catch
' their exceptions and log them at error level.
Imports NorthernApex.Logger

Public Class frmMain
    ''' <summary>
    ''' True only while frmMain_Load runs; it is set before the Try and cleared after it, so it is
    ''' reset even when loading fails.
    ''' </summary>
    Private mLoading As Boolean = False
    ''' <summary>
    ''' Hash from the last successful CheckPasswordEntry; it stays empty until the first correct
    ''' entry and is then kept for the life of the form.
    ''' </summary>
    Private mSavedPass As String = String.Empty

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load

        mLoading = True
        Try

            ' Upgrade runs at most once; the flag is saved so later starts skip it.
            If Not My.Settings.SettingsUpgraded Then
                My.Settings.Upgrade()
                My.Settings.SettingsUpgraded = True
                My.Settings.Save()
            End If

            ' Seeds the stored settings password with the hash of a fixed string when none exists,
            ' so CheckPasswordEntry always has a value to compare against.
            If String.IsNullOrEmpty(My.Settings.InstalledResourceCode) Then
                My.Settings.InstalledResourceCode = Security.EncryptStringMD5("please")
                My.Settings.Save()
            End If

            'Setup the logging
            AppLogger.Clear()
            ' Verbose mode logs INFO and above; otherwise only errors reach the file.
            ' btnSettings_Click repeats the same choice when the flag changes.
            If My.Settings.VerboseLoggingEnabled Then
                AppLogger.Add(New FileLogger(LogLevel.INFO))
            Else
                AppLogger.Add(New FileLogger(LogLevel.ERR))
            End If

            ' Logged unconditionally, so the version appears even when only errors are kept.
            AppLogger.LogMsgUncond(LogLevel.INFO, "AIM RFID Management version: {0}", My.Application.Info.Version)

            SetDatabase()

        Catch ex As Exception
            AppLogger.LogMsgUncond(LogLevel.ERR, "Error in {0}.{1}() = {2}", "frmMain", "frmMain_Load", ex.ToString())
        End Try

        mLoading = False
    End Sub

    ''' <summary>
    ''' Show the settings dialog
    ''' </summary>
    Private Sub btnSettings_Click(sender As Object, e As EventArgs) Handles btnSettings.Click
        Try
            ' A cancelled or wrong password leaves every setting untouched.
            If Not CheckPasswordEntry(My.Settings.InstalledResourceCode) Then Exit Sub

            ' Both values are captured before the dialog and compared after it to decide what must
            ' be re-applied.
            Dim DBPathHold As String = My.Settings.HostDBConnectionString
            Using NewOptions As New frmOptions
                Dim VerboseSettingHold As Boolean = My.Settings.VerboseLoggingEnabled

                NewOptions.Top = Me.Top
                NewOptions.Left = Me.Left + 100
                NewOptions.ShowDialog()

                'Check if we changed the logging level
                If VerboseSettingHold <> My.Settings.VerboseLoggingEnabled Then
                    AppLogger.Clear()
                    If My.Settings.VerboseLoggingEnabled Then
                        AppLogger.Add(New FileLogger(LogLevel.INFO))
                    Else
                        AppLogger.Add(New FileLogger(LogLevel.ERR))
                    End If
                    AppLogger.LogMsgUncond(LogLevel.DEBUG, "Verbose Logging {0}", If(My.Settings.VerboseLoggingEnabled, "Enabled", "Disabled"))
                End If

            End Using

            'Check if we changed the DB
            If DBPathHold <> My.Settings.HostDBConnectionString Then
                ' Re-runs the reachability check so the offline label reflects the new connection
                ' string.
                SetDatabase()
            End If

        Catch ex As Exception
            AppLogger.LogMsgUncond(LogLevel.ERR, "Error in {0}.{1}() = {2}", "frmMain", "btnSettings_Click", ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Handles a click of the Exit button
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the DB based on settings
    ''' </summary>
    Private Sub SetDatabase()
        Try
            ' The label stays hidden while the host database answers.
            lblDBConnection.Visible = False
            ' The connection is opened only to test reachability and is disposed at once; no
            ' connection is kept.
            Using HostDB As New SqlClient.SqlConnection(My.Settings.HostDBConnectionString)
                HostDB.Open()
            End Using
        Catch ex As Exception
            AppLogger.LogMsgUncond(LogLevel.ERR, "Error in {0}.{1}() = {2}", "frmMain", "SetDatabase", ex.ToString())
            ' The caption is built from the label's Tag plus an offline marker, so the Tag
            ' supplies the prefix text.
            lblDBConnection.Text = lblDBConnection.Tag & "<offline>"
            lblDBConnection.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' Compares the encrypted password with the stored value
    ''' </summary>
    Private Function CheckPasswordEntry(ByVal EncryptedValidPassword As String) As Boolean
        Dim PasswordValid As Boolean = False
        Try

            Using EnterPass As New frmEnterPassword()
                'Quick bail-out incase we did a successful password entry once
                If mSavedPass <> String.Empty Then
                    'Check against the previouse save password (success)
                    If mSavedPass = EncryptedValidPassword Then
                        PasswordValid = True
                    Else
                        MessageBox.Show("Invalid Password!", "Security", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else

                    ' Cancel or close leaves PasswordValid False and shows no message.
                    Dim DialogResult As DialogResult = EnterPass.ShowDialog()
                    'Check if he clicked OK and if so, validate the entered password
                    If DialogResult = Windows.Forms.DialogResult.OK Then
                        'Check if he entered the valid password
                        Dim EncryptedMatch As String = Security.EncryptStringMD5(EnterPass.Password)
                        ' Only hashes are compared, and only the hash is cached; the typed text is
                        ' not kept.
                        If EncryptedMatch = EncryptedValidPassword Then
                            mSavedPass = EncryptedValidPassword
                            PasswordValid = True
                        Else
                            MessageBox.Show("Invalid Password!", "Security", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    End If
                End If

            End Using
        Catch ex As Exception
            AppLogger.LogMsgUncond(LogLevel.ERR, "Error in {0}.{1}() = {2}", "frmMain", "CheckPasswordEntry", ex.ToString())
        End Try
        Return PasswordValid
    End Function

    Private Sub btnReports_Click(sender As Object, e As EventArgs) Handles btnReports.Click
        Try
            ' Stays Nothing when Oracle is disabled; the loop checks the same setting before each
            ' use.
            Dim OracleDB As clsOracleODBCMgr = Nothing
            If My.Settings.EnableOracleConnection Then
                OracleDB = New clsOracleODBCMgr(My.Settings.OracleConnectionString)
            End If

            Dim Report As New rptContainers
            Report.CurrentTagLocationTableAdapter.Connection.ConnectionString = My.Settings.HostDBConnectionString
            Report.CurrentTagLocationTableAdapter.Fill(Report.RfidWarehouseDataSet1.CurrentTagLocation)

            Dim ContainerID As String = String.Empty
            For Each r As RFIDWarehouseDataSet.CurrentTagLocationRow In Report.RfidWarehouseDataSet1.CurrentTagLocation.Rows
                ContainerID = r.ContainerID
                ' The ID is trimmed both for the report and for the Oracle lookup, so a padded
                ' value such as "C12  " becomes "C12" in both places.
                r.ContainerID = ContainerID.Trim
                If My.Settings.EnableOracleConnection Then
                    r.OracleLocation = OracleDB.GetLocation(ContainerID.Trim)
                Else
                    r.OracleLocation = ""
                End If

                ' EndEdit commits the row edit and AcceptChanges marks the row unchanged, so the
                ' report is given a table with no pending changes.
                r.EndEdit()
                r.AcceptChanges()
            Next
            Report.RfidWarehouseDataSet1.CurrentTagLocation.AcceptChanges()
            Report.ShowPreview()
        Catch ex As Exception
            AppLogger.LogMsgUncond(LogLevel.ERR, "Error in {0}.{1}() = {2}", "frmMain", "btnReports_Click", ex.ToString())
        End Try
    End Sub
End Class
