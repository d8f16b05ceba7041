<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.起動パスワード設定PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.バージョン情報VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.シリアル登録SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtMise01 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtKouza01 = New System.Windows.Forms.TextBox
        Me.btnInsert01 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtAnsyou01 = New System.Windows.Forms.TextBox
        Me.txtAnsyou02 = New System.Windows.Forms.TextBox
        Me.txtAnsyou03 = New System.Windows.Forms.TextBox
        Me.txtAnsyou04 = New System.Windows.Forms.TextBox
        Me.btnPwdView = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPowerDirectPW = New System.Windows.Forms.TextBox
        Me.btnInsert03 = New System.Windows.Forms.Button
        Me.lblA = New System.Windows.Forms.Label
        Me.lblB = New System.Windows.Forms.Label
        Me.lblC = New System.Windows.Forms.Label
        Me.lblD = New System.Windows.Forms.Label
        Me.lblE = New System.Windows.Forms.Label
        Me.lblF = New System.Windows.Forms.Label
        Me.lblG = New System.Windows.Forms.Label
        Me.lblH = New System.Windows.Forms.Label
        Me.lblI = New System.Windows.Forms.Label
        Me.lblJ = New System.Windows.Forms.Label
        Me.lbl0 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.txtA0 = New System.Windows.Forms.TextBox
        Me.txtB0 = New System.Windows.Forms.TextBox
        Me.txtC0 = New System.Windows.Forms.TextBox
        Me.txtD0 = New System.Windows.Forms.TextBox
        Me.txtE0 = New System.Windows.Forms.TextBox
        Me.txtF0 = New System.Windows.Forms.TextBox
        Me.txtG0 = New System.Windows.Forms.TextBox
        Me.txtH0 = New System.Windows.Forms.TextBox
        Me.txtI0 = New System.Windows.Forms.TextBox
        Me.txtJ0 = New System.Windows.Forms.TextBox
        Me.txtA1 = New System.Windows.Forms.TextBox
        Me.txtB1 = New System.Windows.Forms.TextBox
        Me.txtC1 = New System.Windows.Forms.TextBox
        Me.txtD1 = New System.Windows.Forms.TextBox
        Me.txtE1 = New System.Windows.Forms.TextBox
        Me.txtF1 = New System.Windows.Forms.TextBox
        Me.txtG1 = New System.Windows.Forms.TextBox
        Me.txtH1 = New System.Windows.Forms.TextBox
        Me.txtI1 = New System.Windows.Forms.TextBox
        Me.txtJ1 = New System.Windows.Forms.TextBox
        Me.txtA2 = New System.Windows.Forms.TextBox
        Me.txtB2 = New System.Windows.Forms.TextBox
        Me.txtC2 = New System.Windows.Forms.TextBox
        Me.txtD2 = New System.Windows.Forms.TextBox
        Me.txtE2 = New System.Windows.Forms.TextBox
        Me.txtF2 = New System.Windows.Forms.TextBox
        Me.txtG2 = New System.Windows.Forms.TextBox
        Me.txtH2 = New System.Windows.Forms.TextBox
        Me.txtI2 = New System.Windows.Forms.TextBox
        Me.txtJ2 = New System.Windows.Forms.TextBox
        Me.txtA3 = New System.Windows.Forms.TextBox
        Me.txtB3 = New System.Windows.Forms.TextBox
        Me.txtC3 = New System.Windows.Forms.TextBox
        Me.txtD3 = New System.Windows.Forms.TextBox
        Me.txtE3 = New System.Windows.Forms.TextBox
        Me.txtF3 = New System.Windows.Forms.TextBox
        Me.txtG3 = New System.Windows.Forms.TextBox
        Me.txtH3 = New System.Windows.Forms.TextBox
        Me.txtI3 = New System.Windows.Forms.TextBox
        Me.txtJ3 = New System.Windows.Forms.TextBox
        Me.txtA4 = New System.Windows.Forms.TextBox
        Me.txtB4 = New System.Windows.Forms.TextBox
        Me.txtC4 = New System.Windows.Forms.TextBox
        Me.txtD4 = New System.Windows.Forms.TextBox
        Me.txtE4 = New System.Windows.Forms.TextBox
        Me.txtF4 = New System.Windows.Forms.TextBox
        Me.txtG4 = New System.Windows.Forms.TextBox
        Me.txtH4 = New System.Windows.Forms.TextBox
        Me.txtI4 = New System.Windows.Forms.TextBox
        Me.txtJ4 = New System.Windows.Forms.TextBox
        Me.grpSecCard = New System.Windows.Forms.GroupBox
        Me.lblSec01 = New System.Windows.Forms.Label
        Me.txtSec01 = New System.Windows.Forms.TextBox
        Me.lblYajirushi01 = New System.Windows.Forms.Label
        Me.lblSecSet01 = New System.Windows.Forms.Label
        Me.lblSec02 = New System.Windows.Forms.Label
        Me.txtSec02 = New System.Windows.Forms.TextBox
        Me.lblYajirushi02 = New System.Windows.Forms.Label
        Me.lblSecSet02 = New System.Windows.Forms.Label
        Me.lblSec03 = New System.Windows.Forms.Label
        Me.txtSec03 = New System.Windows.Forms.TextBox
        Me.lblYajirushi03 = New System.Windows.Forms.Label
        Me.lblSecSet03 = New System.Windows.Forms.Label
        Me.btnTouroku = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.grpSecCard.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(440, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了XToolStripMenuItem})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Text = "ファイル(&F)"
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.起動パスワード設定PToolStripMenuItem})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        '起動パスワード設定PToolStripMenuItem
        '
        Me.起動パスワード設定PToolStripMenuItem.Name = "起動パスワード設定PToolStripMenuItem"
        Me.起動パスワード設定PToolStripMenuItem.Text = "起動パスワード設定(&P)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報VToolStripMenuItem, Me.シリアル登録SToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'バージョン情報VToolStripMenuItem
        '
        Me.バージョン情報VToolStripMenuItem.Name = "バージョン情報VToolStripMenuItem"
        Me.バージョン情報VToolStripMenuItem.Text = "バージョン情報(&V)"
        '
        'シリアル登録SToolStripMenuItem
        '
        Me.シリアル登録SToolStripMenuItem.Name = "シリアル登録SToolStripMenuItem"
        Me.シリアル登録SToolStripMenuItem.Text = "シリアル登録(&S)"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(12, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 40)
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtMise01, Me.Label2, Me.txtKouza01, Me.btnInsert01})
        Me.Panel1.Location = New System.Drawing.Point(12, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 50)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "店番号"
        '
        'txtMise01
        '
        Me.txtMise01.Location = New System.Drawing.Point(8, 22)
        Me.txtMise01.MaxLength = 3
        Me.txtMise01.Name = "txtMise01"
        Me.txtMise01.Size = New System.Drawing.Size(40, 19)
        Me.txtMise01.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(62, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "口座番号"
        '
        'txtKouza01
        '
        Me.txtKouza01.Location = New System.Drawing.Point(64, 22)
        Me.txtKouza01.MaxLength = 7
        Me.txtKouza01.Name = "txtKouza01"
        Me.txtKouza01.Size = New System.Drawing.Size(70, 19)
        Me.txtKouza01.TabIndex = 1
        '
        'btnInsert01
        '
        Me.btnInsert01.Location = New System.Drawing.Point(146, 20)
        Me.btnInsert01.Name = "btnInsert01"
        Me.btnInsert01.Size = New System.Drawing.Size(60, 23)
        Me.btnInsert01.TabIndex = 2
        Me.btnInsert01.Text = "コピー"
        Me.btnInsert01.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.txtAnsyou01, Me.txtAnsyou02, Me.txtAnsyou03, Me.txtAnsyou04, Me.btnPwdView})
        Me.Panel2.Location = New System.Drawing.Point(12, 130)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(416, 50)
        Me.Panel2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "暗証番号（4桁）"
        '
        'txtAnsyou01
        '
        Me.txtAnsyou01.Location = New System.Drawing.Point(8, 22)
        Me.txtAnsyou01.MaxLength = 1
        Me.txtAnsyou01.Name = "txtAnsyou01"
        Me.txtAnsyou01.Size = New System.Drawing.Size(22, 19)
        Me.txtAnsyou01.TabIndex = 0
        Me.txtAnsyou01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAnsyou02
        '
        Me.txtAnsyou02.Location = New System.Drawing.Point(34, 22)
        Me.txtAnsyou02.MaxLength = 1
        Me.txtAnsyou02.Name = "txtAnsyou02"
        Me.txtAnsyou02.Size = New System.Drawing.Size(22, 19)
        Me.txtAnsyou02.TabIndex = 1
        Me.txtAnsyou02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAnsyou03
        '
        Me.txtAnsyou03.Location = New System.Drawing.Point(60, 22)
        Me.txtAnsyou03.MaxLength = 1
        Me.txtAnsyou03.Name = "txtAnsyou03"
        Me.txtAnsyou03.Size = New System.Drawing.Size(22, 19)
        Me.txtAnsyou03.TabIndex = 2
        Me.txtAnsyou03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAnsyou04
        '
        Me.txtAnsyou04.Location = New System.Drawing.Point(86, 22)
        Me.txtAnsyou04.MaxLength = 1
        Me.txtAnsyou04.Name = "txtAnsyou04"
        Me.txtAnsyou04.Size = New System.Drawing.Size(22, 19)
        Me.txtAnsyou04.TabIndex = 3
        Me.txtAnsyou04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnPwdView
        '
        Me.btnPwdView.Location = New System.Drawing.Point(116, 20)
        Me.btnPwdView.Name = "btnPwdView"
        Me.btnPwdView.Size = New System.Drawing.Size(60, 23)
        Me.btnPwdView.TabIndex = 4
        Me.btnPwdView.Text = "表示"
        Me.btnPwdView.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.txtPowerDirectPW, Me.btnInsert03})
        Me.Panel3.Location = New System.Drawing.Point(12, 184)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(416, 50)
        Me.Panel3.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "ログインパスワード"
        '
        'txtPowerDirectPW
        '
        Me.txtPowerDirectPW.Location = New System.Drawing.Point(8, 22)
        Me.txtPowerDirectPW.Name = "txtPowerDirectPW"
        Me.txtPowerDirectPW.Size = New System.Drawing.Size(198, 19)
        Me.txtPowerDirectPW.TabIndex = 0
        '
        'btnInsert03
        '
        Me.btnInsert03.Location = New System.Drawing.Point(212, 20)
        Me.btnInsert03.Name = "btnInsert03"
        Me.btnInsert03.Size = New System.Drawing.Size(60, 23)
        Me.btnInsert03.TabIndex = 1
        Me.btnInsert03.Text = "コピー"
        Me.btnInsert03.UseVisualStyleBackColor = True
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Location = New System.Drawing.Point(42, 240)
        Me.lblA.Name = "lblA"
        Me.lblA.Text = "A"
        '
        'lblB
        '
        Me.lblB.AutoSize = True
        Me.lblB.Location = New System.Drawing.Point(68, 240)
        Me.lblB.Name = "lblB"
        Me.lblB.Text = "B"
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Location = New System.Drawing.Point(94, 240)
        Me.lblC.Name = "lblC"
        Me.lblC.Text = "C"
        '
        'lblD
        '
        Me.lblD.AutoSize = True
        Me.lblD.Location = New System.Drawing.Point(120, 240)
        Me.lblD.Name = "lblD"
        Me.lblD.Text = "D"
        '
        'lblE
        '
        Me.lblE.AutoSize = True
        Me.lblE.Location = New System.Drawing.Point(146, 240)
        Me.lblE.Name = "lblE"
        Me.lblE.Text = "E"
        '
        'lblF
        '
        Me.lblF.AutoSize = True
        Me.lblF.Location = New System.Drawing.Point(172, 240)
        Me.lblF.Name = "lblF"
        Me.lblF.Text = "F"
        '
        'lblG
        '
        Me.lblG.AutoSize = True
        Me.lblG.Location = New System.Drawing.Point(198, 240)
        Me.lblG.Name = "lblG"
        Me.lblG.Text = "G"
        '
        'lblH
        '
        Me.lblH.AutoSize = True
        Me.lblH.Location = New System.Drawing.Point(224, 240)
        Me.lblH.Name = "lblH"
        Me.lblH.Text = "H"
        '
        'lblI
        '
        Me.lblI.AutoSize = True
        Me.lblI.Location = New System.Drawing.Point(250, 240)
        Me.lblI.Name = "lblI"
        Me.lblI.Text = "I"
        '
        'lblJ
        '
        Me.lblJ.AutoSize = True
        Me.lblJ.Location = New System.Drawing.Point(276, 240)
        Me.lblJ.Name = "lblJ"
        Me.lblJ.Text = "J"
        '
        'lbl0
        '
        Me.lbl0.AutoSize = True
        Me.lbl0.Location = New System.Drawing.Point(18, 259)
        Me.lbl0.Name = "lbl0"
        Me.lbl0.Text = "0"
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Location = New System.Drawing.Point(18, 283)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Text = "1"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(18, 307)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Text = "2"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Location = New System.Drawing.Point(18, 331)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Text = "3"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Location = New System.Drawing.Point(18, 355)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Text = "4"
        '
        'txtA0
        '
        Me.txtA0.Location = New System.Drawing.Point(36, 256)
        Me.txtA0.MaxLength = 1
        Me.txtA0.Name = "txtA0"
        Me.txtA0.Size = New System.Drawing.Size(22, 19)
        Me.txtA0.TabIndex = 4
        Me.txtA0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB0
        '
        Me.txtB0.Location = New System.Drawing.Point(62, 256)
        Me.txtB0.MaxLength = 1
        Me.txtB0.Name = "txtB0"
        Me.txtB0.Size = New System.Drawing.Size(22, 19)
        Me.txtB0.TabIndex = 5
        Me.txtB0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC0
        '
        Me.txtC0.Location = New System.Drawing.Point(88, 256)
        Me.txtC0.MaxLength = 1
        Me.txtC0.Name = "txtC0"
        Me.txtC0.Size = New System.Drawing.Size(22, 19)
        Me.txtC0.TabIndex = 6
        Me.txtC0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD0
        '
        Me.txtD0.Location = New System.Drawing.Point(114, 256)
        Me.txtD0.MaxLength = 1
        Me.txtD0.Name = "txtD0"
        Me.txtD0.Size = New System.Drawing.Size(22, 19)
        Me.txtD0.TabIndex = 7
        Me.txtD0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE0
        '
        Me.txtE0.Location = New System.Drawing.Point(140, 256)
        Me.txtE0.MaxLength = 1
        Me.txtE0.Name = "txtE0"
        Me.txtE0.Size = New System.Drawing.Size(22, 19)
        Me.txtE0.TabIndex = 8
        Me.txtE0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF0
        '
        Me.txtF0.Location = New System.Drawing.Point(166, 256)
        Me.txtF0.MaxLength = 1
        Me.txtF0.Name = "txtF0"
        Me.txtF0.Size = New System.Drawing.Size(22, 19)
        Me.txtF0.TabIndex = 9
        Me.txtF0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG0
        '
        Me.txtG0.Location = New System.Drawing.Point(192, 256)
        Me.txtG0.MaxLength = 1
        Me.txtG0.Name = "txtG0"
        Me.txtG0.Size = New System.Drawing.Size(22, 19)
        Me.txtG0.TabIndex = 10
        Me.txtG0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH0
        '
        Me.txtH0.Location = New System.Drawing.Point(218, 256)
        Me.txtH0.MaxLength = 1
        Me.txtH0.Name = "txtH0"
        Me.txtH0.Size = New System.Drawing.Size(22, 19)
        Me.txtH0.TabIndex = 11
        Me.txtH0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI0
        '
        Me.txtI0.Location = New System.Drawing.Point(244, 256)
        Me.txtI0.MaxLength = 1
        Me.txtI0.Name = "txtI0"
        Me.txtI0.Size = New System.Drawing.Size(22, 19)
        Me.txtI0.TabIndex = 12
        Me.txtI0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ0
        '
        Me.txtJ0.Location = New System.Drawing.Point(270, 256)
        Me.txtJ0.MaxLength = 1
        Me.txtJ0.Name = "txtJ0"
        Me.txtJ0.Size = New System.Drawing.Size(22, 19)
        Me.txtJ0.TabIndex = 13
        Me.txtJ0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA1
        '
        Me.txtA1.Location = New System.Drawing.Point(36, 280)
        Me.txtA1.MaxLength = 1
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(22, 19)
        Me.txtA1.TabIndex = 14
        Me.txtA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB1
        '
        Me.txtB1.Location = New System.Drawing.Point(62, 280)
        Me.txtB1.MaxLength = 1
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(22, 19)
        Me.txtB1.TabIndex = 15
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC1
        '
        Me.txtC1.Location = New System.Drawing.Point(88, 280)
        Me.txtC1.MaxLength = 1
        Me.txtC1.Name = "txtC1"
        Me.txtC1.Size = New System.Drawing.Size(22, 19)
        Me.txtC1.TabIndex = 16
        Me.txtC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD1
        '
        Me.txtD1.Location = New System.Drawing.Point(114, 280)
        Me.txtD1.MaxLength = 1
        Me.txtD1.Name = "txtD1"
        Me.txtD1.Size = New System.Drawing.Size(22, 19)
        Me.txtD1.TabIndex = 17
        Me.txtD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE1
        '
        Me.txtE1.Location = New System.Drawing.Point(140, 280)
        Me.txtE1.MaxLength = 1
        Me.txtE1.Name = "txtE1"
        Me.txtE1.Size = New System.Drawing.Size(22, 19)
        Me.txtE1.TabIndex = 18
        Me.txtE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF1
        '
        Me.txtF1.Location = New System.Drawing.Point(166, 280)
        Me.txtF1.MaxLength = 1
        Me.txtF1.Name = "txtF1"
        Me.txtF1.Size = New System.Drawing.Size(22, 19)
        Me.txtF1.TabIndex = 19
        Me.txtF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG1
        '
        Me.txtG1.Location = New System.Drawing.Point(192, 280)
        Me.txtG1.MaxLength = 1
        Me.txtG1.Name = "txtG1"
        Me.txtG1.Size = New System.Drawing.Size(22, 19)
        Me.txtG1.TabIndex = 20
        Me.txtG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH1
        '
        Me.txtH1.Location = New System.Drawing.Point(218, 280)
        Me.txtH1.MaxLength = 1
        Me.txtH1.Name = "txtH1"
        Me.txtH1.Size = New System.Drawing.Size(22, 19)
        Me.txtH1.TabIndex = 21
        Me.txtH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI1
        '
        Me.txtI1.Location = New System.Drawing.Point(244, 280)
        Me.txtI1.MaxLength = 1
        Me.txtI1.Name = "txtI1"
        Me.txtI1.Size = New System.Drawing.Size(22, 19)
        Me.txtI1.TabIndex = 22
        Me.txtI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ1
        '
        Me.txtJ1.Location = New System.Drawing.Point(270, 280)
        Me.txtJ1.MaxLength = 1
        Me.txtJ1.Name = "txtJ1"
        Me.txtJ1.Size = New System.Drawing.Size(22, 19)
        Me.txtJ1.TabIndex = 23
        Me.txtJ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA2
        '
        Me.txtA2.Location = New System.Drawing.Point(36, 304)
        Me.txtA2.MaxLength = 1
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(22, 19)
        Me.txtA2.TabIndex = 24
        Me.txtA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB2
        '
        Me.txtB2.Location = New System.Drawing.Point(62, 304)
        Me.txtB2.MaxLength = 1
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(22, 19)
        Me.txtB2.TabIndex = 25
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC2
        '
        Me.txtC2.Location = New System.Drawing.Point(88, 304)
        Me.txtC2.MaxLength = 1
        Me.txtC2.Name = "txtC2"
        Me.txtC2.Size = New System.Drawing.Size(22, 19)
        Me.txtC2.TabIndex = 26
        Me.txtC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD2
        '
        Me.txtD2.Location = New System.Drawing.Point(114, 304)
        Me.txtD2.MaxLength = 1
        Me.txtD2.Name = "txtD2"
        Me.txtD2.Size = New System.Drawing.Size(22, 19)
        Me.txtD2.TabIndex = 27
        Me.txtD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE2
        '
        Me.txtE2.Location = New System.Drawing.Point(140, 304)
        Me.txtE2.MaxLength = 1
        Me.txtE2.Name = "txtE2"
        Me.txtE2.Size = New System.Drawing.Size(22, 19)
        Me.txtE2.TabIndex = 28
        Me.txtE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF2
        '
        Me.txtF2.Location = New System.Drawing.Point(166, 304)
        Me.txtF2.MaxLength = 1
        Me.txtF2.Name = "txtF2"
        Me.txtF2.Size = New System.Drawing.Size(22, 19)
        Me.txtF2.TabIndex = 29
        Me.txtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG2
        '
        Me.txtG2.Location = New System.Drawing.Point(192, 304)
        Me.txtG2.MaxLength = 1
        Me.txtG2.Name = "txtG2"
        Me.txtG2.Size = New System.Drawing.Size(22, 19)
        Me.txtG2.TabIndex = 30
        Me.txtG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH2
        '
        Me.txtH2.Location = New System.Drawing.Point(218, 304)
        Me.txtH2.MaxLength = 1
        Me.txtH2.Name = "txtH2"
        Me.txtH2.Size = New System.Drawing.Size(22, 19)
        Me.txtH2.TabIndex = 31
        Me.txtH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI2
        '
        Me.txtI2.Location = New System.Drawing.Point(244, 304)
        Me.txtI2.MaxLength = 1
        Me.txtI2.Name = "txtI2"
        Me.txtI2.Size = New System.Drawing.Size(22, 19)
        Me.txtI2.TabIndex = 32
        Me.txtI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ2
        '
        Me.txtJ2.Location = New System.Drawing.Point(270, 304)
        Me.txtJ2.MaxLength = 1
        Me.txtJ2.Name = "txtJ2"
        Me.txtJ2.Size = New System.Drawing.Size(22, 19)
        Me.txtJ2.TabIndex = 33
        Me.txtJ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA3
        '
        Me.txtA3.Location = New System.Drawing.Point(36, 328)
        Me.txtA3.MaxLength = 1
        Me.txtA3.Name = "txtA3"
        Me.txtA3.Size = New System.Drawing.Size(22, 19)
        Me.txtA3.TabIndex = 34
        Me.txtA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB3
        '
        Me.txtB3.Location = New System.Drawing.Point(62, 328)
        Me.txtB3.MaxLength = 1
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(22, 19)
        Me.txtB3.TabIndex = 35
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC3
        '
        Me.txtC3.Location = New System.Drawing.Point(88, 328)
        Me.txtC3.MaxLength = 1
        Me.txtC3.Name = "txtC3"
        Me.txtC3.Size = New System.Drawing.Size(22, 19)
        Me.txtC3.TabIndex = 36
        Me.txtC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD3
        '
        Me.txtD3.Location = New System.Drawing.Point(114, 328)
        Me.txtD3.MaxLength = 1
        Me.txtD3.Name = "txtD3"
        Me.txtD3.Size = New System.Drawing.Size(22, 19)
        Me.txtD3.TabIndex = 37
        Me.txtD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE3
        '
        Me.txtE3.Location = New System.Drawing.Point(140, 328)
        Me.txtE3.MaxLength = 1
        Me.txtE3.Name = "txtE3"
        Me.txtE3.Size = New System.Drawing.Size(22, 19)
        Me.txtE3.TabIndex = 38
        Me.txtE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF3
        '
        Me.txtF3.Location = New System.Drawing.Point(166, 328)
        Me.txtF3.MaxLength = 1
        Me.txtF3.Name = "txtF3"
        Me.txtF3.Size = New System.Drawing.Size(22, 19)
        Me.txtF3.TabIndex = 39
        Me.txtF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG3
        '
        Me.txtG3.Location = New System.Drawing.Point(192, 328)
        Me.txtG3.MaxLength = 1
        Me.txtG3.Name = "txtG3"
        Me.txtG3.Size = New System.Drawing.Size(22, 19)
        Me.txtG3.TabIndex = 40
        Me.txtG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH3
        '
        Me.txtH3.Location = New System.Drawing.Point(218, 328)
        Me.txtH3.MaxLength = 1
        Me.txtH3.Name = "txtH3"
        Me.txtH3.Size = New System.Drawing.Size(22, 19)
        Me.txtH3.TabIndex = 41
        Me.txtH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI3
        '
        Me.txtI3.Location = New System.Drawing.Point(244, 328)
        Me.txtI3.MaxLength = 1
        Me.txtI3.Name = "txtI3"
        Me.txtI3.Size = New System.Drawing.Size(22, 19)
        Me.txtI3.TabIndex = 42
        Me.txtI3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ3
        '
        Me.txtJ3.Location = New System.Drawing.Point(270, 328)
        Me.txtJ3.MaxLength = 1
        Me.txtJ3.Name = "txtJ3"
        Me.txtJ3.Size = New System.Drawing.Size(22, 19)
        Me.txtJ3.TabIndex = 43
        Me.txtJ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA4
        '
        Me.txtA4.Location = New System.Drawing.Point(36, 352)
        Me.txtA4.MaxLength = 1
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(22, 19)
        Me.txtA4.TabIndex = 44
        Me.txtA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtB4
        '
        Me.txtB4.Location = New System.Drawing.Point(62, 352)
        Me.txtB4.MaxLength = 1
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(22, 19)
        Me.txtB4.TabIndex = 45
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtC4
        '
        Me.txtC4.Location = New System.Drawing.Point(88, 352)
        Me.txtC4.MaxLength = 1
        Me.txtC4.Name = "txtC4"
        Me.txtC4.Size = New System.Drawing.Size(22, 19)
        Me.txtC4.TabIndex = 46
        Me.txtC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtD4
        '
        Me.txtD4.Location = New System.Drawing.Point(114, 352)
        Me.txtD4.MaxLength = 1
        Me.txtD4.Name = "txtD4"
        Me.txtD4.Size = New System.Drawing.Size(22, 19)
        Me.txtD4.TabIndex = 47
        Me.txtD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtE4
        '
        Me.txtE4.Location = New System.Drawing.Point(140, 352)
        Me.txtE4.MaxLength = 1
        Me.txtE4.Name = "txtE4"
        Me.txtE4.Size = New System.Drawing.Size(22, 19)
        Me.txtE4.TabIndex = 48
        Me.txtE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtF4
        '
        Me.txtF4.Location = New System.Drawing.Point(166, 352)
        Me.txtF4.MaxLength = 1
        Me.txtF4.Name = "txtF4"
        Me.txtF4.Size = New System.Drawing.Size(22, 19)
        Me.txtF4.TabIndex = 49
        Me.txtF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtG4
        '
        Me.txtG4.Location = New System.Drawing.Point(192, 352)
        Me.txtG4.MaxLength = 1
        Me.txtG4.Name = "txtG4"
        Me.txtG4.Size = New System.Drawing.Size(22, 19)
        Me.txtG4.TabIndex = 50
        Me.txtG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH4
        '
        Me.txtH4.Location = New System.Drawing.Point(218, 352)
        Me.txtH4.MaxLength = 1
        Me.txtH4.Name = "txtH4"
        Me.txtH4.Size = New System.Drawing.Size(22, 19)
        Me.txtH4.TabIndex = 51
        Me.txtH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtI4
        '
        Me.txtI4.Location = New System.Drawing.Point(244, 352)
        Me.txtI4.MaxLength = 1
        Me.txtI4.Name = "txtI4"
        Me.txtI4.Size = New System.Drawing.Size(22, 19)
        Me.txtI4.TabIndex = 52
        Me.txtI4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtJ4
        '
        Me.txtJ4.Location = New System.Drawing.Point(270, 352)
        Me.txtJ4.MaxLength = 1
        Me.txtJ4.Name = "txtJ4"
        Me.txtJ4.Size = New System.Drawing.Size(22, 19)
        Me.txtJ4.TabIndex = 53
        Me.txtJ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpSecCard
        '
        Me.grpSecCard.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSec01, Me.txtSec01, Me.lblYajirushi01, Me.lblSecSet01, Me.lblSec02, Me.txtSec02, Me.lblYajirushi02, Me.lblSecSet02, Me.lblSec03, Me.txtSec03, Me.lblYajirushi03, Me.lblSecSet03})
        Me.grpSecCard.Location = New System.Drawing.Point(310, 236)
        Me.grpSecCard.Name = "grpSecCard"
        Me.grpSecCard.Size = New System.Drawing.Size(118, 136)
        Me.grpSecCard.TabIndex = 54
        Me.grpSecCard.TabStop = False
        Me.grpSecCard.Text = "カード照合"
        '
        'lblSec01
        '
        Me.lblSec01.AutoSize = True
        Me.lblSec01.Location = New System.Drawing.Point(8, 27)
        Me.lblSec01.Name = "lblSec01"
        Me.lblSec01.Text = "1"
        '
        'txtSec01
        '
        Me.txtSec01.Location = New System.Drawing.Point(22, 24)
        Me.txtSec01.MaxLength = 2
        Me.txtSec01.Name = "txtSec01"
        Me.txtSec01.Size = New System.Drawing.Size(32, 19)
        Me.txtSec01.TabIndex = 0
        Me.txtSec01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblYajirushi01
        '
        Me.lblYajirushi01.AutoSize = True
        Me.lblYajirushi01.Location = New System.Drawing.Point(58, 27)
        Me.lblYajirushi01.Name = "lblYajirushi01"
        Me.lblYajirushi01.Text = "→"
        '
        'lblSecSet01
        '
        Me.lblSecSet01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecSet01.Location = New System.Drawing.Point(78, 24)
        Me.lblSecSet01.Name = "lblSecSet01"
        Me.lblSecSet01.Size = New System.Drawing.Size(28, 19)
        Me.lblSecSet01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSec02
        '
        Me.lblSec02.AutoSize = True
        Me.lblSec02.Location = New System.Drawing.Point(8, 63)
        Me.lblSec02.Name = "lblSec02"
        Me.lblSec02.Text = "2"
        '
        'txtSec02
        '
        Me.txtSec02.Location = New System.Drawing.Point(22, 60)
        Me.txtSec02.MaxLength = 2
        Me.txtSec02.Name = "txtSec02"
        Me.txtSec02.Size = New System.Drawing.Size(32, 19)
        Me.txtSec02.TabIndex = 1
        Me.txtSec02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblYajirushi02
        '
        Me.lblYajirushi02.AutoSize = True
        Me.lblYajirushi02.Location = New System.Drawing.Point(58, 63)
        Me.lblYajirushi02.Name = "lblYajirushi02"
        Me.lblYajirushi02.Text = "→"
        '
        'lblSecSet02
        '
        Me.lblSecSet02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecSet02.Location = New System.Drawing.Point(78, 60)
        Me.lblSecSet02.Name = "lblSecSet02"
        Me.lblSecSet02.Size = New System.Drawing.Size(28, 19)
        Me.lblSecSet02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSec03
        '
        Me.lblSec03.AutoSize = True
        Me.lblSec03.Location = New System.Drawing.Point(8, 99)
        Me.lblSec03.Name = "lblSec03"
        Me.lblSec03.Text = "3"
        '
        'txtSec03
        '
        Me.txtSec03.Location = New System.Drawing.Point(22, 96)
        Me.txtSec03.MaxLength = 2
        Me.txtSec03.Name = "txtSec03"
        Me.txtSec03.Size = New System.Drawing.Size(32, 19)
        Me.txtSec03.TabIndex = 2
        Me.txtSec03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblYajirushi03
        '
        Me.lblYajirushi03.AutoSize = True
        Me.lblYajirushi03.Location = New System.Drawing.Point(58, 99)
        Me.lblYajirushi03.Name = "lblYajirushi03"
        Me.lblYajirushi03.Text = "→"
        '
        'lblSecSet03
        '
        Me.lblSecSet03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecSet03.Location = New System.Drawing.Point(78, 96)
        Me.lblSecSet03.Name = "lblSecSet03"
        Me.lblSecSet03.Size = New System.Drawing.Size(28, 19)
        Me.lblSecSet03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTouroku
        '
        Me.btnTouroku.Location = New System.Drawing.Point(278, 384)
        Me.btnTouroku.Name = "btnTouroku"
        Me.btnTouroku.Size = New System.Drawing.Size(70, 28)
        Me.btnTouroku.TabIndex = 55
        Me.btnTouroku.Text = "登録"
        Me.btnTouroku.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(358, 384)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 28)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "終了"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 424)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnTouroku)
        Me.Controls.Add(Me.grpSecCard)
        Me.Controls.Add(Me.txtJ4)
        Me.Controls.Add(Me.txtI4)
        Me.Controls.Add(Me.txtH4)
        Me.Controls.Add(Me.txtG4)
        Me.Controls.Add(Me.txtF4)
        Me.Controls.Add(Me.txtE4)
        Me.Controls.Add(Me.txtD4)
        Me.Controls.Add(Me.txtC4)
        Me.Controls.Add(Me.txtB4)
        Me.Controls.Add(Me.txtA4)
        Me.Controls.Add(Me.txtJ3)
        Me.Controls.Add(Me.txtI3)
        Me.Controls.Add(Me.txtH3)
        Me.Controls.Add(Me.txtG3)
        Me.Controls.Add(Me.txtF3)
        Me.Controls.Add(Me.txtE3)
        Me.Controls.Add(Me.txtD3)
        Me.Controls.Add(Me.txtC3)
        Me.Controls.Add(Me.txtB3)
        Me.Controls.Add(Me.txtA3)
        Me.Controls.Add(Me.txtJ2)
        Me.Controls.Add(Me.txtI2)
        Me.Controls.Add(Me.txtH2)
        Me.Controls.Add(Me.txtG2)
        Me.Controls.Add(Me.txtF2)
        Me.Controls.Add(Me.txtE2)
        Me.Controls.Add(Me.txtD2)
        Me.Controls.Add(Me.txtC2)
        Me.Controls.Add(Me.txtB2)
        Me.Controls.Add(Me.txtA2)
        Me.Controls.Add(Me.txtJ1)
        Me.Controls.Add(Me.txtI1)
        Me.Controls.Add(Me.txtH1)
        Me.Controls.Add(Me.txtG1)
        Me.Controls.Add(Me.txtF1)
        Me.Controls.Add(Me.txtE1)
        Me.Controls.Add(Me.txtD1)
        Me.Controls.Add(Me.txtC1)
        Me.Controls.Add(Me.txtB1)
        Me.Controls.Add(Me.txtA1)
        Me.Controls.Add(Me.txtJ0)
        Me.Controls.Add(Me.txtI0)
        Me.Controls.Add(Me.txtH0)
        Me.Controls.Add(Me.txtG0)
        Me.Controls.Add(Me.txtF0)
        Me.Controls.Add(Me.txtE0)
        Me.Controls.Add(Me.txtD0)
        Me.Controls.Add(Me.txtC0)
        Me.Controls.Add(Me.txtB0)
        Me.Controls.Add(Me.txtA0)
        Me.Controls.Add(Me.lbl0)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblD)
        Me.Controls.Add(Me.lblE)
        Me.Controls.Add(Me.lblF)
        Me.Controls.Add(Me.lblG)
        Me.Controls.Add(Me.lblH)
        Me.Controls.Add(Me.lblI)
        Me.Controls.Add(Me.lblJ)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "shinseiLogin"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.grpSecCard.ResumeLayout(False)
        Me.grpSecCard.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtA0 As System.Windows.Forms.TextBox
    Friend WithEvents txtB0 As System.Windows.Forms.TextBox
    Friend WithEvents txtB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtB4 As System.Windows.Forms.TextBox
    Friend WithEvents txtC0 As System.Windows.Forms.TextBox
    Friend WithEvents txtC1 As System.Windows.Forms.TextBox
    Friend WithEvents txtC4 As System.Windows.Forms.TextBox
    Friend WithEvents txtD0 As System.Windows.Forms.TextBox
    Friend WithEvents txtD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtD4 As System.Windows.Forms.TextBox
    Friend WithEvents txtE0 As System.Windows.Forms.TextBox
    Friend WithEvents txtE1 As System.Windows.Forms.TextBox
    Friend WithEvents txtE4 As System.Windows.Forms.TextBox
    Friend WithEvents txtF0 As System.Windows.Forms.TextBox
    Friend WithEvents txtF1 As System.Windows.Forms.TextBox
    Friend WithEvents txtF3 As System.Windows.Forms.TextBox
    Friend WithEvents txtF4 As System.Windows.Forms.TextBox
    Friend WithEvents txtG0 As System.Windows.Forms.TextBox
    Friend WithEvents txtG1 As System.Windows.Forms.TextBox
    Friend WithEvents txtG3 As System.Windows.Forms.TextBox
    Friend WithEvents txtG4 As System.Windows.Forms.TextBox
    Friend WithEvents txtH0 As System.Windows.Forms.TextBox
    Friend WithEvents txtAnsyou01 As System.Windows.Forms.TextBox
    Friend WithEvents btnTouroku As System.Windows.Forms.Button
    Friend WithEvents シリアル登録SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents lblE As System.Windows.Forms.Label
    Friend WithEvents lblF As System.Windows.Forms.Label
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents lblH As System.Windows.Forms.Label
    Friend WithEvents lblI As System.Windows.Forms.Label
    Friend WithEvents lblJ As System.Windows.Forms.Label
End Class
