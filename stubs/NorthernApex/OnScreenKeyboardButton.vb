' Stand-in for NorthernApex.OnScreenKeyboardButton, which is not to be had here. The real control
' opens the system's on-screen keyboard, which this host does not have: the button only moves the
' focus to FocusControl, and positioning or hiding the keyboard does nothing.
Public Class OnScreenKeyboardButton
    Inherits UserControl

    Private WithEvents mButton As New Button With {.Text = "Keyboard", .Dock = DockStyle.Fill}

    ''' <summary>
    ''' The control that receives the keys typed.
    ''' </summary>
    Public Property FocusControl As Control

    Public Sub New()
        Controls.Add(mButton)
    End Sub

    Public Sub PositionKeyboard(ByVal Left As Integer, ByVal Top As Integer)
    End Sub

    Public Sub HideKeyboard()
    End Sub

    Private Sub mButton_Click(sender As Object, e As EventArgs) Handles mButton.Click
        If FocusControl IsNot Nothing Then FocusControl.Focus()
    End Sub

End Class
