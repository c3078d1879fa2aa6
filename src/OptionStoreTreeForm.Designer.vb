<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionStoreTreeForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents font4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents font3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents finalCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents font2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents font1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents codeTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents cancelButton As System.Windows.Forms.Button
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents viewButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents codeLabel As System.Windows.Forms.Label
    Friend WithEvents levelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents parentNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents parentLabel As System.Windows.Forms.Label
    Friend WithEvents parentIdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents nameLabel As System.Windows.Forms.Label
    Friend WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents idLabel As System.Windows.Forms.Label
    Friend WithEvents iDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TV As System.Windows.Forms.TreeView
    Friend WithEvents font5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents kindTextBox As System.Windows.Forms.TextBox
    Friend WithEvents itemListBox As System.Windows.Forms.ListBox
End Class
