' Fetches a DataSet from studentsConnectClass when the form loads, binds it to a new Student
' report and shows that report in the viewer.
Imports Ch9_My_Report.studentsConnectClass
Imports CrystalDecisions.Windows.Forms

Public Class classReportForm

    ''' <summary>
    ''' Because the DataSet is a form field, it stays referenced after Load returns.
    ''' </summary>
    Dim MyDataSet As DataSet

    Private Sub classReportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MyConnect As New studentsConnectClass
        Dim aReport As New Student 'Instance of the report class
        MyDataSet = MyConnect.getTheData
        aReport.SetDataSource(MyDataSet)
        studentCrystalReportViewer.ReportSource = aReport

    End Sub

    ''' <summary>
    ''' This handler is empty, so all of the binding happens in the form's Load handler.
    ''' </summary>
    Private Sub studentCrystalReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentCrystalReportViewer.Load

    End Sub
End Class
