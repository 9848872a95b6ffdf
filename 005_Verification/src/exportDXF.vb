' Names the DXF layers for borders, rebars, texts and lines, and defines a serializable
' bolt-pattern record for a joint type.
Imports netDxf
Imports netDxf.Entities
Imports netDxf.Tables
Imports netDxf.Collections
Imports netDxf.Units
Imports netDxf.Blocks

Public Module exportDXF

    Public Const layerGen As String = "borders"
    Public Const layerReb As String = "rebars"
    Public Const layerTxt As String = "texts"
    Public Const layerLin As String = "lines"

    ''' <summary>
    ''' Bolts_In_web is the only member, so its value is 0 and the type of a new BoltPattern already
    ''' equals it.
    ''' </summary>
    Public Enum jointTypes
        Bolts_In_web
    End Enum

    <Serializable()> Public Class BoltPattern

        Public type As jointTypes
        Public node As String
        Public elem As String
        Public boltGrade As String
        Public boltNum As Integer
        Public boltDiam As Double
        Public boltPlanes As Integer
        Public plateThick As Double
        Public e1, e2, p1, p2, d0 As Double
        Public sect As String
        Public mat As String

    End Class

End Module
