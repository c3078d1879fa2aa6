<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdateWebForm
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

    Friend WithEvents hideButton As System.Windows.Forms.Button
    Friend WithEvents mainLabel As System.Windows.Forms.Label
    Friend WithEvents downloadStudentAccountLabel As System.Windows.Forms.Label
    Friend WithEvents downloadStudentAccountTimer As System.Windows.Forms.Timer
    Friend WithEvents stepTimer As System.Windows.Forms.Timer
    Friend WithEvents uploadStudentAccountLabel As System.Windows.Forms.Label
    Friend WithEvents uploadStudentAccountProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents uploadStudentAccountTimer As System.Windows.Forms.Timer
    Friend WithEvents homeWorkProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents HomeworkLabel As System.Windows.Forms.Label
    Friend WithEvents homeWorkTimer As System.Windows.Forms.Timer
    Friend WithEvents teacherClassesProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents teacherClassesLabel As System.Windows.Forms.Label
    Friend WithEvents teacherClassesTimer As System.Windows.Forms.Timer
    Friend WithEvents studentStatusTimer As System.Windows.Forms.Timer
    Friend WithEvents studentVisitorsProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents studentVisitorsLabel As System.Windows.Forms.Label
    Friend WithEvents studentStatusLabel As System.Windows.Forms.Label
    Friend WithEvents studentStatusProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents studentVisitorsTimer As System.Windows.Forms.Timer
    Friend WithEvents studentMissedDaysProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents studentMissedDaysLabel As System.Windows.Forms.Label
    Friend WithEvents studentMissedDaysTimer As System.Windows.Forms.Timer
    Friend WithEvents studentFeesesProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents STudentFeesesLabel As System.Windows.Forms.Label
    Friend WithEvents studentFeesesTimer As System.Windows.Forms.Timer
    Friend WithEvents testLabel As System.Windows.Forms.Label
    Friend WithEvents testTimer As System.Windows.Forms.Timer
    Friend WithEvents studentFeesesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents studentMissedDaysPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents studentVisitorsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents studentStatusPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents teacherClassesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents homeWorkPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents uploadStudentPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents uploadTeacherAccountsProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents uploadTeacherAccountsLabel As System.Windows.Forms.Label
    Friend WithEvents downloadTeacherAccountsProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents downloadTeacherAccountsLabel As System.Windows.Forms.Label
    Friend WithEvents uploadTeacherAccountsPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents downloadTeacherAccountsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents downloadTeacherAccountsTimer As System.Windows.Forms.Timer
    Friend WithEvents uploadTeacherAccountsTimer As System.Windows.Forms.Timer
    Friend WithEvents downloadHomeworkProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents downloadHomeworkLabel As System.Windows.Forms.Label
    Friend WithEvents downloadHomeworkPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents downloadHomeworkTimer As System.Windows.Forms.Timer
    Friend WithEvents TestsTimer As System.Windows.Forms.Timer
    Friend WithEvents testsProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents testsLabel As System.Windows.Forms.Label
    Friend WithEvents testsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents downloadStudentAccountProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents masterPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents masterLabel As System.Windows.Forms.Label
    Friend WithEvents masterProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents downloadStudentPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents masterTimer As System.Windows.Forms.Timer
    Friend WithEvents presencePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents presenceLabel As System.Windows.Forms.Label
    Friend WithEvents presenceProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents presenceTimer As System.Windows.Forms.Timer
    Friend WithEvents studentStanderdFeesePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents studentStanderdFeeseLabel As System.Windows.Forms.Label
    Friend WithEvents studentStanderdFeeseProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents studentStanderdFeeseTimer As System.Windows.Forms.Timer
    Friend WithEvents webNotificationPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents webNotificationLabel As System.Windows.Forms.Label
    Friend WithEvents webNotificationProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents webNotificationTimer As System.Windows.Forms.Timer
    Friend WithEvents disposeButton As System.Windows.Forms.Button
End Class
