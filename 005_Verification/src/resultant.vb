' A normal-force resultant with its lever arms measured from the global X and Y axes.
''' <summary>
''' As a Structure it is copied on assignment, so changing a copy leaves the source unchanged; N, X
''' and Y default to 0.
''' </summary>
Public Structure resultant
    ''' <summary>
    ''' Resultant of the normal forces
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Dim N As Double

    ''' <summary>
    ''' Lever arm of the resultant of the normal forces
    ''' whit X global plan axe
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Dim X As Double
    ''' <summary>
    ''' Lever arm of the resultant of the normal forces
    ''' whit Y global plan axe
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Dim Y As Double
End Structure
