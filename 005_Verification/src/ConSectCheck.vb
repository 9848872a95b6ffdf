' Declares the state used to check a concrete cross-section: per-fibre Double arrays (EpsFibreMin,
' EpsFibreMax, Sigc), two PointF lists, section geometry and Polys, the point xgO and ygO, Rebar
' and StrRebar, the DesForces array, and iteration settings such as toll, iters and Ntoll. Every
' field keeps its default until assigned: Nothing for arrays, lists and objects, zero for numbers
' and False for flags.
Imports ClipperLib

Public Class ConSectCheck

    Private EpsFibreMin() As Double

    Private EpsFibreMax() As Double

    Private Sigc() As Double

    Public EpsStrFireTpp As List(Of Drawing.PointF)
    Public EpsStrFireUpp As List(Of Drawing.PointF)

    Private calcStopped As Boolean

    Private SectOK As Boolean 'check if section has no null area

    Private Leps As Boolean 'inserzione diretta dei valori di deformazione ultimi

    Private FlagH As Integer

    Public NMaxDom As Integer

    Public alphaDelta As Double

    Const pig = Math.PI


    Public SpMinFibre As Double

    Public maxFiberN As Integer 'maximum number of NL elements per bar (to avoid geometric-not physically meaningful-non convergences)

    Public toll As Double

    Public iters As Integer

    Public Ntoll As Integer

    Public mode As Boolean 'false=printing in main project , true=printing in domain report

    Public meshed As Boolean

    Public Polys() As Poly_Section

    Public GeomSect As sectionGeo
    Public GeomSect_EL As sectionGeo

    Public xgO As Double
    Public ygO As Double

    Public Rebar As sectionRebar
    Public StrRebar As sectionStrand

    Public DesForces() As extSolls

    Public BilinBool As Boolean


    'PER CONVERGENZA CALCOLI
    Private Lims() As Double

End Class
