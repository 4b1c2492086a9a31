''' <summary>
''' Declares a class whose code here adds no members or handlers.
''' </summary>
Public Class usrExerciseMain

End Class
