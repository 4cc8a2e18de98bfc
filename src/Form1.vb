''' <summary>
''' Form class whose body defines no fields, handlers or methods.
''' </summary>
Public Class Form1

End Class
