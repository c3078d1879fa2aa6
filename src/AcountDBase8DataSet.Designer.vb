''' <summary>
''' The typed DataSet and TableAdapter that UpdateStudentClassesForm declares; nothing reads a
''' table of it yet, so they hold none.
''' </summary>
Partial Public Class AcountDBase8DataSet
    Inherits Global.System.Data.DataSet
End Class

Namespace AcountDBase8DataSetTableAdapters
    Partial Public Class LanguageTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
End Namespace
