' Loads student rows from the records table into a grid, narrowed by the department, class and
' status boxes, then counts and styles them, and also checks a six-digit report code before
' printing is allowed. Button1 runs dataFromDb, countRecord and formatData in that order.
' dataFromDb calls sortFilter to build SortText, then Query to turn it into SqlText, which goes to
' Layer.SqlModifier before a command on QuerySql fills dataSet. The filter and SQL strings live in
' fields, so these two steps must run in that order.
Imports System.Data.SqlClient

Public Class ReportStudent41Form
    Private sqlcommand As SqlCommand
    Private adapter As SqlDataAdapter
    Private dataSet As DataSet

    Private QueryText As String
    ''' <summary>
    ''' Filter fragment written by sortFilter and read by Query.
    ''' </summary>
    Private SortText As String
    ''' <summary>
    ''' Full select statement built by Query and handed to Layer.SqlModifier.
    ''' </summary>
    Private SqlText As String

    Private codeText As String
    Private timerValue, counter As Integer
    Private statValue, classValue, deptValue As String


#Region "System Codes"
    'this will check query and returns sortText whether sorting By Dept/Class/Stat
    Private Function sortFilter() As Boolean
        If DeptComboBox.Text = "" Then
            deptValue = ""
        Else
            ' Quotes are doubled so a name like Bob's becomes 'Bob''s' and stays inside the
            ' literal; any % or _ the user types still acts as a LIKE wildcard.
            deptValue = "AND dept LIKE '" & DeptComboBox.Text.Replace("'", "''") & "'"
        End If

        If ClassComboBox.Text = "" Then
            classValue = ""
        Else
            classValue = "AND class LIKE '" & ClassComboBox.Text.Replace("'", "''") & "'"
        End If

        If StatComboBox.Text = "" Then
            statValue = ""
        Else
            statValue = "AND stat LIKE '" & StatComboBox.Text.Replace("'", "''") & "'"
        End If

        ' Empty parts still leave their joining spaces, so dept CSE alone gives "AND dept LIKE
        ' 'CSE'" followed by two spaces.
        SortText = deptValue & " " & classValue & " " & statValue
    End Function

    'Queying  for Program
    Private Function Query() As Boolean
        Dim filter As String
        ' SortText stays Nothing only until sortFilter has run once.
        If SortText Is Nothing Then
            filter = ""
        Else
            filter = SortText
        End If

        If filter <> "" Then
            SqlText = "select sn, id, name, fname, sex, dob, bgroup, class, section, dept, exp, stat, paddress, pcontact, gname, gcontact from records where " & filter
        Else
            SqlText = "select sn, id, name, fname, sex, dob, bgroup, class, section, dept, exp, stat, paddress, pcontact, gname, gcontact from records "
        End If
        Return True
    End Function
#End Region

#Region "Logistics"

    Private Sub dataFromDb() 'Retrieves data from DB
        ' Any exception here is swallowed, so on failure the grid keeps whatever source it had
        ' before.
        Try
            Call sortFilter()
            Call Query()

            'Retrieving Records from Records Table to DataSet
            Layer.SqlModifier(SqlText)

            sqlcommand = New SqlCommand(QuerySql, connection)
            adapter = New SqlDataAdapter(sqlcommand)
            dataSet = New DataSet
            adapter.Fill(dataSet, "records")
            DataGridView.DataSource = dataSet.Tables("records")
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "DATA LOADING AND FORMATTING"

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        dataFromDb()
        countRecord()
        formatData()
    End Sub

    Private Sub countRecord() 'Counting number of records retrieved
        Dim counter As Integer
        ' Counts every grid row but one, so 11 grid rows show as 10; this local hides the class
        ' field of the same name.
        counter = DataGridView.Rows.Count() - 1

        CountTextBox.Text = counter 'Displaying number of record
    End Sub


    'Loading and formatting data in Gridview
    Private Sub formatData()
        Dim nameColumn, statusColumn, contactColumn As DataGridViewColumn

        ' When loading failed, a column lookup finds nothing, and setting its header throws, which
        ' lands in this handler's message box.
        Try
            nameColumn = DataGridView.Columns("name")
            statusColumn = DataGridView.Columns("stat")
            contactColumn = DataGridView.Columns("pcontact")

            nameColumn.HeaderText = "Name"
            statusColumn.HeaderText = "Status"
            contactColumn.HeaderText = "Contact"

            DataGridView.BorderStyle = BorderStyle.None

            DataGridView.DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
            DataGridView.DefaultCellStyle.SelectionForeColor = Color.Black

            'To causes rotation of color in BackColor
            DataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "DATA FORMAT ERROR")
        End Try
    End Sub

    Private Sub reportAdrressTextBox_TextChanged(sender As Object, e As EventArgs) Handles reportAdrressTextBox.TextChanged
        Dim nonDigits As Integer = 0
        ' Each edit disables printing first, so only a fully valid code re-enables it below.
        printButton.Enabled = False
        Timer1.Enabled = True

        For Each ch As Char In reportAdrressTextBox.Text
            If Not Char.IsDigit(ch) Then
                nonDigits += 1
            End If
        Next

        ' The code must be exactly six digit characters; "211045" passes and shows "Found : 21
        ' Batch", taken from the first two characters.
        If (Trim(reportAdrressTextBox.Text) = "") OrElse (reportAdrressTextBox.Text.Length <> 6) OrElse (nonDigits <> 0) Then
            codeTextBox.Text = ""
        Else
            codeTextBox.Text = "Found : " & reportAdrressTextBox.Text.Substring(0, 2) & " Batch"
            printButton.Enabled = True
        End If
    End Sub
#End Region

#Region "STATISTICS"
    Private statSqlCommand As SqlCommand
    Private statAdapter As SqlDataAdapter

    Private x As Integer
    Private Boys, Girls, Moslem, Other As Integer

#End Region
End Class
