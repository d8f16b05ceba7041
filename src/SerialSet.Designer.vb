<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialSet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SerialSet))
        Me.lblSetsumei = New System.Windows.Forms.Label
        Me.txtSerialSet = New System.Windows.Forms.TextBox
        Me.btnSNtouroku = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblSetsumei
        '
        Me.lblSetsumei.AutoSize = True
        Me.lblSetsumei.Location = New System.Drawing.Point(12, 18)
        Me.lblSetsumei.Name = "lblSetsumei"
        Me.lblSetsumei.Size = New System.Drawing.Size(154, 12)
        Me.lblSetsumei.TabIndex = 0
        Me.lblSetsumei.Text = "シリアル番号を入力して下さい。"
        '
        'txtSerialSet
        '
        Me.txtSerialSet.Location = New System.Drawing.Point(14, 33)
        Me.txtSerialSet.Name = "txtSerialSet"
        Me.txtSerialSet.Size = New System.Drawing.Size(247, 19)
        Me.txtSerialSet.TabIndex = 1
        '
        'btnSNtouroku
        '
        Me.btnSNtouroku.Location = New System.Drawing.Point(122, 58)
        Me.btnSNtouroku.Name = "btnSNtouroku"
        Me.btnSNtouroku.Size = New System.Drawing.Size(60, 26)
        Me.btnSNtouroku.TabIndex = 2
        Me.btnSNtouroku.Text = "登録"
        Me.btnSNtouroku.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(188, 58)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 26)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "キャンセル"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SerialSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 98)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnSNtouroku)
        Me.Controls.Add(Me.txtSerialSet)
        Me.Controls.Add(Me.lblSetsumei)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SerialSet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "シリアル登録"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSetsumei As System.Windows.Forms.Label
    Friend WithEvents txtSerialSet As System.Windows.Forms.TextBox
    Friend WithEvents btnSNtouroku As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
