' Describes the reinforcing bars of a section as arrays with one entry per bar: area, coordinates,
' stiffness, hardening, homogenisation ratio, design strengths, strains and material law. Because
' this is a Structure holding arrays, assigning it copies only the array references, so the copy
' and the original share, and change, the same bar data. Every array is Nothing in a default
' instance.
Imports System

''' <summary>
''' This structure define the dimension and the coodinates of steel bars
''' </summary>
''' <remarks></remarks>
Public Structure sectionRebar
    ''' <summary>
    ''' This array represents the Area of each steel rebar
    ''' </summary>
    ''' <remarks></remarks>
    Dim Ra() As Double
    ''' <summary>
    ''' These arrays represent the 
    ''' x and y coordinates of steel rebars
    ''' </summary>
    ''' <remarks></remarks>
    Dim X(), Y() As Double
    ''' <summary>
    '''Initial modulus of elasticity
    ''' </summary>
    ''' <remarks></remarks>
    Dim E0() As Double
    ''' <summary>
    ''' Plastic harening modulus
    ''' </summary>
    ''' <remarks></remarks>
    Dim kPl() As Double
    ''' <summary>
    ''' Ratio of Concrete/Steel module of rebar
    ''' </summary>
    ''' <remarks></remarks>
    Dim HomFact() As Double
    ''' <summary>
    ''' numarm is kept as a separate Integer and is not derived from the array lengths, so it has to
    ''' be set whenever the arrays are sized or resized.
    ''' </summary>
    Dim numarm As Integer
    ''' <summary>
    ''' Design value of the yield stress
    ''' </summary>
    ''' <remarks></remarks>
    Dim fyd() As Double

#Region "Proprietà rebar pre-trazione"
    ''' <summary>
    ''' Design value of the tensile strength for prestraightened rebars
    ''' </summary>
    ''' <remarks></remarks>
    Dim fpd() As Double

    ''' <summary>
    ''' Ultimate strain at fpd
    ''' </summary>
    ''' <remarks></remarks>
    Dim esu() As Double

    ''' <summary>
    ''' Initial stress in rebars
    ''' </summary>
    ''' <remarks></remarks>
    Dim es0() As Double

#End Region

    ''' <summary>
    ''' Rebar curve type
    ''' </summary>
    ''' <remarks></remarks>
    Dim law() As MaterialLaw
End Structure
