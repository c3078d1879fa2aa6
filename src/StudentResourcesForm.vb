''' <summary>
''' Declares the StudentResourcesForm class, which adds no members of its own here.
''' </summary>
Public Class StudentResourcesForm

End Class
