<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebHelpDetailsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel01 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents departmentTextBox As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents gradeTextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents numberTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents tickedidTextBox As TextBox
    Friend WithEvents Panel02 As Panel
    Friend WithEvents dataGridView As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents messageTextBox As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents closedButton As Button
    Friend WithEvents deleteButton As Button
    Friend WithEvents sendButton As Button
    Friend WithEvents Timer1 As Timer
End Class
