<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optionAccountEntryAutoForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents autoValueComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents rootCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents rootNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents autoValueCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents BoxMoveTimer As System.Windows.Forms.Timer
    Friend WithEvents stepsTimer As System.Windows.Forms.Timer
    Friend WithEvents incomeTimer As System.Windows.Forms.Timer
    Friend WithEvents studentFeesePayedTimer As System.Windows.Forms.Timer
    Friend WithEvents convertStockTimer As System.Windows.Forms.Timer
End Class
