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
    End Class

End Class
