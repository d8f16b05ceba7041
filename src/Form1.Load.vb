' Fills the form at load time from data.ini in PathName. Each value is read through
' IniFileHandler.GetPrivateProfileString into one shared 255-character buffer, cut at its first
' null character, passed through PwdDec and written to one text box. Key N1 of section datalist is
' read first and acts as a gate: an empty decoded value grays out and disables btnPwdView, and any
' other value shows the startPW dialog modally and masks txtAnsyou03 and txtAnsyou04 before
' anything else loads. Keys M1, K1, A1 to A4 and P1 then fill their named boxes, followed by the
' 50 card cells of section datalist2. blnFormFirstTime stays True across all of these assignments,
' and IniFileName, IniGet and IniGetString are declared outside this method and reused by every
' read.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads, before it is first shown. Because the dialog opened below is
    ''' modal, the form cannot appear until that dialog closes. This method only reads data.ini and
    ''' never writes to it, so the boxes show the file as it was at load time.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Output buffer for every read in this method. It is sized once and never cleared between
        ' reads. That works because each result is cut at the first null character, not at the end
        ' of the buffer.
        Dim AA1 As String
        ' One decoded security-card cell each. The name is column letter, T, row digit, and
        ' matches key An..Jn and text box txtAn..txtJn.
        Dim AT0 As String
        Dim AT1 As String
        Dim AT2 As String
        Dim AT3 As String
        Dim AT4 As String
        Dim BT0 As String
        Dim BT1 As String
        Dim BT2 As String
        Dim BT3 As String
        Dim BT4 As String
        Dim CT0 As String
        Dim CT1 As String
        Dim CT2 As String
        Dim CT3 As String
        Dim CT4 As String
        Dim DT0 As String
        Dim DT1 As String
        Dim DT2 As String
        Dim DT3 As String
        Dim DT4 As String
        Dim ET0 As String
        Dim ET1 As String
        Dim ET2 As String
        Dim ET3 As String
        Dim ET4 As String
        Dim FT0 As String
        Dim FT1 As String
        Dim FT2 As String
        Dim FT3 As String
        Dim FT4 As String
        Dim GT0 As String
        Dim GT1 As String
        Dim GT2 As String
        Dim GT3 As String
        Dim GT4 As String
        Dim HT0 As String
        Dim HT1 As String
        Dim HT2 As String
        Dim HT3 As String
        Dim HT4 As String
        Dim IT0 As String
        Dim IT1 As String
        Dim IT2 As String
        Dim IT3 As String
        Dim IT4 As String
        Dim JT0 As String
        Dim JT1 As String
        Dim JT2 As String
        Dim JT3 As String
        Dim JT4 As String

        ' The 255 spaces give the buffer its length. Len(AA1) passes that length, 255, to each
        ' call as the room the read may fill, so a stored value and its null terminator have to
        ' fit inside it.
        AA1 = Space$(255)
        ' IniFileName is set to the same path before every read. All reads in this method
        ' therefore go to the one file in PathName.
        IniFileName = PathName & "\data.ini"
        ' N1 is read before any other key because its decoded value decides whether the password
        ' dialog appears. The empty third argument is the default value used when the key is
        ' absent.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "N1", "", AA1, Len(AA1), IniFileName)
        ' The read leaves the text followed by a null character. For a stored "abc", the buffer
        ' starts with "abc" and a null, InStr returns 4, and Left keeps 3 characters. A missing
        ' key puts the null at position 1, so InStr returns 1, Left keeps 0 characters, and the
        ' result is "".
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ' Every stored value in this method, in both sections, goes through PwdDec before use.
        ' data.ini is therefore expected to hold each value in the form PwdDec takes, never as the
        ' text shown on screen.
        Dim N1_data As String = PwdDec(IniGetString)

        ' An empty N1 after decoding means no prompt is shown. The button becomes gray and
        ' unclickable, and all text boxes below are filled straight away.
        If N1_data = "" Then
            btnPwdView.ForeColor = System.Drawing.Color.Gray
            btnPwdView.Enabled = False
        Else  ' パスワードの入力

            ' Load waits here until startPW closes. The reads of M1, K1, the A keys, P1 and the
            ' whole card grid all happen only after that.
            startPW.ShowDialog()
            ' Both masks are set only on this branch. When N1 is empty, txtAnsyou03 and
            ' txtAnsyou04 keep whatever PasswordChar they had before Load, because this method
            ' does not touch them.
            txtAnsyou03.PasswordChar = "*"
            txtAnsyou04.PasswordChar = "*"
        End If
        ' The flag is set True just before the first text box is filled and set back to False
        ' after the last one. Any code that reads it while these Text assignments run sees True,
        ' and code that reads it afterwards sees False.
        blnFormFirstTime = True

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "M1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ' M1 fills txtMise01. IniGetString is emptied after each read so the raw text from the
        ' file does not stay in the shared variable once Load ends. The next read replaces it
        ' anyway.
        Dim mise As String = PwdDec(IniGetString)
        txtMise01.Text = mise
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' K1 fills txtKouza01. It follows the same buffer, cut and decode steps as every other
        ' key.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "K1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        Dim KOUZA As String = PwdDec(IniGetString)
        txtKouza01.Text = KOUZA
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' Key A1 in datalist is separate from key A1 in datalist2, read further down. INI keys
        ' only need to be unique within their section, so this one fills txtAnsyou01 and the other
        ' fills txtA1.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "A1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        Dim A1_data As String = PwdDec(IniGetString)
        txtAnsyou01.Text = A1_data
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "A2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        Dim A2_data As String = PwdDec(IniGetString)
        txtAnsyou02.Text = A2_data
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' A3 and A4 land in the two boxes masked above, but only when N1 was non-empty. This
        ' method sets no mask on txtAnsyou01 or txtAnsyou02.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "A3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        Dim A3_data As String = PwdDec(IniGetString)
        txtAnsyou03.Text = A3_data
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "A4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        Dim A4_data As String = PwdDec(IniGetString)
        txtAnsyou04.Text = A4_data
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' P1 fills txtPowerDirectPW and is the last key read from section datalist. Seven datalist
        ' boxes are filled in all: M1, K1, A1 to A4 and P1.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist", "P1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        Dim P1_data As String = PwdDec(IniGetString)
        txtPowerDirectPW.Text = P1_data
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' Section "datalist2" holds the card grid: columns A to J and rows 0 to 4, giving 10 × 5 =
        ' 50 keys. Key "C3", for example, fills txtC3 through CT3.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "A0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ' AT0 to JT4 each hold one decoded cell only long enough to hand it to its text box.
        ' Nothing later in this method reads them again.
        AT0 = PwdDec(IniGetString)
        txtA0.Text = AT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' The buffer still holds the previous value, because nothing clears it between reads. If
        ' the last value was "abcdef" and this one is "xy", the buffer becomes "xy", a null, then
        ' "def". InStr finds the null at position 3 and Left keeps "xy", so leftover characters
        ' never reach the result.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "A1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        AT1 = PwdDec(IniGetString)
        txtA1.Text = AT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "A2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        AT2 = PwdDec(IniGetString)
        txtA2.Text = AT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "A3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        AT3 = PwdDec(IniGetString)
        txtA3.Text = AT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "A4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        AT4 = PwdDec(IniGetString)
        txtA4.Text = AT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' Reads go column by column, with rows 0 to 4 in each column. The nth read of this section
        ' is therefore the column's position times 5, plus the row, plus 1. B0 is the 6th read,
        ' and C3 is the 14th (2 × 5 + 3 + 1).
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "B0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        BT0 = PwdDec(IniGetString)
        txtB0.Text = BT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "B1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        BT1 = PwdDec(IniGetString)
        txtB1.Text = BT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "B2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        BT2 = PwdDec(IniGetString)
        txtB2.Text = BT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "B3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        BT3 = PwdDec(IniGetString)
        txtB3.Text = BT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "B4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        BT4 = PwdDec(IniGetString)
        txtB4.Text = BT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' A cell whose key is absent or whose decoded value is empty leaves its box empty. The
        ' sequence of reads neither stops nor skips on such a cell.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "C0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        CT0 = PwdDec(IniGetString)
        txtC0.Text = CT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "C1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        CT1 = PwdDec(IniGetString)
        txtC1.Text = CT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "C2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        CT2 = PwdDec(IniGetString)
        txtC2.Text = CT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "C3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        CT3 = PwdDec(IniGetString)
        txtC3.Text = CT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "C4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        CT4 = PwdDec(IniGetString)
        txtC4.Text = CT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' A datalist2 section with only some keys still loads. Each missing key returns the ""
        ' default through the same cut, so only those cells stay empty.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "D0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        DT0 = PwdDec(IniGetString)
        txtD0.Text = DT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "D1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        DT1 = PwdDec(IniGetString)
        txtD1.Text = DT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "D2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        DT2 = PwdDec(IniGetString)
        txtD2.Text = DT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "D3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        DT3 = PwdDec(IniGetString)
        txtD3.Text = DT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "D4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        DT4 = PwdDec(IniGetString)
        txtD4.Text = DT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' Each block differs from the others only in its key string, variable and text box. To add
        ' or move a cell, all three must agree, because the key string, not the variable name, is
        ' what is looked up in the file.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "E0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ET0 = PwdDec(IniGetString)
        txtE0.Text = ET0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "E1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ET1 = PwdDec(IniGetString)
        txtE1.Text = ET1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "E2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ET2 = PwdDec(IniGetString)
        txtE2.Text = ET2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "E3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ET3 = PwdDec(IniGetString)
        txtE3.Text = ET3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "E4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        ET4 = PwdDec(IniGetString)
        txtE4.Text = ET4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' F0 is the 26th read of the section (5 × 5 + 0 + 1), the first of the last five columns.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "F0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        FT0 = PwdDec(IniGetString)
        txtF0.Text = FT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "F1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        FT1 = PwdDec(IniGetString)
        txtF1.Text = FT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "F2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        FT2 = PwdDec(IniGetString)
        txtF2.Text = FT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "F3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        FT3 = PwdDec(IniGetString)
        txtF3.Text = FT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "F4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        FT4 = PwdDec(IniGetString)
        txtF4.Text = FT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "G0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        GT0 = PwdDec(IniGetString)
        txtG0.Text = GT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "G1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        GT1 = PwdDec(IniGetString)
        txtG1.Text = GT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "G2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        GT2 = PwdDec(IniGetString)
        txtG2.Text = GT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "G3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        GT3 = PwdDec(IniGetString)
        txtG3.Text = GT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "G4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        GT4 = PwdDec(IniGetString)
        txtG4.Text = GT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' H0 is the 36th read (7 × 5 + 0 + 1). The layout follows the same column-then-row order
        ' as the reads before it.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "H0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        HT0 = PwdDec(IniGetString)
        txtH0.Text = HT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "H1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        HT1 = PwdDec(IniGetString)
        txtH1.Text = HT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "H2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        HT2 = PwdDec(IniGetString)
        txtH2.Text = HT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "H3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        HT3 = PwdDec(IniGetString)
        txtH3.Text = HT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "H4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        HT4 = PwdDec(IniGetString)
        txtH4.Text = HT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "I0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        IT0 = PwdDec(IniGetString)
        txtI0.Text = IT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "I1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        IT1 = PwdDec(IniGetString)
        txtI1.Text = IT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "I2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        IT2 = PwdDec(IniGetString)
        txtI2.Text = IT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "I3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        IT3 = PwdDec(IniGetString)
        txtI3.Text = IT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "I4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        IT4 = PwdDec(IniGetString)
        txtI4.Text = IT4
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        ' Column J is the tenth and last column. J0 is the 46th read (9 × 5 + 0 + 1), and J4 is
        ' the 50th.
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "J0", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        JT0 = PwdDec(IniGetString)
        txtJ0.Text = JT0
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "J1", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        JT1 = PwdDec(IniGetString)
        txtJ1.Text = JT1
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "J2", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        JT2 = PwdDec(IniGetString)
        txtJ2.Text = JT2
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "J3", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        JT3 = PwdDec(IniGetString)
        txtJ3.Text = JT3
        IniGetString = ""

        IniFileName = PathName & "\data.ini"
        IniGet = IniFileHandler.GetPrivateProfileString("datalist2", "J4", "", AA1, Len(AA1), IniFileName)
        IniGetString = Strings.Left(AA1, (InStr(AA1, vbNullChar) - 1))
        JT4 = PwdDec(IniGetString)
        ' txtJ4 is the last box filled. Every Text assignment in this method has run before
        ' blnFormFirstTime is cleared below.
        txtJ4.Text = JT4
        IniGetString = ""

        ' The flag is cleared only after all 57 text boxes are filled: 7 from datalist and 50 from
        ' datalist2.
        blnFormFirstTime = False

        ' Selecting PictureBox1 moves focus off the text boxes. As a result, no box starts with a
        ' caret or selected text when the form appears.
        PictureBox1.Select()

    End Sub

End Class
