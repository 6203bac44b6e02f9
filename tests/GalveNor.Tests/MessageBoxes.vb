Imports System.Reflection

''' <summary>
''' Answers the message boxes that frmTank opens, as its user would, from a timer on the form's
''' thread that ticks while a box waits.
''' </summary>
Friend Module MessageBoxes

    ''' <summary>
    ''' Runs the action and answers each box it opens by clicking the button of the next answer
    ''' (or its first button once the answers run out). Returns the messages of the boxes in order.
    ''' </summary>
    Function Answering(action As Action, ParamArray answers() As String) As List(Of String)
        Dim messages As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim answered As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                        If Not answered.Add(box) Then Continue For
                        messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        Dim buttons = box.Controls.OfType(Of Button)()
                        Dim answer = If(pending.Count > 0, pending.Dequeue(), buttons.First().Text)
                        buttons.First(Function(b) b.Text = answer).PerformClick()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return messages
    End Function

End Module
