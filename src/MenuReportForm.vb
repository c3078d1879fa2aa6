''' <summary>
''' Declares a public class with an empty body, defining no fields or methods.
''' </summary>
Public Class MenuReportForm

End Class
