' Declares the module-level switches and the data classes for a cross-section strength check.
' checkCAinput bundles an inputCA settings object with an axial force, two bending moments and a
' calculation type. ResCA holds the outcome, and storedDomain keeps one envelope at a given axial
' force.
Imports System.Xml.Serialization
Imports Newtonsoft.Json

Public Module verCLSclasses

    ''' <summary>
    ''' These are module fields, so a value set for one check stays in force for every later check
    ''' until it is changed.
    ''' </summary>
    Public simpleFlexOnly As Boolean
    Public elasticStop As Boolean
    Public tollElastic As Double
    Public getAllResCA As Boolean

    ''' <summary>
    ''' Fields marked JsonIgnore, such as the ultimate domain, the failure moments and the polygon
    ''' lists, are dropped by Newtonsoft.Json, so after a JSON round trip they are Nothing.
    ''' </summary>
    <Serializable()>
    Public Class ResCA
        Public mrz As Double
        Public mry As Double
        Public ang As Double
        Public nx(), ny() As Double
        Public Dc_max As Double
        Public Dc_min As Double
        Public Ds_min, Dreb_min, Dpc_min As Double
        Public AsTens, AsCompr As Double
        Public curvature As Double
        Public r As Double
        Public maxScomp As Double
        Public maxSreb As Double
        Public maxSpc As Double
        Public minScomp As Double
        Public maxEpsBase As Double
        Public maxEpsReb As Double
        Public maxEpsPc As Double
        Public minEpsBase As Double
        Public Nmax, Nmin As Double
        ''' <summary>
        ''' DomainV and DomainM hold Decimal values, while Nv and the moment lists hold Double, so
        ''' moving values between them needs a conversion.
        ''' </summary>
        Public DomainV, DomainM As List(Of Decimal)
        Public Nv, Mpy, Mny, Mpz, Mnz As List(Of Double)
        Public rebarStresses() As Double
        Public rebarStrains() As Double
        Public strandStresses() As Double
        Public strandStrains() As Double
        ''' <summary>
        ''' Each of these is an array of lists, with one list of values for each array slot.
        ''' </summary>
        Public concreteStresses() As List(Of Double)
        Public concreteStrains() As List(Of Double)
        Public errorCode As Integer
        <JsonIgnore> Public ULSdomain As ultimateDomain
        <JsonIgnore> Public FailureMoments As ultimateMoment
        Public inLen, inFor As String
        Public areaReduction As Double
        Public dictRes As Dictionary(Of String, Decimal)
        <JsonIgnore> Public polix, polix2 As List(Of Poly_Section)
        Public compositeHomog As Double
    End Class


    <Serializable()>
    Public Class checkCAinput
        Public inp As inputCA
        Public N, Myy, Mzz As Double
        Public calcType As verCLS.setCalc
    End Class


    <Serializable()>
    Public Class inputCA
        Public interact As Boolean
        Public tens As Boolean
        Public blin As Integer
        Public hardR As Decimal
        Public hardStr As Decimal
        Public SteelClass As Integer
        Public getDomainOnly As Boolean
        Public getAlsoDomain As Boolean '(false solo resistenze)
        Public plotRebarStress As Integer

        Public Enum plotType As Integer
            Myy_Mzz
            N_Myy
            N_Mzz
        End Enum
        Public plotDomainType As plotType

        ''' <summary>
        ''' The chart panes are skipped by both the JSON and the XML serializer, so a deserialized
        ''' inputCA has them as Nothing.
        ''' </summary>
        <JsonIgnore> <XmlIgnore> Public zgc2 As ZedGraph.GraphPane
        <JsonIgnore> <XmlIgnore> Public domain As ZedGraph.GraphPane

        Public lcase As String
        Public Ttime As String 'milli,illimit
        Public Tfunc As List(Of Integer)
        Public CFactor As Decimal
        Public nBarsFactor As Decimal
        Public kmod As Decimal
        Public NServ As Double
        Public MyyServ As Double
        Public MzzServ As Double
        Public showFibers As Boolean
        Public sl As Integer
        Public welded As Boolean
        Public domCorrection As Boolean
        Public domCorrType As Integer

    End Class

    ''' <summary>
    ''' Unlike the classes above, storedDomain has no Serializable attribute; Nd is a single axial
    ''' value, while the lists hold the envelope points.
    ''' </summary>
    Public Class storedDomain
        Public Nd As Double
        Public Mdyy As List(Of Double)
        Public Mdzz As List(Of Double)
        Public Ndv As List(Of Double)
        'domain bending only
        Public Mpy, Mpz, Mny, Mnz As List(Of Double)
    End Class


End Module
