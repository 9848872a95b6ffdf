' Export state kept at module level, so each field has one shared copy: fibre element text lines,
' the fiberStaz counter, an an2run string list, and the isSolidOnly and isShellPres flags.
Imports ClipperLib
Imports nfPoint = ClipperLib.IntPoint
Imports nfPoly = System.Collections.Generic.List(Of ClipperLib.IntPoint)
Imports nfPaths = System.Collections.Generic.List(Of System.Collections.Generic.List(Of ClipperLib.IntPoint))

Public Module Export
    Public fiberElements As List(Of String)
    Public fiberStaz As Integer
    Public an2run As List(Of String)
    Public isSolidOnly As Boolean
    Public isShellPres As Boolean
    Private bla As Boolean

End Module
