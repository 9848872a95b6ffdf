' Holds the model's dimension and per-node freedom count.
Public Class ModelDecl
    Public ndm As Integer 'model dimension
    Public ndf As Integer 'nodes degrees of freedom
End Class
