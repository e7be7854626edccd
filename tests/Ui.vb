<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a person would: pumps their messages, presses buttons by the text
''' they show and raises the events that a mouse click raises.
''' </summary>
Module Ui
    Sub Pump(ByVal milliseconds As Integer)
        Dim stopAt As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < stopAt
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

    Function Named(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    Sub Press(ByVal form As Form, ByVal ParamArray texts() As String)
        For Each text As String In texts
            form.Controls.OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
        Next
    End Sub

    Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        Dim method = control.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        method.Invoke(control, New Object() {e})
    End Sub
End Module
