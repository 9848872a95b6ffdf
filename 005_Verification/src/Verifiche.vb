' Declares the containers used by member checks: a record of acting and resisting actions for one
' result, a width and height pair, and the check class. The check class's public fields carry
' report strings, substitution dictionaries, an error code and error messages. TipiVer selects the
' kind of structure to check, grouped by steel, aluminium, cold-formed, hinge and concrete codes.
Imports Verification.Material
Imports System.Windows.Forms
Imports Verification.elementT
Imports Verification.elementT.secDef
Imports Verification.progressChange


''' <summary>
''' Pairs the resisting moments MRdyy and MRdzz with the acting N, Vy, Vz, Medyy and Medzz. The
''' Integer fields read 0 on a new instance until they are set.
''' </summary>
Public Class ResStructure
    Public num As String
    Public MRdyy As Double
    Public MRdzz As Double
    Public N As Double
    Public Vy As Double
    Public Vz As Double
    Public Medyy As Double
    Public Medzz As Double
    Public zi As Double
    Public asse As Integer
    Public verso As Integer
    Public rot As Integer
End Class

Public Class SectStructure
    Public b As Double
    Public h As Double
End Class

''' <summary>
''' Report text draws on the public fields: dict and dictSost hold Decimal values and dictStr holds
''' strings, all keyed by String. Every dictionary and list starts as Nothing and must be created
''' before it is used.
''' </summary>
Public Class Verifiche

    ''' <summary>
    ''' INFORMATIONS PARAMETER DEFINIED TO CHANGE REPORT LANG. ➡ 
    ''' Parameter with the name of the check to beirg performed
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public msgTitle

    ''' <summary>
    ''' INFORMATIONS PARAMETER DEFINIED TO CHANGE REPORT LANG. ➡ 
    ''' Descriptive name for encumbrance
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public descr As String

    ''' <summary>
    ''' INFORMATIONS PARAMETER DEFINIED TO CHANGE REPORT LANG. ➡ 
    ''' Generic parameter to be replaced in descriptions
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public genFact2repl As String

    ''' <summary>
    ''' INFORMATIONS PARAMETER DEFINIED TO CHANGE REPORT LANG. ➡ 
    ''' Dictionary of integer values to be replaced in reports
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public dict As Generic.Dictionary(Of String, Decimal)

    ''' <summary>
    ''' INFORMATIONS PARAMETER DEFINIED TO CHANGE REPORT LANG. ➡ 
    ''' Dictionary of values to be replaced in reports
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public dictSost As Generic.Dictionary(Of String, Decimal)

    ''' <summary>
    ''' INFORMATIONS PARAMETER DEFINIED TO CHANGE REPORT LANG. ➡ 
    ''' Dictionary of values to be replaced in reports
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public dictStr As Generic.Dictionary(Of String, String)

    ''' <summary>
    ''' Error number during the material definition
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public errorCode As Integer
    ''' <summary>
    ''' Parameter of the material created
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Private flag1 As Boolean
    Private flag2 As Boolean

    ''' <summary>
    ''' Parameter of the following verification
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public vStrings As Generic.Dictionary(Of String, String)

    ''' <summary>
    ''' List of error messages encountered in the verification
    ''' </summary>
    ''' <remarks></remarks>
    Public ErrorMessages As Generic.List(Of String)

#Region "Variabili dichiarative"

    ''' <summary>
    ''' Compile-time alias of Math.PI.
    ''' </summary>
    Private Const piValue As Double = Math.PI
    ''' <summary>
    ''' Declared as Object, so a value type stored here is boxed and needs a cast when it is read
    ''' back.
    ''' </summary>
    Private auxValue As Object

    ''' <summary>
    ''' Enumerator that specifies the types of structures to be verified
    ''' . ➡ 
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum TipiVer
        ''' <summary>
        ''' Members have no explicit values, so the 15 members count from Steel_EC3 = 0 to
        ''' Auto_Rebar_Design = 14. The blank lines only group them and do not affect the numbering.
        ''' </summary>
        Steel_EC3
        Steel_Scaffolds
        Aluminium_EC9
        Aluminium_Scaffolds

        SteelClass
        AluminiumClass

        Cold_Formed_Steel
        Cold_Formed_SteelClass
        Cold_Formed_Alu
        Cold_Formed_AluClass

        Steel_Hinge_EC3
        Aluminium_Hinge_EC9

        Concrete_NTC
        Concrete_EC

        Auto_Rebar_Design
    End Enum

#End Region


End Class
