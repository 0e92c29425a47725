Imports System.Reflection

' Drives the program's windows from a test: the dialogs it opens are modal, so a timer answers them.
Module Ui
    ''' <summary>Runs act while a timer hands the form on top (the name prompt, a message box or the
    ''' main window) to each step in turn, one a tick; once they are done, it closes the form on top
    ''' each tick until act returns. Returns how many steps were taken.</summary>
    Function Run(act As Action, ParamArray steps As Action(Of Form)()) As Integer
        Dim done = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If Application.OpenForms.Count = 0 Then Return
                                   Dim top = Application.OpenForms(Application.OpenForms.Count - 1)
                                   If done < steps.Length Then
                                       steps(done)(top)
                                       done += 1
                                   Else
                                       top.Close()
                                   End If
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return done
    End Function

    ''' <summary>Starts the program through its entry point, as a user does.</summary>
    Function RunProgram(ParamArray steps As Action(Of Form)()) As Integer
        Return Run(Sub() GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}), steps)
    End Function

    ''' <summary>The control of form named name, late bound.</summary>
    Function Find(form As Form, name As String) As Object
        Return form.Controls(name)
    End Function

    ''' <summary>Types name into the name prompt and presses OK; Nothing presses Cancel.</summary>
    Function Answer(name As String) As Action(Of Form)
        Return Sub(prompt)
                   If name Is Nothing Then prompt.CancelButton.PerformClick() : Return
                   prompt.Controls.OfType(Of TextBox)().Single().Text = name
                   prompt.AcceptButton.PerformClick()
               End Sub
    End Function

    ''' <summary>The main window as the program creates it, shown, with the name prompt answered.</summary>
    Function ShowMain(Optional name As String = "Ada") As frmMain
        Dim form As New frmMain
        Assert.Equal(1, Run(AddressOf form.Show, Answer(name)))
        Return form
    End Function

    ''' <summary>Types key into the text box; returns whether the form blocked it and the message it
    ''' raised (Nothing for none).</summary>
    Function Press(form As frmMain, key As Char) As (Handled As Boolean, Message As String)
        Dim e As New KeyPressEventArgs(key), message As String = Nothing
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Mono's message box keeps its text in this field.
        Run(Sub() onKeyPress.Invoke(form.Controls("txtInput"), {e}),
            Sub(box) message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
        Return (e.Handled, message)
    End Function
End Module
