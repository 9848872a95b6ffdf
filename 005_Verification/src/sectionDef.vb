' The two limiting strain conditions A and B, plus the rebar and strand strains that lie between
' them.
''' <summary>
''' All four Doubles are 0 in a default instance.
''' </summary>
Public Structure sectionDef
    ''' <summary>
    ''' First deformation condition
    ''' </summary>
    Dim epsa As Double
    ''' <summary>
    ''' Second deformation condition
    ''' </summary>
    Dim epsb As Double

    ''' <summary>
    ''' Strain distribution for rebars
    ''' between deformation conditions A and B
    ''' </summary>
    ''' <remarks></remarks>
    Dim epsReb As Double

    ''' <summary>
    ''' Strain distribution for strands
    ''' between deformation conditions A and B
    ''' </summary>
    ''' <remarks></remarks>
    Dim epsStr As Double
End Structure
