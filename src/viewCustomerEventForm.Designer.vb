<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class viewCustomerEventForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents viewRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents showTimer As System.Windows.Forms.Timer
    Friend WithEvents titleFontButton As System.Windows.Forms.Button
    Friend WithEvents textFontButton As System.Windows.Forms.Button
    Friend WithEvents titleFontEmployeeButton As System.Windows.Forms.Button
    Friend WithEvents textFontEmployeeButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents textFontSystemButton As System.Windows.Forms.Button
    Friend WithEvents titleFontSystemButton As System.Windows.Forms.Button
End Class
