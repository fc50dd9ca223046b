''' <summary>
''' A toolbar whose buttons open the speed, size, bite force, age and double-eye forms, and whose
''' home item opens Form1. The value written to fn decides which button gets hidden and which form
''' the exit button closes.
''' </summary>
Public Class tlstrp
    Private Sub ToolStripspeed_Click(sender As Object, e As EventArgs) Handles ToolStripspeed.Click
        ' Show uses the project's default form instance, so repeated clicks reuse one Formspeed
        ' window; the other buttons work the same way.
        Formspeed.Show()
    End Sub

    Private Sub ToolStripsize_Click(sender As Object, e As EventArgs) Handles ToolStripsize.Click
        Formsize.Show()
    End Sub

    Private Sub ToolStripbiteforce_Click(sender As Object, e As EventArgs) Handles ToolStripbiteforce.Click
        Formbiteforce.Show()
    End Sub
    Private Sub ToolStripage_Click(sender As Object, e As EventArgs) Handles ToolStripage.Click
        formage.Show()
    End Sub
    Private Sub ToolStripdoubleeye_Click(sender As Object, e As EventArgs) Handles ToolStripdoubleeye.Click
        Formdoubleeye.Show()
    End Sub

    Private Sub TlStpBtnexit_Click(sender As Object, e As EventArgs) Handles TlStpBtnexit.Click
        ' Each check needs an exact match, so an unmatched fn value makes exit do nothing; "1"
        ' closes Form1 and all five other forms.
        If fn.Text = "1" Then
            Form1.Close()
            formage.Close()
            Formbiteforce.Close()
            Formdoubleeye.Close()
            Formsize.Close()
            Formspeed.Close()
        End If
        If fn.Text = "age" Then
            formage.Close()
        End If
        If fn.Text = "biteforce" Then
            Formbiteforce.Close()
        End If
        If fn.Text = "doubleeye" Then
            Formdoubleeye.Close()
        End If
        If fn.Text = "size" Then
            Formsize.Close()
        End If
        If fn.Text = "speed" Then
            Formspeed.Close()
        End If
    End Sub

    Private Sub fn_TextChanged(sender As Object, e As EventArgs) Handles fn.TextChanged
        ' Items are only ever hidden here, so after fn changes from one value to another, items
        ' hidden earlier stay hidden.
        If fn.Text = "1" Then
            홈ToolStripMenuItem.Visible = False
            gohome.Visible = False
        End If
        If fn.Text = "age" Then
            ToolStripage.Visible = False
            ' Only the age case also hides ToolStripSplitButton1.
            ToolStripSplitButton1.Visible = False
        End If
        If fn.Text = "biteforce" Then
            ToolStripbiteforce.Visible = False
        End If
        If fn.Text = "doubleeye" Then
            ToolStripdoubleeye.Visible = False
        End If
        If fn.Text = "size" Then
            ToolStripsize.Visible = False
        End If
        If fn.Text = "speed" Then
            ToolStripspeed.Visible = False
        End If
    End Sub

    Private Sub 홈ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 홈ToolStripMenuItem.Click
        Form1.Show()
    End Sub

End Class
