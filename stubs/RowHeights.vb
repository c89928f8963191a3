' Stand-in for one piece of Mono's DataGridView, compiled in off Windows only. Mono measures a text
' cell on one line even when its style wraps, so AutoResizeRows (完整显示, FormSeek's 分行显示) left
' every row one line high, though Mono paints the text wrapped. The text columns of the main list
' and of FormSeek get a cell that, when it wraps, is as tall as its wrapped text, as on .NET.
Partial Class Formmini
    Private Sub WorklogDG_ColumnAdded(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs) Handles WorklogDG.ColumnAdded
        If TypeOf e.Column Is DataGridViewTextBoxColumn Then e.Column.CellTemplate = New WrappingTextBoxCell
    End Sub
End Class

Partial Class FormSeek
    Private Sub WorklogDataGridView_ColumnAdded(ByVal sender As Object, ByVal e As DataGridViewColumnEventArgs) Handles WorklogDataGridView.ColumnAdded
        If TypeOf e.Column Is DataGridViewTextBoxColumn Then e.Column.CellTemplate = New WrappingTextBoxCell
    End Sub
End Class

Friend Class WrappingTextBoxCell
    Inherits DataGridViewTextBoxCell

    Protected Overrides Function GetPreferredSize(ByVal graphics As Graphics, ByVal cellStyle As DataGridViewCellStyle, ByVal rowIndex As Integer, ByVal constraintSize As Size) As Size
        Dim size As Size = MyBase.GetPreferredSize(graphics, cellStyle, rowIndex, constraintSize)
        Dim formatted As Object = FormattedValue
        If cellStyle.WrapMode = DataGridViewTriState.True AndAlso formatted IsNot Nothing Then
            ' Mono paints the text inside the cell's padding and right border, 3 px narrower and 4 px lower.
            Dim width As Integer = OwningColumn.Width - cellStyle.Padding.Horizontal - 3
            Dim text As Size = TextRenderer.MeasureText(graphics, formatted.ToString(), cellStyle.Font, New Size(width, 0), TextFormatFlags.TextBoxControl Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding)
            size.Height = Math.Max(size.Height, text.Height + cellStyle.Padding.Vertical + 4)
        End If
        Return size
    End Function
End Class
