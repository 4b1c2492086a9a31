''' <summary>
''' Test helper: lets the message loop run until a condition holds or the bound passes.
''' </summary>
Module Ui
    Function PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 30) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > limit Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs the action on the next tick of the message loop, so that it can answer a modal dialog.
    ''' </summary>
    Sub WhenModal(action As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.Modal)
                               If f IsNot Nothing Then
                                   t.Stop()
                                   t.Dispose()
                                   action(f)
                               End If
                           End Sub
        t.Start()
    End Sub
End Module
