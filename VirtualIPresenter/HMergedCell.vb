''' <summary>
''' A grid cell that belongs to a span of columns, LeftColumn to RightColumn, in its row. Every
''' cell of a span carries the same bounds, and each one paints its own part of the whole span, so
''' the span shows as one cell with one border and its text once, centred across it. The text is
''' the span's first non-empty value. A span of one column paints as a plain cell.
''' </summary>
Public Class HMergedCell
    Inherits DataGridViewTextBoxCell

    Public LeftColumn As Integer
    Public RightColumn As Integer

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        If LeftColumn = RightColumn Then
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
        Else
            PaintSpan(Me, graphics, cellBounds, cellStyle, LeftColumn, RightColumn)
        End If
    End Sub

    ''' <summary>
    ''' The text a span shows: the first non-empty value of its cells, an HMergedImageCell giving
    ''' its Text.
    ''' </summary>
    Private Shared Function SpanText(ByVal row As DataGridViewRow, ByVal leftColumn As Integer, ByVal rightColumn As Integer) As String
        For k As Integer = leftColumn To rightColumn
            Dim text As Object = row.Cells(k).Value
            If TypeOf row.Cells(k) Is HMergedImageCell Then text = CType(row.Cells(k), HMergedImageCell).Text
            If Not text Is Nothing AndAlso text.ToString <> "" Then Return text.ToString
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Draws the whole span's background, border and centred text, clipped to this cell's part.
    ''' </summary>
    Friend Shared Sub PaintSpan(ByVal cell As DataGridViewCell, ByVal graphics As Graphics, ByVal cellBounds As Rectangle, ByVal cellStyle As DataGridViewCellStyle, ByVal leftColumn As Integer, ByVal rightColumn As Integer)
        Dim grid As DataGridView = cell.DataGridView
        Dim span As Rectangle = cellBounds
        For k As Integer = leftColumn To cell.ColumnIndex - 1
            span.X -= grid.Columns(k).Width
        Next
        span.Width = 0
        For k As Integer = leftColumn To rightColumn
            span.Width += grid.Columns(k).Width
        Next

        Dim state As Drawing2D.GraphicsState = graphics.Save()
        graphics.SetClip(cellBounds)
        Using back As New SolidBrush(cellStyle.BackColor), border As New Pen(grid.GridColor)
            graphics.FillRectangle(back, span)
            graphics.DrawRectangle(border, span.X, span.Y, span.Width - 1, span.Height - 1)
        End Using
        TextRenderer.DrawText(graphics, SpanText(cell.OwningRow, leftColumn, rightColumn), cellStyle.Font, span, cellStyle.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        graphics.Restore(state)
    End Sub

End Class

''' <summary>
''' The image column's member of a span: it shows its Text across the span rather than an image.
''' A span of one column paints as a plain image cell.
''' </summary>
Public Class HMergedImageCell
    Inherits DataGridViewImageCell

    Public LeftColumn As Integer
    Public RightColumn As Integer
    Public Text As String

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        If LeftColumn = RightColumn Then
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
        Else
            HMergedCell.PaintSpan(Me, graphics, cellBounds, cellStyle, LeftColumn, RightColumn)
        End If
    End Sub

End Class
