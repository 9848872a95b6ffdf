' Defines plain property bags that Newtonsoft.Json maps to and from the JSON objects of a
' structural analysis program, covering model input such as units, structure settings, nodes,
' elements, materials, sections, loads and combinations, and result rows for reactions and
' displacements. None of the classes has methods or shared state; data moves only through
' serialization, where each property name, or its JsonProperty attribute, is the key written, and
' keys are matched case-insensitively on read. Nested classes carry nested JSON objects, for
' example a material holding its parameter block or a section holding its offset data. JSON keys
' with no matching property are ignored on read. Properties missing from the JSON keep their
' defaults: zero or False for numbers and flags, and Nothing for strings, arrays and nested
' objects.
Imports System.Reflection
Imports System.Windows.Forms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports OoModel.AS
Imports OoModel.LC.Etabs
''' <summary>
''' Because VB promotes module members, the classes nested here can be named from the Verification
''' namespace without the module prefix.
''' </summary>
Public Module MidasAPI

    ''' <summary>
    ''' FORCE and DIST carry unit names as strings, while HEAD and DATA stay raw JArray tokens, so a
    ''' table of any column layout loads and each value must be read by indexing the tokens and
    ''' converting them.
    ''' </summary>
    Public Class MidasResTable
        ''' <summary>
        ''' The attributes fix these exact upper-case keys even if a naming strategy is set on the
        ''' serializer, since specified names are not overridden by default.
        ''' </summary>
        <JsonProperty("FORCE")> Public Property FORCE As String
        <JsonProperty("DIST")> Public Property DIST As String
        <JsonProperty("HEAD")> Public Property HEAD As JArray
        <JsonProperty("DATA")> Public Property DATA As JArray
    End Class


    ''' <summary>
    ''' The SPFC object is keyed by numbers: Newtonsoft.Json writes the Integer keys as JSON
    ''' property-name strings and converts them back on read, so a non-numeric key makes
    ''' deserialization fail.
    ''' </summary>
    Public Class dictSPFC
        Public Property SPFC As System.Collections.Generic.Dictionary(Of Integer, SPFC)
    End Class
    ''' <summary>
    ''' aFUNC is kept as a raw JArray, so its entries are neither typed nor checked when the object
    ''' is read; SCALE, GRAV and DRATIO are held in Single precision.
    ''' </summary>
    Public Class SPFC
        Public Property NAME As String
        Public Property iTYPE As Integer
        Public Property iMETHOD As Integer
        Public Property SCALE As Single
        Public Property GRAV As Single
        Public Property DRATIO As Single
        Public Property DESC As String
        Public Property STR As STR
        Public Property aFUNC As JArray

    End Class
    ''' <summary>
    ''' Carries only the SPEC_CODE string nested under an SPFC's STR key.
    ''' </summary>
    Public Class STR
        Public Property SPEC_CODE As String
    End Class
    ''' <summary>
    ''' A PERIOD and VALUE pair, both held as Single.
    ''' </summary>
    Public Class Afunc
        Public Property PERIOD As Single
        Public Property VALUE As Single
    End Class

    ''' <summary>
    ''' Only resultCode is kept, so any other keys in the response are dropped on read.
    ''' </summary>
    Public Class resCode
        Public Property resultCode As String
    End Class

    ''' <summary>
    ''' Unit names are free strings with no validation in this class.
    ''' </summary>
    Public Class M_UNIT
        Public Property FORCE As String
        Public Property DIST As String
        Public Property HEAT As String
        Public Property TEMPER As String

    End Class
    ''' <summary>
    ''' STYP and MASS are Integer codes, while GRAV and TEMP are Single; a flag missing from the
    ''' JSON reads as False.
    ''' </summary>
    Public Class M_STYP
        Public Property STYP As Integer
        Public Property MASS As Integer
        Public Property bMASSOFFSET As Boolean
        Public Property bSELFWEIGHT As Boolean
        Public Property GRAV As Single
        Public Property TEMP As Single
        Public Property bALIGNBEAM As Boolean
        Public Property bALIGNSLAB As Boolean
        Public Property bROTRIGID As Boolean


    End Class
    Public Class M_MDGN
        Public Property CONC_CODE As String
        Public Property CONC_MDB As String
        Public Property SRC_CODE As String
        Public Property SRC_MDB As String
    End Class
    ''' <summary>
    ''' Coordinates are Single, so only about seven significant digits survive; for example,
    ''' 1234567.89 is held as 1234567.875, the nearest Single.
    ''' </summary>
    Public Class M_NODE
        Public Property X As Single
        Public Property Y As Single
        Public Property Z As Single
    End Class
    ''' <summary>
    ''' MATL, SECT, NODE and STYPE are single Integer values, and ANGLE is a Single.
    ''' </summary>
    Public Class M_ELEM
        Public Property TYPE As String
        Public Property MATL As Integer
        Public Property SECT As Integer
        Public Property NODE As Integer
        Public Property ANGLE As Single
        Public Property STYPE As Integer
    End Class
    Public Class M_GROUP
        Public Property NAME As String
        Public Property P_TYPE As Integer
        Public Property E_LIST As Integer
    End Class
    ''' <summary>
    ''' PARAM nests an M_PARAM object; if the JSON omits it, PARAM stays Nothing, so code reading
    ''' PARAM.ELAST must check it first.
    ''' </summary>
    Public Class M_MATL
        Public Property TYPE As String
        Public Property NAME As String
        Public Property HE_SPEC As Single
        Public Property HE_COND As Single
        Public Property THMAL_UNIT As String
        Public Property PLMT As Integer
        Public Property P_NAME As String
        Public Property bMASS_DENS As Boolean
        Public Property DAMP_RAT As Single
        Public Property PARAM As M_PARAM
    End Class
    ''' <summary>
    ''' The class carries bELAST beside ELAST, but nothing here ties one to the other.
    ''' </summary>
    Public Class M_PARAM
        Public Property P_TYPE As Integer
        Public Property STANDARD As String
        Public Property CODE As String
        Public Property DB As String
        Public Property bELAST As Boolean
        Public Property ELAST As Single
    End Class
    ''' <summary>
    ''' Three RGB triples held as Integer channels, plus a blend flag and a Single factor; nothing
    ''' limits a channel to 0 to 255.
    ''' </summary>
    Public Class M_COLOR

        Public Property W_R As Integer
        Public Property W_G As Integer
        Public Property W_B As Integer
        Public Property HF_R As Integer
        Public Property HF_G As Integer
        Public Property HF_B As Integer
        Public Property HE_R As Integer
        Public Property HE_G As Integer
        Public Property HE_B As Integer
        Public Property bBLEMD As Boolean
        Public Property FACT As Single

    End Class

    ''' <summary>
    ''' A section nests M_SECT_BEFORE, which nests M_SECT_I with its one vSIZE; each level is
    ''' Nothing when its key is absent, so reaching vSIZE takes two Nothing checks.
    ''' </summary>
    Public Class M_SECT
        Public Property SECTTYPE As String
        Public Property SECT_NAME As String
        Public Property SECT_BEFORE As M_SECT_BEFORE
    End Class
    Public Class M_SECT_BEFORE
        Public Property OFFSET_PT As String
        Public Property OFFSET_CENTER As Integer
        Public Property USER_OFFSET_REF As Integer
        Public Property HORZ_OFFSET_OPT As Integer
        Public Property USERDEF_OFFSET_YI As Single
        Public Property VERT_OFFSET_OPT As Integer
        Public Property USERDEF_OFFSET_ZI As Single
        Public Property USE_SHEAR_DEFORM As Boolean
        Public Property USE_WARPING_EFFECT As Boolean
        Public Property SHAPE As String
        Public Property DATATYPE As Integer
        Public Property SECT_I As M_SECT_I

    End Class
    Public Class M_SECT_I
        Public Property vSIZE As Single
    End Class


    Public Class M_STLD
        Public Property NAME As String
        Public Property TYPE As String
        Public Property DESC As String
    End Class
    ''' <summary>
    ''' Six Single components for one ID, linked to a load case and a group only by the LCNAME and
    ''' GROUP_NAME strings.
    ''' </summary>
    Public Class M_CNLD
        Public Property ID As Integer
        Public Property LCNAME As String
        Public Property GROUP_NAME As String
        Public Property FX As Single
        Public Property FY As Single
        Public Property FZ As Single
        Public Property MX As Single
        Public Property MY As Single
        Public Property MZ As Single
    End Class
    ''' <summary>
    ''' Each USE_ flag reads as False when its key is absent, and the paired Single values read as
    ''' zero.
    ''' </summary>
    Public Class M_BMLD
        Public Property ID As Integer
        Public Property LCNAME As String
        Public Property GROUP_NAME As String
        Public Property CMD As String
        Public Property TYPE As String
        Public Property DIRECTION As String
        Public Property USE_PROJECTION As Boolean
        Public Property USE_ECCEN As Boolean
        Public Property D As Single
        Public Property P As Single
        Public Property USE_ADDITIONAL As Boolean
        Public Property ADDITIONAL_I_END As Single
        Public Property ADDITIONAL_J_END As Single
        Public Property USE_ADDITIONAL_J_END As Boolean
    End Class
    Public Class M_TDPL
        Public Property ID As Integer
        Public Property LCNAME As String
        Public Property GROUP_NAME As String
        Public Property TENDON_NAME As String
        Public Property TYPE As String
        Public Property ORDER As String
        Public Property BEGIN As Single
        ''' <summary>
        ''' Serialized and read under the key "_END" as spelled, because no JsonProperty attribute
        ''' renames it.
        ''' </summary>
        Public Property _END As Single
        Public Property GROUTING As Integer
    End Class

    ''' <summary>
    ''' vCOMB holds one M_Vcomb object, with one analysis type, case name and factor.
    ''' </summary>
    Public Class M_LCOMGEN
        Public Property NAME As String
        Public Property ACTIVE As String
        Public Property bES As Boolean
        Public Property bCB As Boolean
        Public Property iTYPE As Integer
        Public Property DESC As String
        Public Property iSERV_TYPE As Integer
        Public Property nLCOMTYPE As Integer
        Public Property nSEISTYPE As Integer
        Public Property vCOMB As M_Vcomb
    End Class
    Public Class M_Vcomb
        Public Property ANAL As String
        Public Property LCNAME As String
        Public Property FACTOR As Single

    End Class
    ''' <summary>
    ''' The rebar fields come twice, once plain and once with a trailing 2, and DATA1 and DATA2 form
    ''' a similar pair; the class keeps each set separate and copies nothing between them.
    ''' </summary>
    Public Class M_MATD
        Public Property TYPE As String
        Public Property NAME As String
        Public Property DATA1 As M_DATA1
        Public Property DATA2 As M_DATA2
        Public Property REBAR_CODENAME As String
        Public Property MAINREBAR_REBARNAME As String        'main rebar name such as "D16"
        Public Property SUBREBAR_REBARNAME As String        'sub rebar name such as "D13"
        Public Property MAINREBAR_B_FY As Single        'fy of main rebar
        Public Property SUBREBAR_B_FY As Single        'fy of sub rebar
        Public Property REBAR_CODENAME2 As String       'rebar code name
        Public Property MAINREBAR_REBARNAME2 As String        'main rebar name such as "D16"
        Public Property SUBREBAR_REBARNAME2 As String        'sub rebar name such as "D13"
        Public Property MAINREBAR_B_FY2 As Single        'fy of main rebar
        Public Property SUBREBAR_B_FY2 As Single        'fy of sub rebar
        Public Property bSERVCHECK As Boolean
        Public Property dSHORTTERM As Single        'Allowable stress short term
        Public Property dLONGTERM As Single        'Allowable stress long term

    End Class
    Public Class M_DATA1
        Public Property CODENAME As String
        Public Property SUBCODENAME As String
        Public Property CODEMATLNAME As String
        Public Property DESIGN As M_DESIGN
    End Class
    Public Class M_DESIGN
        Public Property C_FC As Single
        Public Property bLAMBDA As Boolean
        Public Property C_FCI As Single      '[PRESTRESS] : compressive strength at temporary stage
        Public Property bTRANSFER As Boolean
        Public Property dTRANSFERFCI As Single
    End Class
    ''' <summary>
    ''' DESIGN here is M_DESIGN1, which has no bTRANSFER or dTRANSFERFCI, so those keys under DATA2
    ''' are dropped on read and never written.
    ''' </summary>
    Public Class M_DATA2
        Public Property CODENAME As String
        Public Property SUBCODENAME As String
        Public Property CODEMATLNAME As String
        Public Property DESIGN As M_DESIGN1
    End Class
    Public Class M_DESIGN1
        Public Property C_FC As Single
        Public Property bLAMBDA As Boolean
        Public Property C_FCI As Single      '[PRESTRESS] : compressive strength at temporary stage

    End Class

    ''' <summary>
    ''' Each array stays Nothing when its key is absent and is zero-length for an empty JSON array,
    ''' so callers must handle both cases.
    ''' </summary>
    Public Class M_SELECT
        Public Property NODE_LIST As Integer()
        Public Property ELEM_LIST As Integer()
    End Class

    ''' <summary>
    ''' One reaction row: a node key and a case or combination name with six Single force and moment
    ''' components.
    ''' </summary>
    Public Class M_REAC_TB
        Public Property NODEKEY As Integer
        Public Property LCOMNAME As String
        Public Property FX As Single
        Public Property FY As Single
        Public Property FZ As Single
        Public Property MX As Single
        Public Property MY As Single
        Public Property MZ As Single

    End Class

    ''' <summary>
    ''' One displacement row, keyed the same way as a reaction row, with three translations and
    ''' three rotations as Single.
    ''' </summary>
    Public Class M_DISP_TB
        Public Property NODEKEY As Integer
        Public Property LCOMNAME As String
        Public Property DX As Single
        Public Property DY As Single
        Public Property DZ As Single
        Public Property RX As Single
        Public Property RY As Single
        Public Property RZ As Single

    End Class


End Module
