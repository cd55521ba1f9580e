Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Ch9_My_Report.studentReportsForm
        End Sub

    End Class

End Namespace
