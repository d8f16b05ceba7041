''' <summary>
''' Dialog that asks for the startup password before unmasking PIN digits 3 and 4 on Form1. OK reads
''' key N1 of section datalist from data.ini under Form1.PathName into a 255-character buffer and
''' keeps the text before the first null character. It then compares the typed text with
''' Form1.PwdDec of that value. On a match it clears both PasswordChar masks and closes; otherwise
''' it shows an error, empties the box and refocuses it. Enter in the box presses OK, and Cancel
''' just closes.
''' </summary>
Public Class ViewPW

    Private Sub ViewPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtViewPW.Select()

    End Sub

    Private Sub btnViewOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewOK.Click
        Dim RetString As String
        Dim IniGetString As String
        RetString = Space(255)
        Form1.IniFileHandler.GetPrivateProfileString("datalist", "N1", "", RetString, Len(RetString), Form1.PathName & "\data.ini")
        IniGetString = Strings.Left(RetString, InStr(RetString, vbNullChar) - 1)
        If txtViewPW.Text = Form1.PwdDec(IniGetString) Then
            '暗証番号の下二桁を表示
            Form1.txtAnsyou03.PasswordChar = vbNullChar
            Form1.txtAnsyou04.PasswordChar = vbNullChar
            Me.Close()

        Else

            MessageBox.Show("正しいパスワードを入力して下さい。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtViewPW.Text = ""
            txtViewPW.Select()
        End If
    End Sub

    Private Sub txtViewPW_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtViewPW.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnViewOK.PerformClick()
        End If

    End Sub

    Private Sub btnViewCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewCancel.Click
        Me.Close()

    End Sub
End Class
