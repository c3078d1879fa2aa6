<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class basmaDateForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label

    Friend WithEvents selectedDateTimePicker As System.Windows.Forms.DateTimePicker

    Friend WithEvents okButton As System.Windows.Forms.Button

    Friend WithEvents exitButton As System.Windows.Forms.Button
End Class
