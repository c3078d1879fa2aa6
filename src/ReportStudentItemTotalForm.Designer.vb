<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportStudentItemTotalForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents totalTextBox As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents toMaskedTextBox As MaskedTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents fromMaskedTextBox As MaskedTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents archifeRadioButton As RadioButton
    Friend WithEvents currentRadioButton As RadioButton
    Friend WithEvents allRadioButton As RadioButton
    Friend WithEvents itemComboBox As ComboBox
    Friend WithEvents DeptComboBox As ComboBox
    Friend WithEvents ClassComboBox As ComboBox
    Friend WithEvents StatComboBox As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents moneyRadioButton As RadioButton
    Friend WithEvents studentNameRadioButton As RadioButton
    Friend WithEvents numberRadioButton As RadioButton
    Friend WithEvents itemRadioButton As RadioButton
    Friend WithEvents viewButton As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents closeButton As Button
    Friend WithEvents printButton As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents reportTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents dataGridView As DataGridView
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents itemCheckRadioButton As RadioButton
    Friend WithEvents otherCheckRadioButton As RadioButton
    Friend WithEvents fathersCheckRadioButton As RadioButton
    Friend WithEvents totalEductionCheckRadioButton As RadioButton
    Friend WithEvents booksCheckRadioButton As RadioButton
    Friend WithEvents nashatCheckRadioButton As RadioButton
    Friend WithEvents lastFeeseCheckRadioButton As RadioButton
    Friend WithEvents Label9 As Label
    Friend WithEvents enchoTextBox As TextBox
End Class
