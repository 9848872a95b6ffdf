''' <summary>
''' Windows form whose designer half places ZedGraph charts PlotM and PlotV on separate tabs.
''' </summary>
Public Class PlotForm

End Class
