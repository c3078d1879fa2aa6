''' <summary>
''' Declares an empty class; GeneralApplication keeps one shared instance of it in its exception
''' field.
''' </summary>
Public Class HandelException

End Class
