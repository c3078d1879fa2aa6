<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateEmployeePresencePartTimeForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label27 As Label
    Friend WithEvents Panel1 As Panel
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
    Friend WithEvents lateTextBox As TextBox
    Friend WithEvents missedTextBox As TextBox
    Friend WithEvents hourValue As NumericUpDown
    Friend WithEvents presenceCountTextBox As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents dayValueDateTimePicker As DateTimePicker
    Friend WithEvents Label9 As Label
    Friend WithEvents minuteValue As NumericUpDown
    Friend WithEvents SaveButton As Button
    Friend WithEvents nameListBox As ListBox
    Friend WithEvents Button1 As Button
    Friend WithEvents daysTextBox As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label29 As Label
    Friend WithEvents minutesTextBox As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents exitButton As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents firstDateTimePicker As DateTimePicker
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label11 As Label
    Friend WithEvents statLabel As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents numberTextBox As MaskedTextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents statTextBox As TextBox
    Friend WithEvents departmentTextBox As TextBox
    Friend WithEvents jobTextBox As TextBox
    Friend WithEvents levelTextBox As TextBox
    Friend WithEvents nameTextBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents secondDateTimePicker As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents DayValue As DataGridViewComboBoxColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents dayStringValueTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents DataGridView As DataGridView
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
End Class
