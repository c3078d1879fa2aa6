<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuAddForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents studentPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents studentButton1 As System.Windows.Forms.Button
    Friend WithEvents studentLabel As System.Windows.Forms.Label
    Friend WithEvents studentButton6 As System.Windows.Forms.Button
    Friend WithEvents studentButton2 As System.Windows.Forms.Button
    Friend WithEvents studentButton4 As System.Windows.Forms.Button
    Friend WithEvents studentButton3 As System.Windows.Forms.Button
    Friend WithEvents studentButton5 As System.Windows.Forms.Button
    Friend WithEvents controlPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents controlLabel As System.Windows.Forms.Label
    Friend WithEvents controlButton1 As System.Windows.Forms.Button
    Friend WithEvents controlButton2 As System.Windows.Forms.Button
    Friend WithEvents controlButton3 As System.Windows.Forms.Button
    Friend WithEvents controlButton4 As System.Windows.Forms.Button
    Friend WithEvents employeePanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents employeeButton6 As System.Windows.Forms.Button
    Friend WithEvents employeeButton5 As System.Windows.Forms.Button
    Friend WithEvents employeeButton2 As System.Windows.Forms.Button
    Friend WithEvents employeeButton1 As System.Windows.Forms.Button
    Friend WithEvents employeeButton4 As System.Windows.Forms.Button
    Friend WithEvents employeeButton3 As System.Windows.Forms.Button
    Friend WithEvents employeeLabel As System.Windows.Forms.Label
    Friend WithEvents moneyPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents moneyButton1 As System.Windows.Forms.Button
    Friend WithEvents moneyLabel As System.Windows.Forms.Label
    Friend WithEvents moneyButton2 As System.Windows.Forms.Button
    Friend WithEvents moneyButton3 As System.Windows.Forms.Button
    Friend WithEvents moneyButton4 As System.Windows.Forms.Button
    Friend WithEvents moneyButton5 As System.Windows.Forms.Button
    Friend WithEvents moneyButton6 As System.Windows.Forms.Button
    Friend WithEvents moneyButton7 As System.Windows.Forms.Button
    Friend WithEvents moneyButton8 As System.Windows.Forms.Button
    Friend WithEvents moneyButton9 As System.Windows.Forms.Button
    Friend WithEvents moneyButton10 As System.Windows.Forms.Button
    Friend WithEvents storePanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents storeLabel As System.Windows.Forms.Label
    Friend WithEvents storeButton1 As System.Windows.Forms.Button
    Friend WithEvents storeButton2 As System.Windows.Forms.Button
    Friend WithEvents storeButton3 As System.Windows.Forms.Button
    Friend WithEvents storeButton4 As System.Windows.Forms.Button
    Friend WithEvents storeButton5 As System.Windows.Forms.Button
    Friend WithEvents storeButton6 As System.Windows.Forms.Button
    Friend WithEvents storeButton7 As System.Windows.Forms.Button
    Friend WithEvents studentButton7 As System.Windows.Forms.Button
    Friend WithEvents moneyButton11 As System.Windows.Forms.Button
End Class
