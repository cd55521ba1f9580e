' Stand-in for the Crystal Reports runtime (Windows Forms viewer): shows the rows of the first table
' of its report's data source in a read-only grid; a report without a data source shows no rows.

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly grid As New DataGridView()
        Private source As Object

        Public Sub New()
            grid.Dock = DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            Controls.Add(grid)
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property SelectionFormula() As String
        Public Property ViewTimeSelectionFormula() As String

        Public Property ReportSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report IsNot Nothing AndAlso report.DataSource IsNot Nothing Then
                    grid.DataSource = report.DataSource.Tables(0)
                Else
                    grid.DataSource = Nothing
                End If
            End Set
        End Property
    End Class

End Namespace
