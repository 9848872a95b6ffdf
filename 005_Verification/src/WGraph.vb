' Form whose designer part supplies the ZedGraph control zgc for plotting series.
Public Class wGraph
End Class
