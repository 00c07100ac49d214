''' <summary>
''' Runs no code of its own; its load handler is empty.
''' </summary>
Public Class splash

    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
