''' <summary>
''' Fills a new typed dataset's Students table through its adapter and returns the dataset.
''' </summary>
Public Class studentsConnectClass
    Function getTheData() As DataSet
        Dim adapter As New BBAStudentsDataSetTableAdapters.StudentsTableAdapter()
        Dim ds As New BBAStudentsDataSet()
        adapter.Fill(ds.Students)
        Return ds

    End Function
End Class
