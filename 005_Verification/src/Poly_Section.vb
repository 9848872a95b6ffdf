' One polygon of a section: its vertices, count, material strengths and stiffness, strain limits,
' stress-strain law, area and centroid.
''' <summary>
''' Serializable allows the runtime serializers to copy the structure. The debugger shows the vertex
''' count, centroid, area and omog of each polygon.
''' </summary>
<Serializable()>
<DebuggerDisplay("{numv}pts xG={Xg} yG={Yg} A={A} omog={omog}")>
Public Structure Poly_Section
    Dim X() As Double
    Dim Y() As Double
    Dim numv As Integer
    Dim fp As Double
    Dim fd As Double
    Dim E0 As Double
    Dim omog As Double
    Dim traz As Integer
    Dim epsc0 As Double
    Dim epscu As Double
    Dim sigma() As Double
    Dim eps() As Double
    Dim bilin As Boolean
    Dim kPlCa As Double
    Dim ftd As Double
    Dim law As MaterialLaw
    Dim skipPlot As Integer
    Dim fc0 As Double
    Dim ft0 As Double
    Dim eps0 As Double
    Dim A As Double
    Dim Xg As Double
    Dim Yg As Double
    Dim lambda As Double
    Dim eta As Double
    Dim epsFu As Double
    Dim steelClass As Integer
End Structure
