<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateStudentMasterForm
    Inherits System.Windows.Forms.Form

    'Fenster überschreibt die Dispose Methode, die die Windows-Form-Designer zur Bereinigung der Componentenliste verwendet.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MasterNameListBox As System.Windows.Forms.ListBox
    Friend WithEvents MasterEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterMobileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterHomePhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterWorkPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterJobPlaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterJobTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MasterNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MasterNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents SaveDataBaseBotton As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
