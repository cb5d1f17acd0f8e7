Imports System.IO

Public Class OptionsTests

    <Fact>
    Public Sub OkSavesTheSettingsAndRenewsTheLogger()
        OnUiThread(
            Sub()
                ' The log is deleted first, so any text found in it below can only have been
                ' written during this test.
                File.Delete(LogPath())
                Dim Main As frmMain = ShowMain()
                Dim Dialogs As New DialogAnswers(TypePassword("please"), InOptions(
                    Sub(Options)
                        Options.cbEnableVerboseLogging.Checked = True
                        Options.chkEnableOracle.Checked = False
                        Options.txtSelectCommand.Text = "SELECT LOCATION FROM LOCATIONS WHERE CONTAINER = '{0}'"
                        Options.btnOK.PerformClick()
                    End Sub))
                Main.btnSettings.PerformClick()
                Assert.Equal({"frmEnterPassword", "frmOptions"}, Dialogs.Seen)

                ' Reload reads the values back from the settings store, so these asserts check
                ' what OK saved, not just what the dialog set in memory.
                Settings.Reload()
                Assert.True(Settings.VerboseLoggingEnabled)
                Assert.False(Settings.EnableOracleConnection)
                Assert.Equal("SELECT LOCATION FROM LOCATIONS WHERE CONTAINER = '{0}'", Settings.OracleSelectCmd)
                Assert.Equal(HostConnectionString(), Settings.HostDBConnectionString)
                Assert.Contains("Verbose Logging Enabled", File.ReadAllText(LogPath()))
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankSelectCommandAndUntestedHostStringKeepTheDialogOpen()
        OnUiThread(
            Sub()
                Dim Main As frmMain = ShowMain()
                Dim Dialogs As New DialogAnswers(TypePassword("please"),
                    InOptions(Sub(Options)
                                  ' A single space counts as blank. OK shows the required message,
                                  ' and frmOptions stays open for the next answer.
                                  Options.txtSelectCommand.Text = " "
                                  Options.btnOK.PerformClick()
                              End Sub),
                    Answer(DialogResult.OK),
                    InOptions(Sub(Options)
                                  Options.txtSelectCommand.Text = "SELECT 1"
                                  ' A host string that is changed without pressing Test makes OK
                                  ' ask whether to continue. Answering No keeps frmOptions open,
                                  ' and it is then closed with Cancel.
                                  Options.txtSQLConnectionString.Text = OfflineConnectionString()
                                  Options.btnOK.PerformClick()
                              End Sub),
                    Answer(DialogResult.No),
                    InOptions(Sub(Options) Options.btnCancel.PerformClick()))
                Main.btnSettings.PerformClick()
                Assert.Equal({"frmEnterPassword", "frmOptions", "A Oracle Select Command is Required. Please correct!", "frmOptions",
                              "A SQL Connection String has been changed without Testing.  Continue without testing?", "frmOptions"}, Dialogs.Seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelKeepsTheOldSettings()
        OnUiThread(
            Sub()
                Dim Main As frmMain = ShowMain()
                Dim Dialogs As New DialogAnswers(TypePassword("please"), InOptions(
                    Sub(Options)
                        Options.cbEnableVerboseLogging1.Checked = True
                        Options.txtSQLConnectionString.Text = OfflineConnectionString()
                        Options.txtSelectCommand.Text = "SELECT 1"
                        Options.btnCancel.PerformClick()
                    End Sub))
                Main.btnSettings.PerformClick()

                Settings.Reload()
                Assert.False(Settings.VerboseLoggingEnabled)
                Assert.Equal(HostConnectionString(), Settings.HostDBConnectionString)
                ' OnUiThread's Reset restored the default select command, which starts this way.
                ' Cancel must not let the typed "SELECT 1" replace it.
                Assert.StartsWith("SELECT LOCATION FROM GEPSVTOOLSD", Settings.OracleSelectCmd)
                ' The offline string typed before Cancel must not take the database offline on the
                ' main form.
                Assert.False(Main.lblDBConnection.Visible)
            End Sub)
    End Sub

End Class
