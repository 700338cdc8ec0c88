Namespace PDF_to_Word_Converter
''' <summary>
''' A grid column whose cells paint their numeric value as a progress bar, out of 100, with the
''' number written on it.
''' </summary>
Public Class ProgressColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New ProgressCell())
    End Sub

End Class

Public Class ProgressCell
    Inherits DataGridViewTextBoxCell

    Protected Overrides Sub Paint(graphics As Graphics, clipBounds As Rectangle, cellBounds As Rectangle, rowIndex As Integer, cellState As DataGridViewElementStates, value As Object, formattedValue As Object, errorText As String, cellStyle As DataGridViewCellStyle, advancedBorderStyle As DataGridViewAdvancedBorderStyle, paintParts As DataGridViewPaintParts)
        ' The background and border as a text cell paints them, then the bar and the number.
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts And Not DataGridViewPaintParts.ContentForeground)
        Dim number As Double = Val(value)
        Dim width As Integer = CInt((cellBounds.Width - 5) * Math.Max(0, Math.Min(100, number)) / 100)
        graphics.FillRectangle(Brushes.Orange, cellBounds.X + 2, cellBounds.Y + 2, width, cellBounds.Height - 5)
        TextRenderer.DrawText(graphics, number.ToString(), cellStyle.Font, cellBounds, Color.Black, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class
End Namespace
