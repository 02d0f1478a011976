' Stand-in for Aspose.Cells, a paid library that can't be had here: a workbook opened by path,
' its worksheets and charts; Chart.ToImage writes a blank placeholder picture.
Imports System.Drawing

Namespace Aspose.Cells

    Public Class Workbook
        Public ReadOnly Property Worksheets As New WorksheetCollection

        Public Sub New(ByVal file As String)
            ' Only checks that the file exists, whereas the real Workbook constructor also loads
            ' the file's sheets and charts, so every sheet and chart reached here starts empty.
            If Not IO.File.Exists(file) Then Throw New IO.FileNotFoundException("Could not find file.", file)
        End Sub
    End Class

    Public Class WorksheetCollection
        Private ReadOnly sheets As New List(Of Worksheet)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Worksheet
            Get
                While sheets.Count <= index
                    sheets.Add(New Worksheet)
                End While
                Return sheets(index)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Public ReadOnly Property Charts As New Charts.ChartCollection
    End Class

End Namespace

Namespace Aspose.Cells.Charts

    Public Class ChartCollection
        Private ReadOnly list As New List(Of Chart)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Chart
            Get
                While list.Count <= index
                    list.Add(New Chart)
                End While
                Return list(index)
            End Get
        End Property
    End Class

    Public Class Chart
        Public Sub ToImage(ByVal imageFile As String, ByVal imageFormat As Imaging.ImageFormat)
            Using blank As New Bitmap(1, 1)
                blank.Save(imageFile, imageFormat)
            End Using
        End Sub
    End Class

End Namespace
