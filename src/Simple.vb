''' <summary>
''' Held by UpdateDataBase; nothing calls a member of it yet.
''' </summary>
Public Class Simple

End Class
