''' <summary>
''' A Windows form that lets the user set or change a password kept in data.ini beside the
''' executable, under section "datalist", key "N1". Each handler rebuilds the ini path from PathName
''' and reads that key through the nested kernel32 declarations, trimming the fixed 255-character
''' buffer at its null. The register button decodes the stored value with PwdDec, requires the
''' current-password box to match it, then saves PwdEnc of the new text. An empty stored value marks
''' the no-password state, in which the current-password box is grayed.
''' </summary>
Public Class PassSetting

    Private IniFileName As String
    Private IniGet As Integer
    Private IniGetString As String
    ''' <summary>
    ''' Directory of the running assembly, set when the form is built, so data.ini is always looked
    ''' up next to the program rather than in the working directory.
    ''' </summary>
    Public PathName As String = GetAppPath()

    Public Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName( _
          System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Function

    Private Sub PassSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Str As String = Space(255)

        IniFileName = PathName & "\data.ini"

        'パスワード取得＆登録

        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "N1", "", Str, Len(Str), IniFileName)
        ' The API writes a null-terminated value into the space-filled buffer; InStr finds that
        ' null and Left keeps only the text before it, dropping the padding.
        IniGetString = Strings.Left(Str, InStr(Str, vbNullChar) - 1)

        Select Case IniGetString

            ' An empty or missing key means no password has been set yet, so the current-password
            ' box is grayed and focus goes straight to the new one.
            Case ""

                txtNowPW.Enabled = True

                txtNowPW.BackColor = Color.Gray

                txtNewPW.Select()

            Case Else

        End Select
    End Sub

    Private Sub btnClsPassSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClsPassSetting.Click
        Me.Close()
    End Sub

    Private Sub btnTourokuPW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTourokuPW.Click
        Dim Str As String = Space(255)
        Dim NowPwd As String
        Dim GetPwd As String
        Dim NewPwd As String
        NowPwd = txtNowPW.Text

        IniFileName = PathName & "\data.ini"
        'パスワード取得＆登録
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "N1", "", Str, Len(Str), IniFileName)
        IniGetString = Strings.Left(Str, InStr(Str, vbNullChar) - 1)
        ' With nothing stored, GetPwd is empty, so the check below passes only when the
        ' current-password box is also empty.
        GetPwd = PwdDec(IniGetString)
        '入力パスワードと現在のパスワードを比較
        Select Case GetPwd
            ' A match falls through to the save step; any mismatch clears the new box and stops
            ' without writing.
            Case NowPwd
            Case Else
                txtNewPW.Text = ""
                NowPwd = ""
                GetPwd = ""
                MessageBox.Show("現在設定されている正しいパスワードを入力して下さい。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
        End Select

        ' Each character becomes its three-digit code, so "AB" is saved as "065066"; an empty new
        ' password saves an empty value, which returns the form to the no-password state below.
        NewPwd = PwdEnc(txtNewPW.Text)
        IniFileName = PathName & "\data.ini"

        '登録処理
        IniFileHandler.WritePrivateProfileString("datalist", "N1", NewPwd, IniFileName)
        Select Case NewPwd
            Case ""
                txtNowPW.Enabled = True
                txtNowPW.BackColor = Color.Gray
            Case Else
                txtNowPW.BackColor = Color.White
        End Select
        txtNowPW.Text = ""
        txtNewPW.Text = ""
        NowPwd = ""
        GetPwd = ""
        NewPwd = ""
    End Sub
    '暗号化
    Private Function PwdEnc(ByVal Str As String) As String
        Dim WStr As String = ""
        While Str.Length > 0
            ' Format pads the code to three digits, which keeps every character the same width so
            ' PwdDec can split the text into fixed chunks.
            WStr = WStr & Format(Asc(Str.Substring(0, 1)), "000")
            Str = Str.Substring(1)
        End While
        Return WStr
    End Function
    '複合化
    Private Function PwdDec(ByVal Str As String) As String
        Dim WStr As String = ""
        Dim WChr As String
        While Str.Length > 0
            ' The input length must be a multiple of three; for "065066" the loop reads "065" then
            ' "066" and rebuilds "AB".
            WChr = Str.Substring(0, 3)
            WStr = WStr & Chr(CInt(WChr))
            Str = Str.Substring(3)
        End While
        Return WStr
    End Function

    Private Sub txtNowPW_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNowPW.KeyPress
        Dim Str As String = Space(255)

        IniFileName = PathName & "\data.ini"

        'パスワード取得
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "N1", "", Str, Len(Str), IniFileName)
        IniGetString = Strings.Left(Str, InStr(Str, vbNullChar) - 1)

        Select Case IniGetString
            Case ""


                If (e.KeyChar < "0"c Or e.KeyChar > "0"c) And e.KeyChar <> vbBack Then

                    '0～0と、BackSpaceキー以外の時は、イベントをキャンセルする
                    e.Handled = True
                End If
            Case Else

        End Select
    End Sub
    Public Class IniFileHandler
        ''' <summary>
        ''' The returned-string argument is a preallocated String that the call fills in place, with
        ''' nSize giving its length; the ANSI entry points are used throughout.
        ''' </summary>
        Public Declare Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileStringA" _
         (ByVal lpAppName As String, _
          ByVal lpKeyName As String, _
          ByVal lpDefault As String, _
          ByVal lpReturnedString As String, _
          ByVal nSize As Integer, _
          ByVal lpFileName As String) As Integer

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
End Class
