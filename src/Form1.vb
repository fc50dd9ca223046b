''' <summary>
''' Home screen; on load it only sets Tlstrp1.fn.Text to "1".
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tlstrp1.fn.Text = "1"
    End Sub
End Class
