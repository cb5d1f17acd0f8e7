''' <summary>
''' Asks for the access code that guards the settings.
''' </summary>
Public Class frmEnterPassword

    ''' <summary>
    ''' The password typed in the dialog.
    ''' </summary>
    Public ReadOnly Property Password As String
        Get
            Return txtPassword.Text
        End Get
    End Property

End Class
