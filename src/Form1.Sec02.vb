' Keeps one gold highlight on a grid of fifty cell text boxes, following the two-character code
' typed into txtSec02, and shows the chosen cell's text in lblSecSet02. Each edit first normalizes
' the text. It then releases the cell remembered in strMemSec02 whenever the text stops being that
' exact code. Finally it highlights the newly named cell and moves focus to txtSec03. strMemSec02
' is the only state carried between edits, so the release step must run before the highlight step
' for the old and new cells to be told apart.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to txtSec02, including the changes it makes itself, so one edit can run
    ''' it two or three times nested, and each run must leave strMemSec02 and the colors consistent
    ''' on its own. Example: pasting "b3" triggers a nested run for "B3" from the UCase assignment,
    ''' which highlights txtB3 and remembers "B3". The outer run then finds the code equal to the
    ''' memory, skips the release, and highlights txtB3 again.
    ''' </summary>
    Private Sub txtSec02_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSec02.TextChanged

        ' Handler for the second card code box. It highlights the cell box whose name matches a
        ' full two-character code, and clears the last one once the code no longer matches it.
        ' Columns run A to J and rows 0 to 4, giving 10 × 5 = 50 codes from A0 to J4.
        If txtSec02.Text = "l" Then
            ' Columns run A to J, so L is not a column letter. A lone l or L becomes I. Assigning Text
            ' here raises TextChanged again, so this handler first runs nested with "I" and then
            ' continues here with the new text.
            txtSec02.Text = "I"
        ElseIf txtSec02.Text = "L" Then
            ' Only a text that is exactly one l is replaced; an l followed by a digit, as in "l2",
            ' is upper-cased below to "L2", which matches no case label.
            txtSec02.Text = "I"
        End If

        ' The case labels below are all upper-case, so "c4" must become "C4" to match. When the
        ' upper-cased text differs, this assignment raises a nested run of the handler with the
        ' upper-case text before this run goes on.
        txtSec02.Text = UCase(txtSec02.Text)

        ' Assigning Text puts the caret back at the start, so it is moved after the second
        ' character and the next keystroke appends rather than inserting in front of the existing
        ' text.
        txtSec02.SelectionStart = 2

        Dim intLen As Integer
        Dim pstrCur As String = Nothing

        ' intLen and pstrCur are read only after the l-to-I and upper-case fixes, so both tests
        ' below see the normalized text.
        intLen = txtSec02.Text.Length
        pstrCur = txtSec02.Text

        ' Any length other than 2 counts as a broken code: an empty box, one character, or three
        ' or more characters. All of these, and a full code other than the remembered one, release
        ' the cell remembered from the last full code.
        If intLen <> 2 Or strMemSec02 <> pstrCur Then

            ' strMemSec02 holds the code of the cell currently shown in gold. Each case turns that
            ' box back to white and empties the memory. The next short-length edit then matches
            ' Case Else and does nothing further.
            Select Case strMemSec02
                ' The fifty release cases share one pattern; a new cell needs a case here and a
                ' matching one in the highlight block, or its gold color would never be cleared.
                ' Codes are column letter then row digit, so "A0" is column A, row 0.
                Case "A0"
                    lblSecSet02.Text = txtA0.Text
                    txtA0.BackColor = Color.White
                    strMemSec02 = ""

                Case "A1"
                    lblSecSet02.Text = txtA1.Text
                    txtA1.BackColor = Color.White
                    strMemSec02 = ""

                Case "A2"
                    lblSecSet02.Text = txtA2.Text
                    txtA2.BackColor = Color.White
                    strMemSec02 = ""

                ' Example: with "A3" remembered, deleting one character leaves "A" (length 1), so
                ' this case whites txtA3 and clears the memory. Typing "4" then gives "A4", which
                ' differs from the empty memory, falls to Case Else here, and is highlighted
                ' below.
                Case "A3"
                    lblSecSet02.Text = txtA3.Text
                    txtA3.BackColor = Color.White
                    strMemSec02 = ""

                Case "A4"
                    lblSecSet02.Text = txtA4.Text
                    txtA4.BackColor = Color.White
                    strMemSec02 = ""

                Case "B0"
                    lblSecSet02.Text = txtB0.Text
                    txtB0.BackColor = Color.White
                    strMemSec02 = ""

                Case "B1"
                    lblSecSet02.Text = txtB1.Text
                    txtB1.BackColor = Color.White
                    strMemSec02 = ""

                Case "B2"
                    lblSecSet02.Text = txtB2.Text
                    txtB2.BackColor = Color.White
                    strMemSec02 = ""

                Case "B3"
                    lblSecSet02.Text = txtB3.Text
                    txtB3.BackColor = Color.White
                    strMemSec02 = ""

                Case "B4"
                    lblSecSet02.Text = txtB4.Text
                    txtB4.BackColor = Color.White
                    strMemSec02 = ""

                Case "C0"
                    lblSecSet02.Text = txtC0.Text
                    txtC0.BackColor = Color.White
                    strMemSec02 = ""

                Case "C1"
                    lblSecSet02.Text = txtC1.Text
                    txtC1.BackColor = Color.White
                    strMemSec02 = ""

                Case "C2"
                    lblSecSet02.Text = txtC2.Text
                    txtC2.BackColor = Color.White
                    strMemSec02 = ""

                Case "C3"
                    lblSecSet02.Text = txtC3.Text
                    txtC3.BackColor = Color.White
                    strMemSec02 = ""

                Case "C4"
                    lblSecSet02.Text = txtC4.Text
                    txtC4.BackColor = Color.White
                    strMemSec02 = ""

                ' Release uses strMemSec02 rather than the current text because the box no longer
                ' shows the old code: after "C2" is edited to "C", only the memory still says
                ' which box to turn white.
                Case "D0"
                    lblSecSet02.Text = txtD0.Text
                    txtD0.BackColor = Color.White
                    strMemSec02 = ""

                Case "D1"
                    lblSecSet02.Text = txtD1.Text
                    txtD1.BackColor = Color.White
                    strMemSec02 = ""

                Case "D2"
                    lblSecSet02.Text = txtD2.Text
                    txtD2.BackColor = Color.White
                    strMemSec02 = ""

                Case "D3"
                    lblSecSet02.Text = txtD3.Text
                    txtD3.BackColor = Color.White
                    strMemSec02 = ""

                Case "D4"
                    lblSecSet02.Text = txtD4.Text
                    txtD4.BackColor = Color.White
                    strMemSec02 = ""

                ' Only one code is remembered, so at most one box is turned white per run, and the
                ' highlight step marks at most one. This handler therefore leaves at most one box
                ' gold from its own codes.
                Case "E0"
                    lblSecSet02.Text = txtE0.Text
                    txtE0.BackColor = Color.White
                    strMemSec02 = ""

                Case "E1"
                    lblSecSet02.Text = txtE1.Text
                    txtE1.BackColor = Color.White
                    strMemSec02 = ""

                Case "E2"
                    lblSecSet02.Text = txtE2.Text
                    txtE2.BackColor = Color.White
                    strMemSec02 = ""

                Case "E3"
                    lblSecSet02.Text = txtE3.Text
                    txtE3.BackColor = Color.White
                    strMemSec02 = ""

                Case "E4"
                    lblSecSet02.Text = txtE4.Text
                    txtE4.BackColor = Color.White
                    strMemSec02 = ""

                Case "F0"
                    lblSecSet02.Text = txtF0.Text
                    txtF0.BackColor = Color.White
                    strMemSec02 = ""

                Case "F1"
                    lblSecSet02.Text = txtF1.Text
                    txtF1.BackColor = Color.White
                    strMemSec02 = ""

                Case "F2"
                    lblSecSet02.Text = txtF2.Text
                    txtF2.BackColor = Color.White
                    strMemSec02 = ""

                Case "F3"
                    lblSecSet02.Text = txtF3.Text
                    txtF3.BackColor = Color.White
                    strMemSec02 = ""

                Case "F4"
                    lblSecSet02.Text = txtF4.Text
                    txtF4.BackColor = Color.White
                    strMemSec02 = ""

                ' Lengths 0, 1 and 3 or more all reach this block. For example, pasting "B34" over
                ' a highlighted "B3" whites txtB3 and leaves nothing gold, since the highlight
                ' step needs length 2.
                Case "G0"
                    lblSecSet02.Text = txtG0.Text
                    txtG0.BackColor = Color.White
                    strMemSec02 = ""

                Case "G1"
                    lblSecSet02.Text = txtG1.Text
                    txtG1.BackColor = Color.White
                    strMemSec02 = ""

                Case "G2"
                    lblSecSet02.Text = txtG2.Text
                    txtG2.BackColor = Color.White
                    strMemSec02 = ""

                Case "G3"
                    lblSecSet02.Text = txtG3.Text
                    txtG3.BackColor = Color.White
                    strMemSec02 = ""

                Case "G4"
                    lblSecSet02.Text = txtG4.Text
                    txtG4.BackColor = Color.White
                    strMemSec02 = ""

                Case "H0"
                    lblSecSet02.Text = txtH0.Text
                    txtH0.BackColor = Color.White
                    strMemSec02 = ""

                Case "H1"
                    lblSecSet02.Text = txtH1.Text
                    txtH1.BackColor = Color.White
                    strMemSec02 = ""

                Case "H2"
                    lblSecSet02.Text = txtH2.Text
                    txtH2.BackColor = Color.White
                    strMemSec02 = ""

                Case "H3"
                    lblSecSet02.Text = txtH3.Text
                    txtH3.BackColor = Color.White
                    strMemSec02 = ""

                Case "H4"
                    lblSecSet02.Text = txtH4.Text
                    txtH4.BackColor = Color.White
                    strMemSec02 = ""

                Case "I0"
                    lblSecSet02.Text = txtI0.Text
                    txtI0.BackColor = Color.White
                    strMemSec02 = ""

                Case "I1"
                    lblSecSet02.Text = txtI1.Text
                    txtI1.BackColor = Color.White
                    strMemSec02 = ""

                Case "I2"
                    lblSecSet02.Text = txtI2.Text
                    txtI2.BackColor = Color.White
                    strMemSec02 = ""

                Case "I3"
                    lblSecSet02.Text = txtI3.Text
                    txtI3.BackColor = Color.White
                    strMemSec02 = ""

                Case "I4"
                    lblSecSet02.Text = txtI4.Text
                    txtI4.BackColor = Color.White
                    strMemSec02 = ""

                Case "J0"
                    lblSecSet02.Text = txtJ0.Text
                    txtJ0.BackColor = Color.White
                    strMemSec02 = ""

                Case "J1"
                    lblSecSet02.Text = txtJ1.Text
                    txtJ1.BackColor = Color.White
                    strMemSec02 = ""

                Case "J2"
                    lblSecSet02.Text = txtJ2.Text
                    txtJ2.BackColor = Color.White
                    strMemSec02 = ""

                Case "J3"
                    lblSecSet02.Text = txtJ3.Text
                    txtJ3.BackColor = Color.White
                    strMemSec02 = ""

                Case "J4"
                    lblSecSet02.Text = txtJ4.Text
                    txtJ4.BackColor = Color.White
                    ' A remembered code with no case here, such as "K0", is left in strMemSec02 by
                    ' Case Else; it paints nothing and is overwritten by the next two-character
                    ' code.
                    strMemSec02 = ""
                ' Reached when nothing is remembered or the stored code is not a cell.
                Case Else

            End Select
            ' The label is blanked after the release, so it shows no value for a released cell.
            lblSecSet02.Text = ""

        End If

        ' Only an exact two-character code selects a cell. For example, "B" does nothing here,
        ' while "B3" gold-highlights txtB3.
        If intLen = 2 Then
            ' The code is remembered before the lookup and even when it names no cell. The next
            ' edit that changes it will then look it up in the reset block above.
            strMemSec02 = txtSec02.Text

            ' pstrCur holds the same text as txtSec02.Text, captured after the case fixes above.
            ' Each case copies the cell box's text into the label beside the code and marks the
            ' box Gold.
            Select Case pstrCur
                ' lblSecSet02 gets the cell's text as it is at this moment; this handler does not
                ' refresh it when the cell box is edited later.
                Case "A0"
                    lblSecSet02.Text = txtA0.Text
                    txtA0.BackColor = Color.Gold

                Case "A1"
                    lblSecSet02.Text = txtA1.Text
                    txtA1.BackColor = Color.Gold

                Case "A2"
                    lblSecSet02.Text = txtA2.Text
                    txtA2.BackColor = Color.Gold

                Case "A3"
                    lblSecSet02.Text = txtA3.Text
                    txtA3.BackColor = Color.Gold

                Case "A4"
                    lblSecSet02.Text = txtA4.Text
                    txtA4.BackColor = Color.Gold

                Case "B0"
                    lblSecSet02.Text = txtB0.Text
                    txtB0.BackColor = Color.Gold

                Case "B1"
                    lblSecSet02.Text = txtB1.Text
                    txtB1.BackColor = Color.Gold

                Case "B2"
                    lblSecSet02.Text = txtB2.Text
                    txtB2.BackColor = Color.Gold

                Case "B3"
                    lblSecSet02.Text = txtB3.Text
                    txtB3.BackColor = Color.Gold

                Case "B4"
                    lblSecSet02.Text = txtB4.Text
                    txtB4.BackColor = Color.Gold

                Case "C0"
                    lblSecSet02.Text = txtC0.Text
                    txtC0.BackColor = Color.Gold

                Case "C1"
                    lblSecSet02.Text = txtC1.Text
                    txtC1.BackColor = Color.Gold

                Case "C2"
                    lblSecSet02.Text = txtC2.Text
                    txtC2.BackColor = Color.Gold

                Case "C3"
                    lblSecSet02.Text = txtC3.Text
                    txtC3.BackColor = Color.Gold

                Case "C4"
                    lblSecSet02.Text = txtC4.Text
                    txtC4.BackColor = Color.Gold

                ' Color.Gold is the only color this block sets and Color.White the only one the
                ' release block sets, so a box's earlier BackColor is not restored when it is
                ' released.
                Case "D0"
                    lblSecSet02.Text = txtD0.Text
                    txtD0.BackColor = Color.Gold

                Case "D1"
                    lblSecSet02.Text = txtD1.Text
                    txtD1.BackColor = Color.Gold

                Case "D2"
                    lblSecSet02.Text = txtD2.Text
                    txtD2.BackColor = Color.Gold

                Case "D3"
                    lblSecSet02.Text = txtD3.Text
                    txtD3.BackColor = Color.Gold

                Case "D4"
                    lblSecSet02.Text = txtD4.Text
                    txtD4.BackColor = Color.Gold

                Case "E0"
                    lblSecSet02.Text = txtE0.Text
                    txtE0.BackColor = Color.Gold

                Case "E1"
                    lblSecSet02.Text = txtE1.Text
                    txtE1.BackColor = Color.Gold

                Case "E2"
                    lblSecSet02.Text = txtE2.Text
                    txtE2.BackColor = Color.Gold

                Case "E3"
                    lblSecSet02.Text = txtE3.Text
                    txtE3.BackColor = Color.Gold

                Case "E4"
                    lblSecSet02.Text = txtE4.Text
                    txtE4.BackColor = Color.Gold

                Case "F0"
                    lblSecSet02.Text = txtF0.Text
                    txtF0.BackColor = Color.Gold

                Case "F1"
                    lblSecSet02.Text = txtF1.Text
                    txtF1.BackColor = Color.Gold

                Case "F2"
                    lblSecSet02.Text = txtF2.Text
                    txtF2.BackColor = Color.Gold

                Case "F3"
                    lblSecSet02.Text = txtF3.Text
                    txtF3.BackColor = Color.Gold

                ' txtSec03.Select() follows every two-character code, so typing normally moves on
                ' to txtSec03. This gold box then stays gold until txtSec02 is edited again, since
                ' only edits here release it.
                Case "F4"
                    lblSecSet02.Text = txtF4.Text
                    txtF4.BackColor = Color.Gold

                Case "G0"
                    lblSecSet02.Text = txtG0.Text
                    txtG0.BackColor = Color.Gold

                Case "G1"
                    lblSecSet02.Text = txtG1.Text
                    txtG1.BackColor = Color.Gold

                Case "G2"
                    lblSecSet02.Text = txtG2.Text
                    txtG2.BackColor = Color.Gold

                Case "G3"
                    lblSecSet02.Text = txtG3.Text
                    txtG3.BackColor = Color.Gold

                Case "G4"
                    lblSecSet02.Text = txtG4.Text
                    txtG4.BackColor = Color.Gold

                Case "H0"
                    lblSecSet02.Text = txtH0.Text
                    txtH0.BackColor = Color.Gold

                Case "H1"
                    lblSecSet02.Text = txtH1.Text
                    txtH1.BackColor = Color.Gold

                Case "H2"
                    lblSecSet02.Text = txtH2.Text
                    txtH2.BackColor = Color.Gold

                Case "H3"
                    lblSecSet02.Text = txtH3.Text
                    txtH3.BackColor = Color.Gold

                Case "H4"
                    lblSecSet02.Text = txtH4.Text
                    txtH4.BackColor = Color.Gold

                Case "I0"
                    lblSecSet02.Text = txtI0.Text
                    txtI0.BackColor = Color.Gold

                Case "I1"
                    lblSecSet02.Text = txtI1.Text
                    txtI1.BackColor = Color.Gold

                Case "I2"
                    lblSecSet02.Text = txtI2.Text
                    txtI2.BackColor = Color.Gold

                Case "I3"
                    lblSecSet02.Text = txtI3.Text
                    txtI3.BackColor = Color.Gold

                Case "I4"
                    lblSecSet02.Text = txtI4.Text
                    txtI4.BackColor = Color.Gold

                Case "J0"
                    lblSecSet02.Text = txtJ0.Text
                    txtJ0.BackColor = Color.Gold

                Case "J1"
                    lblSecSet02.Text = txtJ1.Text
                    txtJ1.BackColor = Color.Gold

                Case "J2"
                    lblSecSet02.Text = txtJ2.Text
                    txtJ2.BackColor = Color.Gold

                Case "J3"
                    lblSecSet02.Text = txtJ3.Text
                    txtJ3.BackColor = Color.Gold

                ' J4 is the last of the fifty codes; a column letter outside A to J or a row digit
                ' outside 0 to 4, as in "K0" or "A5", falls to Case Else below.
                Case "J4"
                    lblSecSet02.Text = txtJ4.Text
                    txtJ4.BackColor = Color.Gold
                ' An unmatched code changes no box and no label text here, but it is still stored
                ' in strMemSec02 and still moves focus on.
                Case Else

            End Select

            ' Focus moves to the next card code box after any two-character code, matched or not.
            ' Typing a third character here is therefore only possible by returning to this box.
            txtSec03.Select()

        End If

    End Sub

  End Class
