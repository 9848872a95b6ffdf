Partial Public Class PlotTabsForm

End Class
