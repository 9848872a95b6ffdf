' Declares the input model: modelIn gathers nodes, elements, sections, materials, restraints,
' hinges, masses, loads, floor and face loads, time series and combination settings, mostly in
' dictionaries keyed by strings. Records refer to each other through plain strings, such as an
' element's section, material and node list, or a load's node, element and load case, so lookups
' go by key and renaming a key does not update those strings. Several classes here are partial and
' get their Serializable attribute from another declaration of the same class, which the compiler
' merges. Fields marked both NonSerialized and JsonIgnore are left out of binary and JSON output
' and come back at their type's default.
Imports Newtonsoft.Json
Partial Public Class elem
    Public num As String
    ''' <summary>
    ''' Node identifiers are stored as strings rather than node objects, so serializing an element
    ''' writes only the names and not the nodes themselves.
    ''' </summary>
    Public n As List(Of String)
    Public lun As Double
    Public sect As String
    Public sect2 As String
    ''' <summary>
    ''' A new element reads as unk because that member is 0. The enum's values have gaps (line3 is
    ''' 20, spring2nodes is 40), so they cannot index a dense array.
    ''' </summary>
    Public type As ElemTypeEnum
    Public mat As String
    Public angle As Double
    Public refNode As String
    Public groupE As String
    Public StrTypeE As String
    Public sprProp As String
    Public canBeMeshed As Boolean
    ''' <summary>
    ''' Keyed by string, so each key holds at most one restraint, and Dictionary.Add throws on a
    ''' repeated key.
    ''' </summary>
    Public releases As Dictionary(Of String, restraint)
    Public hinges As List(Of Hinge)
    Public nIntPts As Integer
    Public elInSpace As Boolean
    Public isTruss As Boolean
    Public isPlaneStress As Boolean
    Public corot As Boolean
    ''' <summary>
    ''' The default value 0 is GaussLegendre, not unk (100), so an element whose rule was never
    ''' assigned reports Gauss-Legendre integration.
    ''' </summary>
    Public intRule As QuadratureRule
    Public member As String
    Public macroElem As String
    Public isJoint As Boolean
    Public macroEl As List(Of MacroElType)
    Public customProp As Dictionary(Of String, String)
    Public offsetI As Double
    Public offsetJ As Double
    ''' <summary>
    ''' Uses the nested eleRebar type, which Groups also uses for its bars.
    ''' </summary>
    Public bars As List(Of eleRebar)

End Class
<Serializable>
Partial Public Class floorLoad
    Public name As String
    Public loadcase As List(Of String)
    ''' <summary>
    ''' Decimal keeps entered base-10 values exact; converting them to Double for analysis can round
    ''' them.
    ''' </summary>
    Public value As List(Of Decimal)
    ''' <summary>
    ''' cosDir stores its three components as Single, so direction values carry about seven
    ''' significant digits.
    ''' </summary>
    Public direction As cosDir
End Class
Partial Public Class floorPlane
    Public name As String
    Public nodes As List(Of String)
    ''' <summary>
    ''' Reads as floorType.unk (0) until assigned.
    ''' </summary>
    Public type As floorType
End Class

''' <summary>
''' Values are fixed explicitly. Binary serialization stores the integer, so renumbering a member
''' changes how saved floor planes are read back.
''' </summary>
<Serializable>
Public Enum floorType As Integer
    unk = 0
    triaPlane = 1
    quadPlane = 2
    orientQuadPlane = 3
    twoWayQuadPlane = 4
End Enum

<Serializable>
Partial Public Class generalMass
    Public massInZ As Boolean
    Public massInX As Boolean
    Public massInY As Boolean
    ''' <summary>
    ''' One factor per string key; a key can appear only once, and Decimal keeps the entered factors
    ''' exact.
    ''' </summary>
    Public massLCv As Dictionary(Of String, Decimal)
    Public noMassUnder As Boolean
    Public noMassLevel As Double
End Class

Partial Public Class geomTransf
    Public type As TrType
    Public vect As nodo
    Public tag As Integer
    Public offsetI As nodo
    Public offsetJ As nodo
    ''' <summary>
    ''' A new geomTransf reads as Linear because that member is 0, while unk sits at 100, so an
    ''' unset type is not reported as unknown.
    ''' </summary>
    <Serializable>
    Public Enum TrType As Integer
        Linear = 0
        PDelta = 1
        Corotational = 2
        unk = 100
    End Enum
End Class

<Serializable>
Partial Public Class hingeSettings
    Public loadcases As List(Of String)
    Public factors As List(Of Decimal)
End Class

''' <summary>
''' Describes 3d solid, shell, plane stress/strain materials
''' </summary>
<System.Diagnostics.DebuggerDisplay("ID={ID} Name={name} Behaviour={behaviour}")> Partial Public Class material
    Public name As String
    Public code As String
    ''' <summary>
    ''' Integer ID shown by the debugger display together with name and behaviour; it is a separate
    ''' value from whatever string key the material is stored under in modelIn.materials.
    ''' </summary>
    Public ID As Integer
    ''' <summary>
    ''' E, ni and G hold single isotropic constants, and E11 through G23 hold a directional set
    ''' beside them in the same object.
    ''' </summary>
    Public E As Double
    Public ni As Double
    Public G As Double
    Public E11 As Double
    Public E22 As Double
    Public E33 As Double
    Public n12 As Double
    Public n13 As Double
    Public n23 As Double
    Public G12 As Double
    Public G13 As Double
    Public G23 As Double
    Public alphaT1 As Double
    Public alphaT2 As Double
    Public alphaT3 As Double
    Public fk1 As Double
    Public fk2 As Double
    Public fk3 As Double
    Public Wden As Double
    Public Mden As Double
    ''' <summary>
    ''' Defaults to Isotropic (0) until set.
    ''' </summary>
    Public behaviour As MatBehaviourEnum
    ''' <summary>
    ''' Compressive Strength for Plastic Models
    ''' </summary>
    ''' <remarks>for Plastic Behaviour</remarks>
    Public fk As Double
    ''' <summary>
    ''' Uniaxial / Thermal Coeff
    ''' </summary>
    Public alphaT As Double
    Public StrType As String
    Public damping As Double


    Public hardening As Double
    Public tau0 As Double
    Public phi As Double
    Public dilation As Double
    Public Gt As Double

    ''' <summary>
    ''' Defaults to MaterialCheckEnum.unk (0).
    ''' </summary>
    Public checks As MaterialCheckEnum

    Public col As Integer
    Public VerNames As List(Of String)
    Public VerValue As List(Of Decimal)
    Public VerUnits As List(Of String)
    Public cond As Double
    Public shcap As Double
    Public anFunc As List(Of String)
    ''' <summary>
    ''' Explicit values 0 to 6; the debugger display shows the member name rather than the number.
    ''' </summary>
    <Serializable>
    Public Enum MatBehaviourEnum As Integer
        Isotropic = 0
        Orthotropic = 1
        Anisotropic = 2
        Uniaxial = 3
        Plastic_VonMises = 4
        Plastic_DruckerPrager = 5
        Plastic_Concrete = 6
    End Enum
    <Serializable>
    Public Enum MaterialCheckEnum As Integer
        unk = 0
        Steel = 1
        Aluminium = 2
        Concrete = 3
        Timber = 4
        Masonry = 5
        TensionFragile = 6
        Fire_Resistant = 7
    End Enum
End Class

''' <summary>
''' Describes the Model
''' </summary>
<Serializable>
Public Class modelIn
    Public name As String
    Public currentFile As String
    ''' <summary>warnings during model read</summary>
    Public warnings As List(Of String)
    Public PCloading As List(Of String)
    Public version As Integer

    ''' <summary>Joints of the Model</summary>
    Public nodes As Dictionary(Of String, nodo)
    ''' <summary>Elements of the Model</summary>
    Public elems As Dictionary(Of String, elem)
    Public sects As Dictionary(Of String, section)
    Public members As Dictionary(Of String, Member)
    Public materials As Dictionary(Of String, material)
    ''' <summary>
    ''' Holds the same material type as materials but in a separate dictionary, so one name can map
    ''' to different objects in the two collections.
    ''' </summary>
    Public matsDesign As Dictionary(Of String, material)
    ''' <summary>
    ''' A list rather than a dictionary, so repeated constraint IDs are not rejected.
    ''' </summary>
    Public constraints As List(Of constraint)
    Public TH As Dictionary(Of String, TimeSeries)

    Public restraints As Dictionary(Of String, restraint)

    Public units As Units

    Public groups As Dictionary(Of String, Groups)
    Public hinges As Dictionary(Of String, Hinge)
    Public nodalMasses As List(Of nodalMass)
    ''' <summary>
    ''' A single generalMass for the whole model, Nothing until assigned.
    ''' </summary>
    Public genMasses As generalMass
    Public sprProps As Dictionary(Of String, sprProp)

    Public loadCases As Dictionary(Of String, LoadCase)
    ''' <summary>
    ''' Each LoadValue names its case through its own loadCase string instead of being filed under a
    ''' case, so every load of the model sits in this one flat list.
    ''' </summary>
    Public loading As List(Of LoadValue)
    Public autoSelfW As String
    Public dirSelfW As Integer

    Public floorLoads As Dictionary(Of String, floorLoad)
    Public floorPlanes As List(Of floorPlane)
    ''' <summary>
    ''' Kept sorted ascending by the Double key, and Add throws on a repeated key. faceLoad also
    ''' carries its own Double ID beside this key.
    ''' </summary>
    Public faceLoading As SortedDictionary(Of Double, faceLoad)

    ''' <summary>
    ''' Uses the same Member type as the members dictionary, but as a list, so entries have no key
    ''' and duplicates are allowed.
    ''' </summary>
    Public transoms As List(Of Member)
    Public unitsIn As String
    Public InitialTemp As Decimal
    Public hingesSettings As hingeSettings
    Public customData As Dictionary(Of String, string)
    Public comboCoe As comboCoeff
    ''' <summary>
    ''' Defaults to ElemColor.unk (0) until set.
    ''' </summary>
    Public colorDef As ElemColor

    Public views As List(Of storedView)
End Class

Public Enum ElemColor As Integer
    unk = 0
    section = 1
    material = 2
    group = 3
End Enum

''' <summary>
''' model results loaded during the analysis
''' </summary>
<Serializable>
Public Class DataLoad
    ''' <summary>
    ''' Maps a string key to one OutStep. modelOut.results holds DataLoad objects in turn, giving
    ''' the chain modelOut, then DataLoad, then OutStep.
    ''' </summary>
    Public DataSet As Dictionary(Of String, OutStep)
    Public RsModes As List(Of Double)
    Public canDelete As Boolean
End Class
''' <summary>
''' Element Sets
''' </summary>
<Serializable>
Public Class ElementDataSet
    ''' <summary>
    ''' Same fields as NodeDataSet plus an Integer matType; instances are stored per key in
    ''' OutStep.ElementData.
    ''' </summary>
    Public ID As String
    Public pts As List(Of Double)
    Public check As List(Of String)
    Public isChecking As Boolean
    Public matType As Integer

End Class
<Serializable>
Partial Public Class Groups
    Public name As String
    Public nodes As List(Of String)
    Public elements As List(Of String)
    Public isSectionCut As Boolean
    Public scCutStation As Integer
    Public sectCutElGroup As String
    Public allElems As Boolean
    Public allNodes As Boolean
    ''' <summary>
    ''' Refers to the rebar type nested inside elem, the same one used by elem.bars.
    ''' </summary>
    Public bars As List(Of elem.eleRebar)
    Public col As Integer
    Public isSlab As Boolean

End Class
''' <summary>
''' macroelements members
''' </summary>
<Serializable>
Partial Public Class Member
    Public name As String
    Public elems As List(Of String)

End Class
''' <summary>
''' wall Hinges
''' </summary> 
<Serializable>
Partial Public Class Hinge
    Public name As String
    Public macroelem As String
    Public NLdofs() As Integer
    Public matID As Integer
    Public sectID As Integer
    Public angle As Double
    ''' <summary>
    ''' An Object array accepts values of any type. Binary serialization needs each element's
    ''' runtime type to be serializable, and after a JSON round trip the elements may not come back
    ''' as their original types.
    ''' </summary>
    Public NLprops() As Object

    ''' <summary>
    ''' for Frames: Demand Type
    ''' </summary>
    Public pos As Decimal
    ''' <summary>
    ''' for Frames: lenght
    ''' </summary>
    Public lun As Decimal
    Public jtype As Integer
    Public propType As String
    Public domainStr As String
    Public coupled As Boolean
    Public cycleType As Integer
    Public useDispl As Boolean

    ''' <summary>
    ''' Values are not contiguous, so they cannot be used as array indices.
    ''' </summary>
    <Serializable>
    Public Enum HingeProp As Integer
        Bilinear_Plastic = 99
        Bilinear_Unsymm = 131
        Coupled_Unsymm = 252
        Coupled_Unsymm2 = 362
    End Enum
End Class

<Serializable>
<System.Diagnostics.DebuggerDisplay("Node={node} Elem={elem} Type={Ltype} Case={loadCase} Dir={direction} Value={value(0)} Local={local}")>
Public Class LoadValue
    Public value As List(Of Double)
    Public position As List(Of Double)
    ''' <summary>
    ''' Plain Integer rather than an enum, so no range is enforced on it.
    ''' </summary>
    Public direction As Integer
    Public local As Boolean
    ''' <summary>
    ''' Defaults to point (0) until set.
    ''' </summary>
    Public Ltype As LoadGeomType
    Public loadCase As String
    Public order As String
    ''' <summary>
    ''' Left out of binary and JSON output, so every deserialized LoadValue has ID 0 until it is
    ''' assigned again.
    ''' </summary>
    <NonSerialized>
    <JsonIgnore>
    Public ID As Integer
    Public node As String
    Public elem As String
    Public auto As Boolean
    Public isDisp As Boolean
    Public prestress As Boolean
    Public func As Integer
    Public custom As List(Of String)
    <Serializable>
    Public Enum LoadGeomType As Integer
        point = 0
        line = 1
        area = 2
        volume = 3
        temperature = 4
        edge = 5
    End Enum
End Class

''' <summary>
''' GaussLegendre is 0 and so is the default. The evenly distributed and custom schemes sit at 97 to
''' 99, and unk at 100.
''' </summary>
<Serializable>
Public Enum QuadratureRule As Integer
    GaussLegendre = 0
    GaussLobatto = 1
    EvenlyDistributedCentered = 97
    EvenlyDistributedEdges = 98
    CustomQuadratureScheme = 99
    unk = 100
End Enum

<Serializable>
<System.Diagnostics.DebuggerDisplay("L={length} F={force} P={stress}")>
Partial Public Class Units
    ''' <summary>
    ''' The debugger display shows only length, force and stress; temperature and mass do not appear
    ''' there.
    ''' </summary>
    Public length As String
    Public force As String
    Public stress As String
    Public temperature As String
    Public mass As String
End Class
