' Module-level CDS import state: a nodeStr string and a filoList of filoCDS records, each with
' Integer nodo and filo and a Double h.
Imports nfPoint = ClipperLib.IntPoint
Imports nfPoly = System.Collections.Generic.List(Of ClipperLib.IntPoint)
Imports nfPaths = System.Collections.Generic.List(Of System.Collections.Generic.List(Of ClipperLib.IntPoint))

Imports CDS

Public Module ImportCDSwin


    Private nodeStr As String
    Private filoList As List(Of filoCDS)


    Public Class filoCDS

        Public nodo As Integer
        Public filo As Integer
        Public h As Double

    End Class
End Module
