''' <summary>
''' Sorts the rows of a ListView by one column. ColSorter is called from a ColumnClick handler:
''' with SortOrder.None a click on the column that is already sorted reverses the order, a click on
''' another column sorts it ascending.
''' </summary>
Public Class ListViewComparer
    Implements IComparer

    Private ReadOnly intColumn As Integer
    Private ReadOnly enmOrder As SortOrder

    Public Sub New(ByVal intColumn As Integer, ByVal enmOrder As SortOrder)
        Me.intColumn = intColumn
        Me.enmOrder = enmOrder
    End Sub

    Public ReadOnly Property Column() As Integer
        Get
            Return intColumn
        End Get
    End Property

    Public ReadOnly Property Order() As SortOrder
        Get
            Return enmOrder
        End Get
    End Property

    Public Shared Sub ColSorter(ByVal colHeader As ColumnHeader, ByVal intColumn As Integer, ByVal lstView As ListView, ByVal enmOrder As SortOrder)
        If lstView Is Nothing Then Return
        If colHeader IsNot Nothing AndAlso colHeader.Index >= 0 Then intColumn = colHeader.Index
        If enmOrder = SortOrder.None Then
            Dim objLast As ListViewComparer = TryCast(lstView.ListViewItemSorter, ListViewComparer)
            If objLast IsNot Nothing AndAlso objLast.Column = intColumn AndAlso objLast.Order = SortOrder.Ascending Then
                enmOrder = SortOrder.Descending
            Else
                enmOrder = SortOrder.Ascending
            End If
        End If
        ' Setting the sorter sorts the rows at once, and rows added later are put in place.
        lstView.ListViewItemSorter = New ListViewComparer(intColumn, enmOrder)
        lstView.Sort()
    End Sub

    Private Function CellText(ByVal objItem As ListViewItem) As String
        If objItem Is Nothing Then Return ""
        If intColumn < objItem.SubItems.Count Then Return objItem.SubItems(intColumn).Text
        Return ""
    End Function

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim strX As String = CellText(TryCast(x, ListViewItem))
        Dim strY As String = CellText(TryCast(y, ListViewItem))
        Dim intResult As Integer
        Dim dblX, dblY As Double
        Dim dtX, dtY As Date
        If Double.TryParse(strX, dblX) AndAlso Double.TryParse(strY, dblY) Then
            intResult = dblX.CompareTo(dblY)
        ElseIf Date.TryParse(strX, dtX) AndAlso Date.TryParse(strY, dtY) Then
            intResult = dtX.CompareTo(dtY)
        Else
            intResult = String.Compare(strX, strY, StringComparison.CurrentCultureIgnoreCase)
        End If
        If enmOrder = SortOrder.Descending Then intResult = -intResult
        Return intResult
    End Function
End Class
