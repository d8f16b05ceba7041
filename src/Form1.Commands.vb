Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '----------------------------------------define----------------------------------------
    'page
    'pathname
    Dim IniFileName As String
    Dim IniGet As Integer
    Dim IniGetString As String
    ''' <summary>
    ''' The field initializer runs while Form1 is being constructed, so PathName already holds a
    ''' value before Form1_Load or btnPwdView_Click append "\data.ini" to it.
    ''' </summary>
    Public PathName As String = startPW.GetAppPath()

    ''' <summary>
    ''' The branch code in this box and txtKouza01 are joined by btnInsert01_Click.
    ''' </summary>
    Friend WithEvents txtMise01 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' P1 from data.ini is shown here, and btnInsert03_Click copies this text.
    ''' </summary>
    Friend WithEvents txtPowerDirectPW As System.Windows.Forms.TextBox


    ''' <summary>
    ''' The callers pass a string pre-filled with spaces as lpReturnedString and read the value back
    ''' out of it. Because the "A" entry points are used, text is exchanged in the ANSI code page.
    ''' </summary>
    Public Class IniFileHandler
        '上記で必要な関数を宣言する 
        Public Declare Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileStringA" _
                (ByVal lpAppName As String, _
                ByVal lpKeyName As String, _
                ByVal lpDefault As String, _
                ByVal lpReturnedString As String, _
                ByVal nSize As Integer, _
                ByVal lpFileName As String) As Integer
        ''' <summary>
        ''' This returns the key's value as an integer, or nDefault when the key is absent.
        ''' </summary>
        Public Declare Function GetPrivateProfileInt Lib "KERNEL32.DLL" Alias "GetPrivateProfileIntA" _
                (ByVal lpAppName As String, _
                ByVal lpKeyName As String, _
                ByVal nDefault As Integer, _
                ByVal lpFileName As String) As Integer
        Public Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileStringA" _
                (ByVal lpAppName As String, _
                ByVal lpKeyName As String, _
                ByVal lpString As String, _
                ByVal lpFileName As String) As Integer
        Public Declare Function WritePrivateProfileInt Lib "KERNEL32.DLL" Alias "WritePrivateProfileIntA" _
                (ByVal lpAppName As String, _
                ByVal lpKeyName As String, _
                ByVal lpInt As Integer, _
                ByVal lpFileName As String) As Integer
    End Class

    '----------------------------------------txtSecretの入力制限----------------------------------------
    Private Sub txtSec01_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSec01.KeyPress

        '0～4の数字が入力された時と bs,a～i大小文字だけの時 以外
        If (e.KeyChar < "0"c Or "4"c < e.KeyChar) And _
            e.KeyChar <> "a"c And _
            e.KeyChar <> "b"c And _
            e.KeyChar <> "c"c And _
            e.KeyChar <> "d"c And _
            e.KeyChar <> "e"c And _
            e.KeyChar <> "f"c And _
            e.KeyChar <> "g"c And _
            e.KeyChar <> "h"c And _
            e.KeyChar <> "i"c And _
            e.KeyChar <> "j"c And _
            e.KeyChar <> "A"c And _
            e.KeyChar <> "B"c And _
            e.KeyChar <> "C"c And _
            e.KeyChar <> "D"c And _
            e.KeyChar <> "E"c And _
            e.KeyChar <> "F"c And _
            e.KeyChar <> "G"c And _
            e.KeyChar <> "H"c And _
            e.KeyChar <> "I"c And _
            e.KeyChar <> "J"c And _
            e.KeyChar <> "l"c And _
            e.KeyChar <> "L"c And _
            e.KeyChar <> vbBack Then

            'キーイベントをキャンセルする
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' This box has the same filter as txtSec01. It accepts 0 to 4, a to j, A to J, l, L and
    ''' Backspace, which is more than the Japanese comment lists.
    ''' </summary>
    Private Sub txtSec02_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSec02.KeyPress

        '0～4の数字が入力された時と bs,a～i大小文字だけの時 以外
        If (e.KeyChar < "0"c Or "4"c < e.KeyChar) And _
            e.KeyChar <> "a"c And _
            e.KeyChar <> "b"c And _
            e.KeyChar <> "c"c And _
            e.KeyChar <> "d"c And _
            e.KeyChar <> "e"c And _
            e.KeyChar <> "f"c And _
            e.KeyChar <> "g"c And _
            e.KeyChar <> "h"c And _
            e.KeyChar <> "i"c And _
            e.KeyChar <> "j"c And _
            e.KeyChar <> "A"c And _
            e.KeyChar <> "B"c And _
            e.KeyChar <> "C"c And _
            e.KeyChar <> "D"c And _
            e.KeyChar <> "E"c And _
            e.KeyChar <> "F"c And _
            e.KeyChar <> "G"c And _
            e.KeyChar <> "H"c And _
            e.KeyChar <> "I"c And _
            e.KeyChar <> "J"c And _
            e.KeyChar <> "l"c And _
            e.KeyChar <> "L"c And _
            e.KeyChar <> vbBack Then

            'キーイベントをキャンセルする
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' This box has the same filter as txtSec01 and txtSec02. Any other key is marked Handled, so
    ''' it never reaches the box.
    ''' </summary>
    Private Sub txtSec03_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSec03.KeyPress

        '0～4の数字が入力された時と bs,a～i大小文字だけの時 以外
        If (e.KeyChar < "0"c Or "4"c < e.KeyChar) And _
            e.KeyChar <> "a"c And _
            e.KeyChar <> "b"c And _
            e.KeyChar <> "c"c And _
            e.KeyChar <> "d"c And _
            e.KeyChar <> "e"c And _
            e.KeyChar <> "f"c And _
            e.KeyChar <> "g"c And _
            e.KeyChar <> "h"c And _
            e.KeyChar <> "i"c And _
            e.KeyChar <> "j"c And _
            e.KeyChar <> "A"c And _
            e.KeyChar <> "B"c And _
            e.KeyChar <> "C"c And _
            e.KeyChar <> "D"c And _
            e.KeyChar <> "E"c And _
            e.KeyChar <> "F"c And _
            e.KeyChar <> "G"c And _
            e.KeyChar <> "H"c And _
            e.KeyChar <> "I"c And _
            e.KeyChar <> "J"c And _
            e.KeyChar <> "l"c And _
            e.KeyChar <> "L"c And _
            e.KeyChar <> vbBack Then

            'キーイベントをキャンセルする
            e.Handled = True
        End If

    End Sub

    '----------------------------------------Output button----------------------------------------

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        End
    End Sub

#Region "改行Addクリック処理"


#End Region

    '----------------------------------------ログインパスワード入力----------------------------------------
    Private Sub txtPowerDirectPW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPowerDirectPW.TextChanged
        ' This is the same unsaved-change marker used by the card boxes. While Form1_Load is
        ' writing P1 into this box the flag is True, so loading does not turn the form pink.
        If blnFormFirstTime = False Then
            Me.BackColor = Color.Pink
        End If

    End Sub

    '----------------------------------------リンク PictureBox1----------------------------------------
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Const linkpass As String = "http://redesign.shinseibank.com/index_jpn.htm"

        ' Process.Start hands the fixed address to the shell, which opens it in the user's default
        ' handler.
        Call System.Diagnostics.Process.Start(linkpass)

    End Sub
    ''----------------------------------------バージョン情報VToolStripMenuItem----------------------------------------
    Private Sub バージョン情報VToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報VToolStripMenuItem.Click
        ' ShowDialog is modal, so this handler returns only after the dialog closes.
        version.ShowDialog()
    End Sub
    '----------------------------------------PWD処理----------------------------------------
    Private Sub 起動パスワード設定PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 起動パスワード設定PToolStripMenuItem.Click
        PassSetting.ShowDialog()

    End Sub
    ''' <summary>
    ''' Form1_Load disables this button when N1 decodes empty at startup. This handler reads N1 from
    ''' the file again at click time.
    ''' </summary>
    Private Sub btnPwdView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPwdView.Click
        'ini指定
        Dim Buffer As String = Space(255)                         ' バッファ作成
        Dim tempStr As String                                     ' 複合化した値をいれる
        ' The ini path is rebuilt on each click from PathName.
        IniFileName = PathName & "\data.ini"
        'パスワード取得処理
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "N1", "", Buffer, Len(Buffer), IniFileName)
        ' The value is cut at the first null, so the padding spaces left after it are not taken.
        IniGetString = Strings.Left(Buffer, InStr(Buffer, vbNullChar) - 1)
        ' パスワードの複合化
        tempStr = PwdDec(IniGetString)
        ' パスワード未設定時の処理
        If tempStr = "" Then
            ' A PasswordChar of vbNullChar turns masking off, so the stored passwords appear in
            ' plain text without any dialog.
            txtAnsyou03.PasswordChar = vbNullChar
            txtAnsyou04.PasswordChar = vbNullChar
        Else
            ' This is modal, and what happens to the boxes afterwards is up to ViewPW.
            ViewPW.ShowDialog()
        End If
    End Sub
    Private Sub シリアル登録SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles シリアル登録SToolStripMenuItem.Click
        SerialSet.ShowDialog()

    End Sub

    '---------------------------------------------------

    ' 暗号化
    Private Function PwdEnc(ByVal Str As String) As String

        Dim EncStr As String                                ' 暗号化文字

        ' This starts from "" so that an empty Str gives back an empty string.
        PwdEnc = ""
        EncStr = ""

        'パスワードを1文字ずつ暗号化し、一つの文字列とする
        Do While Str.Length > 0
            ' Asc gives the character's code, and Format pads it to three digits, so "ab" becomes
            ' "097" and then "097098". PwdDec relies on this fixed width of three.
            EncStr = EncStr & Format(Asc(Str.Substring(0, 1)), "000")
            ' Dropping the first character shortens Str by one each pass, which ends the loop.
            Str = Str.Substring(1)
        Loop
        PwdEnc = EncStr

    End Function

    ' 復号化
    Friend Function PwdDec(ByVal Str As String) As String
        Dim tempchar As String                               ' 文字作成用
        Dim DecStr As String                                ' 復号文字


        ' When Str is empty the loop does not run, so the result is "". This is how a missing ini
        ' key decodes.
        PwdDec = ""
        DecStr = ""

        Do While Str.Length > 0
            ' Str must have a length that is a multiple of 3. If fewer than three characters are
            ' left, Substring raises ArgumentOutOfRangeException.
            tempchar = Str.Substring(0, 3)                  ' 1文字取り出し
            ' CInt("097") gives 97 and Chr(97) gives "a", so "097098" decodes back to "ab".
            DecStr = DecStr & Chr(CInt(tempchar))           ' パスワードの復号
            Str = Str.Substring(3)
        Loop
        PwdDec = DecStr

    End Function

#Region "シリアル番号"


#End Region


    Private Sub btnInsert03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert03.Click
        ' SetDataObject without the copy flag leaves the text on the clipboard only while the
        ' application runs.
        Clipboard.SetDataObject(Me.txtPowerDirectPW.Text)

    End Sub

    Private Sub btnInsert01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert01.Click

        ' Both operands are strings, so + joins them with no separator. For example, "123" and
        ' "4567" give "1234567".
        Clipboard.SetDataObject(Me.txtMise01.Text + Me.txtKouza01.Text)
    End Sub

End Class
