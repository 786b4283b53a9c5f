''' <summary>
''' Subscribes a handler to Button3's Click event, declared with the Handles clause; clicking runs
''' no statements.
''' </summary>
Public Class options

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub
End Class
