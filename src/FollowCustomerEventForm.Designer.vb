<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FollowCustomerEventForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents kindComboBox As ComboBox
    Friend WithEvents studentStateLabel As Label
    Friend WithEvents nameListBox As ListBox
    Friend WithEvents descriptionTextBox As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents userNameComboBox As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents studentNameTextBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents fromValueComboBox As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents eventFollowTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents EventValueComboBox As ComboBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents statComboBox As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents employeeNameComboBox As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents departmentComboBox As ComboBox
    Friend WithEvents createButton As Button
    Friend WithEvents closeButton As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents feedBackTextBox As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents visitRadioButton As RadioButton
    Friend WithEvents feedBackRadioButton As RadioButton
    Friend WithEvents descriptionRadioButton As RadioButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents visitGroupBox As GroupBox
    Friend WithEvents feedBackGroupBox As GroupBox
    Friend WithEvents descriptionGroupBox As GroupBox
    Friend WithEvents todayTimePicker As DateTimePicker
    Friend WithEvents Label12 As Label
    Friend WithEvents todayDatePicker As DateTimePicker
    Friend WithEvents visitorCountLabel As Label
    Friend WithEvents visitorscountLabel As Label
End Class
