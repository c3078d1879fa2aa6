<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsChatForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents usersListBox As System.Windows.Forms.ListBox
    Friend WithEvents chatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sendButton As System.Windows.Forms.Button
    Friend WithEvents messageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents agreeButton As System.Windows.Forms.Button
    Friend WithEvents busyButton As System.Windows.Forms.Button
    Friend WithEvents waitButton As System.Windows.Forms.Button
    Friend WithEvents nextButton As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents disagreeButton As System.Windows.Forms.Button
    Friend WithEvents readyButton As System.Windows.Forms.Button
End Class
