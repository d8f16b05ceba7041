' Declares the controls of a Windows Forms window as Friend WithEvents fields: text boxes, labels,
' buttons, a group box, a menu strip with its items, a picture box and panels. Because Form1 is
' Partial, these fields belong to the same class as every other Partial Form1 declaration in the
' assembly. Each field is Nothing until code assigns it a control.
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The txt fields named by a letter and a digit form two rows: five with suffix 3 (A to E) and
    ''' ten with suffix 2 (A to J). As WithEvents fields, assigning a new control detaches any
    ''' Handles-clause handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents txtE3 As System.Windows.Forms.TextBox
    Friend WithEvents txtD3 As System.Windows.Forms.TextBox
    Friend WithEvents txtC3 As System.Windows.Forms.TextBox
    Friend WithEvents txtB3 As System.Windows.Forms.TextBox
    Friend WithEvents txtA3 As System.Windows.Forms.TextBox
    Friend WithEvents txtJ2 As System.Windows.Forms.TextBox
    Friend WithEvents txtI2 As System.Windows.Forms.TextBox
    Friend WithEvents txtH2 As System.Windows.Forms.TextBox
    Friend WithEvents txtG2 As System.Windows.Forms.TextBox
    Friend WithEvents txtF2 As System.Windows.Forms.TextBox
    Friend WithEvents txtE2 As System.Windows.Forms.TextBox
    Friend WithEvents txtD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtC2 As System.Windows.Forms.TextBox
    Friend WithEvents txtB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Five labels, lbl0 to lbl4, declared in descending order like the text boxes above.
    ''' </summary>
    Friend WithEvents lbl0 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents grpSecCard As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Four parallel sets numbered 01 to 03 follow: lblSecSet, lblYajirushi, lblSec and txtSec, so
    ''' index n in one set matches index n in the others.
    ''' </summary>
    Friend WithEvents lblSecSet03 As System.Windows.Forms.Label
    Friend WithEvents lblSecSet02 As System.Windows.Forms.Label
    Friend WithEvents lblSecSet01 As System.Windows.Forms.Label
    Friend WithEvents lblYajirushi03 As System.Windows.Forms.Label
    Friend WithEvents lblYajirushi02 As System.Windows.Forms.Label
    Friend WithEvents lblYajirushi01 As System.Windows.Forms.Label
    Friend WithEvents lblSec03 As System.Windows.Forms.Label
    Friend WithEvents lblSec02 As System.Windows.Forms.Label
    Friend WithEvents lblSec01 As System.Windows.Forms.Label
    Friend WithEvents txtSec03 As System.Windows.Forms.TextBox
    Friend WithEvents txtSec02 As System.Windows.Forms.TextBox
    Friend WithEvents txtSec01 As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Menu item names keep their non-ASCII characters; Visual Basic accepts them as identifiers,
    ''' so code must refer to them exactly as spelled.
    ''' </summary>
    Friend WithEvents ファイルToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtAnsyou02 As System.Windows.Forms.TextBox
    Friend WithEvents txtAnsyou03 As System.Windows.Forms.TextBox
    Friend WithEvents txtAnsyou04 As System.Windows.Forms.TextBox
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtKouza01 As System.Windows.Forms.TextBox
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPwdView As System.Windows.Forms.Button
    Friend WithEvents 起動パスワード設定PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Two insert buttons, numbered 01 and 03.
    ''' </summary>
    Friend WithEvents btnInsert01 As System.Windows.Forms.Button
    Friend WithEvents btnInsert03 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
