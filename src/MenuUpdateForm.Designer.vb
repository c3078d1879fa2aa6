<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuUpdateForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer


    Friend WithEvents moneyButton1 As System.Windows.Forms.Button
    Friend WithEvents employeeButton6 As System.Windows.Forms.Button
    Friend WithEvents employeeButton5 As System.Windows.Forms.Button
    Friend WithEvents moneyButton3 As System.Windows.Forms.Button
    Friend WithEvents moneyButton4 As System.Windows.Forms.Button
    Friend WithEvents moneyButton5 As System.Windows.Forms.Button
    Friend WithEvents moneyButton2 As System.Windows.Forms.Button
    Friend WithEvents moneyLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents moneyButton8 As System.Windows.Forms.Button
    Friend WithEvents employeeButton2 As System.Windows.Forms.Button
    Friend WithEvents employeeButton1 As System.Windows.Forms.Button
    Friend WithEvents employeeButton4 As System.Windows.Forms.Button
    Friend WithEvents storeLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents storeButton1 As System.Windows.Forms.Button
    Friend WithEvents storeButton2 As System.Windows.Forms.Button
    Friend WithEvents storeButton3 As System.Windows.Forms.Button
    Friend WithEvents storeButton4 As System.Windows.Forms.Button
    Friend WithEvents storeButton5 As System.Windows.Forms.Button
    Friend WithEvents storeButton6 As System.Windows.Forms.Button
    Friend WithEvents storeButton7 As System.Windows.Forms.Button
    Friend WithEvents storePanel As System.Windows.Forms.Panel
    Friend WithEvents moneyPanel As System.Windows.Forms.Panel
    Friend WithEvents employeeLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents employeeButton3 As System.Windows.Forms.Button
    Friend WithEvents employeePanel As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
End Class
