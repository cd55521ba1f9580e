''' <summary>
''' A form whose viewer Load handler and form Load handler are both empty, so loading it binds no
''' report.
''' </summary>
Public Class studentForm

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    Private Sub studentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
