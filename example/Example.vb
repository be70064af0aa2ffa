''' <summary>
''' Starts the application on a form whose only control is a cmdCargar, created with the form's
''' component container.
''' </summary>
Public Class Example
    Inherits Form
    Private components As New System.ComponentModel.Container

    Public Shared Sub Main()
        Application.Run(New Example)
    End Sub

    Public Sub New()
        Controls.Add(New cmdCargar.cmdCargar(components))
    End Sub
End Class
