<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListDetails
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.DVDsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DVDCollectionDataSet = New My_DVD_Album.DVDCollectionDataSet
        Me.DVDsTableAdapter = New My_DVD_Album.DVDCollectionDataSetTableAdapters.DVDsTableAdapter
        Me.DVDsListBox = New System.Windows.Forms.ListBox
        Me.DetailsLabel = New System.Windows.Forms.Label
        Me.ReportButton = New System.Windows.Forms.Button
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DVDCollectionDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DVDsBindingSource
        '
        Me.DVDsBindingSource.DataMember = "DVDs"
        Me.DVDsBindingSource.DataSource = Me.DVDCollectionDataSet
        '
        'DVDsTableAdapter
        '
        Me.DVDsTableAdapter.ClearBeforeFill = True
        '
        'DVDsListBox
        '
        Me.DVDsListBox.DataSource = Me.DVDsBindingSource
        Me.DVDsListBox.DisplayMember = "Title"
        Me.DVDsListBox.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DVDsListBox.ForeColor = System.Drawing.Color.Black
        Me.DVDsListBox.Location = New System.Drawing.Point(12, 12)
        Me.DVDsListBox.Name = "DVDsListBox"
        Me.DVDsListBox.Size = New System.Drawing.Size(320, 420)
        Me.DVDsListBox.TabIndex = 0
        '
        'DetailsLabel
        '
        Me.DetailsLabel.BackgroundImage = Global.My_DVD_Album.My.Resources.Resources.panel_dvdInfo_noTxt
        Me.DetailsLabel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DetailsLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsLabel.ForeColor = System.Drawing.Color.White
        Me.DetailsLabel.Location = New System.Drawing.Point(348, 12)
        Me.DetailsLabel.Name = "DetailsLabel"
        Me.DetailsLabel.Padding = New System.Windows.Forms.Padding(12)
        Me.DetailsLabel.Size = New System.Drawing.Size(552, 420)
        Me.DetailsLabel.TabIndex = 1
        '
        'ReportButton
        '
        Me.ReportButton.Font = New System.Drawing.Font("Bauhaus 93", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportButton.ForeColor = System.Drawing.Color.Black
        Me.ReportButton.Location = New System.Drawing.Point(12, 444)
        Me.ReportButton.Name = "ReportButton"
        Me.ReportButton.Size = New System.Drawing.Size(160, 40)
        Me.ReportButton.TabIndex = 2
        Me.ReportButton.Text = "Detailed Report"
        Me.ReportButton.UseVisualStyleBackColor = True
        '
        'ListDetails
        '
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.DVDsListBox)
        Me.Controls.Add(Me.DetailsLabel)
        Me.Controls.Add(Me.ReportButton)
        Me.Name = "ListDetails"
        Me.Size = New System.Drawing.Size(920, 494)
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DVDCollectionDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DVDsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DVDCollectionDataSet As My_DVD_Album.DVDCollectionDataSet
    Friend WithEvents DVDsTableAdapter As My_DVD_Album.DVDCollectionDataSetTableAdapters.DVDsTableAdapter
    Friend WithEvents DVDsListBox As System.Windows.Forms.ListBox
    Friend WithEvents DetailsLabel As System.Windows.Forms.Label
    Friend WithEvents ReportButton As System.Windows.Forms.Button

End Class
