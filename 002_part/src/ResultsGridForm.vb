Partial Public Class ResultsGridForm

End Class
