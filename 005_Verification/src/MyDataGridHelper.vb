' Declares a nested IComparer that stores the sort column, direction, grid and cell type code as
' its own state.
Imports OoConstant
Imports OoModel

Partial Public Class MyDataGridHelper
    Partial Private Class RowComparer
        Implements IComparer
        ''' <summary>
        ''' This auto-property has its own backing field, so setting it does not change sortColumn.
        ''' </summary>
        Public Property ColumnIndex As Integer
        Private sortColumn As Integer
        ''' <summary>
        ''' This property is likewise stored apart from sortDirection.
        ''' </summary>
        Public Property Order As SortOrder
        Private sortDirection As SortOrder
        Private grid As DataGridView
        Private valueType As TypeCode

        ''' <summary>
        ''' Compares the two rows' cells in sortColumn, as numbers where valueType is numeric and
        ''' as text otherwise, reversed for a descending sort. An empty numeric cell (DBNull) counts as 0.
        ''' </summary>
        Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
            Dim a As Object = CType(x, DataGridViewRow).Cells(sortColumn).Value
            Dim b As Object = CType(y, DataGridViewRow).Cells(sortColumn).Value
            Dim result As Integer
            If valueType >= TypeCode.SByte AndAlso valueType <= TypeCode.Decimal Then
                result = Convert.ToDouble(If(IsDBNull(a), Nothing, a)).CompareTo(Convert.ToDouble(If(IsDBNull(b), Nothing, b)))
            Else
                result = String.Compare(Convert.ToString(a), Convert.ToString(b))
            End If
            If sortDirection = SortOrder.Descending Then result = -result
            Return result
        End Function
    End Class

End Class
