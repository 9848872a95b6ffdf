' Holds the outcome of one ultimate-moment analysis for plotting. It stores the two resisting
' moments and the bending-plane angle, the section polygons in their ultimate state, and the
' stress and strain of each rebar and strand. It also keeps the final strain state, the limiting
' strains, the curvature, the neutral-axis depth and points, and the FRP strains by layer. Being a
' class, assigning it shares the instance rather than copying it. Every array and list is Nothing
' until it is assigned.
''' <summary>
''' Introduced Results containing data for plotting results as ultimate strain, stress etc. ➡ 
''' </summary>
<Serializable()> Public Class ultimateMoment

    ''' <summary>
    ''' Resulting moment for strong axe
    ''' </summary>
    Public mrx As Double

    ''' <summary>
    ''' Resulting moment for a weak axe
    ''' </summary>
    Public mry As Double

    ''' <summary>
    ''' Angle of bending plane
    ''' </summary>
    Public ang As Double

    ''' <summary>
    '''  Simplified polygon element in the ultimate condition.
    ''' </summary>
    Public sectPoly() As Poly_Section

    ''' <summary>
    ''' Stres of Rebars in the section
    ''' </summary>
    Public RebarStress() As Double

    ''' <summary>
    ''' Strain of Rebars in the section
    ''' </summary>
    Public RebarStrains() As Double


    ''' <summary>
    ''' Stres of Strand in the section
    ''' </summary>
    Public StrandStress() As Double

    ''' <summary>
    ''' Strain of Strand in the section
    ''' </summary>
    Public StrandStrains() As Double

    ''' <summary>
    ''' Final deformation of concrete and rebars
    ''' </summary>
    Public UltDef As sectionDef

    ''' <summary>
    ''' Minimum strain in concrete
    ''' </summary>
    Public etac_max As Double

    ''' <summary>
    ''' Minimum strain in steel
    ''' </summary>
    Public etas_min As Double

    ''' <summary>
    ''' Minimum strain in rebars
    ''' </summary>
    Public etaReb_min As Double

    ''' <summary>
    ''' Strand entry alongside etaReb_min; like the other Doubles it reads 0 until assigned.
    ''' </summary>
    Public etaStr_min As Double

    ''' <summary>
    ''' Ultimate curvature
    ''' </summary>
    Public UltCurv As Double

    ''' <summary>
    ''' Eventual distance of neutral axe from compresed side
    ''' </summary>
    ''' <remarks></remarks>
    Public yn As Double

    ''' <summary>
    ''' Neutral axis points - axe X
    ''' </summary>
    ''' <remarks></remarks>
    Public nX() As Double

    ''' <summary>
    ''' Neutral axis points - axe Y
    ''' </summary>
    ''' <remarks></remarks>
    Public nY() As Double

    ''' <summary>
    ''' FRP Tension STRAINS, first indice is the layer number
    ''' second indice is the element
    ''' </summary>
    Public FRPStrains As Generic.List(Of Double())
End Class
