Partial Class MotherForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents إدخالToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewStudentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiscMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents طلباتعملToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents addWantJobMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeenceMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogOutMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndProgramMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تعديلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents طلابToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents موظفينToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents نثرياتToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents updateWantJobMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إلغاءوحذToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتطالبToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتموظفToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents مصروفنثريToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents طلبعملToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateStudentPersonalDataMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateMasterMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateMotherMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateStudentFeeseDataMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentStudiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents اعداداتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StanderdFreeseEducationMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DeleteStudentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeletePayedOrderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PassOptionFormMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تقاريرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ماليةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents دراسيةToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Report12Menu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ماليةToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents شخصيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents دراسيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wantJobReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusListMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationalityReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents statusPlaceMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeletedReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentReliefMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentPayedReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentBusPayedReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Report12StudentDegreesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchoolAccountMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateStudentFeeseMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatePayedOrderMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecordedReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents screenSaverMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KnowingReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusAccountMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentConversionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents طلابToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents govMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentIntensityMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowHiddenFilesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents setInNumberMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarksViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents intakeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents studentDegreeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentPersonalMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents updateStudentDataMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents studentViewEmailMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents optionMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents deletingEmployeeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents subjectNameMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents internetStudentMarksMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents newStudentMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents updateStudentArchifeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents updateStudentStudiesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents updateStudentClassesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents classesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents studentBrothersReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتشخصيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents employeePersonalReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents حضوروإنصرافToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents employeeMissedDayReportMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents internetClassMarksMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents employee As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents employeeJobReportMenu As System.Windows.Forms.ToolStripMenuItem
    'The main window shows the menu of the screens that have a layout: the Reports menu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.تقاريرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.reportNewStudentM = New System.Windows.Forms.ToolStripMenuItem()
        Me.reportMoneyInOutTotalM = New System.Windows.Forms.ToolStripMenuItem()
        Me.reportStudent41M = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تقاريرToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'تقاريرToolStripMenuItem
        '
        Me.تقاريرToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.reportNewStudentM, Me.reportMoneyInOutTotalM, Me.reportStudent41M})
        Me.تقاريرToolStripMenuItem.Name = "تقاريرToolStripMenuItem"
        Me.تقاريرToolStripMenuItem.Text = "تقارير"
        '
        'reportNewStudentM
        '
        Me.reportNewStudentM.Name = "reportNewStudentM"
        Me.reportNewStudentM.Text = "รายชื่อนักเรียนใหม่"
        '
        'reportMoneyInOutTotalM
        '
        Me.reportMoneyInOutTotalM.Name = "reportMoneyInOutTotalM"
        Me.reportMoneyInOutTotalM.Text = "สรุปยอดนำเข้า-ส่งออก ทั้งหมด"
        '
        'reportStudent41M
        '
        Me.reportStudent41M.Name = "reportStudent41M"
        Me.reportStudent41M.Text = "รายชื่อนักเรียน"
        '
        'MotherForm
        '
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MotherForm"
        Me.Text = "StudentManagement"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
