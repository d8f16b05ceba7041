<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewPW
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtViewPW = New System.Windows.Forms.TextBox
        Me.btnViewOK = New System.Windows.Forms.Button
        Me.btnViewCancel = New System.Windows.Forms.Button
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
        'txtViewPW
        '
        Me.txtViewPW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtViewPW.Location = New System.Drawing.Point(15, 34)
        Me.txtViewPW.Name = "txtViewPW"
        Me.txtViewPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtViewPW.Size = New System.Drawing.Size(166, 20)
        Me.txtViewPW.TabIndex = 1
        '
        'btnViewOK
        '
        Me.btnViewOK.Location = New System.Drawing.Point(60, 64)
        Me.btnViewOK.Name = "btnViewOK"
        Me.btnViewOK.Size = New System.Drawing.Size(58, 25)
        Me.btnViewOK.TabIndex = 2
        Me.btnViewOK.Text = "OK"
        Me.btnViewOK.UseVisualStyleBackColor = True
        '
        'btnViewCancel
        '
        Me.btnViewCancel.Location = New System.Drawing.Point(120, 64)
        Me.btnViewCancel.Name = "btnViewCancel"
        Me.btnViewCancel.Size = New System.Drawing.Size(64, 25)
        Me.btnViewCancel.TabIndex = 3
        Me.btnViewCancel.Text = "キャンセル"
        Me.btnViewCancel.UseVisualStyleBackColor = True
        '
        'ViewPW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(199, 101)
        Me.Controls.Add(Me.btnViewCancel)
        Me.Controls.Add(Me.btnViewOK)
        Me.Controls.Add(Me.txtViewPW)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ViewPW"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "パスワード確認"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtViewPW As System.Windows.Forms.TextBox
    Friend WithEvents btnViewOK As System.Windows.Forms.Button
    Friend WithEvents btnViewCancel As System.Windows.Forms.Button
End Class
