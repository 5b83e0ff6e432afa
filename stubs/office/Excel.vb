' Stand-in for the host program Microsoft Excel (its interop Microsoft.Office.Interop.Excel), with
' only the members that galroTix's clsOffice calls. A workbook keeps its cells in memory, and
' SaveAs writes the cells of its first sheet as tab-separated text, one line a row.
Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>
        ''' Quit does nothing here; Excel's Quit ends the application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets

        Public Sub New()
            Worksheets.Add()
        End Sub

        Public Sub SaveAs(ByVal Filename As Object)
            Dim sheet = Worksheets(1)
            Dim rows = If(sheet.CellValues.Count = 0, 0, sheet.CellValues.Keys.Max(Function(k) k.Item1))
            Dim cols = If(sheet.CellValues.Count = 0, 0, sheet.CellValues.Keys.Max(Function(k) k.Item2))
            Dim lines = From r In Enumerable.Range(1, rows)
                        Select String.Join(vbTab, From c In Enumerable.Range(1, cols) Select Convert.ToString(sheet.Cells(r, c)))
            IO.File.WriteAllLines(CStr(Filename), lines)
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly _sheets As New List(Of Worksheet)

        Public Function Add() As Worksheet
            Dim sheet As New Worksheet With {.Name = "Tabelle" & (_sheets.Count + 1)}
            _sheets.Add(sheet)
            Return sheet
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return _sheets.Count
            End Get
        End Property

        ''' <summary>The sheets counted from 1, as in Excel.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                ' Only a numeric index works here; Excel also takes a sheet's name.
                Return _sheets(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Public Property Name As String
        Friend ReadOnly CellValues As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        ''' <summary>
        ''' Gives and takes the stored value itself, not a Range object as Excel does.
        ''' </summary>
        Public Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
            Get
                Dim value As Object = Nothing
                CellValues.TryGetValue(Tuple.Create(RowIndex, ColumnIndex), value)
                Return value
            End Get
            Set(ByVal value As Object)
                CellValues(Tuple.Create(RowIndex, ColumnIndex)) = value
            End Set
        End Property
    End Class

End Namespace
