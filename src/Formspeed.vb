''' <summary>
''' Speed calculator from two positive inputs, with stride in TxtBxa and hip height in TxtBxb. act
''' turns them into km/h in TxtBxr, and Enter triggers it only in these two boxes.
''' </summary>
Public Class Formspeed
    Private Sub Formspeed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tlstrp1.fn.Text = "speed"
    End Sub

    Private Sub Btnrun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnrun.Click
        act()
    End Sub
    Private Sub TxtBx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBxa.KeyDown, TxtBxb.KeyDown
        If e.KeyCode = Keys.Enter Then
            act()
        End If
    End Sub
    ''' <summary>
    ''' Alexander's trackway formula, v = 0.25 * g^0.5 * stride^1.67 * hip^-1.17 in m/s with
    ''' g = 9.8, shown in km/h to one decimal.
    ''' </summary>
    Private Sub act()
        If Not IsNumeric(TxtBxa.Text) Then GoTo j
        Dim a As Double = TxtBxa.Text
        ' Inputs must be positive: a negative base to a fractional power gives NaN, and b = 0
        ' under the negative exponent gives infinity.
        If a <= 0 Then
            GoTo j
        End If
        If Not IsNumeric(TxtBxb.Text) Then GoTo j
        Dim b As Double = TxtBxb.Text
        If b <= 0 Then
            GoTo j
        End If
        ' ^ binds tighter than *, so this is a product of four factors. For a = 4 and b = 2: 0.783
        ' * 10.13 * 0.444 ≈ 3.52 m/s, which is shown as "12.7km/h".
        Dim r As Double = 0.25 * 9.8 ^ 0.5 * a ^ 1.67 * b ^ -1.17

        ' 1 m/s is 3.6 km/h.
        TxtBxr.Text = Math.Round(r * 3.6, 1) & "km/h"
        Exit Sub

j:
        MessageBox.Show("error!!!", "error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
