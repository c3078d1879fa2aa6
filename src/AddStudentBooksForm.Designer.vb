<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddStudentBooksForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents secondViewButton As System.Windows.Forms.Button
    Friend WithEvents deptComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents classComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents statComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents dataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents filterPanel As System.Windows.Forms.Panel
    Friend WithEvents filterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents filterTextBox As System.Windows.Forms.TextBox
End Class
