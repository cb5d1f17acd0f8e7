Public Class HostDatabaseTests

    <Fact>
    Public Sub TestedStandInStringSavesAndBringsTheDatabaseOnline()
        OnUiThread(
            Sub()
                Settings.HostDBConnectionString = OfflineConnectionString()
                Dim Main As frmMain = ShowMain()
                Assert.True(Main.lblDBConnection.Visible)
                Assert.Equal("Database: <offline>", Main.lblDBConnection.Text)

                Dim Dialogs As New DialogAnswers(TypePassword("please"),
                    InOptions(Sub(Options)
                                  Options.txtSQLConnectionString.Text = HostConnectionString()
                                  Options.btnSQLTest.PerformClick()
                              End Sub),
                    Answer(DialogResult.OK),
                    InOptions(Sub(Options) Options.btnOK.PerformClick()))
                Main.btnSettings.PerformClick()
                ' After the success box closes, frmOptions comes back to the top, and because the
                ' last dialog answered was the box, it is recorded a second time and receives the
                ' OK answer.
                Assert.Equal({"frmEnterPassword", "frmOptions", "Database Connection Successfully!", "frmOptions"}, Dialogs.Seen)
                Assert.Equal(HostConnectionString(), Settings.HostDBConnectionString)
                Assert.False(Main.lblDBConnection.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub FailedTestShowsTheErrorAndAnOfflineStringTakesTheDatabaseOffline()
        OnUiThread(
            Sub()
                Dim Main As frmMain = ShowMain()
                Assert.False(Main.lblDBConnection.Visible)

                Dim Offline As String = OfflineConnectionString()
                Dim Dialogs As New DialogAnswers(TypePassword("please"),
                    InOptions(Sub(Options)
                                  Options.txtSQLConnectionString.Text = Offline
                                  Options.btnSQLTest.PerformClick()
                              End Sub),
                    Answer(DialogResult.OK),
                    InOptions(Sub(Options) Options.btnOK.PerformClick()),
                    Answer(DialogResult.Yes))
                Main.btnSettings.PerformClick()
                ' A failed Test does not count as tested, so OK still asks whether to continue.
                ' The Yes answer lets the offline string be saved. The text of the failure box is
                ' not fixed here, only that it is not the success text.
                Assert.Equal(5, Dialogs.Seen.Count)
                Assert.NotEqual("Database Connection Successfully!", Dialogs.Seen(2))
                Assert.Equal("A SQL Connection String has been changed without Testing.  Continue without testing?", Dialogs.Seen(4))
                Assert.Equal(Offline, Settings.HostDBConnectionString)
                Assert.True(Main.lblDBConnection.Visible)
                Assert.Equal("Database: <offline>", Main.lblDBConnection.Text)
            End Sub)
    End Sub

End Class
