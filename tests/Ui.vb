Imports System.Reflection

' Windows Forms under Mono crashes when forms are driven from several threads at once.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' Drives a program's own Form1 as a user would: finds its controls by name, types into them and
' raises the events that a key press, a change of focus or a click raises.
Module Ui
    Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Sets the text a key at a time into the box's edit part, where keys go: Mono's
    ' NumericUpDown takes its first change after showing a Value as its own.
    Sub TypeInto(control As Control, text As String)
        Dim edit As Control = If(control.Controls.OfType(Of TextBox)().FirstOrDefault(), control)
        For length As Integer = 1 To text.Length
            edit.Text = text.Substring(0, length)
        Next
    End Sub

    ' Raises the event, closing each modal message box that it opens; returns how many came up.
    Function Raise(control As Control, onEvent As String, e As EventArgs) As Integer
        Dim shown As Integer = 0
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open.Modal Then
                                                shown += 1
                                                open.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {e})
        End Using
        Return shown
    End Function

    Function PressEnter(control As Control) As Integer
        Return Raise(control, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Function

    Function LeaveBox(control As Control) As Integer
        Return Raise(control, "OnLeave", EventArgs.Empty)
    End Function

    ' Clicks the button and lets a message loop take what the click posts, as the program's
    ' own loop would: a quit message left behind would end the next test's message box.
    Sub Click(form As Form, name As String)
        CType(Find(form, name), Button).PerformClick()
        Application.DoEvents()
    End Sub
End Module
