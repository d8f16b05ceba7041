Imports System.IO
Imports System.Reflection

''' <summary>
''' Drives the program's own default form instances (My.Forms) the way its code joins them.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property Forms As shinseiLogin.My.MyProject.MyForms
        Get
            Return shinseiLogin.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>data.ini beside shinseiLogin.exe, where every form reads and writes.</summary>
    Friend ReadOnly Property IniPath As String
        Get
            Return Path.Combine(shinseiLogin.startPW.GetAppPath(), "data.ini")
        End Get
    End Property

    ''' <summary>Closes every default form and writes data.ini anew (Nothing: no file), as before a start.</summary>
    Friend Sub Reset(Optional ByVal ini As String = Nothing)
        Forms.Form1 = Nothing
        Forms.startPW = Nothing
        Forms.ViewPW = Nothing
        Forms.PassSetting = Nothing
        Forms.SerialSet = Nothing
        Forms.version = Nothing
        File.Delete(IniPath)
        If ini IsNot Nothing Then File.WriteAllText(IniPath, ini)
    End Sub

    ''' <summary>Starts the main window anew, as the program does, and returns it.</summary>
    Friend Function Start() As shinseiLogin.Form1
        Forms.Form1 = Nothing
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>Raises one of a control's events (OnKeyPress, OnKeyDown …) as Windows Forms does for a key.</summary>
    Friend Sub Raise(ByVal ctrl As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctrl, New Object() {e})
    End Sub

    ''' <summary>True where the program's KeyPress filter lets the key through.</summary>
    Friend Function Press(ByVal box As Control, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", e)
        Return Not e.Handled
    End Function

    ''' <summary>The text of a message box that an Answers step was handed.</summary>
    Friend Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function
End Module

''' <summary>
''' Answers the modal dialogs that the next call opens: each step, on a later timer tick, is handed
''' the newest open form (a dialog, or a message box over it). Each tick has a timer of its own, so
''' a step may open a message box that the next step answers. Check, after the call, fails where a
''' step failed or did not run.
''' </summary>
Friend Class Answers
    Private ReadOnly steps As Queue(Of Action(Of Form))
    Private failure As Exception
    Private checked As Boolean

    Friend Sub New(ByVal ParamArray steps() As Action(Of Form))
        Me.steps = New Queue(Of Action(Of Form))(steps)
        Arm()
    End Sub

    Private Sub Arm()
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Dispose()
                                   Tick()
                               End Sub
        timer.Start()
    End Sub

    Private Sub Tick()
        If checked Then Return
        Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If failure IsNot Nothing Then
            ' unblock the call under test
            If top IsNot Forms.Form1 Then top.Close()
            Arm()
        ElseIf steps.Count > 0 Then
            Dim [step] = steps.Dequeue()
            Arm()
            Try
                [step](top)
            Catch ex As Exception
                failure = ex
            End Try
        End If
    End Sub

    Friend Sub Check()
        checked = True
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException("a dialog step failed: " & failure.ToString())
        Assert.Empty(steps)
    End Sub
End Class
