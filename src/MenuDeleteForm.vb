''' <summary>
''' Declares the class; the body here adds no fields, methods or behavior.
''' </summary>
Public Class MenuDeleteForm

End Class
