''' <summary>
''' Body-length calculator built like the bite-force screen. act checks three positive inputs and
''' writes a length to TxtBxr, and it runs from the Run button or from Enter in any input box.
''' </summary>
Public Class Formsize
    Private Sub Formsize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tlstrp1.fn.Text = "size"
    End Sub

    Private Sub Btnrun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnrun.Click
        act()
    End Sub
    Private Sub TxtBx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBxa.KeyDown, TxtBxb.KeyDown, TxtBxc.KeyDown
        If e.KeyCode = Keys.Enter Then
            act()
        End If
    End Sub
    ''' <summary>
    ''' The fossil's body length by proportion: the known length times the fossil's bone over the
    ''' known animal's bone, to one decimal.
    ''' </summary>
    Private Sub act()
        If Not IsNumeric(TxtBxa.Text) Then GoTo j
        Dim a As Double = TxtBxa.Text
        If a <= 0 Then
            GoTo j
        End If
        If Not IsNumeric(TxtBxb.Text) Then GoTo j
        Dim b As Double = TxtBxb.Text
        ' Rejecting zero keeps b, the divisor below, from giving an infinite result.
        If b <= 0 Then
            GoTo j
        End If
        If Not IsNumeric(TxtBxc.Text) Then GoTo j
        Dim c As Double = TxtBxc.Text
        If c <= 0 Then
            GoTo j
        End If

        ' Unlike the bite-force screen, c is over b here. For example, 12 * 1.5 / 1.2 = 15, and a
        ' whole Double converts to "15", so the text is "15m" rather than "15.0m".
        TxtBxr.Text = Math.Round(a * c / b, 1) & "m"
        Exit Sub

j:
        MessageBox.Show("error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
