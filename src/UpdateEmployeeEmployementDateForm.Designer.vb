<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateEmployeeEmployementDateForm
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

    Friend WithEvents statComboBox As ComboBox
    Friend WithEvents statusComboBox As ComboBox
    Friend WithEvents cityComboBox As ComboBox
    Friend WithEvents nationalityComboBox As ComboBox
    Friend WithEvents religionComboBox As ComboBox
    Friend WithEvents levelComboBox As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents departmentComboBox As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents countTextBox As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents viewButton As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents maleFemaleRadioButton As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents Label5 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents jobComboBox As ComboBox
    Friend WithEvents kindComboBox As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents insuranceComboBox As ComboBox
    Friend WithEvents DataGridView As DataGridView
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Button1 As Button
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
End Class
