<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateEmployeeBankAccountEnchoForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents nameListBox As System.Windows.Forms.ListBox
    Friend WithEvents numberP1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents numberP2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents numberP3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberP4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
