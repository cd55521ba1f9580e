<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class classReportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BBAStudentsDataSet = New BBAStudentsDataSet
        Me.BBAStudentsDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.studentCrystalReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        CType(Me.BBAStudentsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BBAStudentsDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BBAStudentsDataSet
        '
        Me.BBAStudentsDataSet.DataSetName = "BBAStudentsDataSet"
        Me.BBAStudentsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BBAStudentsDataSetBindingSource
        '
        Me.BBAStudentsDataSetBindingSource.DataSource = Me.BBAStudentsDataSet
        Me.BBAStudentsDataSetBindingSource.Position = 0
        '
        'studentCrystalReportViewer
        '
        Me.studentCrystalReportViewer.ActiveViewIndex = -1
        Me.studentCrystalReportViewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.studentCrystalReportViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.studentCrystalReportViewer.Location = New System.Drawing.Point(-2, -3)
        Me.studentCrystalReportViewer.Name = "studentCrystalReportViewer"
        Me.studentCrystalReportViewer.SelectionFormula = ""
        Me.studentCrystalReportViewer.Size = New System.Drawing.Size(550, 311)
        Me.studentCrystalReportViewer.TabIndex = 1
        Me.studentCrystalReportViewer.ViewTimeSelectionFormula = ""
        '
        'classReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 310)
        Me.Controls.Add(Me.studentCrystalReportViewer)
        Me.Name = "classReportForm"
        Me.Text = "classReport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BBAStudentsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BBAStudentsDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BBAStudentsDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BBAStudentsDataSet As Ch9_My_Report.BBAStudentsDataSet
    Friend WithEvents studentCrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
