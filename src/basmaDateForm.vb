''' <summary>
''' Declares a public class that adds no fields, methods or behaviour here.
''' </summary>
Public Class basmaDateForm

End Class
