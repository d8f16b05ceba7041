<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class startPW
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(startPW))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtStartPW = New System.Windows.Forms.TextBox
        Me.btnStartOK = New System.Windows.Forms.Button
        Me.btnStartCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "起動パスワード(&P)："
        '
        'txtStartPW
        '
        Me.txtStartPW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStartPW.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtStartPW.Location = New System.Drawing.Point(15, 34)
        Me.txtStartPW.Name = "txtStartPW"
        Me.txtStartPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtStartPW.Size = New System.Drawing.Size(166, 20)
        Me.txtStartPW.TabIndex = 1
        '
        'btnStartOK
        '
        Me.btnStartOK.Location = New System.Drawing.Point(60, 64)
        Me.btnStartOK.Name = "btnStartOK"
        Me.btnStartOK.Size = New System.Drawing.Size(58, 25)
        Me.btnStartOK.TabIndex = 2
        Me.btnStartOK.Text = "OK"
        Me.btnStartOK.UseVisualStyleBackColor = True
        '
        'btnStartCancel
        '
        Me.btnStartCancel.Location = New System.Drawing.Point(120, 64)
        Me.btnStartCancel.Name = "btnStartCancel"
        Me.btnStartCancel.Size = New System.Drawing.Size(64, 25)
        Me.btnStartCancel.TabIndex = 3
        Me.btnStartCancel.Text = "キャンセル"
        Me.btnStartCancel.UseVisualStyleBackColor = True
        '
        'startPW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(199, 101)
        Me.Controls.Add(Me.btnStartCancel)
        Me.Controls.Add(Me.btnStartOK)
        Me.Controls.Add(Me.txtStartPW)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "startPW"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "起動確認"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtStartPW As System.Windows.Forms.TextBox
    Friend WithEvents btnStartOK As System.Windows.Forms.Button
    Friend WithEvents btnStartCancel As System.Windows.Forms.Button
End Class
