<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailReport))
        Me.DVDsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DVDCollectionDataSet = New My_DVD_Album.DVDCollectionDataSet
        Me.DetailedReportViewer = New Microsoft.Reporting.WinForms.ReportViewer
        Me.DVDsTableAdapter = New My_DVD_Album.DVDCollectionDataSetTableAdapters.DVDsTableAdapter
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DVDCollectionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DVDsBindingSource
        '
        Me.DVDsBindingSource.DataMember = "DVDs"
        Me.DVDsBindingSource.DataSource = Me.DVDCollectionDataSet
        '
        'DVDCollectionDataSet
        '
        Me.DVDCollectionDataSet.DataSetName = "DVDCollectionDataSet"
        Me.DVDCollectionDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailedReportViewer
        '
        Me.DetailedReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DVDCollectionDataSet_DVDs"
        ReportDataSource1.Value = Me.DVDsBindingSource
        Me.DetailedReportViewer.LocalReport.DataSources.Add(ReportDataSource1)
        Me.DetailedReportViewer.LocalReport.ReportEmbeddedResource = "My_DVD_Album.Report2.rdlc"
        Me.DetailedReportViewer.Location = New System.Drawing.Point(0, 0)
        Me.DetailedReportViewer.Name = "DetailedReportViewer"
        Me.DetailedReportViewer.Size = New System.Drawing.Size(812, 266)
        Me.DetailedReportViewer.TabIndex = 0
        '
        'DVDsTableAdapter
        '
        Me.DVDsTableAdapter.ClearBeforeFill = True
        '
        'DetailReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 266)
        Me.Controls.Add(Me.DetailedReportViewer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DetailReport"
        Me.Text = "My DVD Album Detailed Report"
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DVDCollectionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DetailedReportViewer As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DVDsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DVDCollectionDataSet As My_DVD_Album.DVDCollectionDataSet
    Friend WithEvents DVDsTableAdapter As My_DVD_Album.DVDCollectionDataSetTableAdapters.DVDsTableAdapter
End Class
