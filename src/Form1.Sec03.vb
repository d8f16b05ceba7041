' Reads a two-character cell code typed into txtSec03, a letter from A to J followed by a digit
' from 0 to 4. It colours the text box of the same name, one of fifty, pink and copies that box's
' text into lblSecSet03. On each edit the handler first normalizes the input to upper case, then
' whitens the cell it coloured before, then colours the new one. The field strMemSec03 carries the
' last full code from one call to the next: it is written whenever the input has exactly two
' characters and emptied when its cell is reset, so this handler keeps just one pink cell for its
' own code. Assigning txtSec03.Text inside the handler raises TextChanged again, so the handler
' can run nested inside itself before the outer run finishes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on every edit, including the edits this handler makes to its own box. Example: typing
    ''' "b" then "3" first gives "B", a length of one, so any earlier cell is reset and the label
    ''' emptied. The text then becomes "B3", which stores B3 and turns txtB3 pink. Deleting the "3"
    ''' leaves one character again, so txtB3 goes back to white and the label is blanked.
    ''' </summary>
    Private Sub txtSec03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSec03.TextChanged

        ' A whole text of a single "l" is read as the letter I, which is one of the code letters A
        ' to J, while L is not. Only a text that is nothing but that one character is mapped, so
        ' an "l" typed as the second character is just upper-cased by the step below; for example
        ' "bl" becomes "BL", which names no cell.
        If txtSec03.Text = "l" Then
            txtSec03.Text = "I"
        End If
        ' The same mapping for an upper-case L. The assignment raises TextChanged at once, so a
        ' nested run of this handler works on "I" before this outer run goes on with the same
        ' text.
        If txtSec03.Text = "L" Then
            txtSec03.Text = "I"
        End If

        ' Upper-casing lets lower-case input reach the cases below; typed "c2" becomes "C2" and so
        ' matches Case "C2" in the lookup. Like the lines above, a change here re-enters the
        ' handler with the new text.
        txtSec03.Text = UCase(txtSec03.Text)
        ' Reassigning Text moves the caret back to the start of the box. Moving it to position 2
        ' keeps the next keystroke after the characters already typed rather than in front of
        ' them, so typing "b" then "3" gives "B3" and not "3B".
        txtSec03.SelectionStart = 2

        Dim seca As String
        Dim intLen As Integer
        ' intLen is the current length of txtSec03.Text after the case change above.
        intLen = txtSec03.Text.Length

        ' seca is a snapshot of the normalized text, taken after all rewriting above. Both Select
        ' statements below work from it and from strMemSec03, the code kept from an earlier call.
        seca = txtSec03.Text

        ' Any length other than two counts as "no code": empty, one character, or three or more.
        ' That, or a full code other than the remembered one, resets the cell recorded in
        ' strMemSec03 to white, so just one highlight is reset, not the whole grid.
        If Not (intLen = 2) Or strMemSec03 <> seca Then
            ' The label is cleared after the Select, so it shows no value for a reset cell. Each
            ' branch clears strMemSec03 so a later edit does not reset the same cell again.
            Select Case strMemSec03
                ' Each of the fifty cases pairs a code with the text box of the same name. A cell
                ' added to the grid needs a case here as well as in the lookup below, or its pink
                ' would never be reset. Example: with strMemSec03 at "B3", a text of "B3" skips
                ' this block entirely, while "B" or "B34" reaches Case "B3" and whitens txtB3.
                Case "A0"
                    lblSecSet03.Text = txtA0.Text
                    txtA0.BackColor = Color.White
                    strMemSec03 = ""
                Case "A1"
                    lblSecSet03.Text = txtA1.Text
                    txtA1.BackColor = Color.White
                    strMemSec03 = ""
                Case "A2"
                    lblSecSet03.Text = txtA2.Text
                    txtA2.BackColor = Color.White
                    strMemSec03 = ""
                Case "A3"
                    lblSecSet03.Text = txtA3.Text
                    txtA3.BackColor = Color.White
                    strMemSec03 = ""
                Case "A4"
                    lblSecSet03.Text = txtA4.Text
                    txtA4.BackColor = Color.White
                    strMemSec03 = ""
                Case "B0"
                    lblSecSet03.Text = txtB0.Text
                    txtB0.BackColor = Color.White
                    strMemSec03 = ""
                Case "B1"
                    lblSecSet03.Text = txtB1.Text
                    txtB1.BackColor = Color.White
                    strMemSec03 = ""
                Case "B2"
                    lblSecSet03.Text = txtB2.Text
                    txtB2.BackColor = Color.White
                    strMemSec03 = ""
                Case "B3"
                    lblSecSet03.Text = txtB3.Text
                    txtB3.BackColor = Color.White
                    strMemSec03 = ""
                Case "B4"
                    lblSecSet03.Text = txtB4.Text
                    txtB4.BackColor = Color.White
                    strMemSec03 = ""
                Case "C0"
                    lblSecSet03.Text = txtC0.Text
                    txtC0.BackColor = Color.White
                    strMemSec03 = ""
                Case "C1"
                    lblSecSet03.Text = txtC1.Text
                    txtC1.BackColor = Color.White
                    strMemSec03 = ""
                Case "C2"
                    lblSecSet03.Text = txtC2.Text
                    txtC2.BackColor = Color.White
                    strMemSec03 = ""
                Case "C3"
                    lblSecSet03.Text = txtC3.Text
                    txtC3.BackColor = Color.White
                    strMemSec03 = ""
                Case "C4"
                    lblSecSet03.Text = txtC4.Text
                    txtC4.BackColor = Color.White
                    strMemSec03 = ""
                Case "D0"
                    lblSecSet03.Text = txtD0.Text
                    txtD0.BackColor = Color.White
                    strMemSec03 = ""
                Case "D1"
                    lblSecSet03.Text = txtD1.Text
                    txtD1.BackColor = Color.White
                    strMemSec03 = ""
                Case "D2"
                    lblSecSet03.Text = txtD2.Text
                    txtD2.BackColor = Color.White
                    strMemSec03 = ""
                Case "D3"
                    lblSecSet03.Text = txtD3.Text
                    txtD3.BackColor = Color.White
                    strMemSec03 = ""
                Case "D4"
                    lblSecSet03.Text = txtD4.Text
                    txtD4.BackColor = Color.White
                    strMemSec03 = ""
                Case "E0"
                    lblSecSet03.Text = txtE0.Text
                    txtE0.BackColor = Color.White
                    strMemSec03 = ""
                Case "E1"
                    lblSecSet03.Text = txtE1.Text
                    txtE1.BackColor = Color.White
                    strMemSec03 = ""
                Case "E2"
                    lblSecSet03.Text = txtE2.Text
                    txtE2.BackColor = Color.White
                    strMemSec03 = ""
                Case "E3"
                    lblSecSet03.Text = txtE3.Text
                    txtE3.BackColor = Color.White
                    strMemSec03 = ""
                Case "E4"
                    lblSecSet03.Text = txtE4.Text
                    txtE4.BackColor = Color.White
                    strMemSec03 = ""
                Case "F0"
                    lblSecSet03.Text = txtF0.Text
                    txtF0.BackColor = Color.White
                    strMemSec03 = ""
                Case "F1"
                    lblSecSet03.Text = txtF1.Text
                    txtF1.BackColor = Color.White
                    strMemSec03 = ""
                Case "F2"
                    lblSecSet03.Text = txtF2.Text
                    txtF2.BackColor = Color.White
                    strMemSec03 = ""
                Case "F3"
                    lblSecSet03.Text = txtF3.Text
                    txtF3.BackColor = Color.White
                    strMemSec03 = ""
                Case "F4"
                    lblSecSet03.Text = txtF4.Text
                    txtF4.BackColor = Color.White
                    strMemSec03 = ""
                Case "G0"
                    lblSecSet03.Text = txtG0.Text
                    txtG0.BackColor = Color.White
                    strMemSec03 = ""
                Case "G1"
                    lblSecSet03.Text = txtG1.Text
                    txtG1.BackColor = Color.White
                    strMemSec03 = ""
                Case "G2"
                    lblSecSet03.Text = txtG2.Text
                    txtG2.BackColor = Color.White
                    strMemSec03 = ""
                Case "G3"
                    lblSecSet03.Text = txtG3.Text
                    txtG3.BackColor = Color.White
                    strMemSec03 = ""
                Case "G4"
                    lblSecSet03.Text = txtG4.Text
                    txtG4.BackColor = Color.White
                    strMemSec03 = ""
                Case "H0"
                    lblSecSet03.Text = txtH0.Text
                    txtH0.BackColor = Color.White
                    strMemSec03 = ""
                Case "H1"
                    lblSecSet03.Text = txtH1.Text
                    txtH1.BackColor = Color.White
                    strMemSec03 = ""
                Case "H2"
                    lblSecSet03.Text = txtH2.Text
                    txtH2.BackColor = Color.White
                    strMemSec03 = ""
                Case "H3"
                    lblSecSet03.Text = txtH3.Text
                    txtH3.BackColor = Color.White
                    strMemSec03 = ""
                Case "H4"
                    lblSecSet03.Text = txtH4.Text
                    txtH4.BackColor = Color.White
                    strMemSec03 = ""
                Case "I0"
                    lblSecSet03.Text = txtI0.Text
                    txtI0.BackColor = Color.White
                    strMemSec03 = ""
                Case "I1"
                    lblSecSet03.Text = txtI1.Text
                    txtI1.BackColor = Color.White
                    strMemSec03 = ""
                Case "I2"
                    lblSecSet03.Text = txtI2.Text
                    txtI2.BackColor = Color.White
                    strMemSec03 = ""
                Case "I3"
                    lblSecSet03.Text = txtI3.Text
                    txtI3.BackColor = Color.White
                    strMemSec03 = ""
                Case "I4"
                    lblSecSet03.Text = txtI4.Text
                    txtI4.BackColor = Color.White
                    strMemSec03 = ""
                Case "J0"
                    lblSecSet03.Text = txtJ0.Text
                    txtJ0.BackColor = Color.White
                    strMemSec03 = ""
                Case "J1"
                    lblSecSet03.Text = txtJ1.Text
                    txtJ1.BackColor = Color.White
                    strMemSec03 = ""
                Case "J2"
                    lblSecSet03.Text = txtJ2.Text
                    txtJ2.BackColor = Color.White
                    strMemSec03 = ""
                Case "J3"
                    lblSecSet03.Text = txtJ3.Text
                    txtJ3.BackColor = Color.White
                    strMemSec03 = ""
                Case "J4"
                    lblSecSet03.Text = txtJ4.Text
                    txtJ4.BackColor = Color.White
                    strMemSec03 = ""
                ' Falls through with no cell to whiten when strMemSec03 is empty, as it is after
                ' any reset or before the first full code, or when it holds a two-character code
                ' that names no cell, such as "Z1".
                Case Else
            End Select
            lblSecSet03.Text = ""
        End If

        ' Exactly two characters means a full code. It is stored before the lookup, even when it
        ' names no cell, so the next edit that changes it knows which cell to reset. Replacing B3
        ' with B4 in one step, for example by typing over a selection, clears B3's pink above.
        If intLen = 2 Then
            strMemSec03 = txtSec03.Text
            ' Runs after the reset block, so when the code moves from one cell to another, the old
            ' cell is already white before the new one turns pink. When the code is unchanged, the
            ' reset was skipped and the same cell is simply painted pink again, with its text
            ' copied to the label once more.
            Select Case seca
                ' Example: seca "C2" copies txtC2's current text into lblSecSet03 and colours
                ' txtC2 pink. The colour stays until a later edit changes or shortens the code.
                ' The label shows the cell's text as it was at this moment and is not refreshed if
                ' that cell is edited afterwards.
                Case "A0"
                    lblSecSet03.Text = txtA0.Text
                    txtA0.BackColor = Color.Pink
                Case "A1"
                    lblSecSet03.Text = txtA1.Text
                    txtA1.BackColor = Color.Pink
                Case "A2"
                    lblSecSet03.Text = txtA2.Text
                    txtA2.BackColor = Color.Pink
                Case "A3"
                    lblSecSet03.Text = txtA3.Text
                    txtA3.BackColor = Color.Pink
                Case "A4"
                    lblSecSet03.Text = txtA4.Text
                    txtA4.BackColor = Color.Pink
                Case "B0"
                    lblSecSet03.Text = txtB0.Text
                    txtB0.BackColor = Color.Pink
                Case "B1"
                    lblSecSet03.Text = txtB1.Text
                    txtB1.BackColor = Color.Pink
                Case "B2"
                    lblSecSet03.Text = txtB2.Text
                    txtB2.BackColor = Color.Pink
                Case "B3"
                    lblSecSet03.Text = txtB3.Text
                    txtB3.BackColor = Color.Pink
                Case "B4"
                    lblSecSet03.Text = txtB4.Text
                    txtB4.BackColor = Color.Pink
                Case "C0"
                    lblSecSet03.Text = txtC0.Text
                    txtC0.BackColor = Color.Pink
                Case "C1"
                    lblSecSet03.Text = txtC1.Text
                    txtC1.BackColor = Color.Pink
                Case "C2"
                    lblSecSet03.Text = txtC2.Text
                    txtC2.BackColor = Color.Pink
                Case "C3"
                    lblSecSet03.Text = txtC3.Text
                    txtC3.BackColor = Color.Pink
                Case "C4"
                    lblSecSet03.Text = txtC4.Text
                    txtC4.BackColor = Color.Pink
                Case "D0"
                    lblSecSet03.Text = txtD0.Text
                    txtD0.BackColor = Color.Pink
                Case "D1"
                    lblSecSet03.Text = txtD1.Text
                    txtD1.BackColor = Color.Pink
                Case "D2"
                    lblSecSet03.Text = txtD2.Text
                    txtD2.BackColor = Color.Pink
                Case "D3"
                    lblSecSet03.Text = txtD3.Text
                    txtD3.BackColor = Color.Pink
                Case "D4"
                    lblSecSet03.Text = txtD4.Text
                    txtD4.BackColor = Color.Pink
                Case "E0"
                    lblSecSet03.Text = txtE0.Text
                    txtE0.BackColor = Color.Pink
                Case "E1"
                    lblSecSet03.Text = txtE1.Text
                    txtE1.BackColor = Color.Pink
                Case "E2"
                    lblSecSet03.Text = txtE2.Text
                    txtE2.BackColor = Color.Pink
                Case "E3"
                    lblSecSet03.Text = txtE3.Text
                    txtE3.BackColor = Color.Pink
                Case "E4"
                    lblSecSet03.Text = txtE4.Text
                    txtE4.BackColor = Color.Pink
                Case "F0"
                    lblSecSet03.Text = txtF0.Text
                    txtF0.BackColor = Color.Pink
                Case "F1"
                    lblSecSet03.Text = txtF1.Text
                    txtF1.BackColor = Color.Pink
                Case "F2"
                    lblSecSet03.Text = txtF2.Text
                    txtF2.BackColor = Color.Pink
                Case "F3"
                    lblSecSet03.Text = txtF3.Text
                    txtF3.BackColor = Color.Pink
                Case "F4"
                    lblSecSet03.Text = txtF4.Text
                    txtF4.BackColor = Color.Pink
                Case "G0"
                    lblSecSet03.Text = txtG0.Text
                    txtG0.BackColor = Color.Pink
                Case "G1"
                    lblSecSet03.Text = txtG1.Text
                    txtG1.BackColor = Color.Pink
                Case "G2"
                    lblSecSet03.Text = txtG2.Text
                    txtG2.BackColor = Color.Pink
                Case "G3"
                    lblSecSet03.Text = txtG3.Text
                    txtG3.BackColor = Color.Pink
                Case "G4"
                    lblSecSet03.Text = txtG4.Text
                    txtG4.BackColor = Color.Pink
                Case "H0"
                    lblSecSet03.Text = txtH0.Text
                    txtH0.BackColor = Color.Pink
                Case "H1"
                    lblSecSet03.Text = txtH1.Text
                    txtH1.BackColor = Color.Pink
                Case "H2"
                    lblSecSet03.Text = txtH2.Text
                    txtH2.BackColor = Color.Pink
                Case "H3"
                    lblSecSet03.Text = txtH3.Text
                    txtH3.BackColor = Color.Pink
                Case "H4"
                    lblSecSet03.Text = txtH4.Text
                    txtH4.BackColor = Color.Pink
                Case "I0"
                    lblSecSet03.Text = txtI0.Text
                    txtI0.BackColor = Color.Pink
                Case "I1"
                    lblSecSet03.Text = txtI1.Text
                    txtI1.BackColor = Color.Pink
                Case "I2"
                    lblSecSet03.Text = txtI2.Text
                    txtI2.BackColor = Color.Pink
                Case "I3"
                    lblSecSet03.Text = txtI3.Text
                    txtI3.BackColor = Color.Pink
                Case "I4"
                    lblSecSet03.Text = txtI4.Text
                    txtI4.BackColor = Color.Pink
                Case "J0"
                    lblSecSet03.Text = txtJ0.Text
                    txtJ0.BackColor = Color.Pink
                Case "J1"
                    lblSecSet03.Text = txtJ1.Text
                    txtJ1.BackColor = Color.Pink
                Case "J2"
                    lblSecSet03.Text = txtJ2.Text
                    txtJ2.BackColor = Color.Pink
                Case "J3"
                    lblSecSet03.Text = txtJ3.Text
                    txtJ3.BackColor = Color.Pink
                ' J4 is the last of the fifty codes. A code past this range, such as "K0" or "A5",
                ' falls to Case Else below even though it is still stored in strMemSec03.
                Case "J4"
                    lblSecSet03.Text = txtJ4.Text
                    txtJ4.BackColor = Color.Pink
                ' A two-character code that names no cell, such as "Z1", leaves the label blank
                ' and no cell pink.
                Case Else
            End Select
        End If
    End Sub

End Class
