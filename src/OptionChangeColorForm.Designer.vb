<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionChangeColorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents windowBackColorButton As System.Windows.Forms.Button
    Friend WithEvents colorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents radioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label As System.Windows.Forms.Label
    Friend WithEvents themesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents labelForeColorButton As System.Windows.Forms.Button
    Friend WithEvents radioForeColorButton As System.Windows.Forms.Button
    Friend WithEvents buttonForeColorButton As System.Windows.Forms.Button
    Friend WithEvents comboForeColorButton As System.Windows.Forms.Button
    Friend WithEvents comboBackColorButton As System.Windows.Forms.Button
    Friend WithEvents comboBox As System.Windows.Forms.ComboBox
    Friend WithEvents textForeColorButton As System.Windows.Forms.Button
    Friend WithEvents textBackColorButton As System.Windows.Forms.Button
    Friend WithEvents textBox As System.Windows.Forms.TextBox
    Friend WithEvents dataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents dataGridCellForeColorButton As System.Windows.Forms.Button
    Friend WithEvents dataGridCellBackColorButton As System.Windows.Forms.Button
    Friend WithEvents dataGridBackGroundColorButton As System.Windows.Forms.Button
    Friend WithEvents listForeColorButton As System.Windows.Forms.Button
    Friend WithEvents listBackColorButton As System.Windows.Forms.Button
    Friend WithEvents list As System.Windows.Forms.ListBox
    Friend WithEvents maskForeColorButton As System.Windows.Forms.Button
    Friend WithEvents mastBackColorButton As System.Windows.Forms.Button
    Friend WithEvents mask As System.Windows.Forms.MaskedTextBox
    Friend WithEvents themesButton As System.Windows.Forms.Button
End Class
