' Stands in for Microsoft.Office.Interop.Excel: there is no Excel here. Only the members that the
' program's grid exports call, early bound (Cells(r, c) = value, Workbooks(1).SaveCopyAs) and late
' bound through CreateObject("Excel.Application") (Workbooks.Add, Worksheets, Range().Value, SaveAs,
' Quit). SaveCopyAs and SaveAs write the cells that were set as a tab-separated table.
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Public Property DisplayAlerts As Boolean
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        ' The sheet that Cells and Range act on: the first sheet of the workbook added last.
        Private ReadOnly Property ActiveSheet As Worksheet
            Get
                Return Workbooks(Workbooks.Count).Worksheets(1)
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return ActiveSheet.Cells
            End Get
        End Property

        Public ReadOnly Property Range(Cell1 As Object) As Range
            Get
                Return ActiveSheet.Range(Cell1)
            End Get
        End Property

        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly items As New List(Of Workbook)

        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim book As New Workbook
            items.Add(book)
            Return book
        End Function

        Public Sub Close()
            items.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        ' Index from 1, as in Excel.
        Default Public ReadOnly Property Item(Index As Object) As Workbook
            Get
                Return items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets

        Public Sub SaveCopyAs(Filename As Object)
            Worksheets(1).Write(CStr(Filename))
        End Sub

        Public Sub SaveAs(Filename As Object)
            Worksheets(1).Write(CStr(Filename))
        End Sub
    End Class

    ' A new workbook holds one sheet, "Sheet1".
    Public Class Sheets
        Private ReadOnly items As New List(Of Worksheet) From {New Worksheet With {.Name = "Sheet1"}}

        ' By number from 1, or by name in any case.
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then Return items.Find(Function(s) String.Equals(s.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                Return items(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Public Property Name As String
        Friend ReadOnly Values As New Dictionary(Of Cell, Object)

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 0, 0)
            End Get
        End Property

        ' An address of one cell, such as "a1" or "B12".
        Friend ReadOnly Property Range(address As Object) As Range
            Get
                Dim text As String = CStr(address).ToUpperInvariant()
                Dim letters As Integer = 0
                While Char.IsLetter(text(letters))
                    letters += 1
                End While
                Dim column As Integer = 0
                For Each c As Char In text.Substring(0, letters)
                    column = column * 26 + (AscW(c) - AscW("A"c) + 1)
                Next
                Return New Range(Me, CInt(text.Substring(letters)), column)
            End Get
        End Property

        ' Rows 1 to the last row set, columns 1 to the last column set; a cell never set is empty.
        Friend Sub Write(path As String)
            Dim lastRow, lastColumn As Integer
            For Each cell As Cell In Values.Keys
                lastRow = Math.Max(lastRow, cell.Row)
                lastColumn = Math.Max(lastColumn, cell.Column)
            Next
            Dim table As New StringBuilder
            For r = 1 To lastRow
                Dim fields(lastColumn - 1) As String
                For c = 1 To lastColumn
                    Dim value As Object = Nothing
                    Values.TryGetValue(New Cell(r, c), value)
                    fields(c - 1) = If(value Is Nothing, "", value.ToString().Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " "))
                Next
                table.Append(String.Join(vbTab, fields)).Append(vbCrLf)
            Next
            File.WriteAllText(path, table.ToString(), Encoding.UTF8)
        End Sub
    End Class

    Friend Structure Cell
        Public ReadOnly Row, Column As Integer
        Public Sub New(row As Integer, column As Integer)
            Me.Row = row
            Me.Column = column
        End Sub
    End Structure

    ' One cell (row, column), or a whole sheet's cells (0, 0), whose default Item(row, column) is a cell.
    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly row, column As Integer

        Friend Sub New(sheet As Worksheet, row As Integer, column As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.column = column
        End Sub

        ' Get gives the cell; set writes the cell's value, as Cells(r, c) = value does.
        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Return New Range(sheet, CInt(RowIndex), CInt(ColumnIndex))
            End Get
            Set(value As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                sheet.Values.TryGetValue(New Cell(row, column), v)
                Return v
            End Get
            Set(value As Object)
                sheet.Values(New Cell(row, column)) = value
            End Set
        End Property
    End Class

End Namespace
