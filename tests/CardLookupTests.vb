''' <summary>Job 5: a card code in grpSecCard shows the cell's value and colours the cell.</summary>
Public Class CardLookupTests

    ''' <summary>
    ''' Builds a fresh main window with known cell values for the lookups: B3=7, A0=X, J4=Q and
    ''' I0=5.
    ''' </summary>
    Private Shared Function StartWithCard() As shinseiLogin.Form1
        ' Reset empties the default forms and deletes data.ini, so no saved cell values mix with
        ' these.
        Reset()
        Dim f = Start()
        f.txtB3.Text = "7"
        f.txtA0.Text = "X"
        f.txtJ4.Text = "Q"
        f.txtI0.Text = "5"
        Return f
    End Function

    <Fact>
    Public Sub ACodeInEachBoxShowsTheCellAndColoursIt()
        Dim f = StartWithCard()
        ' A lower-case code is upper-cased and looked up, the cell's value is shown in the
        ' matching label, and focus moves to the next code box.
        f.txtSec01.Text = "b3"
        Assert.Equal("B3", f.txtSec01.Text)
        Assert.Equal("7", f.lblSecSet01.Text)
        ' Each code box has its own highlight: the first colours its cell LightBlue, the second
        ' Gold and the third Pink.
        Assert.Equal(Color.LightBlue, f.txtB3.BackColor)
        Assert.Same(f.txtSec02, f.ActiveControl)

        f.txtSec02.Text = "a0"
        Assert.Equal("X", f.lblSecSet02.Text)
        Assert.Equal(Color.Gold, f.txtA0.BackColor)
        Assert.Same(f.txtSec03, f.ActiveControl)

        f.txtSec03.Text = "j4"
        Assert.Equal("Q", f.lblSecSet03.Text)
        Assert.Equal(Color.Pink, f.txtJ4.BackColor)
    End Sub

    <Fact>
    Public Sub AnotherLengthOrCodePutsTheCellBackToWhite()
        Dim f = StartWithCard()
        ' In each box, switching from b3 to a0 turns B3 back to White, and cutting the code to one
        ' letter turns A0 back to White.
        For Each box In {f.txtSec01, f.txtSec02, f.txtSec03}
            box.Text = "b3"
            Assert.NotEqual(Color.White, f.txtB3.BackColor)
            box.Text = "a0"
            Assert.Equal(Color.White, f.txtB3.BackColor)
            box.Text = "a"
            Assert.Equal(Color.White, f.txtA0.BackColor)
        Next
        f.txtSec01.Text = "b3"
        f.txtSec01.Text = "b"
        ' Shortening the code down to empty also clears the label.
        f.txtSec01.Text = ""
        Assert.Equal("", f.lblSecSet01.Text)
    End Sub

    <Fact>
    Public Sub ALoneLBecomesIAndOtherKeysAreRefused()
        Dim f = StartWithCard()
        For Each box In {f.txtSec01, f.txtSec02, f.txtSec03}
            ' A lone l becomes I, but L0 is left as L0 and shows nothing, because the grid only
            ' has columns A to J.
            box.Text = "l"
            Assert.Equal("I", box.Text)
            box.Text = "L0"
            Assert.Equal("L0", box.Text)
            box.Text = ""
        Next
        f.txtSec01.Text = "l0"
        Assert.Equal("L0", f.txtSec01.Text)
        Assert.Equal("", f.lblSecSet01.Text)

        ' Of the sampled keys, a–j in either case, digits 0–4, l or L and backspace (ChrW(8)) pass
        ' the filter, while k, 5, z and - are refused.
        For Each key In "aAjJ04lL" & ChrW(8)
            Assert.True(Press(f.txtSec01, key), key)
        Next
        For Each key In "kK5z-"
            Assert.False(Press(f.txtSec01, key), key)
        Next
    End Sub
End Class
