Imports System.Globalization

''' <summary>
''' Sorts a ListView by one column (ListView.ListViewItemSorter): as numbers, dates or text,
''' whichever DetectColumnType finds the column holds, in SortOrder.
''' </summary>
Public Class ListViewItemSorterClass
    Implements IComparer

    Public Enum ColumnType
        Text
        Number
        [Date]
    End Enum

    Public Column As Integer
    Public SortOrder As SortOrder = SortOrder.Ascending
    Public CompareMethod As CompareMethod = CompareMethod.Text
    ' Culture of the text comparison; "iv" is the invariant culture.
    Public CultureInfoName As String = "iv"
    Public SortType As ColumnType = ColumnType.Text

    ''' <summary>
    ''' A column sorts as numbers when every filled cell is numeric, else as dates when every
    ''' filled cell is a date, else as text.
    ''' </summary>
    Public Sub DetectColumnType(ByVal lvw As ListView, ByVal intColumn As Integer)
        Dim boolNumber As Boolean = True
        Dim boolDate As Boolean = True
        Dim strCell As String

        For Each itm As ListViewItem In lvw.Items
            strCell = CellText(itm, intColumn)
            If strCell <> "" Then
                If Not IsNumeric(strCell) Then boolNumber = False
                If Not IsDate(strCell) Then boolDate = False
            End If
        Next

        If boolNumber Then
            SortType = ColumnType.Number
        ElseIf boolDate Then
            SortType = ColumnType.Date
        Else
            SortType = ColumnType.Text
        End If
    End Sub

    Public Sub InvertSortOrder()
        If SortOrder = SortOrder.Descending Then
            SortOrder = SortOrder.Ascending
        Else
            SortOrder = SortOrder.Descending
        End If
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim strX As String = CellText(CType(x, ListViewItem), Column)
        Dim strY As String = CellText(CType(y, ListViewItem), Column)
        Dim intResult As Integer

        ' Empty cells sort first.
        If strX = "" Or strY = "" Then
            intResult = (strX <> "").CompareTo(strY <> "")
        Else
            Select Case SortType
                Case ColumnType.Number
                    intResult = CDbl(strX).CompareTo(CDbl(strY))
                Case ColumnType.Date
                    intResult = CDate(strX).CompareTo(CDate(strY))
                Case Else
                    If CompareMethod = CompareMethod.Binary Then
                        intResult = Math.Sign(String.CompareOrdinal(strX, strY))
                    ElseIf CultureInfoName = "iv" Then
                        intResult = String.Compare(strX, strY, True, CultureInfo.InvariantCulture)
                    Else
                        intResult = String.Compare(strX, strY, True, New CultureInfo(CultureInfoName))
                    End If
            End Select
        End If

        If SortOrder = SortOrder.Descending Then Return -intResult
        Return intResult
    End Function

    Private Shared Function CellText(ByVal itm As ListViewItem, ByVal intColumn As Integer) As String
        If intColumn < itm.SubItems.Count Then Return itm.SubItems(intColumn).Text
        Return ""
    End Function

End Class
