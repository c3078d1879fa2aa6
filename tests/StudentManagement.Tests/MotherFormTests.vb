''' <summary>
''' Checks the main window's reports menu. Each of three items must be in it, and a click must open
''' a visible form with the given name, titled with the item's text and holding the named control.
''' TearDown closes those forms so each test starts from the main window alone.
''' </summary>
<TestFixture>
Public Class MotherFormTests
    <TearDown>
    Public Sub CloseScreens()
        MainWindow.CloseScreens()
    End Sub

    <Test>
    Public Sub EachReportsItemOpensItsScreenWithItsControls()
        Dim main = MainWindow.Open()
        Assert.That(main.MainMenuStrip.Items, Does.Contain(main.تقاريرToolStripMenuItem))

        Dim screens = {
            New With {.Item = main.reportNewStudentM, .Screen = "ReportNewStudentForm", .Control = "DeptComboBox"},
            New With {.Item = main.reportMoneyInOutTotalM, .Screen = "ReportMoneyInOutTotalForm", .Control = "viewButton"},
            New With {.Item = main.reportStudent41M, .Screen = "ReportStudent41Form", .Control = "DataGridView"}}
        For Each expected In screens
            Assert.That(main.تقاريرToolStripMenuItem.DropDownItems, Does.Contain(expected.Item))
            Dim screen = MainWindow.OpenScreen(expected.Item, expected.Screen)
            Assert.That(screen, [Is].Not.Null, expected.Screen)
            Assert.That(screen.Visible, [Is].True, expected.Screen)
            Assert.That(screen.Text, [Is].EqualTo(expected.Item.Text))
            ' With True, Find also searches nested containers, and a length of exactly one means
            ' the control exists and its name is not duplicated.
            Assert.That(screen.Controls.Find(expected.Control, True), Has.Length.EqualTo(1), expected.Screen)
        Next
    End Sub
End Class
