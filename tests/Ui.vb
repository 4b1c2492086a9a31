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
    ''' Opens a modal dialog and answers it on a tick of the dialog's own message loop. A failure
    ''' inside the loop is caught, the dialog closed, and the failure thrown again here.
    ''' </summary>
    Sub WhenModal(open As Action, answer As Action(Of Form))
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.Modal)
                               If f Is Nothing Then Return
                               t.Stop()
                               t.Dispose()
                               Try
                                   answer(f)
                               Catch ex As Exception
                                   failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                   f.Close()
                               End Try
                           End Sub
        t.Start()
        open()
        If failure IsNot Nothing Then failure.Throw()
    End Sub
End Module
