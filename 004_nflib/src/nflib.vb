' Holds the library's process-wide state and data types. The nflib class keeps option, folder,
' server and licence values in Shared members, so every caller reads and writes one copy without
' making an instance. opts and dxfOpts keep user settings in public fields marked Serializable,
' and opts is also shaped for XmlSerializer, which writes public fields and skips any tagged
' XmlIgnore. RSAResult wraps one byte array and builds its text forms again on every read. The
' modules keep shared encoding, loading and translation fields.
Imports System.Data.OleDb
Imports System.Net.Http
Imports System.Text
Imports System.Xml.Serialization

''' <summary>
''' Every member is Shared, so each value lasts for the whole process and is seen by every thread,
''' with no locking.
''' </summary>
Public Class nflib
#Region "VARIABLES"

    ''' <summary>
    ''' Starts as Nothing, so reading any field through opt needs it assigned first.
    ''' </summary>
    Public Shared opt As opts
    Public Shared optFile As String
    Public Shared volLic As String
    Public Shared encStr As String
    Public Shared cloudStr As String
    Public Shared stringaLic As String


    ''' <summary>
    ''' Const values are copied into the assemblies that use them, so changing version or patchLevel
    ''' needs those assemblies rebuilt too.
    ''' </summary>
    Public Const version As Double = 2.5
    Public Const patchLevel As Integer = 4


    Public Shared datadir As String

    Public Shared verdir As String
    Public Shared desdir As String
    Public Shared BIMdir As String
    Public Shared macrodir As String
    Private Shared _lastRead As Date
    Public Shared procedureFile As String
    Public Shared AnLog As String

    Private Shared _restDll As restlic
    Private Shared _pathList As List(Of String)
    Private Shared _remoteVersion As Double

    Public Shared Property libPath As String
    Public Shared serverList As List(Of String)
    Public Shared siteSrv As String
    Public Shared updSrv As String
    Public Shared ptcSrv As String
    Public Shared modSrv As String
    Public Shared typeSrv As Int32

#Region "Costructor"

#End Region

#End Region

    ''' <summary>
    ''' The explicit values 0 to 3 let a unit be stored or compared as a plain integer. Inside nflib
    ''' this name hides Microsoft.VisualBasic.DateInterval, so code that wants that enum must
    ''' qualify it.
    ''' </summary>
    Public Enum DateInterval As Int32
        Day = 0
        Hour = 1
        Minute = 2
        Second = 3
    End Enum

End Class
Public Module loadingHelper
    Public asciiEnc As Encoding
    Friend _loadingKey As String

    Public disWC As Boolean
End Module
Public Class Keypair
    Public Property Publickey As String
    Public Property Privatekey As String
End Class
Public Class RSAResult
    ''' <summary>
    ''' If _bt is Nothing, AsBytes returns Nothing and the other two properties throw
    ''' ArgumentNullException.
    ''' </summary>
    Private _bt() As Byte

#Region "Properties"

    ''' <summary>
    ''' Returns the array itself, so a caller that changes its bytes also changes what AsString and
    ''' AsBase64String return later.
    ''' </summary>
    Public ReadOnly Property AsBytes() As Byte()
        Get
            Return _bt
        End Get
    End Property
    ''' <summary>
    ''' ASCII decoding is lossy: any byte above 127, such as 200, becomes "?", so this text cannot
    ''' be turned back into the same bytes.
    ''' </summary>
    Public ReadOnly Property AsString As String
        Get
            Return System.Text.Encoding.ASCII.GetString(_bt)
        End Get
    End Property
    ''' <summary>
    ''' Keeps every byte and can be decoded back: each 3 bytes become 4 characters, so 256 bytes
    ''' give 344 characters.
    ''' </summary>
    Public ReadOnly Property AsBase64String As String
        Get
            Return Convert.ToBase64String(_bt)
        End Get
    End Property

#End Region

#Region "Constructor"

    Public Sub New(bt() As Byte)
        _bt = bt
    End Sub

#End Region

End Class
Public Class restlic
    Dim sn As String


End Class
Public Module LanguageTransl
    ''' <summary>
    ''' A two-level lookup in which the outer key picks an inner table and the inner key maps one
    ''' string to another. Reading a missing key through the indexer throws KeyNotFoundException,
    ''' and TryGetValue avoids that.
    ''' </summary>
    Private languageDict As Dictionary(Of String, Dictionary(Of String, String))
    Public destinationLanguage As String

    Public originalLanguage As String


End Module
Public Class Windows1252Encoding
    Inherits Encoding

    ''' <summary>
    ''' Shared and ReadOnly, so this 32-entry table is built once per process and shared by every
    ''' instance.
    ''' </summary>
    Private Shared ReadOnly _extendedCharacters() As Char = {ChrW(&H20AC), ChrW(&H0081), ChrW(&H201A), ChrW(&H0192), ChrW(&H201E), ChrW(&H2026), ChrW(&H2020), ChrW(&H2021), ChrW(&H02C6), ChrW(&H2030), ChrW(&H0160), ChrW(&H2039), ChrW(&H0152), ChrW(&H008D), ChrW(&H017D), ChrW(&H008F), ChrW(&H0090), ChrW(&H2018), ChrW(&H2019), ChrW(&H201C), ChrW(&H201D), ChrW(&H2022), ChrW(&H2013), ChrW(&H2014), ChrW(&H02DC), ChrW(&H2122), ChrW(&H0161), ChrW(&H203A), ChrW(&H0153), ChrW(&H009D), ChrW(&H017E), ChrW(&H0178)}

    Public Overrides Function GetByteCount(chars() As Char, index As Integer, count As Integer) As Integer
        Return count
    End Function

    ''' <summary>
    ''' Bytes 0x80-0x9F come from the table, every other char up to 0xFF is its own byte, and a
    ''' char with no byte is written as "?".
    ''' </summary>
    Public Overrides Function GetBytes(chars() As Char, charIndex As Integer, charCount As Integer, bytes() As Byte, byteIndex As Integer) As Integer
        For i As Integer = 0 To charCount - 1
            Dim c As Char = chars(charIndex + i)
            Dim code As Integer = AscW(c)
            Dim pos As Integer = Array.IndexOf(_extendedCharacters, c)
            If pos >= 0 Then
                bytes(byteIndex + i) = CByte(&H80 + pos)
            ElseIf code < &H80 OrElse (code >= &HA0 AndAlso code <= &HFF) Then
                bytes(byteIndex + i) = CByte(code)
            Else
                bytes(byteIndex + i) = AscW("?"c)
            End If
        Next
        Return charCount
    End Function

    Public Overrides Function GetCharCount(bytes() As Byte, index As Integer, count As Integer) As Integer
        Return count
    End Function

    Public Overrides Function GetChars(bytes() As Byte, byteIndex As Integer, byteCount As Integer, chars() As Char, charIndex As Integer) As Integer
        For i As Integer = 0 To byteCount - 1
            Dim b As Byte = bytes(byteIndex + i)
            chars(charIndex + i) = If(b >= &H80 AndAlso b <= &H9F, _extendedCharacters(b - &H80), ChrW(b))
        Next
        Return byteCount
    End Function

    Public Overrides Function GetMaxByteCount(charCount As Integer) As Integer
        Return charCount
    End Function

    Public Overrides Function GetMaxCharCount(byteCount As Integer) As Integer
        Return byteCount
    End Function

End Class
<Serializable()> Public Class dxfOpts
    Public globalUnits As String
    Public barUnits As String
    Public barTextSize As Decimal
    Public dimUnits As String
    ''' <summary>
    ''' UInt32 rules out a negative count of decimal places.
    ''' </summary>
    Public dimDecimals As UInt32
    Public dimTextSize As Decimal
    ''' <summary>
    ''' Decimal holds these lengths exactly in base 10, so 0.1 stays 0.1 through arithmetic and
    ''' serialization.
    ''' </summary>
    Public bendAnchorLength As Decimal
    Public hoopAnchorLength As Decimal
    Public lapSpliceLength As Decimal
End Class

<Serializable()> Public Class opts
    Public backC As Int32
    Public nodeC As Int32
    Public selNodeC As Int32
    Public nodeLink As Int32
    Public lineC As Int32
    Public selLineC As Int32
    Public quadC As Int32
    Public selQuadC As Int32
    Public solidC As Int32
    Public selSolidC As Int32
    Public elemBorderC As Int32
    Public viewTextC As Int32
    Public nodeTextC As Int32
    Public elemTextC As Int32
    Public panRotate As Int32
    Public springC As Int32
    Public selSpringC As Int32
    Public massesC As Int32
    Public hingesC As Int32
    Public restraintsC As Int32
    Public releasesC As Int32
    Public constraintsC As Int32
    Public highelemC As Int32
    ''' <summary>
    ''' Excluded from both binary and XML serialization, so any opts read back from storage has read
    ''' set to False.
    ''' </summary>
    <NonSerialized()> <XmlIgnore()> Public read As Boolean
    Public origin As Boolean
    Public axes As Boolean
    Public fillDiag As Boolean
    Public font As String
    Public ftSize As Integer
    Public nodesize As Int32
    Public anim As Integer
    Public geomAccuracy As UInt32
    Public perspective As Boolean
    Public transparency As Boolean
    Public oldSelection As Boolean
    Public aliasing As Int32
    Public lastAct() As Char
    Public solverTag As Int32
    Public saveRes As Boolean
    Public OsFullPath As String
    Public CxFullPath As String
    Public OOFEMop As OoModel.OOFEMopts
    Public readVA As Boolean
    Public username As String
    ''' <summary>
    ''' Has no initializer, so it is Nothing on a new opts until a list is assigned.
    ''' </summary>
    Public recentFs As List(Of String)
    Public localeL As String
    Public lic() As Char
    Public pKey() As Char
    Public eDt() As Char
    Public ooTemp As String
    Public UpdStart As Boolean
    Public autosave As Int32
    Public wallMesh As Decimal
    Public IfcWallMesh As Decimal
    Public writeTemp As Boolean
    Public useThreads As Boolean
    Public openSafeMode As Boolean
    Public wallPre As String
    Public keepCols As Boolean
    Public dxfOpts As dxfOpts
    Public IOMpath As String
    Public IOMis20_1 As Boolean
    Public IOMcode As String
    Public IOMrot90LCS As Boolean
    Public NAccuracy As Int32
    Public fiberSect As Boolean
    Public nIntPts As Int32
    Public tensileRC As Boolean
    Public OSGaussPts As Boolean
    Public OSsect3D As Boolean
    Public OSuseHinges As Boolean
    Public OSwriteSvars As Boolean
    Public OSdiagrams As Boolean
    Public OSmodalProp As Boolean
    Public macroTypes As List(Of String)
    Public macroChildRes As Boolean
    Public sofistikPath As String
    Public createGENsc As Boolean
    Public saveOpt As Boolean
    Public zoomCurs As Double
    Public outputStations As Int32
    Public IFCformat As Int32
    Public includeIfcStr As Boolean
    Public useIfcWallMesh As Boolean
    Public IfcBeamOffset As Boolean
    Public activeDef As Boolean
    Public floorTol As Int32
    Public restAPI As Boolean
    Public restMidas As String
    Public restMidasPrg As String
    Public check_ReducedLC As Boolean
    Public maxConcResCache As Int32
    Public refineConcResCalc As Boolean
End Class
