Imports Mono.Data.Sqlite

''' <summary>
''' Each test builds a form or report object directly and checks what reaches a grid or a report;
''' tests that need students rewrite the database file first, so no test sees rows left by another.
''' </summary>
Public Class StudentReportsTests

    ' Writes a Students table holding these first names where the setting points: the output folder.
    Private Shared Sub WriteStudents(ParamArray firstNames As String())
        Dim file = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BBAStudents.db")
        ' Deleting first means CREATE TABLE never meets an existing table, and each test starts
        ' from exactly the names it passes; File.Delete does nothing when the file is absent.
        IO.File.Delete(file)
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            ' FirstName is the second column, which is why FirstNames reads cell index 1.
            Using command As New SqliteCommand("CREATE TABLE Students (ID INTEGER PRIMARY KEY, FirstName TEXT, LastName TEXT, DeptCode TEXT, GPA DOUBLE)", connection)
                command.ExecuteNonQuery()
            End Using
            For Each name In firstNames
                ' ID is omitted so SQLite assigns it, and the bound parameter keeps each name a
                ' value rather than SQL text.
                Using command As New SqliteCommand("INSERT INTO Students (FirstName, LastName, DeptCode, GPA) VALUES (@name, 'Test', 'ACC', 3.5)", connection)
                    command.Parameters.AddWithValue("@name", name)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Shared Function FirstNames(ByVal grid As DataGridView) As String()
        ' Skipping IsNewRow drops the blank entry row a grid shows when adding rows is allowed, so
        ' an unbound grid yields an empty array.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    Private Shared Function ViewerGrid(ByVal viewer As Control) As DataGridView
        ' Single throws unless the viewer holds exactly one grid, which its constructor adds.
        Return viewer.Controls.OfType(Of DataGridView)().Single()
    End Function

    <Fact>
    Public Sub MainWindowListsTheStudents()
        WriteStudents("Ann", "Bob")
        Using form As New studentReportsForm()
            form.Show()
            ' Pumps pending window messages so queued work on the form's thread runs before the
            ' grid is read.
            Application.DoEvents()
            Assert.Equal({"Ann", "Bob"}, FirstNames(form.DataGridView1))
        End Using
    End Sub

    <Fact>
    Public Sub RefillingTheMainWindowReplacesItsRows()
        WriteStudents("Ann", "Bob", "Cy")
        Using form As New studentReportsForm()
            form.Show()
            ' The table must still hold 3 rows after this second fill, not 6, so a refill does not
            ' append to the earlier rows.
            Assert.Equal(3, form.StudentsTableAdapter.Fill(form.BBAStudentsDataSet.Students))
            Assert.Equal(3, form.BBAStudentsDataSet.Students.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SimpleReportShowsItsOwnStudentReportWithoutData()
        Using form As New studentForm()
            form.Show()
            Application.DoEvents()
            Assert.Same(form.Student1, form.CrystalReportViewer1.ReportSource)
            ' The report has no data source, so the viewer binds its grid to Nothing; this test
            ' writes no database file.
            Assert.Empty(FirstNames(ViewerGrid(form.CrystalReportViewer1)))
        End Using
    End Sub

    <Fact>
    Public Sub ClassReportListsTheStudents()
        WriteStudents("Cy", "Di")
        Using form As New classReportForm()
            form.Show()
            Application.DoEvents()
            Assert.IsType(Of Student)(form.studentCrystalReportViewer.ReportSource)
            Assert.Equal({"Cy", "Di"}, FirstNames(ViewerGrid(form.studentCrystalReportViewer)))
        End Using
    End Sub

    <Fact>
    Public Sub EachGetTheDataCallFillsANewDataSet()
        WriteStudents("Ann", "Bob")
        Dim connect As New studentsConnectClass()
        Dim first = connect.getTheData()
        Dim second = connect.getTheData()
        ' Distinct objects with 2 rows each show that a second call neither reuses nor adds to the
        ' first DataSet.
        Assert.NotSame(first, second)
        Assert.Equal(2, first.Tables("Students").Rows.Count)
        Assert.Equal(2, second.Tables("Students").Rows.Count)
    End Sub

    <Fact>
    Public Sub CachedStudentCreatesANewSitedStudentReport()
        Using container As New ComponentModel.Container()
            Dim cached As New CachedStudent()
            ' Adding to the container gives cached a Site, which each report from CreateReport
            ' must share.
            container.Add(cached)
            Dim first = cached.CreateReport()
            Assert.IsType(Of Student)(first)
            Assert.Same(cached.Site, first.Site)
            Assert.NotSame(first, cached.CreateReport())
        End Using
    End Sub

    <Fact>
    Public Sub StudentSectionAccessorsFollowTheLayoutOrder()
        Dim report As New Student()
        ' The layout order is ReportHeader, PageHeader, GroupHeader, Details, GroupFooter,
        ' ReportFooter, PageFooter, so Section2 must be index 1 (PageHeader) and Section5 index 6
        ' (PageFooter).
        Dim sections = {report.ReportHeaderSection2, report.Section2, report.GroupHeaderSection1, report.Section3, _
                        report.GroupFooterSection1, report.Section4, report.Section5}
        For index = 0 To 6
            Assert.Same(report.ReportDefinition.Sections(index), sections(index))
        Next
    End Sub

End Class
