' Test helpers: open Form1 as the program creates it, let its message loop run, click its menu
' buttons and answer the message boxes that a job opens.
Module Ui

    Function OpenForm() As Form1
        Dim form As New Form1
        form.Show()
        Pump(100)
        Return form
    End Function

    ''' <summary>Runs the message loop for the given milliseconds, so timers tick.</summary>
    Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Raises a protected event method (OnMouseUp, OnClick ...) as the control's window would.</summary>
    Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, _
            Nothing, New Type() {e.GetType()}, Nothing).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>Releases the mouse on a menu button, which is what switches Form1's panels.</summary>
    Sub ClickMenu(ByVal button As Button)
        Raise(button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    ''' <summary>Runs the action, closing any message box it shows; returns the box's texts, or "" when none showed.</summary>
    Function MessageBoxTextDuring(ByVal action As Action) As String
        Dim shown As String = ""
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If TypeOf open Is Form1 Then Continue For
                                       shown = open.Text
                                       For Each field In open.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                           If field.FieldType Is GetType(String) Then shown &= "|" & field.GetValue(open)
                                       Next
                                       open.Close()
                                       Exit For
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function

End Module
