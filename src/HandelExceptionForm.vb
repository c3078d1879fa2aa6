''' <summary>
''' Declares the class HandelExceptionForm, with no fields or methods in this body.
''' </summary>
Public Class HandelExceptionForm

End Class
