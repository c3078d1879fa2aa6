<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateEmployeeMissedLateForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents viewButton As Button
    Friend WithEvents saveButton As Button
    Friend WithEvents closeButton As Button
    Friend WithEvents DataGridView As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents printButton As Button
    Friend WithEvents secondDateTimePicker As DateTimePicker
    Friend WithEvents firstDateTimePicker As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
End Class
