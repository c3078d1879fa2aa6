<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddEmployeeBorrowingForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents nameListBox As System.Windows.Forms.ListBox
    Friend WithEvents enchoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents valueTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents codeTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents checkBox08 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox07 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox06 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox05 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox04 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox03 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox02 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox01 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox09 As System.Windows.Forms.CheckBox
    Friend WithEvents label09 As System.Windows.Forms.Label
    Friend WithEvents label08 As System.Windows.Forms.Label
    Friend WithEvents label07 As System.Windows.Forms.Label
    Friend WithEvents label06 As System.Windows.Forms.Label
    Friend WithEvents label05 As System.Windows.Forms.Label
    Friend WithEvents label04 As System.Windows.Forms.Label
    Friend WithEvents label03 As System.Windows.Forms.Label
    Friend WithEvents label02 As System.Windows.Forms.Label
    Friend WithEvents label01 As System.Windows.Forms.Label
    Friend WithEvents label12 As System.Windows.Forms.Label
    Friend WithEvents label11 As System.Windows.Forms.Label
    Friend WithEvents label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents resultLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fromComboBox As System.Windows.Forms.ComboBox
End Class
