<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportMoneyInOutTotalForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.accountStockComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.viewButton = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.resultTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.closeButton = New System.Windows.Forms.Button()
        Me.boxMoveTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.inComeTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.studentPayedTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.convertStockOutTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.underTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.totalInTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.convertStockInTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.totalOutTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.remittanceTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.studentReturnTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.startInTextBox = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.startOutTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.freeOutTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.freeInTextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.accountStockComboBox)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.viewButton)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(577, 57)
        Me.GroupBox2.TabIndex = 40
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "คลังสินค้า"
        '
        'accountStockComboBox
        '
        Me.accountStockComboBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.accountStockComboBox.FormattingEnabled = True
        Me.accountStockComboBox.Location = New System.Drawing.Point(74, 18)
        Me.accountStockComboBox.Name = "accountStockComboBox"
        Me.accountStockComboBox.Size = New System.Drawing.Size(296, 27)
        Me.accountStockComboBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 16)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "คลังสินค้า"
        '
        'viewButton
        '
        Me.viewButton.Location = New System.Drawing.Point(420, 13)
        Me.viewButton.Name = "viewButton"
        Me.viewButton.Size = New System.Drawing.Size(73, 35)
        Me.viewButton.TabIndex = 3
        Me.viewButton.Text = "แสดงยอด"
        Me.viewButton.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(501, 19)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(70, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 25
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.resultTextBox)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.closeButton)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 404)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(577, 44)
        Me.Panel1.TabIndex = 42
        '
        'resultTextBox
        '
        Me.resultTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.resultTextBox.Location = New System.Drawing.Point(73, 7)
        Me.resultTextBox.Name = "resultTextBox"
        Me.resultTextBox.Size = New System.Drawing.Size(174, 27)
        Me.resultTextBox.TabIndex = 12
        Me.resultTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "ยอดเหลือ"
        '
        'closeButton
        '
        Me.closeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeButton.Location = New System.Drawing.Point(499, 7)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(73, 31)
        Me.closeButton.TabIndex = 2
        Me.closeButton.Text = "ปิด"
        '
        'boxMoveTextBox
        '
        Me.boxMoveTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.boxMoveTextBox.Location = New System.Drawing.Point(69, 88)
        Me.boxMoveTextBox.Name = "boxMoveTextBox"
        Me.boxMoveTextBox.Size = New System.Drawing.Size(173, 27)
        Me.boxMoveTextBox.TabIndex = 28
        Me.boxMoveTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(229, 50)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "ยอดรวมนำเข้าทั้งหมด"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'inComeTextBox
        '
        Me.inComeTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.inComeTextBox.Location = New System.Drawing.Point(69, 58)
        Me.inComeTextBox.Name = "inComeTextBox"
        Me.inComeTextBox.Size = New System.Drawing.Size(173, 27)
        Me.inComeTextBox.TabIndex = 30
        Me.inComeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-1, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 16)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "ยอดโอนเข้า"
        '
        'studentPayedTextBox
        '
        Me.studentPayedTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.studentPayedTextBox.Location = New System.Drawing.Point(69, 24)
        Me.studentPayedTextBox.Name = "studentPayedTextBox"
        Me.studentPayedTextBox.Size = New System.Drawing.Size(173, 27)
        Me.studentPayedTextBox.TabIndex = 32
        Me.studentPayedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "ยอดส่งนร."
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.underTextBox)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.totalInTextBox)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.convertStockInTextBox)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.totalOutTextBox)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 57)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(577, 347)
        Me.Panel2.TabIndex = 43
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.startOutTextBox)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.freeOutTextBox)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.freeInTextBox)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.startInTextBox)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.convertStockOutTextBox)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.remittanceTextBox)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.studentReturnTextBox)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.boxMoveTextBox)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.inComeTextBox)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.studentPayedTextBox)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Location = New System.Drawing.Point(2, 51)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(247, 291)
        Me.Panel3.TabIndex = 35
        '
        'convertStockOutTextBox
        '
        Me.convertStockOutTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.convertStockOutTextBox.Location = New System.Drawing.Point(69, 180)
        Me.convertStockOutTextBox.Name = "convertStockOutTextBox"
        Me.convertStockOutTextBox.Size = New System.Drawing.Size(173, 27)
        Me.convertStockOutTextBox.TabIndex = 34
        Me.convertStockOutTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(-2, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 16)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "แปลงคลังออก"
        '
        'underTextBox
        '
        Me.underTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.underTextBox.Location = New System.Drawing.Point(403, 135)
        Me.underTextBox.Name = "underTextBox"
        Me.underTextBox.Size = New System.Drawing.Size(174, 27)
        Me.underTextBox.TabIndex = 23
        Me.underTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(272, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 33)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "ยอดขาด"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'totalInTextBox
        '
        Me.totalInTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.totalInTextBox.Location = New System.Drawing.Point(403, 57)
        Me.totalInTextBox.Name = "totalInTextBox"
        Me.totalInTextBox.Size = New System.Drawing.Size(174, 27)
        Me.totalInTextBox.TabIndex = 17
        Me.totalInTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(271, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 34)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "ยอดนำเข้า"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'convertStockInTextBox
        '
        Me.convertStockInTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.convertStockInTextBox.Location = New System.Drawing.Point(403, 22)
        Me.convertStockInTextBox.Name = "convertStockInTextBox"
        Me.convertStockInTextBox.Size = New System.Drawing.Size(174, 27)
        Me.convertStockInTextBox.TabIndex = 13
        Me.convertStockInTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(337, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 18)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "แปลงคลังเข้า"
        '
        'totalOutTextBox
        '
        Me.totalOutTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.totalOutTextBox.Location = New System.Drawing.Point(403, 96)
        Me.totalOutTextBox.Name = "totalOutTextBox"
        Me.totalOutTextBox.Size = New System.Drawing.Size(174, 27)
        Me.totalOutTextBox.TabIndex = 25
        Me.totalOutTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(274, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 33)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "ยอดโอน"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        '
        'remittanceTextBox
        '
        Me.remittanceTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.remittanceTextBox.Location = New System.Drawing.Point(69, 149)
        Me.remittanceTextBox.Name = "remittanceTextBox"
        Me.remittanceTextBox.Size = New System.Drawing.Size(173, 27)
        Me.remittanceTextBox.TabIndex = 47
        Me.remittanceTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 18)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "ค่าส่งเงิน"
        '
        'studentReturnTextBox
        '
        Me.studentReturnTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.studentReturnTextBox.Location = New System.Drawing.Point(69, 118)
        Me.studentReturnTextBox.Name = "studentReturnTextBox"
        Me.studentReturnTextBox.Size = New System.Drawing.Size(173, 27)
        Me.studentReturnTextBox.TabIndex = 45
        Me.studentReturnTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 16)
        Me.Label12.TabIndex = 44
        Me.Label12.Text = "ท่อนคุรุส่ง"
        '
        'startInTextBox
        '
        Me.startInTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.startInTextBox.Location = New System.Drawing.Point(403, 167)
        Me.startInTextBox.Name = "startInTextBox"
        Me.startInTextBox.Size = New System.Drawing.Size(174, 27)
        Me.startInTextBox.TabIndex = 51
        Me.startInTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(271, 167)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(123, 34)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "ยอดขึ้นต้น"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'startOutTextBox
        '
        Me.startOutTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.startOutTextBox.Location = New System.Drawing.Point(69, 210)
        Me.startOutTextBox.Name = "startOutTextBox"
        Me.startOutTextBox.Size = New System.Drawing.Size(173, 27)
        Me.startOutTextBox.TabIndex = 53
        Me.startOutTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(-1, 215)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 16)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "ยอดยกไป"
        '
        'freeOutTextBox
        '
        Me.freeOutTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.freeOutTextBox.Location = New System.Drawing.Point(403, 200)
        Me.freeOutTextBox.Name = "freeOutTextBox"
        Me.freeOutTextBox.Size = New System.Drawing.Size(174, 27)
        Me.freeOutTextBox.TabIndex = 58
        Me.freeOutTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(271, 201)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(123, 34)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "ยอดไม่คิด"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'freeInTextBox
        '
        Me.freeInTextBox.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.freeInTextBox.Location = New System.Drawing.Point(403, 234)
        Me.freeInTextBox.Name = "freeInTextBox"
        Me.freeInTextBox.Size = New System.Drawing.Size(174, 27)
        Me.freeInTextBox.TabIndex = 60
        Me.freeInTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(271, 234)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 34)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "ยอดไม่คิด"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReportMoneyInOutTotalForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 448)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "ReportMoneyInOutTotalForm"
        Me.Text = "สรุปยอดนำเข้า-ส่งออก ทั้งหมด"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents accountStockComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents viewButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents resultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents boxMoveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents inComeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents studentPayedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents convertStockOutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents underTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents totalInTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents convertStockInTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents totalOutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents remittanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents studentReturnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents startInTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents startOutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents freeOutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents freeInTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
