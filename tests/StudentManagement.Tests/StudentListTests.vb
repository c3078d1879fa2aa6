''' <summary>
''' The student list screen (ReportStudent41Form) opened from the main window, over rows put into
''' records through the program's connection, on the SQL Server stand-in that the test command starts.
''' </summary>
<TestFixture>
Public Class StudentListTests
    Private screen As ReportStudent41Form

    ''' <summary>
    ''' Runs once for the fixture. The main window must be open first because its Load gives the
    ''' connection its string. The rows give class 10 three students, Science two, and one
    ''' department with an apostrophe.
    ''' </summary>
    <OneTimeSetUp>
    Public Sub PutRecords()
        MainWindow.Open()
        Dim rows = {
            New With {.Sn = 1, .Name = "Ann", .ClassName = "10", .Dept = "Science", .Stat = "Active"},
            New With {.Sn = 2, .Name = "Ben", .ClassName = "10", .Dept = "Arts", .Stat = "Left"},
            New With {.Sn = 3, .Name = "Cid", .ClassName = "11", .Dept = "Science", .Stat = "Active"},
            New With {.Sn = 4, .Name = "Dee", .ClassName = "10", .Dept = "O'Neil", .Stat = "Active"}}
        connection.Open()
        Try
            For Each row In rows
                Dim insert As New SqlCommand("insert into records (sn, name, class, dept, stat, pcontact) values (@sn, @name, @class, @dept, @stat, @pcontact)", connection)
                insert.Parameters.AddWithValue("@sn", row.Sn)
                insert.Parameters.AddWithValue("@name", row.Name)
                insert.Parameters.AddWithValue("@class", row.ClassName)
                insert.Parameters.AddWithValue("@dept", row.Dept)
                insert.Parameters.AddWithValue("@stat", row.Stat)
                insert.Parameters.AddWithValue("@pcontact", "555-0" & row.Sn)
                Assert.That(insert.ExecuteNonQuery(), [Is].EqualTo(1))
            Next
        Finally
            connection.Close()
        End Try
    End Sub

    <SetUp>
    Public Sub OpenStudentList()
        Dim main = MainWindow.Open()
        screen = CType(MainWindow.OpenScreen(main.reportStudent41M, "ReportStudent41Form"), ReportStudent41Form)
    End Sub

    <TearDown>
    Public Sub CloseScreens()
        MainWindow.CloseScreens()
    End Sub

    ''' <summary>
    ''' Sets the three filter boxes by text and clicks Button1, then reads the name cell of each
    ''' grid row, skipping the blank new-row line that the grid keeps for adding.
    ''' </summary>
    Private Function Show(dept As String, className As String, stat As String) As String()
        screen.DeptComboBox.Text = dept
        screen.ClassComboBox.Text = className
        screen.StatComboBox.Text = stat
        screen.Button1.PerformClick()
        Return screen.DataGridView.Rows.Cast(Of DataGridViewRow)().
            Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("name").Value)).ToArray()
    End Function

    <Test>
    Public Sub ShowListsTheRowsOfTheClassWithTheirCountAndHeaders()
        ' Only the class box is set, so the result must be Ann, Ben and Dee, all of class 10. Ben
        ' is included though his status is Left. Cid is in class 11.
        Assert.That(Show("", "10", ""), [Is].EquivalentTo({"Ann", "Ben", "Dee"}))
        Assert.That(screen.CountTextBox.Text, [Is].EqualTo("3"))
        Assert.That(screen.DataGridView.Columns("name").HeaderText, [Is].EqualTo("Name"))
        Assert.That(screen.DataGridView.Columns("stat").HeaderText, [Is].EqualTo("Status"))
        Assert.That(screen.DataGridView.Columns("pcontact").HeaderText, [Is].EqualTo("Contact"))
    End Sub

    <Test>
    Public Sub TwoBoxesTogetherNarrowByBoth()
        ' Science alone gives Ann and Cid, and class 10 alone gives Ann, Ben and Dee, so only Ann
        ' is in both.
        Assert.That(Show("Science", "10", ""), [Is].EquivalentTo({"Ann"}))
    End Sub

    <Test>
    Public Sub ADeptWithAQuoteFindsItsRow()
        ' The apostrophe in the department must not break the screen's query, and it must still
        ' match Dee's row.
        Assert.That(Show("O'Neil", "", ""), [Is].EquivalentTo({"Dee"}))
    End Sub

    <Test>
    Public Sub AllBoxesEmptyListEveryRow()
        Assert.That(Show("", "", ""), [Is].EquivalentTo({"Ann", "Ben", "Cid", "Dee"}))
        Assert.That(screen.CountTextBox.Text, [Is].EqualTo("4"))
    End Sub

    <Test>
    Public Sub SqlModifierDropsTheAndOrTheWhereThatEmptyFiltersLeave()
        ' The first pattern turns "where AND class" into "where class". The second pattern needs
        ' WHERE at the very end, so the two trailing spaces stay.
        Layer.SqlModifier("select name from records where AND class LIKE '10'  ")
        Assert.That(QuerySql, [Is].EqualTo("select name from records where class LIKE '10'  "))
        ' The first pattern finds no AND here, and the second removes WHERE together with the
        ' spaces on both sides of it.
        Layer.SqlModifier("select name from records where   ")
        Assert.That(QuerySql, [Is].EqualTo("select name from records"))
    End Sub

    <Test>
    Public Sub ASixDigitReportCodeNamesItsBatchAndAllowsPrinting()
        ' For this six-digit code, the test expects the first two digits, 24, to be named as the
        ' batch and printing to be allowed.
        screen.reportAdrressTextBox.Text = "240517"
        Assert.That(screen.codeTextBox.Text, [Is].EqualTo("Found : 24 Batch"))
        Assert.That(screen.printButton.Enabled, [Is].True)
    End Sub

    <TestCase("24051")>
    <TestCase("24a517")>
    Public Sub AnyOtherReportCodeClearsTheBatchAndForbidsPrinting(code As String)
        ' The test starts from the state a valid code leaves, so a box that failed to clear would
        ' show. The second text is either five digits or six characters with a letter in them.
        screen.reportAdrressTextBox.Text = "240517"
        screen.reportAdrressTextBox.Text = code
        Assert.That(screen.codeTextBox.Text, [Is].Empty)
        Assert.That(screen.printButton.Enabled, [Is].False)
    End Sub
End Class
