<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateAccountEntryRecordForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EntryDateTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents entryTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents entryTotalLabel As System.Windows.Forms.Label
    Friend WithEvents entryOtherLabel As System.Windows.Forms.Label
    Friend WithEvents entryFathersLabel As System.Windows.Forms.Label
    Friend WithEvents entryBusFreeseLabel As System.Windows.Forms.Label
    Friend WithEvents entryTotalEducationLabel As System.Windows.Forms.Label
    Friend WithEvents entryBooksLabel As System.Windows.Forms.Label
    Friend WithEvents entryNashatLabel As System.Windows.Forms.Label
    Friend WithEvents entryLastFeeseLabel As System.Windows.Forms.Label
    Friend WithEvents entryOtherTextBox As System.Windows.Forms.TextBox
    Friend WithEvents entryFathersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents entryBusFreeseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents entryTotalEducationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents entryBooksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents entryNashatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents entryPayedLabel As System.Windows.Forms.Label
    Friend WithEvents entryLastFeeseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents entryPayedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents totalToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents totalFromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents filterPanel As System.Windows.Forms.Panel
    Friend WithEvents filterDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents filterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents entryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents stillTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents EntryNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents reportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents saveEntryButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents entryPanel As System.Windows.Forms.Panel
End Class
