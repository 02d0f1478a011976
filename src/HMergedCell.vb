''' <summary>
''' A report-grid cell that draws as one cell across the columns LeftColumn to RightColumn of its
''' row. The text is the one written in the LeftColumn cell; every cell of the span is an
''' HMergedCell with the same two columns. A span past the grid's last column ends there.
''' </summary>
Public Class HMergedCell
    Inherits DataGridViewTextBoxCell

    Public LeftColumn As Integer
    Public RightColumn As Integer

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        Dim grid As DataGridView = DataGridView
        Dim lastColumn As Integer = Math.Min(RightColumn, grid.ColumnCount - 1)
        Dim left As Integer = cellBounds.Left
        Dim width As Integer = 0
        For i As Integer = LeftColumn To lastColumn
            If i < ColumnIndex Then left -= grid.Columns(i).Width
            width += grid.Columns(i).Width
        Next
        Dim span As New Rectangle(left, cellBounds.Top, width, cellBounds.Height)

        Dim oldClip As Region = graphics.Clip
        graphics.SetClip(cellBounds)
        Dim selected As Boolean = (cellState And DataGridViewElementStates.Selected) <> 0
        Using back As New SolidBrush(If(selected, cellStyle.SelectionBackColor, cellStyle.BackColor))
            graphics.FillRectangle(back, span)
        End Using
        Using border As New Pen(grid.GridColor)
            graphics.DrawLine(border, span.Left, span.Bottom - 1, span.Right - 1, span.Bottom - 1)
            graphics.DrawLine(border, span.Right - 1, span.Top, span.Right - 1, span.Bottom - 1)
        End Using
        Dim text As String = Convert.ToString(grid.Rows(rowIndex).Cells(LeftColumn).FormattedValue)
        Dim font As Font = If(cellStyle.Font, grid.Font)
        TextRenderer.DrawText(graphics, text, font, span, If(selected, cellStyle.SelectionForeColor, cellStyle.ForeColor),
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        graphics.Clip = oldClip
    End Sub

End Class
