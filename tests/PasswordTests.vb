''' <summary>
''' Drives the settings button twice per test on the UI thread, with DialogAnswers answering each
''' dialog in turn and recording what appeared, to check the password gate.
''' </summary>
Public Class PasswordTests

    <Fact>
    Public Sub WrongPasswordIsRefusedAndCancelSaysNothing()
        OnUiThread(
            Sub()
                Dim Main As frmMain = ShowMain()
                Dim Dialogs As New DialogAnswers(TypePassword("guess"), Answer(DialogResult.OK), Answer(DialogResult.Cancel))
                Main.btnSettings.PerformClick()
                Main.btnSettings.PerformClick()
                ' A wrong entry brings the invalid-password message, and cancelling the second
                ' prompt ends the click with no further dialog.
                Assert.Equal({"frmEnterPassword", "Invalid Password!", "frmEnterPassword"}, Dialogs.Seen)
            End Sub)
    End Sub

    <Fact>
    Public Sub RightPasswordOpensOptionsAndIsRemembered()
        OnUiThread(
            Sub()
                Dim Main As frmMain = ShowMain()
                Dim Dialogs As New DialogAnswers(TypePassword("please"), Answer(DialogResult.Cancel), Answer(DialogResult.Cancel))
                Main.btnSettings.PerformClick()
                Main.btnSettings.PerformClick()
                ' After one correct entry, the second click opens options directly without asking
                ' again.
                Assert.Equal({"frmEnterPassword", "frmOptions", "frmOptions"}, Dialogs.Seen)
            End Sub)
    End Sub

End Class
