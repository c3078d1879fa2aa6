<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebUploadCenterForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents updateButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dataPanel As System.Windows.Forms.Panel
    Friend WithEvents addButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents departmentComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents classesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents stateComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fileTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents teacherComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents linkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents linkRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents descriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents browseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents browseRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents uploadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents uploadRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents fileListBox As System.Windows.Forms.ListBox
    Friend WithEvents progressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents uploadBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents periodComboBox As System.Windows.Forms.ComboBox
End Class
