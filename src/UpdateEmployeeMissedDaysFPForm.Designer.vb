<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateEmployeeMissedDaysFPForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents levelComboBox As ComboBox
    Friend WithEvents secondDateTimePicker As DateTimePicker
    Friend WithEvents firstDateTimePicker As DateTimePicker
    Friend WithEvents viewButton As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents closeButton As Button
    Friend WithEvents printButton As Button
    Friend WithEvents saveButton As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents DataGridView As DataGridView
    Friend WithEvents progressLabel As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents createTimer As System.Windows.Forms.Timer
    Friend WithEvents casualTimer As System.Windows.Forms.Timer
    Friend WithEvents showTimer As System.Windows.Forms.Timer
    Friend WithEvents finalTimer As System.Windows.Forms.Timer
    Friend WithEvents saveTimer As System.Windows.Forms.Timer
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents updateButton As System.Windows.Forms.Button
    Friend WithEvents viewTimer As System.Windows.Forms.Timer
    Friend WithEvents vacationTimer As System.Windows.Forms.Timer
End Class
