Namespace My

    'MyType WindowsForms のスタートアップ: コンパイラが用意する Sub Main はここで指定したメイン フォームを開きます。
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.shinseiLogin.Form1
        End Sub
    End Class
End Namespace
