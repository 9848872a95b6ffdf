' DataGridView used for the App's result and bar grids.
Public Class FixedDataGridView
    Inherits DataGridView
End Class
