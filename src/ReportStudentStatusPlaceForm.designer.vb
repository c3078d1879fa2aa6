<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportStudentStatusPlaceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DeptComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents StatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents statusPlaceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents timeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents firstDayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents secondDayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents secondMonthNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents secondYearNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents firstMonthNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents firstYearNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
