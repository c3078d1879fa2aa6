<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebHelpForm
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

    Friend WithEvents numberTextBox As TextBox
    Friend WithEvents dataGridView As DataGridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents closeButton As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents updateTimer As Timer
    Friend WithEvents passwordTimer As Timer
    Friend WithEvents dataPanel As Panel
    Friend WithEvents viewButton As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents statusComboBox As ComboBox
    Friend WithEvents notificationTimer As Timer
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents toDateTextBox As MaskedTextBox
    Friend WithEvents fromdateTextBox As MaskedTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents departmentComboBox As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents gradeComboBox As ComboBox
    Friend WithEvents deleteButton As Button
End Class
