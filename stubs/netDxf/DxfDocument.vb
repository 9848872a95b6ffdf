' Stand-in for netDxf's DxfDocument (the netDxf library is not served by the package registry).
' Verification only declares fields of this type and calls no member, so it has none.
Public Class DxfDocument
End Class
