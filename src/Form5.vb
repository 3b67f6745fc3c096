''' <summary>
''' Shows Module1's version and stardate on two lines when loaded.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = version + vbCrLf + stardate
    End Sub

End Class
