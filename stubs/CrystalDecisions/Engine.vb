' Stand-in for the Crystal Reports runtime (report engine): a plain report object that holds a
' one-group section layout and the data source handed to it. It renders nothing itself.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private ReadOnly definition As New ReportDefinition()

        Friend Property DataSource As System.Data.DataSet

        Public Sub SetDataSource(ByVal dataSet As System.Data.DataSet)
            DataSource = dataSet
        End Sub

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return definition
            End Get
        End Property
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
    End Class

    Public Class ReportDefinition
        Private ReadOnly layout As Section() = {New Section("ReportHeader"), New Section("PageHeader"), _
            New Section("GroupHeader"), New Section("Details"), New Section("GroupFooter"), _
            New Section("ReportFooter"), New Section("PageFooter")}

        Public ReadOnly Property Sections(ByVal index As Integer) As Section
            Get
                Return layout(index)
            End Get
        End Property
    End Class

    Public Class Section
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String
    End Class

End Namespace
