''' <summary>
''' Drives the real forms: answers the modal dialogs they open and raises the events that have
''' no PerformClick.
''' </summary>
Friend Module Modal

    ''' <summary>
    ''' Runs click and hands the modal form it opens to answer, which must close it. A WinForms
    ''' timer ticks inside the dialog's own message loop, so answer runs while ShowDialog or MsgBox
    ''' waits.
    ''' </summary>
    Friend Sub Answer(ByVal click As Action, ByVal answer As Action(Of Form))
        Dim opened As Integer = Application.OpenForms.Count
        Dim ticker As New Timer With {.Interval = 50}
        AddHandler ticker.Tick, Sub()
                                    Dim count As Integer = Application.OpenForms.Count
                                    If count > opened AndAlso Application.OpenForms(count - 1).Modal Then
                                        ticker.Stop()
                                        answer(Application.OpenForms(count - 1))
                                    End If
                                End Sub
        ticker.Start()
        click()
        ticker.Dispose()
    End Sub

    ''' <summary>Clicks the MsgBox or MessageBox button whose text is given, and returns the message.</summary>
    Friend Function Press(ByVal box As Form, ByVal button As String) As String
        Dim message As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
        For Each b As Button In box.Controls.OfType(Of Button)()
            If b.Text.Replace("&", "") = button Then b.PerformClick()
        Next
        Return message
    End Function

    ''' <summary>Calls a control's protected On... method, as a key or a click on it would.</summary>
    Friend Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

End Module
