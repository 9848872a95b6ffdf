' Adds no members; the designer half exposes the ZedGraphControl zgc as a public field.
Public Class wGraph
End Class
