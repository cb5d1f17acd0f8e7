' Stand-in for the DevExpress XtraReports engine, a report renderer that is not to be had here.
' A report holds its data source and member; ShowPreview opens a window that lists the bound rows.
Namespace UI

    Public Class XtraReport
        Inherits System.ComponentModel.Component

        Public Property DataSource As Object

        Public Property DataMember As String = ""

        Public Sub ShowPreview()
            Dim Preview As New Form With {.Text = "Preview", .Width = 900, .Height = 500}
            Preview.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = DataSource, .DataMember = DataMember})
            Preview.Show()
        End Sub

    End Class

End Namespace
