' Holds section-design settings as module-level state: lists of property names paired with lists
' named as their defaults for steel, aluminium, composite, cold-formed and fiber checks, text keys
' used in section data, and small enums for property sets and axis anchoring. As module members,
' all of these fields are shared across the whole process, so a change made by any caller is seen
' by all others.
Public Module SectCalc

    ''' <summary>
    ''' lista strings usate per i dattagli colonna
    ''' </summary>
    Public DefaultPropList As List(Of String)

    ''' <summary>
    ''' lista strings usate per definire la lunghezza delle stringe di output
    ''' </summary>

    Public SteelPropList As List(Of String)

    ''' <summary>
    ''' valori default associate a una%ListaKey diKey
    ''' </summary>
    Public SteelPropListDefaults As List(Of String)
    Public AluPropList As List(Of String)
    ''' <summary>
    ''' valori default associate a ListaKey diAluminiumKey
    ''' </summary>
    Public AluPropListDefaults As List(Of String)
    Public ColPropsList As List(Of String)
    Public ColPropsListDefaults As List(Of String)
    Public BeaPropsList As List(Of String)
    Public BeaPropsListDefaults As List(Of String)
    Public CFlist As List(Of String)
    Public CFlistDefaults As List(Of String)
    Public FSlist As List(Of String)

    Public FSlistDefaults As List(Of String)
    ''' <summary>
    ''' strings used as default value for material/section designs
    ''' </summary>
    Public Sskip As String
    ''' <summary>
    ''' An Integer counterpart kept beside the string Sskip; the two are separate fields and nothing
    ''' here links their values.
    ''' </summary>
    Public SskipDef As Integer
    ''' <summary>
    ''' Const strings are copied into every caller at compile time, so changing one requires
    ''' rebuilding the code that uses it.
    ''' </summary>
    Public Const NstructF As String = "NonStructF"
    Public Const NstructE As String = "NonStructE"
    Public Const OffsetType As String = "OffsetType"

    Public TFrp() As String
    Public TFrpS() As String
    Public Const sectInModelFlag As String = "SectInModel"
    Public Const rebRot As String = "rot_"
    ''' <summary>
    ''' There are no explicit values, so members count up from 0: Steel_checking is 0, Skip_checking
    ''' 6 and From_Text 7. Inserting a member shifts every one after it.
    ''' </summary>
    Public Enum PropsSet As Integer
        Steel_checking
        Aluminium_Checking
        Composite_column
        Composite_beam
        Cold_formed
        Fiber_section
        Skip_checking
        From_Text
    End Enum
    Public Const centerX As String = "CenterZ"
    Public Const centerY As String = "CenterY"

    ''' <summary>
    ''' Explicit values 0 to 8, so reordering the members does not change the stored numbers.
    ''' </summary>
    Public Enum axisPosition As Integer
        Center = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        BottomCenter = 4
        BottomLeft = 5
        BottomRight = 6
        Right = 7
        Left = 8
    End Enum

    ''' <summary>
    ''' A plain holder with no logic, whose six Double fields start at 0.
    ''' </summary>
    Public Class scala
        Public xp As Double
        Public xn As Double
        Public yp As Double
        Public yn As Double
        Public maxDim As Double
        Public minDim As Double
    End Class

    Private auxFactor As Double

End Module
