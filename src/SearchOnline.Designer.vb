<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchOnline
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
        Me.DVDsTableAdapter = New My_DVD_Album.DVDCollectionDataSetTableAdapters.DVDsTableAdapter
        Me.KeywordsTextBox = New System.Windows.Forms.TextBox
        Me.SearchButton = New System.Windows.Forms.Button
        Me.ResultsListBox = New System.Windows.Forms.ListBox
        Me.AddButton = New System.Windows.Forms.Button
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'KeywordsTextBox
        '
        Me.KeywordsTextBox.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeywordsTextBox.ForeColor = System.Drawing.Color.Black
        Me.KeywordsTextBox.Location = New System.Drawing.Point(12, 14)
        Me.KeywordsTextBox.Name = "KeywordsTextBox"
        Me.KeywordsTextBox.Size = New System.Drawing.Size(400, 29)
        Me.KeywordsTextBox.TabIndex = 0
        '
        'SearchButton
        '
        Me.SearchButton.Font = New System.Drawing.Font("Bauhaus 93", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchButton.ForeColor = System.Drawing.Color.Black
        Me.SearchButton.Image = Global.My_DVD_Album.My.Resources.Resources.icon_magnifyingGlass
        Me.SearchButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SearchButton.Location = New System.Drawing.Point(424, 10)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(120, 36)
        Me.SearchButton.TabIndex = 1
        Me.SearchButton.Text = "Search"
        Me.SearchButton.UseVisualStyleBackColor = True
        '
        'ResultsListBox
        '
        Me.ResultsListBox.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultsListBox.ForeColor = System.Drawing.Color.Black
        Me.ResultsListBox.Location = New System.Drawing.Point(12, 56)
        Me.ResultsListBox.Name = "ResultsListBox"
        Me.ResultsListBox.Size = New System.Drawing.Size(888, 376)
        Me.ResultsListBox.TabIndex = 2
        '
        'AddButton
        '
        Me.AddButton.Font = New System.Drawing.Font("Bauhaus 93", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.ForeColor = System.Drawing.Color.Black
        Me.AddButton.Location = New System.Drawing.Point(12, 444)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(160, 40)
        Me.AddButton.TabIndex = 3
        Me.AddButton.Text = "Add to My DVDs"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'MessageLabel
        '
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessageLabel.ForeColor = System.Drawing.Color.Yellow
        Me.MessageLabel.Location = New System.Drawing.Point(184, 452)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.TabIndex = 4
        '
        'SearchOnline
        '
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.KeywordsTextBox)
        Me.Controls.Add(Me.SearchButton)
        Me.Controls.Add(Me.ResultsListBox)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.MessageLabel)
        Me.Name = "SearchOnline"
        Me.Size = New System.Drawing.Size(920, 494)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DVDsTableAdapter As My_DVD_Album.DVDCollectionDataSetTableAdapters.DVDsTableAdapter
    Friend WithEvents KeywordsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents ResultsListBox As System.Windows.Forms.ListBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents MessageLabel As System.Windows.Forms.Label

End Class
