''' <summary>
''' Closes itself on Timer1's first tick, so it stays open for one timer interval.
''' </summary>
Public Class Snimljeno

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub

    Private Sub Snimljeno_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
