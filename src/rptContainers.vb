''' <summary>
''' Report of the current tag location of each container, with its Oracle location.
''' </summary>
Public Class rptContainers

End Class
