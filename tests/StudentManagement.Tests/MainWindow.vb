Imports System.Reflection

''' <summary>
''' The main window as the program's start makes it: My.MyApplication names it, and showing it runs
''' its Load, which gives the reports' connection its string from the settings.
''' </summary>
Module MainWindow
    Private main As MotherForm

    Function Open() As MotherForm
        If main Is Nothing Then
            Dim application As New Global.StudentManagement.My.MyApplication()
            Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
            application.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(application, Nothing)
            main = CType(application.GetType().GetProperty("MainForm", hidden).GetValue(application), MotherForm)
            main.Show()
        End If
        Return main
    End Function

    ''' <summary>Clicks a menu item of the main window and returns the screen it opened.</summary>
    Function OpenScreen(item As ToolStripMenuItem, screenName As String) As Form
        item.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms(screenName)
    End Function

    ''' <summary>Closes every screen but the main window.</summary>
    Sub CloseScreens()
        For Each screen In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot main).ToList()
            screen.Close()
        Next
    End Sub
End Module
