''' <summary>
''' GeneralApplication.autoValue is the one shared instance; nothing calls a member of it yet.
''' </summary>
Public Class AccountEntryClass

End Class
