' External actions on a section: axial force N and two bending moments.
''' <summary>
''' As a value type, assignment copies all three Doubles, and a default instance has each of them at
''' 0.
''' </summary>
Public Structure extSolls
    ''' <summary>
    ''' Axial action induced 
    ''' by external actions
    ''' </summary>
    ''' <remarks></remarks>
    Dim N As Double

    ''' <summary>
    ''' Flexural momentum induced 
    ''' by external actions about yy axe
    ''' </summary>
    ''' <remarks></remarks>
    Dim Mxx As Double

    ''' <summary>
    ''' Flexural momentum induced 
    ''' by external actions about zz axe
    ''' </summary>
    ''' <remarks></remarks>
    Dim Myy As Double
End Structure
