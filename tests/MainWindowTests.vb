''' <summary>Jobs 1, 3, 6 and 9: the main window, its entry rules, the copy buttons and the about box.</summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensMainWindowWithItsControls()
        Reset()
        Dim f = Start()
        Assert.True(f.Visible)
        ' The grid has columns A–J and rows 0–4, so 10 × 5 = 50 boxes match the pattern; only
        ' direct children of the form are counted.
        Assert.Equal(50, f.Controls.OfType(Of TextBox)().Count(Function(t) t.Name Like "txt[A-J][0-4]"))
        Assert.Same(f.MenuStrip1, f.MainMenuStrip)
        Assert.Equal("登録", f.btnTouroku.Text)
    End Sub

    <Fact>
    Public Sub EntryBoxesTakeDigitsAndMoveOn()
        Reset()
        Dim f = Start()
        ' Press is true when the KeyPress filter leaves Handled false: a letter is refused, while
        ' a digit or backspace passes.
        Assert.False(Press(f.txtMise01, "a"c))
        Assert.True(Press(f.txtMise01, "1"c))
        Assert.True(Press(f.txtMise01, ChrW(8)))
        ' Filling a box to its length moves focus on: 3 shop digits, then 7 account digits, then
        ' one character for each PIN digit.
        f.txtMise01.Text = "123"
        Assert.Same(f.txtKouza01, f.ActiveControl)
        f.txtKouza01.Text = "4567890"
        Assert.Same(f.txtAnsyou01, f.ActiveControl)
        f.txtAnsyou01.Text = "1"
        Assert.Same(f.txtAnsyou02, f.ActiveControl)
        f.txtAnsyou04.Text = "4"
        Assert.Same(f.txtPowerDirectPW, f.ActiveControl)
        ' Typing into the boxes turns the form Pink.
        Assert.Equal(Color.Pink, f.BackColor)
    End Sub

    <Fact>
    Public Sub CardCellsUpperCaseAndFollowCardOrder()
        Reset()
        Dim f = Start()
        ' A card cell upper-cases its letter and hands focus across the row: A0 goes to B0, and J0
        ' wraps to A1.
        f.txtA0.Text = "x"
        Assert.Equal("X", f.txtA0.Text)
        Assert.Same(f.txtB0, f.ActiveControl)
        f.txtJ0.Text = "y"
        Assert.Same(f.txtA1, f.ActiveControl)
        Assert.Equal(Color.Pink, f.BackColor)
    End Sub

    <Fact>
    Public Sub CopyButtonsFillTheClipboard()
        Reset()
        Dim f = Start()
        f.txtMise01.Text = "123"
        f.txtKouza01.Text = "4567890"
        f.txtPowerDirectPW.Text = "web-pass"
        ' The first copy button joins the shop and account numbers, "123" & "4567890" =
        ' "1234567890"; the third copies the web password.
        f.btnInsert01.PerformClick()
        Assert.Equal("1234567890", Clipboard.GetText())
        f.btnInsert03.PerformClick()
        Assert.Equal("web-pass", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub VersionMenuOpensTheAboutBox()
        Reset()
        Dim f = Start()
        Dim a As New Answers(Sub(d)
                                 Assert.Same(Forms.version, d)
                                 Assert.NotEqual("", Forms.version.lblTitle.Text)
                                 Assert.Contains("1.0.0.0", Forms.version.lblVersion.Text)
                                 Forms.version.btnVersionOK.PerformClick()
                             End Sub)
        f.バージョン情報VToolStripMenuItem.PerformClick()
        a.Check()
        ' OK has hidden the about box.
        Assert.False(Forms.version.Visible)
    End Sub
End Class
