' Main window that points the report connection at the database in the application settings when
' it loads, and opens a report window from each of its three menu items.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MotherForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim sqlcommand As SqlCommand
    Dim adapter As SqlDataAdapter
    Dim dataSet As DataSet
    Dim newsLetter As Integer
    Dim startLocation As Integer
    Dim statusValue As String
    Dim userClick As Boolean

    Private Sub MotherForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection that reports use takes its string from the settings before the window shows.
        connection.ConnectionString = My.Settings.AcountDBaseConnectionString
    End Sub

    ''' <summary>
    ''' Show is called through the form's default instance, so while that window is open, a second
    ''' click shows the same window rather than a new one.
    ''' </summary>
    Private Sub reportNewStudentM_Click(sender As Object, e As EventArgs) Handles reportNewStudentM.Click
        ReportNewStudentForm.Show()
    End Sub

    ''' <summary>
    ''' Same default-instance behaviour as the new-student report.
    ''' </summary>
    Private Sub reportMoneyInOutTotalM_Click(sender As Object, e As EventArgs) Handles reportMoneyInOutTotalM.Click
        ReportMoneyInOutTotalForm.Show()
    End Sub

    ''' <summary>
    ''' Same default-instance behaviour as the other reports.
    ''' </summary>
    Private Sub reportStudent41M_Click(sender As Object, e As EventArgs) Handles reportStudent41M.Click
        ReportStudent41Form.Show()
    End Sub
End Class
