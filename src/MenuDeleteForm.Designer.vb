<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuDeleteForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents moneyPanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents moneyButton1 As System.Windows.Forms.Button
    Friend WithEvents moneyLabel As System.Windows.Forms.Label
    Friend WithEvents moneyButton2 As System.Windows.Forms.Button
    Friend WithEvents moneyButton3 As System.Windows.Forms.Button
    Friend WithEvents moneyButton4 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents employeePanel As System.Windows.Forms.Panel
    Friend WithEvents storePanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents storeLabel As System.Windows.Forms.Label
    Friend WithEvents storeButton1 As System.Windows.Forms.Button
    Friend WithEvents employeeLabel As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
End Class
