' Describes analysis load cases and the time-history records they refer to. LoadCase carries the
' analysis type, stepping and convergence settings, damping, and combination data as parallel
' lists. It also carries a direction vector and a list of ThItem entries, each with its own
' direction vector and node list. Both classes expose their six direction components through a
' 1-to-6 default indexer that reads and writes Double over Decimal fields.
' Data of time-history
<Serializable, Diagnostics.DebuggerDisplay("ID={ID} thID={thID} isLoad={isLoad}")> _
Public Class ThItem
    Public ID As Integer
    Public thID As String
    ''' <summary>
    ''' The fields are Decimal, so reads widen to Double and writes convert to Decimal; setting NaN,
    ''' Infinity or a value above about 7.9E+28 throws OverflowException, and an index outside 1 to
    ''' 6 reads 0 and ignores a set.
    ''' </summary>
    Default Public Overloads Property dirs(ByVal i As Integer) As Double
        Get
            Select Case i
                Case 1 : Return dX
                Case 2 : Return dY
                Case 3 : Return dZ
                Case 4 : Return rX
                Case 5 : Return rY
                Case 6 : Return rZ
            End Select
        End Get
        Set(ByVal value As Double)
            Select Case i
                Case 1 : dX = value
                Case 2 : dY = value
                Case 3 : dZ = value
                Case 4 : rX = value
                Case 5 : rY = value
                Case 6 : rZ = value
            End Select
        End Set
    End Property
    Public dX As Decimal
    Public dY As Decimal
    Public dZ As Decimal
    Public rX As Decimal
    Public rY As Decimal
    Public rZ As Decimal
    ''' <summary>
    ''' Nothing until assigned; it holds node identifiers as strings.
    ''' </summary>
    Public nodes As List(Of String)
    Public isLoad As Boolean ' some of thima are loads (acceleration), and can be mixed with other loads (nodal loads)
End Class

''' <summary>
''' Fields are public and have no checks, so values such as steps, the increments and tolerance are
''' used as given.
''' </summary>
<Serializable, Diagnostics.DebuggerDisplay("Name={name} Ctype={comboType} Type={Type} LdType={LdType} Steps={steps}")> _
Public Class LoadCase
    Public LdType As LoadType
    Public Type As CaseType
    Public name As String
    Public order As Integer
    Public steps As Integer
    Public startTime As Decimal
    Public endTime As Decimal
    Public timeIncr As Decimal
    Public minIncr As Decimal
    Public maxIncr As Decimal
    Public tolerance As Double
    Public maxIterations As Integer
    Public dispControl As Boolean
    Public NLgeom As Boolean
    Public modesNo As Integer
    ''' <summary>
    ''' Same Decimal-backed mapping as ThItem.dirs: 1 to 3 are translations, 4 to 6 rotations, and
    ''' out-of-range indexes read 0.
    ''' </summary>
    Default Public Overloads Property dirs(ByVal i As Integer) As Double
        Get
            Select Case i
                Case 1 : Return dX
                Case 2 : Return dY
                Case 3 : Return dZ
                Case 4 : Return rX
                Case 5 : Return rY
                Case 6 : Return rZ
            End Select
        End Get
        Set(ByVal value As Double)
            Select Case i
                Case 1 : dX = value
                Case 2 : dY = value
                Case 3 : dZ = value
                Case 4 : rX = value
                Case 5 : rY = value
                Case 6 : rZ = value
            End Select
        End Set
    End Property
    ' linear combination or envelope
    Public combo As List(Of String)
    ''' <summary>
    ''' combo, comboFact and comboPhase, like comboTH, comboFactTH and comboTHid, are separate
    ''' lists; nothing in the class keeps their lengths or order matched.
    ''' </summary>
    Public comboFact As List(Of Double)
    Public comboPhase As List(Of Integer)
    Public comboType As ComboTypeO
    Public comboTH As List(Of String)
    Public comboFactTH As List(Of Double)
    Public comboTHid As List(Of Integer)
    'Modal Damping for loads
    Public massDamp As Single
    Public stiffDamp As Single
    Public modalDampR As Single
    ' for time-history or response spectrum
    ' single data ?
    Public thID As String
    Public thFact As Decimal
    Public dX As Decimal
    Public dY As Decimal
    Public dZ As Decimal
    Public rX As Decimal
    Public rY As Decimal
    Public rZ As Decimal
    Public designType As DesignedType
    Public serviceType As ServType
    Public seq As String
    Public controlNode As String
    Public controlDof As Integer
    Public loadDurationClass As Integer
    Public THlist As List(Of ThItem)
    ''' <summary>
    ''' unk is 100, not the next number, so members added later can use 4 and up without clashing
    ''' with it.
    ''' </summary>
    Public Enum ComboTypeO
        base = 0
        add = 1
        envelope = 2
        SRSS = 3
        unk = 100
    End Enum
    Public Enum DesignedType
        unk = 0
        ultimate = 1
        serviceability = 2
        seismic = 3
    End Enum
    Public Enum ServType
        unk = 0
        Characteristic = 1
        Frequent = 2
        Quasi_permanent = 3
    End Enum
    Public Enum CaseType
        Modal = 0
        LinearStatic = 1
        LinearDynamic = 2
        NonLinearStatic = 3
        NonLinearDynamic = 4
        Buckling = 5
        ResponseSpectrum = 6
        HeatTransfer = 7
        PDelta = 8
        unk = 100
    End Enum
    Public Enum LoadDuration
        Permanent = 0
        LongTerm = 1 'Long term (life of structure e.g. held in place with screws)
        MediumTerm = 2 'Medium term includes domestic loading e.g. kitchen and bathroom units
        ShortTerm = 3 'Short term includes imposed loads for office and retail
        Instantaneous = 4 'Instantaneous is virtually never used for the design of buildings but gives the highest strength for timber.
    End Enum
    ''' <summary>
    ''' Values are stored as integers when serialized, so the order here is fixed by the numbers,
    ''' not by position; unk = 6 sits between User and Thermal.
    ''' </summary>
    Public Enum LoadType
        Dead = 0
        Live = 1
        Wind = 2
        Snow = 3
        User = 4
        Quake = 5
        unk = 6
        Thermal = 7
        Prestress = 8
    End Enum

End Class
