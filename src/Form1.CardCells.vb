Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only read here: while it is False, every text change in the handlers below turns the form
    ''' background pink, so pink marks input made while the flag is False.
    ''' </summary>
    Private blnFormFirstTime As Boolean
    ' 照合欄 1〜3 が最後に色を付けたカードの番地 (例 "B3")。
    Private strMemSec01 As String
    Private strMemSec02 As String
    Private strMemSec03 As String

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below can attach to these boxes.
    ''' </summary>
    Friend WithEvents txtJ1 As System.Windows.Forms.TextBox
    Friend WithEvents txtI1 As System.Windows.Forms.TextBox
    Friend WithEvents txtH1 As System.Windows.Forms.TextBox
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents txtJ0 As System.Windows.Forms.TextBox
    Friend WithEvents txtI0 As System.Windows.Forms.TextBox
    Friend WithEvents txtJ4 As System.Windows.Forms.TextBox
    Friend WithEvents txtI4 As System.Windows.Forms.TextBox
    Friend WithEvents txtH4 As System.Windows.Forms.TextBox
    Friend WithEvents txtA4 As System.Windows.Forms.TextBox
    Friend WithEvents txtJ3 As System.Windows.Forms.TextBox
    Friend WithEvents txtI3 As System.Windows.Forms.TextBox
    Friend WithEvents txtH3 As System.Windows.Forms.TextBox

#Region " カード入力 "

    Private Sub txtH1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH1.TextChanged
        ' This check runs on every change, including a deletion that empties the box, so clearing
        ' a cell also tints the form.
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        ' When the text held lowercase letters, this assignment changes it and raises TextChanged
        ' again, so the handler re-enters once before this call finishes; on that pass the text is
        ' already upper case.
        txtH1.Text = UCase(txtH1.Text)
        ' Focus leaves after any change, so each box in effect takes one character: typing "b"
        ' here shows "B" and moves on to txtI1.
        Me.txtI1.Select()
    End Sub

    Private Sub txtH2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH2.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtH2.Text = UCase(txtH2.Text)
        Me.txtI2.Select()
    End Sub

    Private Sub txtH3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH3.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtH3.Text = UCase(txtH3.Text)
        Me.txtI3.Select()
    End Sub

    Private Sub txtH4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH4.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtH4.Text = UCase(txtH4.Text)
        Me.txtI4.Select()
    End Sub

    ''' <summary>
    ''' Row 0 starts at column I, so its chain is only txtI0 and then txtJ0.
    ''' </summary>
    Private Sub txtI0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI0.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtI0.Text = UCase(txtI0.Text)
        txtJ0.Select()
    End Sub

    Private Sub txtI1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI1.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtI1.Text = UCase(txtI1.Text)
        txtJ1.Select()
    End Sub

    Private Sub txtI2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI2.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtI2.Text = UCase(txtI2.Text)
        txtJ2.Select()
    End Sub

    Private Sub txtI3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI3.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtI3.Text = UCase(txtI3.Text)
        txtJ3.Select()
    End Sub

    Private Sub txtI4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtI4.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtI4.Text = UCase(txtI4.Text)
        txtJ4.Select()
    End Sub

    Private Sub txtJ0_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJ0.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtJ0.Text = UCase(txtJ0.Text)
        ' The end of each row wraps to column A of the next row: J0 goes to A1, J1 to A2, and so
        ' on up to J3 and A4.
        txtA1.Select()
    End Sub

    Private Sub txtJ1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJ1.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtJ1.Text = UCase(txtJ1.Text)
        txtA2.Select()
    End Sub

    Private Sub txtJ2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJ2.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtJ2.Text = UCase(txtJ2.Text)
        txtA3.Select()
    End Sub

    Private Sub txtJ3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJ3.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        txtJ3.Text = UCase(txtJ3.Text)
        txtA4.Select()
    End Sub

    Private Sub txtJ4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJ4.TextChanged
        If Me.blnFormFirstTime = False Then
            Me.BackColor = System.Drawing.Color.Pink
        End If

        ' No Select follows, so focus stays on txtJ4 after it changes.
        txtJ4.Text = UCase(txtJ4.Text)
    End Sub

#End Region

End Class
