' Collects and stores a set of numeric and single-character entries typed into the form's text
' boxes. Each box's TextChanged handler screens or upper-cases its text and then moves focus
' forward. Entry runs from txtMise01 to txtKouza01, through txtAnsyou01 to txtAnsyou04 to
' txtPowerDirectPW, and across the grid of boxes txtA0 to txtJ4 row by row. Once blnFormFirstTime
' is False, any keystroke or text change turns the form Pink. btnTouroku passes each of these
' boxes through PwdEnc, writes the results into data.ini under PathName, and turns the form
' LightGray, so the color shows whether there are edits that have not been written.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' End stops the program at once, and nothing typed on the form is written to data.ini along
    ''' this path, so Pink edits are lost unless btnTouroku was clicked first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End

    End Sub


    ''' <summary>
    ''' Writes 57 values: seven to section "datalist" and fifty to section "datalist2", ten letters
    ''' A to J times five digits 0 to 4. Each value is the PwdEnc result for the matching box, so
    ''' data.ini holds PwdEnc output rather than the typed text. A reader of data.ini must use the
    ''' same section and key names to get each value back.
    ''' </summary>
    Private Sub btnTouroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTouroku.Click
        ' The path is rebuilt before every write from PathName, so each call targets the same
        ' data.ini as long as PathName does not change during the click.
        IniFileName = PathName & "\data.ini"
        ' The key names tie each box to its place in the file, for example txtMise01 to M1 and
        ' txtKouza01 to K1. Renaming a key here without changing whatever reads the file would
        ' orphan the stored value.
        Call IniFileHandler.WritePrivateProfileString("datalist", "M1", PwdEnc(txtMise01.Text), IniFileName)

        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist", "K1", PwdEnc(txtKouza01.Text), IniFileName)

        IniFileName = PathName & "\data.ini"
        ' The four single-digit boxes go to A1 to A4 in "datalist", in the same order as focus
        ' moves through them.
        Call IniFileHandler.WritePrivateProfileString("datalist", "A1", PwdEnc(txtAnsyou01.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist", "A2", PwdEnc(txtAnsyou02.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist", "A3", PwdEnc(txtAnsyou03.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist", "A4", PwdEnc(txtAnsyou04.Text), IniFileName)

        IniFileName = PathName & "\data.ini"
        ' The box reached after txtAnsyou04 is stored as P1, the last key of the "datalist"
        ' section.
        Call IniFileHandler.WritePrivateProfileString("datalist", "P1", PwdEnc(txtPowerDirectPW.Text), IniFileName)

        IniFileName = PathName & "\data.ini"
        ' "datalist2" reuses key names such as A1 that also appear in "datalist", for example A1
        ' here holds txtA1 while A1 there holds txtAnsyou01. They stay separate only because the
        ' section names differ, so the section argument must be kept right when editing these
        ' lines.
        Call IniFileHandler.WritePrivateProfileString("datalist2", "A0", PwdEnc(txtA0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "A1", PwdEnc(txtA1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "A2", PwdEnc(txtA2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "A3", PwdEnc(txtA3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "A4", PwdEnc(txtA4.Text), IniFileName)

        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "B0", PwdEnc(txtB0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "B1", PwdEnc(txtB1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "B2", PwdEnc(txtB2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "B3", PwdEnc(txtB3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "B4", PwdEnc(txtB4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "C0", PwdEnc(txtC0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "C1", PwdEnc(txtC1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "C2", PwdEnc(txtC2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "C3", PwdEnc(txtC3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "C4", PwdEnc(txtC4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "D0", PwdEnc(txtD0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "D1", PwdEnc(txtD1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "D2", PwdEnc(txtD2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "D3", PwdEnc(txtD3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "D4", PwdEnc(txtD4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "E0", PwdEnc(txtE0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "E1", PwdEnc(txtE1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "E2", PwdEnc(txtE2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "E3", PwdEnc(txtE3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "E4", PwdEnc(txtE4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "F0", PwdEnc(txtF0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "F1", PwdEnc(txtF1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "F2", PwdEnc(txtF2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "F3", PwdEnc(txtF3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "F4", PwdEnc(txtF4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "G0", PwdEnc(txtG0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "G1", PwdEnc(txtG1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "G2", PwdEnc(txtG2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "G3", PwdEnc(txtG3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "G4", PwdEnc(txtG4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "H0", PwdEnc(txtH0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "H1", PwdEnc(txtH1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "H2", PwdEnc(txtH2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "H3", PwdEnc(txtH3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "H4", PwdEnc(txtH4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        ' Grid keys are the box name without the txt prefix, for example txtI0 to I0, so a grid
        ' cell's key can be read off its control name.
        Call IniFileHandler.WritePrivateProfileString("datalist2", "I0", PwdEnc(txtI0.Text), IniFileName)

        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "I1", PwdEnc(txtI1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "I2", PwdEnc(txtI2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "I3", PwdEnc(txtI3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "I4", PwdEnc(txtI4.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "J0", PwdEnc(txtJ0.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "J1", PwdEnc(txtJ1.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "J2", PwdEnc(txtJ2.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "J3", PwdEnc(txtJ3.Text), IniFileName)
        IniFileName = PathName & "\data.ini"
        Call IniFileHandler.WritePrivateProfileString("datalist2", "J4", PwdEnc(txtJ4.Text), IniFileName)

        ' LightGray is set after the last write, whatever the write calls return. Any later
        ' keystroke or TextChanged with blnFormFirstTime False turns the form Pink again.
        BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Each txtAnsyou box moves focus to the next box on any text change, so typing "12" into
    ''' txtAnsyou01 leaves "1" there and sends "2" into txtAnsyou02.
    ''' </summary>
    Private Sub txtAnsyou01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnsyou01.TextChanged

        ' While blnFormFirstTime is True, text set into the box also raises TextChanged but leaves
        ' the color alone, so those changes do not mark the form as edited.
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' KeyPress only screens typed keys, so this check is what catches pasted text. IsNumeric
        ' is also False for an empty box, so the reset also runs when the box is emptied.
        If (Not IsNumeric(txtAnsyou01.Text)) Then
            txtAnsyou01.Text = Nothing

        End If

        ' Focus moves even when the change was a backspace or the reset above, so backspace in
        ' this box always sends focus forward to txtAnsyou02.
        txtAnsyou02.Select()

    End Sub
    ''' <summary>
    ''' Same pattern as txtAnsyou01: mark edited, clear non-numeric text, then advance.
    ''' </summary>
    Private Sub txtAnsyou02_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnsyou02.TextChanged

        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' A pasted value such as "-5" or "1.5" passes IsNumeric and is kept here, since only the
        ' text as a whole is checked.
        If (Not IsNumeric(txtAnsyou02.Text)) Then
            txtAnsyou02.Text = Nothing

        End If

        ' Any change, including clearing, moves focus to txtAnsyou03.
        txtAnsyou03.Select()

    End Sub

    ''' <summary>
    ''' Third box in the chain.
    ''' </summary>
    Private Sub txtAnsyou03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnsyou03.TextChanged

        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        If (Not IsNumeric(txtAnsyou03.Text)) Then
            txtAnsyou03.Text = Nothing

        End If

        ' Any change moves focus to txtAnsyou04.
        txtAnsyou04.Select()

    End Sub

    ''' <summary>
    ''' Last box in the chain. After it, focus leaves the group for txtPowerDirectPW.
    ''' </summary>
    Private Sub txtAnsyou04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnsyou04.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        If (Not IsNumeric(txtAnsyou04.Text)) Then
            txtAnsyou04.Text = Nothing

        End If

        ' txtPowerDirectPW is the box stored as P1, so the four boxes lead straight into it.
        txtPowerDirectPW.Select()
    End Sub

    ''' <summary>
    ''' Runs before the character reaches the box. Setting e.Handled to True drops the key, so only
    ''' the digits 0 to 9 and backspace are let through.
    ''' </summary>
    Private Sub txtAnsyou01_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAnsyou01.KeyPress
        ' The color turns Pink before filtering, so even a rejected key such as "x" marks the form
        ' as edited.
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        Dim strKeyPress As Char

        strKeyPress = e.KeyChar
        ' Dash and dot would also fall into the final Else. Their separate branches give the same
        ' result, so reordering these tests does not change which keys are accepted.
        If strKeyPress = "-"c Then
            ' Ignore dash.
            e.Handled = True
        ElseIf strKeyPress = "."c Then
            ' Ignore dot.
            e.Handled = True
        ElseIf strKeyPress >= "0"c AndAlso strKeyPress <= "9"c Then
            ' Handle digits 0 through 9.
            Return
        ElseIf strKeyPress = vbBack Then
            ' Handle backspaces.
            Return
        Else
            ' Don't allow other characters.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Entry starts here. A typed value advances only at exactly three characters, and a pasted
    ''' non-numeric value is cleared to length 0, so focus stays put.
    ''' </summary>
    Private Sub txtMise01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMise01.TextChanged

        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' IsNumeric checks the whole string, so a paste such as "-12" survives here even though
        ' KeyPress would refuse a typed dash.
        If (Not IsNumeric(txtMise01.Text)) Then
            txtMise01.Text = Nothing

        End If
        ' Focus moves on to txtKouza01 only when the length is exactly 3. Typing a fourth
        ' character, or deleting back to 2, leaves focus where it is.
        If txtMise01.Text.Length = 3 Then

            txtKouza01.Select()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Same digit-and-backspace filter as txtAnsyou01_KeyPress. Marking Pink comes first, so
    ''' rejected keys still mark the form.
    ''' </summary>
    Private Sub txtMise01_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMise01.KeyPress
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        Dim strKeyPress As Char

        ' For example, pressing "a" reaches the Else and is dropped, pressing "7" returns with
        ' e.Handled False so the box receives it, and pressing "." is dropped by its own branch.
        strKeyPress = e.KeyChar
        If strKeyPress = "-"c Then
            ' Ignore dash.
            e.Handled = True
        ElseIf strKeyPress = "."c Then
            ' Ignore dot.
            e.Handled = True
        ElseIf strKeyPress >= "0"c AndAlso strKeyPress <= "9"c Then
            ' Handle digits 0 through 9.
            Return
        ElseIf strKeyPress = vbBack Then
            ' Handle backspaces.
            Return
        Else
            ' Don't allow other characters.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Second stop in entry order. Typed input reaches seven characters only through the KeyPress
    ''' filter below, and after that focus moves to the first txtAnsyou box.
    ''' </summary>
    Private Sub txtKouza01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKouza01.TextChanged

        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' The same whole-string IsNumeric check as txtMise01: pasted numeric text is kept, and
        ' anything else empties the box.
        If (Not IsNumeric(txtKouza01.Text)) Then
            txtKouza01.Text = Nothing

        End If
        ' Focus jumps to the first PIN box only when the account box holds exactly 7 characters.
        If txtKouza01.Text.Length = 7 Then
            txtAnsyou01.Select()
        Else

        End If
    End Sub
    ''' <summary>
    ''' Same filter as txtMise01_KeyPress. Only 0 to 9 and backspace reach the box when typed, and
    ''' every key, even a rejected one, turns the form Pink.
    ''' </summary>
    Private Sub txtKouza01_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKouza01.KeyPress
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        Dim strKeyPress As Char

        ' The key is copied out of the event args and tested once. Returning early leaves
        ' e.Handled False, which lets the key through.
        strKeyPress = e.KeyChar
        If strKeyPress = "-"c Then
            ' Ignore dash.
            e.Handled = True
        ElseIf strKeyPress = "."c Then
            ' Ignore dot.
            e.Handled = True
        ElseIf strKeyPress >= "0"c AndAlso strKeyPress <= "9"c Then
            ' Handle digits 0 through 9.
            Return
        ElseIf strKeyPress = vbBack Then
            ' Handle backspaces.
            Return
        Else
            ' Don't allow other characters.
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Grid cell handler. Every txt[A-J][0-4] box follows the same pattern: mark the form edited,
    ''' upper-case the text, then move focus to the next box along the row.
    ''' </summary>
    Private Sub txtA0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' UCase only changes letter case, so digits and symbols pass unchanged. For example,
        ' typing "k" becomes "K" before focus moves to txtB0, and the stored value is always the
        ' upper-case form.
        txtA0.Text = UCase(txtA0.Text)
        ' Grid entry runs across a row, A0 to B0 to C0 and so on, not down a column. The box names
        ' decide the order, and focus moves after any change, including clearing the box.
        txtB0.Select()
    End Sub

    ''' <summary>
    ''' Grid cells advance on any change, so typing two characters in txtA1 leaves one in txtA1 and
    ''' the second lands in txtB1.
    ''' </summary>
    Private Sub txtA1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA1.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' Rewriting Text with its upper-case form happens before the Select below, so the box
        ' already holds the final text when focus leaves.
        txtA1.Text = UCase(txtA1.Text)
        ' Row 1 runs A1 to B1 and so on, in the same left-to-right order as row 0.
        txtB1.Select()
    End Sub

    ''' <summary>
    ''' Same cell pattern for row 2.
    ''' </summary>
    Private Sub txtA2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA2.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtA2.Text = UCase(txtA2.Text)
        ' Row 2 runs left to right.
        txtB2.Select()
    End Sub

    ''' <summary>
    ''' Same cell pattern for row 3.
    ''' </summary>
    Private Sub txtA3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA3.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtA3.Text = UCase(txtA3.Text)
        ' Row 3 runs left to right.
        txtB3.Select()
    End Sub

    ''' <summary>
    ''' Same cell pattern for row 4.
    ''' </summary>
    Private Sub txtA4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA4.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' Upper-cases the cell's text, so a lower-case letter typed in txtA4 is stored as upper
        ' case.
        txtA4.Text = UCase(txtA4.Text)
        ' Row 4 runs left to right.
        txtB4.Select()
    End Sub

    ''' <summary>
    ''' Column B, row 0: edits here are reached from txtA0 and pass on to txtC0.
    ''' </summary>
    Private Sub txtB0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtB0.Text = UCase(txtB0.Text)
        ' Next box in row 0.
        txtC0.Select()
    End Sub

    ''' <summary>
    ''' Column B, row 1.
    ''' </summary>
    Private Sub txtB1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB1.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtB1.Text = UCase(txtB1.Text)
        ' Moves to column C of row 1. Backspace also triggers this, so focus never steps back to
        ' an earlier cell.
        txtC1.Select()
    End Sub

    ''' <summary>
    ''' Column B, row 2.
    ''' </summary>
    Private Sub txtB2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB2.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtB2.Text = UCase(txtB2.Text)
        ' Moves to column C of row 2.
        txtC2.Select()
    End Sub

    ''' <summary>
    ''' Column B, row 3.
    ''' </summary>
    Private Sub txtB3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB3.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtB3.Text = UCase(txtB3.Text)
        ' Moves to column C of row 3.
        txtC3.Select()
    End Sub

    ''' <summary>
    ''' Column B, row 4.
    ''' </summary>
    Private Sub txtB4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB4.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtB4.Text = UCase(txtB4.Text)
        ' Moves to column C of row 4.
        txtC4.Select()
    End Sub

    ''' <summary>
    ''' Column C, row 0.
    ''' </summary>
    Private Sub txtC0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtC0.Text = UCase(txtC0.Text)
        ' Row 0 continues to column D.
        txtD0.Select()
    End Sub

    ''' <summary>
    ''' Column C, row 1.
    ''' </summary>
    Private Sub txtC1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC1.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtC1.Text = UCase(txtC1.Text)
        ' Moves to column D of row 1.
        txtD1.Select()
    End Sub

    ''' <summary>
    ''' Column C, row 2.
    ''' </summary>
    Private Sub txtC2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC2.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtC2.Text = UCase(txtC2.Text)
        ' Moves to column D of row 2.
        txtD2.Select()
    End Sub

    ''' <summary>
    ''' Column C, row 3.
    ''' </summary>
    Private Sub txtC3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC3.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtC3.Text = UCase(txtC3.Text)
        ' Moves to column D of row 3.
        txtD3.Select()
    End Sub

    ''' <summary>
    ''' Column C, row 4.
    ''' </summary>
    Private Sub txtC4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC4.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtC4.Text = UCase(txtC4.Text)
        ' Moves to column D of row 4.
        txtD4.Select()
    End Sub

    ''' <summary>
    ''' Column D, row 0.
    ''' </summary>
    Private Sub txtD0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtD0.Text = UCase(txtD0.Text)
        ' Row 0 continues to column E.
        txtE0.Select()
    End Sub

    ''' <summary>
    ''' Column D, row 1.
    ''' </summary>
    Private Sub txtD1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD1.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtD1.Text = UCase(txtD1.Text)
        ' Moves to column E of row 1.
        txtE1.Select()
    End Sub

    ''' <summary>
    ''' Column D, row 2.
    ''' </summary>
    Private Sub txtD2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD2.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtD2.Text = UCase(txtD2.Text)
        ' Moves to column E of row 2.
        txtE2.Select()
    End Sub

    ''' <summary>
    ''' Column D, row 3.
    ''' </summary>
    Private Sub txtD3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD3.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtD3.Text = UCase(txtD3.Text)
        ' Moves to column E of row 3.
        txtE3.Select()
    End Sub

    ''' <summary>
    ''' Column D, row 4.
    ''' </summary>
    Private Sub txtD4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD4.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtD4.Text = UCase(txtD4.Text)
        ' Moves to column E of row 4.
        txtE4.Select()
    End Sub

    ''' <summary>
    ''' Column E, row 0.
    ''' </summary>
    Private Sub txtE0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtE0.Text = UCase(txtE0.Text)
        ' Row 0 continues to column F.
        txtF0.Select()
    End Sub

    ''' <summary>
    ''' Column E, row 1.
    ''' </summary>
    Private Sub txtE1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE1.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtE1.Text = UCase(txtE1.Text)
        ' Moves to column F of row 1.
        txtF1.Select()
    End Sub

    ''' <summary>
    ''' Column E, row 2.
    ''' </summary>
    Private Sub txtE2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE2.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtE2.Text = UCase(txtE2.Text)
        ' Moves to column F of row 2.
        txtF2.Select()
    End Sub

    ''' <summary>
    ''' Column E, row 3.
    ''' </summary>
    Private Sub txtE3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE3.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtE3.Text = UCase(txtE3.Text)
        ' Moves to column F of row 3.
        txtF3.Select()
    End Sub

    ''' <summary>
    ''' Column E, row 4.
    ''' </summary>
    Private Sub txtE4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE4.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtE4.Text = UCase(txtE4.Text)
        ' Moves to column F of row 4.
        txtF4.Select()
    End Sub

    ''' <summary>
    ''' Column F, row 0.
    ''' </summary>
    Private Sub txtF0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtF0.Text = UCase(txtF0.Text)
        ' Row 0 continues to column G.
        txtG0.Select()
    End Sub

    ''' <summary>
    ''' Column F, row 1.
    ''' </summary>
    Private Sub txtF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF1.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtF1.Text = UCase(txtF1.Text)
        ' Moves to column G of row 1.
        txtG1.Select()
    End Sub

    ''' <summary>
    ''' Column F, row 2.
    ''' </summary>
    Private Sub txtF2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF2.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtF2.Text = UCase(txtF2.Text)
        ' Moves to column G of row 2.
        txtG2.Select()
    End Sub

    ''' <summary>
    ''' Column F, row 3.
    ''' </summary>
    Private Sub txtF3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF3.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtF3.Text = UCase(txtF3.Text)
        ' Moves to column G of row 3.
        txtG3.Select()
    End Sub

    ''' <summary>
    ''' Column F, row 4.
    ''' </summary>
    Private Sub txtF4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF4.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtF4.Text = UCase(txtF4.Text)
        ' Moves to column G of row 4.
        txtG4.Select()
    End Sub

    ''' <summary>
    ''' Column G, row 0.
    ''' </summary>
    Private Sub txtG0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtG0.Text = UCase(txtG0.Text)
        ' Row 0 continues to column H.
        txtH0.Select()
    End Sub

    ''' <summary>
    ''' Column G, row 1.
    ''' </summary>
    Private Sub txtG1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG1.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtG1.Text = UCase(txtG1.Text)
        ' Moves to column H of row 1.
        txtH1.Select()
    End Sub

    ''' <summary>
    ''' Column G, row 2.
    ''' </summary>
    Private Sub txtG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG2.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtG2.Text = UCase(txtG2.Text)
        ' Moves to column H of row 2.
        txtH2.Select()
    End Sub

    ''' <summary>
    ''' Column G, row 3.
    ''' </summary>
    Private Sub txtG3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG3.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtG3.Text = UCase(txtG3.Text)
        ' Moves to column H of row 3.
        txtH3.Select()
    End Sub

    ''' <summary>
    ''' Column G, row 4.
    ''' </summary>
    Private Sub txtG4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG4.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        txtG4.Text = UCase(txtG4.Text)
        ' Moves to column H of row 4.
        txtH4.Select()
    End Sub

    ''' <summary>
    ''' Column H, row 0. It follows the same mark, upper-case and advance steps as every other grid
    ''' cell, and its value is stored under key H0 in "datalist2".
    ''' </summary>
    Private Sub txtH0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH0.TextChanged
        If blnFormFirstTime = False Then
            BackColor = Color.Pink
        Else
        End If
        ' Upper-cases the cell's text before focus moves on, so a lower-case letter typed here is
        ' stored as upper case, the same as in every other grid cell.
        txtH0.Text = UCase(txtH0.Text)
        ' Row 0 continues to column I.
        txtI0.Select()
    End Sub
End Class
