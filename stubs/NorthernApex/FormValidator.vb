' Stand-in for NorthernApex.Windows.Forms.FormValidator, which is not to be had here: it keeps the
' not-blank rule for the text boxes registered with it.
Namespace Windows.Forms

    Public Class FormValidator

        Private ReadOnly mNotBlank As New List(Of Global.System.Windows.Forms.TextBox)

        ''' <summary>
        ''' Raised before the focus moves to a control that failed validation.
        ''' </summary>
        Public Event MovingFocusToControl(ByVal Ctrl As Global.System.Windows.Forms.Control)

        ''' <summary>
        ''' Puts the value in the box and registers the box as one that must not be blank.
        ''' </summary>
        Public Sub AddNotBlank(ByVal Box As Global.System.Windows.Forms.TextBox, ByVal Value As String)
            Box.Text = Value
            If Not mNotBlank.Contains(Box) Then mNotBlank.Add(Box)
        End Sub

        ''' <summary>
        ''' True unless the control is a registered box that holds no text; then the focus moves to it.
        ''' </summary>
        Public Function IsControlValid(ByVal Ctrl As Global.System.Windows.Forms.Control) As Boolean
            If Not mNotBlank.Contains(TryCast(Ctrl, Global.System.Windows.Forms.TextBox)) OrElse Ctrl.Text.Trim <> "" Then Return True
            RaiseEvent MovingFocusToControl(Ctrl)
            Ctrl.Focus()
            Return False
        End Function

    End Class

End Namespace
