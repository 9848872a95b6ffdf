' Stand-in for BriefFiniteElementNet's Node (the library is not served by the package registry).
' The App only declares fields of this type and calls no member, so it has none.
Public Class Node
End Class
