' Stand-in for DevExpress DataAccess.Excel (not served by any registry here): only the members this library calls, built on ClosedXML.

Namespace DevExpress.DataAccess.Excel

    ''' <summary>
    ''' Reads one worksheet of an Excel file: the first used row gives the column names, each
    ''' following row one data row of cell texts (Nothing for an empty cell).
    ''' </summary>
    Public Class ExcelDataSource
        Inherits Component
        Implements IListSource

        Private data As New Native.Excel.DataView(New List(Of ViewColumn))

        Public Property FileName As String
        Public Property Name As String
        Public Property ResultSchemaSerializable As String
        Public ReadOnly Property Schema As New List(Of FieldInfo)
        Public Property SourceOptions As New ExcelSourceOptions(New ExcelWorksheetSettings())

        Public Sub Fill()
            Dim settings = DirectCast(SourceOptions.ImportSettings, ExcelWorksheetSettings)
            Using book As New XLWorkbook(FileName)
                ' This stub never reads CellRange and always takes the sheet's whole used range,
                ' unlike DevExpress, which reads only the given range when one is set.
                Dim range = book.Worksheet(settings.WorksheetName).RangeUsed()
                Dim columns As New List(Of ViewColumn)
                Dim rows As New List(Of ViewRow)
                If range IsNot Nothing Then
                    Dim columnCount = range.ColumnCount()
                    For c = 1 To columnCount
                        Dim header = range.Cell(1, c).GetFormattedString()
                        columns.Add(New ViewColumn(If(header = String.Empty, "Column" & c, header), c - 1))
                    Next
                    For r = 2 To range.RowCount()
                        Dim values(columnCount - 1) As Object
                        For c = 1 To columnCount
                            Dim cell = range.Cell(r, c)
                            ' Each filled cell gives its formatted text here, whereas DevExpress
                            ' gives values of the field's type, such as numbers as numbers.
                            If Not cell.IsEmpty() Then values(c - 1) = cell.GetFormattedString()
                        Next
                        If SourceOptions.SkipEmptyRows AndAlso values.All(Function(v) v Is Nothing) Then Continue For
                        rows.Add(New ViewRow(values))
                    Next
                End If
                data = New Native.Excel.DataView(columns)
                data.AddRange(rows)
            End Using
        End Sub

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property

        Public Function GetList() As IList Implements IListSource.GetList
            Return data
        End Function
    End Class

    Public Class FieldInfo
        Public Property Name As String
        Public Property Type As Type
    End Class

    Public Class ExcelWorksheetSettings
        Public Property WorksheetName As String
        Public Property CellRange As String
    End Class

    Public Class ExcelSourceOptions
        Public Sub New(importSettings As Object)
            Me.ImportSettings = importSettings
        End Sub

        Public Property ImportSettings As Object
        Public Property SkipEmptyRows As Boolean = True
    End Class

End Namespace

Namespace DevExpress.DataAccess.Native.Excel

    ''' <summary>The rows read by ExcelDataSource.Fill, with the sheet's columns in sheet order.</summary>
    Public Class DataView
        Inherits List(Of ViewRow)

        Friend Sub New(columns As List(Of ViewColumn))
            Me.Columns = columns.AsReadOnly()
        End Sub

        Public ReadOnly Property Columns As IList(Of ViewColumn)
    End Class

    Public Class ViewRow
        Friend ReadOnly Values As Object()

        Friend Sub New(values As Object())
            Me.Values = values
        End Sub
    End Class

    Public Class ViewColumn
        Private ReadOnly index As Integer

        Friend Sub New(name As String, index As Integer)
            Me.Name = name
            Me.index = index
        End Sub

        Public ReadOnly Property Name As String

        Public Function GetValue(row As ViewRow) As Object
            Return row.Values(index)
        End Function
    End Class

End Namespace
