Imports Mono.Data.Sqlite

''' <summary>
''' The Students data of the BBAStudents database: one table, Students.
''' </summary>
Public Class BBAStudentsDataSet
    Inherits DataSet

    Private ReadOnly studentsTable As New DataTable("Students")

    Public Sub New()
        studentsTable.Columns.Add("ID", GetType(Integer))
        studentsTable.Columns.Add("FirstName", GetType(String))
        studentsTable.Columns.Add("LastName", GetType(String))
        studentsTable.Columns.Add("DeptCode", GetType(String))
        studentsTable.Columns.Add("GPA", GetType(Double))
        Tables.Add(studentsTable)
    End Sub

    Public ReadOnly Property Students() As DataTable
        Get
            Return studentsTable
        End Get
    End Property
End Class

Namespace BBAStudentsDataSetTableAdapters

    ''' <summary>
    ''' Reads the Students table over the connection that My.Settings names.
    ''' </summary>
    Public Class StudentsTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using connection As New SqliteConnection(My.Settings.BBAStudentsConnectionString)
                Dim adapter As New SqliteDataAdapter("SELECT ID, FirstName, LastName, DeptCode, GPA FROM Students", connection)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

End Namespace
