''' <summary>
''' Startup password prompt. On OK, or on Enter in the text box, it reads N1 from the datalist
''' section of data.ini next to the executable, decodes it with PwdDec and compares it with the
''' typed text. A match closes the form. A mismatch shows an error box, clears the box and refocuses
''' it for another try. Cancel ends the whole program.
''' </summary>
Public Class startPW

    Public PathName As String = GetAppPath()

    Public Class IniFileHandler

        Declare Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Declare Function GetPrivateProfileInt Lib "KERNEL32.DLL" Alias "GetPrivateProfileIntA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer
        Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Declare Function WritePrivateProfileInt Lib "KERNEL32.DLL" Alias "WritePrivateProfileIntA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpInt As Integer, ByVal lpFileName As String) As Integer

    End Class
    Public Shared Function GetAppPath() As String

        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function


    Dim IniFileName As String
    Dim IniGet As Integer
    Dim IniGetString As String

    Private Sub startPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Puts the caret in the password box so the user can type at once.
        txtStartPW.Select()

    End Sub

    Private Sub btnStartOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartOK.Click
        Dim RetString As String
        ' This is a 255-space buffer for the API to fill, and its length goes in as nSize, so a
        ' longer stored value comes back cut short.
        RetString = Space(255)
        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "N1", "", RetString, Len(RetString), IniFileName)
        ' The API ends the value with a null, so keeping the text before the first vbNullChar
        ' gives the value alone. A missing key returns the default "" and ends up as "".
        IniGetString = Strings.Left(RetString, InStr(RetString, vbNullChar) - 1)
        ' The stored value must be three-digit groups, as PwdEnc writes them. For example, a
        ' stored "049050" matches typed "12".
        If txtStartPW.Text = PwdDec(IniGetString) Then
            Me.Close()

        Else

            MessageBox.Show("正しいパスワードを入力して下さい。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtStartPW.Text = ""
            txtStartPW.Select()
        End If
    End Sub

    Private Sub txtStartPW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStartPW.KeyDown
        ' Enter runs the same check as clicking OK.
        If e.KeyCode = Keys.Enter Then
            btnStartOK.PerformClick()
        End If


    End Sub

    'パスワードの暗号化
    Private Function PwdEnc(ByVal Str As String) As String
        Dim tmp As String = ""
        Dim Result_Str As String

        Result_Str = ""
        ' Writes each character as its Asc code padded to three digits, so "A" (65) becomes "065".
        Do Until Str.Length <= 0
            tmp = Format(Asc(Str.Substring(0, 1)), "000")
            Result_Str = Result_Str & tmp
            Str = Str.Substring(1)
        Loop
        Return Result_Str
    End Function

    'パスワードの復号化
    Private Function PwdDec(ByVal Str As String) As String
        Dim tmp As String = ""
        Dim Result_Str As String

        Result_Str = ""
        ' Reads three digits at a time and turns them back into a character with Chr. Input whose
        ' length is not a multiple of three makes Substring throw.
        Do Until Str.Length <= 0
            tmp = Str.Substring(0, 3)
            Result_Str = Result_Str & Chr(CInt(tmp))
            Str = Str.Substring(3)
        Loop
        Return Result_Str
    End Function

    ''' <summary>
    ''' End stops the whole program at once instead of closing only this form.
    ''' </summary>
    Private Sub btnStartCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartCancel.Click
        End

    End Sub
End Class
