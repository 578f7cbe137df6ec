''' <summary>
''' Orders the table's rows by the text of one column, and in reverse when the order is Descending.
''' Where both cells read as numbers, with spaces between thousands and a decimal comma
''' ("1 411 778 724", "0,44"), they are compared as numbers; other cells as text.
''' </summary>
Public Class ListViewItemComparer
    Implements IComparer

    Private col As Integer
    Private order As SortOrder

    Public Sub New(column As Integer, order As SortOrder)
        col = column
        Me.order = order
    End Sub

    Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
        Dim text1 As String = CType(x, ListViewItem).SubItems(col).Text
        Dim text2 As String = CType(y, ListViewItem).SubItems(col).Text
        Dim number1, number2 As Decimal
        Dim result As Integer
        If ToNumber(text1, number1) AndAlso ToNumber(text2, number2) Then
            result = Decimal.Compare(number1, number2)
        Else
            result = String.Compare(text1, text2)
        End If
        If order = SortOrder.Descending Then result = -result
        Return result
    End Function

    Private Shared Function ToNumber(text As String, ByRef number As Decimal) As Boolean
        Return Decimal.TryParse(text.Replace(" ", "").Replace(",", "."), Globalization.NumberStyles.AllowDecimalPoint,
                                Globalization.CultureInfo.InvariantCulture, number)
    End Function
End Class
