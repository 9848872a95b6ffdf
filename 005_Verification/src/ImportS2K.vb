' Holds module-level state for an importer: the SAPsectCut name prefix and private lookup tables
' keyed by String, which map to strings, string pairs, doubles, booleans and integers. The aliases
' rename ClipperLib's integer point, polygon and polygon-list types as nfPoint, nfPoly and
' nfPaths.
Imports System.Data.SqlClient

Imports ClipperLib


Imports nfPoint = ClipperLib.IntPoint
Imports nfPoly = System.Collections.Generic.List(Of ClipperLib.IntPoint)
Imports nfPaths = System.Collections.Generic.List(Of System.Collections.Generic.List(Of ClipperLib.IntPoint))
Imports System.Math
Imports OoLibrary

Public Module ImportS2K

    Public Const SAPsectCut = "Sc_"

    ''' <summary>
    ''' Each table is Nothing until it is created. With the default comparer, keys are
    ''' case-sensitive, and calling Add with a key already present throws ArgumentException.
    ''' </summary>
    Private strDict1 As Dictionary(Of String, String)
    Private strDict2 As Dictionary(Of String, String)
    Private strDict3 As Dictionary(Of String, String)
    Private strDict4 As Dictionary(Of String, String)
    Private strDict5 As Dictionary(Of String, String)
    Private strDict6 As Dictionary(Of String, String)
    Private pairDict As Dictionary(Of String, KeyValuePair(Of String, String))
    Private strDict7 As Dictionary(Of String, String)
    Private strDict8 As Dictionary(Of String, String)
    Private strDict9 As Dictionary(Of String, String)
    Private dblDict As Dictionary(Of String, Double)
    Private boolDict As Dictionary(Of String, Boolean)
    Private intDict As Dictionary(Of String, Integer)
End Module
