<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateStoreEntryAddingRecordForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents EntryDateTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents filterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents filterPanel As System.Windows.Forms.Panel
    Friend WithEvents filterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents totalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents entryNumberTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents personKindComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents dataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents nameListBox As System.Windows.Forms.ListBox
    Friend WithEvents personNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents adderLabel As System.Windows.Forms.Label
End Class
