Imports System.IO

''' <summary>Job 10: ヘルプ → シリアル登録 stores the serial in data.ini.</summary>
Public Class SerialSetTests

    <Fact>
    Public Sub RegisteredSerialLandsEncodedUnderS1()
        Reset()
        Dim f = Start()
        ' The step runs while SerialSet is open: its key filter refuses letters and accepts
        ' digits. Registering "1234" writes each character as a three-digit code, giving 049 050
        ' 051 052 under S1, and closes the dialog.
        Dim a As New Answers(Sub(d)
                                 Assert.Same(Forms.SerialSet, d)
                                 Assert.False(Press(Forms.SerialSet.txtSerialSet, "a"c))
                                 Assert.True(Press(Forms.SerialSet.txtSerialSet, "1"c))
                                 Forms.SerialSet.txtSerialSet.Text = "1234"
                                 Forms.SerialSet.btnSNtouroku.PerformClick()
                             End Sub)
        f.シリアル登録SToolStripMenuItem.PerformClick()
        a.Check()
        Assert.False(Forms.SerialSet.Visible)
        Assert.Contains("S1=049050051052", File.ReadAllText(IniPath))
    End Sub
End Class
