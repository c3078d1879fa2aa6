<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateEmployeeBasmaMonthDepartureForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents updateButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents progressLabel As System.Windows.Forms.Label
    Friend WithEvents firstDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents viewButton As System.Windows.Forms.Button
    Friend WithEvents levelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents secondDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents createTimer As System.Windows.Forms.Timer
    Friend WithEvents saveTimer As System.Windows.Forms.Timer
    Friend WithEvents showTimer As System.Windows.Forms.Timer
    Friend WithEvents calculateTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents viewTimer As System.Windows.Forms.Timer
End Class
