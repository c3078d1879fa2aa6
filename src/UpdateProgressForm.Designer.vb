<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateProgressForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents step01Label As System.Windows.Forms.Label
    Friend WithEvents step01ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents step01PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents step06PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents step06ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents step06Label As System.Windows.Forms.Label
    Friend WithEvents step05PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents step05ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents step05Label As System.Windows.Forms.Label
    Friend WithEvents step04PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents step04ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents step04Label As System.Windows.Forms.Label
    Friend WithEvents step03PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents step03ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents step03Label As System.Windows.Forms.Label
    Friend WithEvents step02PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents step02ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents step02Label As System.Windows.Forms.Label
    Friend WithEvents step01Timer As System.Windows.Forms.Timer
    Friend WithEvents step02Timer As System.Windows.Forms.Timer
    Friend WithEvents step03Timer As System.Windows.Forms.Timer
    Friend WithEvents step04Timer As System.Windows.Forms.Timer
    Friend WithEvents step05Timer As System.Windows.Forms.Timer
    Friend WithEvents step06Timer As System.Windows.Forms.Timer
    Friend WithEvents step07Timer As System.Windows.Forms.Timer
End Class
