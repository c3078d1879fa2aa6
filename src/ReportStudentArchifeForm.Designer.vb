<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ReportStudentArchifeForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DeptComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents StatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents RessonComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents timeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents timeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents secondDayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents secondMonthNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents secondYearNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents firstMonthNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents firstYearNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents firstDayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents studyYearTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents placeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents restoreButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents webFilterButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents filterTimer As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents stateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents numberRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents placeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents brotherRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents deleteButton As System.Windows.Forms.Button
End Class
