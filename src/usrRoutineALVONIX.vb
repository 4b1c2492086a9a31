' Requires declared variables and defines a public class without members.
Option Explicit On
Public Class usrRoutineALVONIX

End Class
