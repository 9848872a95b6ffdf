Imports Verification.Material

''' <summary>
''' Return function for the convergence calculations
''' </summary>
<Serializable()> Public Structure deformation
    ''' <summary>
    ''' This element heve compounded by two element
    ''' 1 - Strain of the rotation center (%)
    ''' 2 - Rotation angle of the neutral axis
    ''' </summary>
    Dim u() As Double

    ''' <summary>
    ''' In that element there are the useful
    ''' informations to define the compressed polygon
    ''' </summary>
    Dim polix() As Poly_Section

    ''' <summary>
    ''' In that element there are the useful
    ''' informations to define the tense polygon
    ''' </summary>
    Dim polit() As Poly_Section

    ''' <summary>
    ''' Angle of the neutral axis with the plane model X axe
    ''' </summary>
    Dim angle As Double

    ''' <summary>
    ''' Strain in concrete
    ''' </summary>
    Dim etaC As Double
    ''' <summary>
    ''' Strain in tense steel
    ''' </summary>
    Dim etaT As Double

    ''' <summary>
    ''' Strain in compressed rebar
    ''' </summary>
    Dim etaReb As Double

    ''' <summary>
    ''' Strain in prestresse rebar
    ''' </summary>
    Dim etaPc As Double

    ''' <summary>
    ''' Curvature in the deformation state
    ''' </summary>
    Dim curv As Double

    ''' <summary>
    ''' Minimum strain in concrete provided by normative 
    ''' </summary>
    Dim etaCmin As Double


    ''' <summary>
    ''' Strain in the neutral axis
    ''' </summary>
    ''' <remarks></remarks>
    Dim alphans As Double

    ''' <summary>
    ''' Stocke the neutral axis data
    ''' </summary>
    Dim nX(), nY() As Double

End Structure
