''' <summary>
''' Declares the class IDForm, with no fields or methods in this body.
''' </summary>
Public Class IDForm

End Class
