''' <summary>
''' Declares a public class with no fields, methods or state to maintain.
''' </summary>
Public Class usrRoutineKsen

End Class
