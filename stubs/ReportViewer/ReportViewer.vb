' Stand-in for the report viewer control (Microsoft.Reporting.WinForms), which no package registry
' serves here. It is no rendering engine: RefreshReport reads the report definition embedded in the
' program and shows each data source's rows under the fields that the definition names, in a grid.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name() As String
        Public Property Value() As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources() As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource() As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public ReadOnly Property LocalReport() As New LocalReport

        Public Sub New()
            Me.Controls.Add(m_Grid)
        End Sub

        ''' <summary>
        ''' Loads the definition named by ReportEmbeddedResource from the calling program and fills the grid.
        ''' </summary>
        <MethodImpl(MethodImplOptions.NoInlining)> _
        Public Sub RefreshReport()
            Dim definition As IO.Stream = Assembly.GetCallingAssembly().GetManifestResourceStream(LocalReport.ReportEmbeddedResource)
            If definition Is Nothing Then
                Throw New InvalidOperationException("The report definition '" & LocalReport.ReportEmbeddedResource & "' is not embedded in the program.")
            End If
            Dim report As XDocument = XDocument.Load(definition)
            Dim rdl As XNamespace = report.Root.Name.Namespace
            m_Grid.Rows.Clear()
            m_Grid.Columns.Clear()
            For Each source As ReportDataSource In LocalReport.DataSources
                Dim fields = report.Descendants(rdl + "DataSet").Single(Function(d) d.Attribute("Name").Value = source.Name).Descendants(rdl + "Field").ToList()
                For Each field As XElement In fields
                    m_Grid.Columns.Add(field.Attribute("Name").Value, field.Attribute("Name").Value)
                Next
                For Each item As Object In ListBindingHelper.GetList(source.Value)
                    Dim row As DataGridViewRow = m_Grid.Rows(m_Grid.Rows.Add())
                    For Each field As XElement In fields
                        row.Cells(field.Attribute("Name").Value).Value = TypeDescriptor.GetProperties(item)(field.Element(rdl + "DataField").Value).GetValue(item)
                    Next
                Next
            Next
        End Sub
    End Class
End Namespace
