''' <summary>
''' Fills the host and Oracle sources with test rows, opens the container report from the main form
''' and compares the preview grid's rows; one test drives the options form's connection test
''' instead.
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' Clicks "Report by Container" and reads the preview: container ID and Oracle location a row.
    ''' </summary>
    Private Shared Function ShowReport() As String()()
        ShowMain().btnReports.PerformClick()
        Application.DoEvents()
        ' Single fails the test unless exactly one grid is found across all open forms.
        Dim Grid As DataGridView = Application.OpenForms.Cast(Of Form).SelectMany(Function(f) f.Controls.OfType(Of DataGridView)()).Single()
        ' Sorting by container ID makes the comparison independent of the grid's row order.
        Return Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) New String() {CStr(r.Cells("ContainerID").Value), CStr(r.Cells("OracleLocation").Value)}).OrderBy(Function(r) r(0)).ToArray()
    End Function

    <Fact>
    Public Sub ReportTrimsContainersAndLooksUpTheirOracleLocation()
        OnUiThread(
            Sub()
                SetHostRows({"C-100   ", "Dock 1"}, {"C-200 ", "Dock 2"})
                SetOracleRows({"C-100", "BAY 7"}, {"C-300", "BAY 9"})
                ' C-100 loses its trailing spaces and matches BAY 7, C-200 has no Oracle row and
                ' gets an empty location, and C-300 exists only in Oracle and so is not listed.
                Assert.Equal({New String() {"C-100", "BAY 7"}, New String() {"C-200", ""}}, ShowReport())
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportWithOracleDisabledLeavesLocationsBlank()
        OnUiThread(
            Sub()
                Settings.EnableOracleConnection = False
                ' This DSN cannot be resolved, so a passing report shows that the report can be
                ' built without the location lookup.
                Settings.OracleConnectionString = "Dsn=NoSuchDsn"
                SetHostRows({"C-100   ", "Dock 1"})
                Assert.Equal({New String() {"C-100", ""}}, ShowReport())
            End Sub)
    End Sub

    <Fact>
    Public Sub OracleConnectionTestReportsSuccessAndTheOdbcError()
        OnUiThread(
            Sub()
                Dim Main As frmMain = ShowMain()
                ' Answers are used in the order the dialogs appear: password prompt, options form,
                ' success message, options form again, then the error message.
                Dim Dialogs As New DialogAnswers(TypePassword("please"),
                    InOptions(Sub(Options) Options.btnTestOracleConnection.PerformClick()),
                    Answer(DialogResult.OK),
                    InOptions(Sub(Options)
                                  Options.txtOracleConnection.Text = "Dsn=NoSuchDsn"
                                  Options.btnTestOracleConnection.PerformClick()
                              End Sub),
                    Answer(DialogResult.OK),
                    InOptions(Sub(Options) Options.btnCancel.PerformClick()))
                Main.btnSettings.PerformClick()
                Assert.Equal("Database Connected Successfully!", Dialogs.Seen(2))
                ' Contains is used because the ODBC error text arrives inside a longer message.
                Assert.Contains("Data source name not found", Dialogs.Seen(4))
            End Sub)
    End Sub

End Class
