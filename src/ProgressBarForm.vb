''' <summary>
''' Declares the ProgressBarForm class, which defines no fields, methods or state.
''' </summary>
Public Class ProgressBarForm
End Class
