''' <summary>
''' Holds project-wide analysis flags, plus a finite element model with its nodes and bar elements
''' that are private to this module.
''' </summary>
Public Module AnalysisState
    Public StageIndex As Integer
    Public IsSolved As Boolean
    Public IsDirty As Boolean
    Public ShowResults As Boolean
    Public IsBusy As Boolean
    Private femModel As BriefFiniteElementNet.Model
    Private femNodes As List(Of BriefFiniteElementNet.Node)
    Private femBars As List(Of BriefFiniteElementNet.Elements.BarElement)
End Module
