<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportStudentPayedForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents viewButton As System.Windows.Forms.Button
    Friend WithEvents DeptComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents StatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents resultTimer As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lastFeeseBiggerThanRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents stillBiggerThanRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents payedLessThanRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents firstValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents secondValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents requestCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents requestTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents payedBiggerThanLastFeeseRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents payedLessThanAndOrStillBiggerThanRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents orComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents requestGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents payedLessThanLastFeeseRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents payedMoreThanRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents payedOrderButton As System.Windows.Forms.Button
    Friend WithEvents stillLessThanRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents phoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents unSelectButton As System.Windows.Forms.Button
    Friend WithEvents selectButton As System.Windows.Forms.Button
    Friend WithEvents payedPersentDownRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents payedPersentUpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents printComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents copyMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
