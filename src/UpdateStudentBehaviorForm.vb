''' <summary>
''' A form class whose body declares no fields or methods.
''' </summary>
Public Class UpdateStudentBehaviorForm

End Class
