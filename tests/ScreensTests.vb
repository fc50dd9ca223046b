Imports System.Reflection

''' <summary>
''' Drives the app's forms through their default instances in dino__6.My.Forms, clicking items and
''' buttons as a user would and checking which forms are open or visible. Dispose closes every form
''' after each test. Calc fills a calculator's boxes, triggers act by button or by Enter, and
''' reports the caption of any modal box that came up. Reflection reaches protected members where no
''' public call exists.
''' </summary>
Public Class ScreensTests
    Implements IDisposable

    ' Each test starts from no open form: the default instances of a closed form are made anew.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the forms first, because each Close takes its form out of OpenForms while
        ' the loop runs.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ' Shows the screen and types values into TxtBxa, TxtBxb and TxtBxc in turn; then presses 확인, or Enter
    ' in TxtBxb, and returns the caption of the box that showed, closing it, or Nothing.
    Private Function Calc(ByVal screen As Form, ByVal values As String, ByVal enter As Boolean) As String
        screen.Show()
        ' "abc"(i) picks each box's letter, so only as many boxes as there are values get filled,
        ' and a fourth value would throw.
        Dim v = values.Split(" "c)
        For i = 0 To v.Length - 1
            screen.Controls.Find("TxtBx" & "abc"(i), True)(0).Text = v(i)
        Next
        Dim caption As String = Nothing
        Dim t As New Timer With {.Interval = 100}
        ' The tick can run only while the click or key call is still inside act. It records the
        ' caption of the first modal form and closes it so the call returns; if no modal form is
        ' found, caption stays Nothing.
        AddHandler t.Tick, Sub()
                               For Each box As Form In Application.OpenForms
                                   If box.Modal Then
                                       caption = box.Text
                                       box.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        If enter Then
            Dim b = screen.Controls.Find("TxtBxb", True)(0)
            ' OnKeyDown is protected on Control, so it is called through reflection to raise
            ' KeyDown with Enter on TxtBxb, a box the speed, size and bite-force screens all
            ' handle.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(b, {New KeyEventArgs(Keys.Enter)})
        Else
            CType(screen.Controls.Find("Btnrun", True)(0), Button).PerformClick()
        End If
        ' The timer is stopped before returning so that no later tick closes a box opened by the
        ' next call.
        t.Stop()
        Return caption
    End Function

    <Fact>
    Public Sub StartOpensForm1WithHomeHidden()
        Dim app = dino__6.My.Application
        ' OnCreateMainForm and MainForm are protected on the application base, so reflection is
        ' used to see the start form without running the app.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        Assert.Same(dino__6.My.Forms.Form1, main)
        main.Show()
        Dim t = dino__6.My.Forms.Form1.Tlstrp1
        Assert.False(t.gohome.Available)
        Assert.True(t.ToolStripSplitmainButton1.Available And t.ToolStripSplitButton1.Available And t.TlStpBtnexit.Available)
    End Sub

    <Fact>
    Public Sub MenuItemsShowTheirScreensThroughTheDefaultInstances()
        Dim forms = dino__6.My.Forms
        forms.Form1.Show()
        Dim t = forms.Form1.Tlstrp1
        ' Each item is clicked twice. The count of six open forms, Form1 plus five screens, shows
        ' that the second click reuses the default instance.
        For Each item In {t.ToolStripspeed, t.ToolStripsize, t.ToolStripbiteforce, t.ToolStripdoubleeye, t.ToolStripage}
            item.PerformClick()
            item.PerformClick()
        Next
        Assert.True(forms.Formspeed.Visible And forms.Formsize.Visible And forms.Formbiteforce.Visible And forms.Formdoubleeye.Visible And forms.formage.Visible)
        Assert.Equal(6, Application.OpenForms.Count)
        forms.Form1.Close()
        ' Form1 is closed first, so the home item must bring it back.
        forms.Formspeed.Tlstrp1.홈ToolStripMenuItem.PerformClick()
        Assert.True(forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub EachScreenHidesItsOwnEntry()
        Dim forms = dino__6.My.Forms
        For Each f As Form In {forms.Formspeed, forms.Formsize, forms.Formbiteforce, forms.Formdoubleeye, forms.formage}
            f.Show()
        Next
        Assert.False(forms.Formspeed.Tlstrp1.ToolStripspeed.Available)
        Assert.True(forms.Formspeed.Tlstrp1.ToolStripsize.Available And forms.Formspeed.Tlstrp1.gohome.Available)
        Assert.False(forms.Formsize.Tlstrp1.ToolStripsize.Available)
        Assert.False(forms.Formbiteforce.Tlstrp1.ToolStripbiteforce.Available)
        Assert.False(forms.Formdoubleeye.Tlstrp1.ToolStripdoubleeye.Available)
        ' formage hides ToolStripSplitButton1 but keeps ToolStripSplitmainButton1.
        Assert.False(forms.formage.Tlstrp1.ToolStripSplitButton1.Available)
        Assert.True(forms.formage.Tlstrp1.ToolStripSplitmainButton1.Available)
    End Sub

    <Fact>
    Public Sub ExitClosesItsScreenOrOnForm1EveryForm()
        Dim forms = dino__6.My.Forms
        forms.Form1.Show()
        forms.Formspeed.Show()
        forms.formage.Show()
        ' Exit on a screen closes only that screen, taking three open forms down to two; on Form1
        ' it closes all of them.
        forms.Formspeed.Tlstrp1.TlStpBtnexit.PerformClick()
        Assert.Equal(2, Application.OpenForms.Count)
        forms.Form1.Tlstrp1.TlStpBtnexit.PerformClick()
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    ' The bad values, and then a first box that holds no number, reach the "error!!!" box through 확인 and
    ' leave the result empty; the good ones give the result through Enter.
    <Theory>
    <InlineData("Formdoubleeye", "1 2 3", "8 9 1", "75.7°")>
    <InlineData("Formspeed", "4 0", "4 2", "12.7km/h")>
    <InlineData("Formsize", "-12 1.2 1.5", "12 1.2 1.5", "15m")>
    <InlineData("Formbiteforce", "10000 0.2 0", "10000 0.2 0.8", "2500N")>
    Public Sub CalculatorGivesItsResultOrTheErrorBox(ByVal name As String, ByVal bad As String, ByVal good As String, ByVal result As String)
        ' CallByName reads the default-instance property of My.Forms by name, and Dispose has left
        ' it closed, so this is a fresh instance.
        Dim screen As Form = CallByName(dino__6.My.Forms, name, CallType.Get)
        Assert.Equal("error", Calc(screen, bad, False))
        ' Only TxtBxa gets "x", so the first IsNumeric check fails while the other boxes keep the
        ' bad values.
        Assert.Equal("error", Calc(screen, "x", False))
        Assert.Equal("", screen.Controls.Find("TxtBxr", True)(0).Text)
        Assert.Null(Calc(screen, good, True))
        Assert.Equal(result, screen.Controls.Find("TxtBxr", True)(0).Text)
    End Sub

    <Fact>
    Public Sub AgeShowsTheChosenPeriodOnly()
        Dim f = dino__6.My.Forms.formage
        f.Show()
        ' Setting SelectedItem raises SelectedIndexChanged, which must fill TextBox1 with this
        ' period's entry alone.
        f.ListBox1.SelectedItem = "쥐라기"
        Assert.Contains("약 2억 100만 ~ 1억 4500만 년 전", f.TextBox1.Text)
        Assert.Contains("알로사우루스, 스테고사우루스, 브라키오사우루스, 디플로도쿠스", f.TextBox1.Text)
        Assert.DoesNotContain("티라노사우루스", f.TextBox1.Text)
    End Sub
End Class
