''' <summary>
''' Period lookup screen: on load it writes "age" into Tlstrp1.fn, and choosing a period in ListBox1
''' fills TextBox1.
''' </summary>
Public Class formage
    Private Sub formage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tlstrp1.fn.Text = "age"
    End Sub

    ''' <summary>
    ''' Shows the chosen period's span and its dinosaurs.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Three separate checks on the selected item. A match replaces all of TextBox1, while any
        ' other item, or no selection, leaves it unchanged.
        If ListBox1.SelectedItem = "트라이아스기" Then
            TextBox1.Text = "약 2억 5200만 ~ 2억 100만 년 전" & vbCrLf & "에오랍토르, 헤레라사우루스, 코엘로피시스, 플라테오사우루스"
        End If
        If ListBox1.SelectedItem = "쥐라기" Then
            TextBox1.Text = "약 2억 100만 ~ 1억 4500만 년 전" & vbCrLf & "알로사우루스, 스테고사우루스, 브라키오사우루스, 디플로도쿠스"
        End If
        If ListBox1.SelectedItem = "백악기" Then
            TextBox1.Text = "약 1억 4500만 ~ 6600만 년 전" & vbCrLf & "티라노사우루스, 트리케라톱스, 벨로키랍토르, 스피노사우루스"
        End If
    End Sub
End Class
