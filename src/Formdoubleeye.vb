Imports System.Math
Public Class Formdoubleeye
    Private Sub Formdoubleeye_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tlstrp1.fn.Text = "doubleeye"
    End Sub

    Private Sub Btnrun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnrun.Click
        act()
    End Sub
    Private Sub TxtBxa_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBxa.KeyDown
        ' Enter in any of the three input boxes runs the same calculation as the Run button.
        If e.KeyCode = Keys.Enter Then
            act()
        End If
    End Sub
    Private Sub TxtBxb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBxb.KeyDown
        If e.KeyCode = Keys.Enter Then
            act()
        End If
    End Sub
    Private Sub TxtBxc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBxc.KeyDown
        If e.KeyCode = Keys.Enter Then
            act()
        End If
    End Sub
    ''' <summary>
    ''' Each value is checked before the next is read, so the first one that is no number or not
    ''' positive goes straight to the error box.
    ''' </summary>
    Private Sub act()
        If Not IsNumeric(TxtBxa.Text) Then GoTo j
        ' The string converts implicitly to Double, which IsNumeric has just checked is possible.
        Dim a As Double = TxtBxa.Text


        If a <= 0 Then
            GoTo j

        End If
        If Not IsNumeric(TxtBxb.Text) Then GoTo j
        Dim b As Double = TxtBxb.Text


        If b <= 0 Then
            GoTo j
        End If
        If Not IsNumeric(TxtBxc.Text) Then GoTo j
        Dim c As Double = TxtBxc.Text


        If c <= 0 Then
            GoTo j
        End If
        ' The difference must be positive, so a must exceed c; for example a = 5 and c = 3 give d
        ' = 2.
        Dim d As Double = a - c


        If d <= 0 Then
            GoTo j
        End If
        ' This ratio is the tangent of the half angle that the next line converts.
        Dim r As Double = d / b

        ' Atan gives radians, and 28.6478897565 is half of 180/π, so this yields half the angle in
        ' degrees.
        r = Atan(r) * 28.6478897565
        ' Multiplying by 40, rounding, then dividing by 10 gives four times the half angle to one
        ' decimal. With a = 5, b = 2 and c = 3: d = 2, r = 1, Atan gives 22.5°, times 40 is 900,
        ' and after dividing by 10 the result is 90.
        r = r * 40

        ' System.Math.Round with no mode rounds halves to the nearest even integer.
        r = Round(r)

        r = r / 10


        ' The Double becomes text through the implicit conversion, which uses the current
        ' culture's decimal separator.
        TxtBxr.Text = r

        TxtBxr.Text = TxtBxr.Text & "°"
        ' This stops the success path from falling through into the error label below.
        Exit Sub

j:
        MessageBox.Show("error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub ToolStripspeed_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Formspeed.Show()
    End Sub

    Private Sub ToolStripsize_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Formsize.Show()
    End Sub

    Private Sub ToolStripbiteforce_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Formbiteforce.Show()
    End Sub

    Private Sub ToolStripage_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        formage.Show()
    End Sub

    Private Sub 홈ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.Show()
    End Sub

    Private Sub TlStpBtnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
