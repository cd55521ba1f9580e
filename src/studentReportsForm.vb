Public Class studentReportsForm

    Private Sub studentReportsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid shows this table's rows; ClearBeforeFill is set, so refilling replaces rows
        ' instead of duplicating them.
        ' Mono's DataGridView steps onto its new-row line when an empty bound list gains rows, so the
        ' binding's notices wait until the fill is done.
        Me.StudentsBindingSource.RaiseListChangedEvents = False
        Me.StudentsTableAdapter.Fill(Me.BBAStudentsDataSet.Students)
        Me.StudentsBindingSource.RaiseListChangedEvents = True
        Me.StudentsBindingSource.ResetBindings(True)

    End Sub

    Private Sub studentReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles studentReportButton.Click
        classReportForm.ShowDialog()

    End Sub

    Private Sub simpleStudentReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles simpleStudentReportButton.Click
        studentForm.ShowDialog()

    End Sub

End Class
