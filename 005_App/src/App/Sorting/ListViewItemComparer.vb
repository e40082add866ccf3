' Orders ListView items by the text of one subitem column, ascending when the order is 0 and
' descending for any other value.
Namespace App.Sorting

    Public Class ListViewItemComparer
        Implements System.Collections.IComparer

        ' Fields
        Dim col, order As Integer

        Public Sub New(ByVal column As Integer, ByVal sortorder As Integer)
            col = column
            order = sortorder
        End Sub

        Public Function Compare _
           (ByVal x As Object, ByVal y As Object) As Integer _
           Implements IComparer.Compare
            Dim returnVal As Integer = -1
            Dim item1 As ListViewItem = CType(x, ListViewItem)
            Dim item2 As ListViewItem = CType(y, ListViewItem)

            Try
                ' Descending swaps the arguments instead of negating the result, so "a" against
                ' "b" gives -1 ascending and 1 otherwise.
                If order = 0 Then
                    'lowest to highest
                    returnVal = String.Compare(item1.SubItems(col).Text, _
               item2.SubItems(col).Text)
                Else
                    'highest to lowest
                    returnVal = String.Compare(item2.SubItems(col).Text, _
               item1.SubItems(col).Text)
                End If
            Catch ex As Exception
                ' An out-of-range column or other failure while comparing makes the pair equal
                ' instead of throwing.
                returnVal = 0
            End Try
            Return returnVal
        End Function

    End Class

End Namespace
