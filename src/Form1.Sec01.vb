Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' First card code box: does for txtSec01 what txtSec02_TextChanged and txtSec03_TextChanged
    ''' do for theirs, with LightBlue as this box's colour. The cell is found by its name
    ''' ("txt" and the code), so one lookup stands for the twins' 50 Case branches; a code that
    ''' names no cell finds Nothing and changes nothing.
    ''' </summary>
    Private Sub txtSec01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSec01.TextChanged
        Dim cell As Control

        If txtSec01.Text = "l" Or txtSec01.Text = "L" Then
            txtSec01.Text = "I"
        End If
        txtSec01.Text = UCase(txtSec01.Text)
        txtSec01.SelectionStart = 2

        If txtSec01.Text.Length <> 2 Or strMemSec01 <> txtSec01.Text Then
            cell = Me.Controls("txt" & strMemSec01)
            If cell IsNot Nothing Then
                cell.BackColor = Color.White
                strMemSec01 = ""
            End If
            lblSecSet01.Text = ""
        End If
        If txtSec01.Text.Length = 2 Then
            strMemSec01 = txtSec01.Text
            cell = Me.Controls("txt" & strMemSec01)
            If cell IsNot Nothing Then
                lblSecSet01.Text = cell.Text
                cell.BackColor = Color.LightBlue
            End If
            txtSec02.Select()
        End If

    End Sub

End Class
