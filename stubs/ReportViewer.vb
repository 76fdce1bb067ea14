' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), a report renderer that is
' not to be had here. It does not lay the report out: RefreshReport finds the embedded .rdlc in
' the program, reads the fields of each data set and shows those fields of the rows of the data
' source of the same name in a grid; a missing report shows an error instead.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        ''' <summary>
        ''' Only the token is kept here; nothing in this stub ever contacts a report server.
        ''' </summary>
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl
        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Private ReadOnly _message As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
        Private ReadOnly _grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AutoGenerateColumns = False, .RowTemplate = New DataGridViewRow With {.Height = 60}}

        Public Sub New()
            Controls.Add(_grid)
            Controls.Add(_message)
        End Sub

        Public Sub RefreshReport()
            Dim definition As Stream = FindReport(LocalReport.ReportEmbeddedResource)
            If definition Is Nothing Then
                _message.Text = "Relatório não encontrado: " & LocalReport.ReportEmbeddedResource
                _grid.DataSource = Nothing
                Return
            End If
            Dim report As XDocument
            Using definition
                report = XDocument.Load(definition)
            End Using
            Dim ns As XNamespace = report.Root.Name.Namespace
            Dim shown As New DataTable
            For Each dataSet As XElement In report.Descendants(ns + "DataSet")
                ' A data set with no data source of the same name is skipped without a word.
                ' ReportViewer instead shows an error that no data source instance was supplied
                ' for that data set.
                Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSet.@Name)
                If source Is Nothing Then Continue For
                Dim fields As List(Of String) = dataSet.Descendants(ns + "DataField").Select(Function(f) f.Value).ToList()
                For Each item As DataRowView In Rows(source.Value)
                    For Each field As String In fields
                        Dim kind As Type = item.Row.Table.Columns(field).DataType
                        If Not shown.Columns.Contains(field) Then shown.Columns.Add(field, If(kind Is GetType(Byte()), GetType(Image), kind))
                    Next
                    Dim line As DataRow = shown.NewRow()
                    For Each field As String In fields
                        ' An image field (such as a barcode) is shown as its picture.
                        Dim bytes As Byte() = TryCast(item.Row(field), Byte())
                        line(field) = If(bytes Is Nothing, item.Row(field), Image.FromStream(New MemoryStream(bytes)))
                    Next
                    shown.Rows.Add(line)
                Next
            Next
            _message.Text = report.Descendants(ns + "Value").Select(Function(v) v.Value).FirstOrDefault(Function(v) Not v.StartsWith("="))
            _grid.Columns.Clear()
            For Each column As DataColumn In shown.Columns
                Dim view As DataGridViewColumn = If(column.DataType Is GetType(Image),
                    New DataGridViewImageColumn With {.ImageLayout = DataGridViewImageCellLayout.Zoom, .Width = 200},
                    New DataGridViewTextBoxColumn())
                view.DataPropertyName = column.ColumnName
                view.HeaderText = column.ColumnName
                _grid.Columns.Add(view)
            Next
            _grid.DataSource = shown
        End Sub

        Private Shared Function Rows(value As Object) As IEnumerable
            If TypeOf value Is IListSource Then Return CType(value, IListSource).GetList()
            Return CType(value, IEnumerable)
        End Function

        Private Shared Function FindReport(name As String) As Stream
            If String.IsNullOrEmpty(name) Then Return Nothing
            For Each assembly As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If assembly.IsDynamic Then Continue For
                If assembly.GetManifestResourceNames().Contains(name) Then Return assembly.GetManifestResourceStream(name)
            Next
            Return Nothing
        End Function
    End Class

End Namespace
