<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebEmployeeAccountForm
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

    Friend WithEvents dataGridView As DataGridView
    Friend WithEvents passwordTimer As Timer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents updateButton As Button
    Friend WithEvents closeButton As Button
    Friend WithEvents dataPanel As Panel
    Friend WithEvents viewButton As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents englishNameTextBox As TextBox
    Friend WithEvents updateTimer As Timer
    Friend WithEvents Label4 As Label
    Friend WithEvents codeTextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents nameTextBox As TextBox
    Friend WithEvents PositionValue As DataGridViewComboBoxColumn
    Friend WithEvents updateOneButton As Button
    Friend WithEvents repasswordButton As Button
End Class
