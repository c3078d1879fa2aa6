''' <summary>
''' Declares the PassWordForm class, which defines no fields, methods or state.
''' </summary>
Public Class PassWordForm
End Class
