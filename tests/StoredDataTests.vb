Imports System.IO

''' <summary>Jobs 1, 2, 4, 7 and 8: data.ini beside the exe, read and written through the KERNEL32 stand-in.</summary>
Public Class StoredDataTests

    ' 起動パスワード "pw" (N1) and PIN 1234, as PwdEnc stores them.
    Private Const WithPassword As String = "[datalist]" & vbLf & "N1=112119" & vbLf & "A1=049" & vbLf & "A2=050" & vbLf & "A3=051" & vbLf & "A4=052" & vbLf

    ''' <summary>
    ''' Login answers the startup password dialog that Start opens when N1 is stored, typing the
    ''' given password and pressing OK.
    ''' </summary>
    Private Shared Function Login(ByVal password As String) As Action(Of Form)
        Return Sub(d)
                   Assert.Same(Forms.startPW, d)
                   Forms.startPW.txtStartPW.Text = password
                   Forms.startPW.btnStartOK.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' ErrorBox reads the message box text by reflection and closes the box so the blocked call can
    ''' go on.
    ''' </summary>
    Private Shared Function ErrorBox(ByVal text As String) As Action(Of Form)
        Return Sub(box)
                   Assert.Equal(text, MessageText(box))
                   box.Close()
               End Sub
    End Function

    <Fact>
    Public Sub SaveWritesEncodedValuesThatTheNextStartShows()
        Reset()
        Dim f = Start()
        f.txtMise01.Text = "123"
        f.txtKouza01.Text = "4567890"
        f.txtAnsyou01.Text = "1"
        f.txtAnsyou04.Text = "9"
        f.txtPowerDirectPW.Text = "pass"
        f.txtC3.Text = "k"
        f.btnTouroku.PerformClick()
        ' Saving turns the form LightGray, where typing had turned it Pink.
        Assert.Equal(Color.LightGray, f.BackColor)

        Dim ini = File.ReadAllText(IniPath)
        ' Values are stored as three-digit decimal character codes: "123" → 049050051, "9" → 057,
        ' "pass" → 112097115115.
        Assert.Contains("M1=049050051", ini)
        Assert.Contains("A4=057", ini)
        Assert.Contains("P1=112097115115", ini)
        ' The cell letter was upper-cased before saving, so "k" is stored as K → 075.
        Assert.Contains("C3=075", ini)

        ' With no N1 stored, the second start opens no password dialog and loads the saved values
        ' at once.
        Dim g = Start()
        Assert.NotSame(f, g)
        Assert.Equal("123", g.txtMise01.Text)
        Assert.Equal("4567890", g.txtKouza01.Text)
        Assert.Equal("1", g.txtAnsyou01.Text)
        Assert.Equal("9", g.txtAnsyou04.Text)
        Assert.Equal("pass", g.txtPowerDirectPW.Text)
        Assert.Equal("K", g.txtC3.Text)
        ' D3 was never typed, so it loads empty.
        Assert.Equal("", g.txtD3.Text)
        ' Loading the window does not count as an edit, so the form is not Pink.
        Assert.NotEqual(Color.Pink, g.BackColor)
    End Sub

    <Fact>
    Public Sub WithoutDataIniTheBoxesStayEmptyAndRevealIsDisabled()
        Reset()
        Dim f = Start()
        Assert.Equal("", f.txtMise01.Text)
        Assert.Equal("", f.txtA0.Text)
        Assert.False(f.btnPwdView.Enabled)
        Assert.Equal(Color.Gray, f.btnPwdView.ForeColor)
    End Sub

    <Fact>
    Public Sub RightStartupPasswordFillsTheWindowAndMasksPinDigits3And4()
        ' WithPassword stores only N1 and A1–A4; A3=051 decodes to "3".
        Reset(WithPassword)
        Dim a As New Answers(Login("pw"))
        Dim f = Start()
        a.Check()
        Assert.Equal("3", f.txtAnsyou03.Text)
        Assert.Equal("*"c, f.txtAnsyou03.PasswordChar)
        Assert.Equal("*"c, f.txtAnsyou04.PasswordChar)
        ' Only PIN digits 3 and 4 are masked with '*'; ChrW(0) means digit 2 shows plainly.
        Assert.Equal(ChrW(0), f.txtAnsyou02.PasswordChar)
        Assert.True(f.btnPwdView.Enabled)
    End Sub

    <Fact>
    Public Sub WrongStartupPasswordShowsTheErrorAndClearsTheBox()
        Reset(WithPassword)
        ' The steps run in order: the wrong password is sent, the error box is closed, then the
        ' dialog is back with an empty box and Enter submits "pw" through OnKeyDown.
        Dim a As New Answers(Login("nope"),
                             ErrorBox("正しいパスワードを入力して下さい。"),
                             Sub(d)
                                 Assert.Same(Forms.startPW, d)
                                 Assert.Equal("", Forms.startPW.txtStartPW.Text)
                                 Forms.startPW.txtStartPW.Text = "pw"
                                 Raise(Forms.startPW.txtStartPW, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                             End Sub)
        Dim f = Start()
        a.Check()
        ' A4=052 loads as "4", which shows the retry reached the main window.
        Assert.Equal("4", f.txtAnsyou04.Text)
    End Sub

    <Fact>
    Public Sub RevealAsksForThePasswordBeforeShowingPinDigits3And4()
        Reset(WithPassword)
        Dim a As New Answers(Login("pw"))
        Dim f = Start()
        a.Check()
        ' A wrong password shows the error, empties the box and leaves the digits masked; Enter
        ' with "pw" then removes both masks.
        a = New Answers(Sub(d)
                            Assert.Same(Forms.ViewPW, d)
                            Forms.ViewPW.txtViewPW.Text = "nope"
                            Forms.ViewPW.btnViewOK.PerformClick()
                        End Sub,
                        ErrorBox("正しいパスワードを入力して下さい。"),
                        Sub(d)
                            Assert.Equal("", Forms.ViewPW.txtViewPW.Text)
                            Assert.Equal("*"c, f.txtAnsyou03.PasswordChar)
                            Forms.ViewPW.txtViewPW.Text = "pw"
                            Raise(Forms.ViewPW.txtViewPW, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                        End Sub)
        f.btnPwdView.PerformClick()
        a.Check()
        Assert.Equal(ChrW(0), f.txtAnsyou03.PasswordChar)
        Assert.Equal(ChrW(0), f.txtAnsyou04.PasswordChar)
    End Sub

    <Fact>
    Public Sub PasswordSettingSetsRefusesAWrongCurrentOneAndRemoves()
        Reset()
        Dim f = Start()
        ' With no password stored, the current-password box is grey; setting "pw" writes
        ' N1=112119, as in WithPassword.
        Dim a As New Answers(Sub(d)
                                 Assert.Same(Forms.PassSetting, d)
                                 Assert.Equal(Color.Gray, Forms.PassSetting.txtNowPW.BackColor)
                                 Forms.PassSetting.txtNewPW.Text = "pw"
                                 Forms.PassSetting.btnTourokuPW.PerformClick()
                                 Forms.PassSetting.btnClsPassSetting.PerformClick()
                             End Sub)
        f.起動パスワード設定PToolStripMenuItem.PerformClick()
        a.Check()
        Assert.Contains("N1=112119", File.ReadAllText(IniPath))

        ' the next start asks for it
        a = New Answers(Login("pw"))
        f = Start()
        a.Check()

        ' A wrong current password is refused with an error, and N1 keeps its old value.
        a = New Answers(Sub(d)
                            Forms.PassSetting.txtNowPW.Text = "nope"
                            Forms.PassSetting.txtNewPW.Text = "other"
                            Forms.PassSetting.btnTourokuPW.PerformClick()
                        End Sub,
                        ErrorBox("現在設定されている正しいパスワードを入力して下さい。"),
                        Sub(d) Forms.PassSetting.btnClsPassSetting.PerformClick())
        f.起動パスワード設定PToolStripMenuItem.PerformClick()
        a.Check()
        Assert.Contains("N1=112119", File.ReadAllText(IniPath))

        ' The right current password with an empty new one removes the startup password.
        a = New Answers(Sub(d)
                            Forms.PassSetting.txtNowPW.Text = "pw"
                            Forms.PassSetting.txtNewPW.Text = ""
                            Forms.PassSetting.btnTourokuPW.PerformClick()
                            Forms.PassSetting.btnClsPassSetting.PerformClick()
                        End Sub)
        f.起動パスワード設定PToolStripMenuItem.PerformClick()
        a.Check()
        ' No answers are queued here, so this start expects no password dialog, and reveal is
        ' disabled again.
        f = Start()
        Assert.False(f.btnPwdView.Enabled)
    End Sub
End Class
