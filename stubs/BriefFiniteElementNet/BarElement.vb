' Stand-in for BriefFiniteElementNet.Elements.BarElement (the library is not served by the package registry).
' The App only declares fields of this type and calls no member, so it has none.
Namespace Elements
    Public Class BarElement
    End Class
End Namespace
