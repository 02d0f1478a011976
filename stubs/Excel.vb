' Stand-in for Microsoft Excel, reached through COM interop (Microsoft.Office.Interop.Excel). Excel
' is a host program that can't be had here. Workbooks, sheets and cells live in memory, so what the
' program writes can be read back; Run(macro) runs nothing. Saving a workbook writes each sheet's
' filled cells as tab-separated text to its path; once Excel is made visible, what is written is
' printed the same way to standard output. Opening a file that isn't there fails as Excel does.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private shown As Boolean
        Private printer As Timer

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public Property ActiveWorkbook As Workbook

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return ActiveWorkbook.ActiveSheet
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return ActiveSheet.Cells
            End Get
        End Property

        Public Function Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Return ActiveSheet.Range(Cell1, Cell2)
        End Function

        ''' <summary>Workbook macros can't run in the stand-in.</summary>
        Public Function Run(ByVal Macro As Object, ParamArray Args() As Object) As Object
            Return Nothing
        End Function

        ''' <summary>
        ''' A visible Excel shows its workbooks: once the program's current handler returns, each
        ''' changed sheet is printed to standard output.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(ByVal value As Boolean)
                shown = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Not shown OrElse printer IsNot Nothing Then Return
            printer = New Timer With {.Interval = 1}
            AddHandler printer.Tick, Sub()
                                         printer.Dispose()
                                         printer = Nothing
                                         For Each book As Workbook In Workbooks
                                             book.Write(Console.Out)
                                         Next
                                         Console.Out.Flush()
                                     End Sub
            printer.Start()
        End Sub

        Public Sub Quit()
            ' Only clears the visible flag: the workbooks and their values stay in memory and the
            ' object stays usable, whereas Quit closes Excel itself.
            shown = False
        End Sub
    End Class

    <ProgId("Excel.Application")>
    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Implements IEnumerable

        Private ReadOnly owner As Application
        Private ReadOnly books As New List(Of Workbook)

        Friend Sub New(ByVal app As Application)
            owner = app
        End Sub

        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            Dim book As New Workbook(owner, "Pasta" & (books.Count + 1))
            books.Add(book)
            owner.ActiveWorkbook = book
            owner.Changed()
            Return book
        End Function

        ''' <summary>The file must exist, as in Excel; its contents can't be read here.</summary>
        Public Function Open(ByVal Filename As String, ParamArray Options() As Object) As Workbook
            If Not File.Exists(Filename) Then
                Throw New COMException("'" & Filename & "' could not be found. Check the spelling of the file name, and verify that the file location is correct.", &H800A03EC)
            End If
            Dim book As Workbook = Add()
            book.FullName = Filename
            Return book
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return books.Count
            End Get
        End Property

        Friend Sub Remove(ByVal book As Workbook)
            books.Remove(book)
            If owner.ActiveWorkbook Is book Then owner.ActiveWorkbook = If(books.Count > 0, books(books.Count - 1), Nothing)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return books.ToList().GetEnumerator()
        End Function
    End Class

    Public Class Workbook
        Friend Sub New(ByVal app As Application, ByVal bookName As String)
            Application = app
            FullName = bookName
            Sheets = New Sheets(Me)
            Sheets.Add()
        End Sub

        Public ReadOnly Property Application As Application
        Public Property FullName As String
        Public ReadOnly Property Sheets As Sheets

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return Sheets
            End Get
        End Property

        Public Property ActiveSheet As Worksheet

        Public Sub Save()
            Using writer As New StreamWriter(FullName)
                Write(writer)
            End Using
        End Sub

        Public Sub SaveAs(ByVal Filename As Object, ParamArray Options() As Object)
            FullName = CStr(Filename)
            Save()
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing)
            ' With SaveChanges left out, the workbook is dropped unsaved, where Excel asks whether
            ' to save. Filename is ignored here, while Excel uses it as the file name when it
            ' saves.
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) Then Save()
            Application.Workbooks.Remove(Me)
        End Sub

        Friend Sub Write(ByVal writer As TextWriter)
            For Each sheet As Worksheet In Sheets
                sheet.Write(writer)
            Next
        End Sub
    End Class

    Public Class Sheets
        Implements IEnumerable

        Private ReadOnly book As Workbook
        Private ReadOnly list As New List(Of Worksheet)

        Friend Sub New(ByVal owner As Workbook)
            book = owner
        End Sub

        Public Function Add() As Worksheet
            Dim sheet As New Worksheet(book, "Plan" & (list.Count + 1))
            list.Add(sheet)
            book.ActiveSheet = sheet
            Return sheet
        End Function

        ''' <summary>By position (from 1) or by name; a sheet not yet held is made on first use.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                ' Excel raises an error for a name or position it does not hold. Here such a sheet
                ' is added instead, so a misspelt name gives a new empty sheet rather than a
                ' failure.
                If TypeOf Index Is String Then
                    Dim found As Worksheet = list.Find(Function(s) s.Name = CStr(Index))
                    If found Is Nothing Then
                        found = Add()
                        found.Name = CStr(Index)
                    End If
                    Return found
                End If
                While list.Count < CInt(Index)
                    Add()
                End While
                Return list(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly Values As New Dictionary(Of Point, Object)
        Private password As String

        Friend Sub New(ByVal owner As Workbook, ByVal sheetName As String)
            Parent = owner
            Name = sheetName
        End Sub

        Public ReadOnly Property Parent As Workbook
        Public Property Name As String

        Public ReadOnly Property Application As Application
            Get
                Return Parent.Application
            End Get
        End Property

        ''' <summary>The whole sheet; index it with (row, column).</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, 1048576, 16384)
            End Get
        End Property

        Public Function Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Dim first As Range = ToRange(Cell1)
            If Cell2 Is Nothing Then Return first
            Dim last As Range = ToRange(Cell2)
            Return New Range(Me, Math.Min(first.Row, last.Row), Math.Min(first.Column, last.Column),
                             Math.Max(first.LastRow, last.LastRow), Math.Max(first.LastColumn, last.LastColumn))
        End Function

        Private Function ToRange(ByVal cell As Object) As Range
            If TypeOf cell Is Range Then Return DirectCast(cell, Range)
            ' Only A1-style addresses such as "B2" or "$A$1:C3" are understood here; a defined
            ' name, which Excel also accepts, fails when CInt parses its text.
            Dim parts() As String = CStr(cell).Replace("$", "").Split(":"c)
            Dim first As Point = Address(parts(0))
            Dim last As Point = Address(parts(parts.Length - 1))
            Return New Range(Me, first.Y, first.X, last.Y, last.X)
        End Function

        ''' <summary>An A1-style address as (column, row).</summary>
        Private Shared Function Address(ByVal a1 As String) As Point
            Dim column As Integer = 0, i As Integer = 0
            a1 = a1.ToUpperInvariant()
            While i < a1.Length AndAlso Char.IsLetter(a1(i))
                column = column * 26 + AscW(a1(i)) - AscW("A"c) + 1
                i += 1
            End While
            Return New Point(column, CInt(a1.Substring(i)))
        End Function

        Public Sub Activate()
            Parent.ActiveSheet = Me
            Application.ActiveWorkbook = Parent
        End Sub

        Public Sub Protect(Optional ByVal Password As Object = Nothing)
            ' Only the password is kept: unlike Excel, a protected sheet still accepts writes to
            ' every cell.
            Me.password = If(Password Is Nothing, "", CStr(Password))
        End Sub

        ''' <summary>A protected sheet opens only with its own password, as in Excel.</summary>
        Public Sub Unprotect(Optional ByVal Password As Object = Nothing)
            If Me.password IsNot Nothing AndAlso Me.password <> If(Password Is Nothing, "", CStr(Password)) Then
                Throw New COMException("The password you supplied is not correct.", &H800A03EC)
            End If
            Me.password = Nothing
        End Sub

        Friend Sub Write(ByVal writer As TextWriter)
            If Values.Count = 0 Then Return
            writer.WriteLine("[" & Name & "]")
            Dim lastRow As Integer = Values.Keys.Max(Function(p) p.Y)
            Dim lastColumn As Integer = Values.Keys.Max(Function(p) p.X)
            For r As Integer = 1 To lastRow
                Dim cells As New List(Of String)
                For c As Integer = 1 To lastColumn
                    Dim value As Object = Nothing
                    Values.TryGetValue(New Point(c, r), value)
                    cells.Add(If(value Is Nothing, "", Convert.ToString(value)))
                Next
                writer.WriteLine(String.Join(vbTab, cells).TrimEnd(CChar(vbTab)))
            Next
        End Sub
    End Class

    ''' <summary>A chart of a sheet; the stand-in draws none.</summary>
    Public Class Chart
    End Class

    ''' <summary>A block of cells, from (Row, Column) to (LastRow, LastColumn).</summary>
    Public Class Range
        Private ReadOnly sheet As Worksheet
        Friend ReadOnly LastRow As Integer, LastColumn As Integer

        Friend Sub New(ByVal owner As Worksheet, ByVal firstRow As Integer, ByVal firstColumn As Integer, ByVal toRow As Integer, ByVal toColumn As Integer)
            sheet = owner
            Row = firstRow
            Column = firstColumn
            LastRow = toRow
            LastColumn = toColumn
        End Sub

        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer

        Public ReadOnly Property Worksheet As Worksheet
            Get
                Return sheet
            End Get
        End Property

        ''' <summary>The cell at (row, column) counted from this range's corner; setting it sets its value.</summary>
        Default Public Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
            Get
                ' A lone index is taken as a row in the first column. Excel counts a lone index
                ' along each row in turn, so Cells(5) is E1 there but A5 here.
                Dim c As Integer = If(ColumnIndex Is Nothing, 1, CInt(ColumnIndex))
                Return New Range(sheet, Row + CInt(RowIndex) - 1, Column + c - 1, Row + CInt(RowIndex) - 1, Column + c - 1)
            End Get
            Set(ByVal value As Object)
                DirectCast(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        ''' <summary>One cell's value, or a 1-based two-dimensional array for a block.</summary>
        Public Property Value As Object
            Get
                If Row = LastRow AndAlso Column = LastColumn Then Return CellValue(Row, Column)
                Dim block(LastRow - Row, LastColumn - Column) As Object
                Dim result As Array = Array.CreateInstance(GetType(Object), New Integer() {LastRow - Row + 1, LastColumn - Column + 1}, New Integer() {1, 1})
                For r As Integer = Row To LastRow
                    For c As Integer = Column To LastColumn
                        result.SetValue(CellValue(r, c), r - Row + 1, c - Column + 1)
                    Next
                Next
                Return result
            End Get
            Set(ByVal value As Object)
                Dim block As Array = TryCast(value, Array)
                For r As Integer = Row To LastRow
                    For c As Integer = Column To LastColumn
                        If block IsNot Nothing AndAlso block.Rank = 2 Then
                            ' A two-dimensional array smaller than the range makes GetValue throw
                            ' here, where Excel fills the extra cells with #N/A. A one-dimensional
                            ' array takes the else branch and is stored whole in every cell, while
                            ' Excel spreads it across the row.
                            SetCell(r, c, block.GetValue(r - Row + block.GetLowerBound(0), c - Column + block.GetLowerBound(1)))
                        Else
                            SetCell(r, c, value)
                        End If
                    Next
                Next
                sheet.Application.Changed()
            End Set
        End Property

        Public Property Value2 As Object
            Get
                Return Value
            End Get
            Set(ByVal value As Object)
                Me.Value = value
            End Set
        End Property

        Private Function CellValue(ByVal r As Integer, ByVal c As Integer) As Object
            Dim v As Object = Nothing
            sheet.Values.TryGetValue(New Point(c, r), v)
            Return v
        End Function

        Private Sub SetCell(ByVal r As Integer, ByVal c As Integer, ByVal v As Object)
            If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then
                sheet.Values.Remove(New Point(c, r))
            Else
                ' Keeps the value's own type: Excel holds every number as a Double, so a value
                ' written as an Integer reads back as a Double there but as an Integer here.
                sheet.Values(New Point(c, r)) = v
            End If
        End Sub

        Public Function Resize(Optional ByVal RowSize As Object = Nothing, Optional ByVal ColumnSize As Object = Nothing) As Range
            Dim rows As Integer = If(RowSize Is Nothing, LastRow - Row + 1, CInt(RowSize))
            Dim columns As Integer = If(ColumnSize Is Nothing, LastColumn - Column + 1, CInt(ColumnSize))
            Return New Range(sheet, Row, Column, Row + rows - 1, Column + columns - 1)
        End Function

        ''' <summary>Merging changes only how Excel draws the cells; the values stay where they are.</summary>
        Public Sub Merge(Optional ByVal Across As Object = Nothing)
        End Sub

        Public Overrides Function ToString() As String
            ' Gives the first cell's value as text, while a Range object from Excel through COM
            ' has no such override and gives its type name.
            Return Convert.ToString(CellValue(Row, Column))
        End Function
    End Class

End Namespace
