''' <summary>
''' Declares a class whose body adds no fields, methods or events.
''' </summary>
Public Class AddCodeForm

End Class
