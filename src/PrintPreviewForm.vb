''' <summary>
''' Declares the PrintPreviewForm class, which defines no fields, methods or state.
''' </summary>
Public Class PrintPreviewForm
End Class
