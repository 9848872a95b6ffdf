' Carries data between the program and an import: node and element selections to get and set, a
' flag to clear the selection, the input file lines and path, a DXF document, a name and settings.
Public Class MO
    Public getSelectedNodes As List(Of String)
    Public getSelectedElems As List(Of String)
    Public clearSelection As Boolean
    Public setSelectedNodes As List(Of String)
    Public setSelectedElems As List(Of String)
    Public filein As List(Of String)
    Public fileinPath As String
    Public dataTime As Dictionary(Of String, String)
    Public dxf As netDxf.DxfDocument
    Public nome As String
    Public pcSet As Dictionary(Of String, String)
    Public PCelemWarn As List(Of String)
    Public pcdRead As Boolean
End Class
