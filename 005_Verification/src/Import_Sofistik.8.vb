' Declares the binary record layouts used to read a structural model from native memory. Each
' Private structure holds 4-byte Integer and Single fields, and one record holds 8-byte Doubles.
' Fixed-length arrays are marked ByValArray with a SizeConst, so the interop marshaler embeds them
' inline rather than as pointers. None of the structures has methods, and the field order is the
' byte order: a buffer copied into one of these types is read from offset zero onward, and
' inserting, removing, reordering or retyping a field moves every offset after it. Three records
' embed fixed arrays of other records by value, so their size depends on the inner record. Because
' every type is Private, only code inside this module can create or read them.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

Partial Public Module Import_Sofistik

#Region "NITM01, group 01, types 001-999"

#End Region

#Region "NITM02, group 02, types 001-999"

#End Region

#Region "NITM03, group 03, types 001-999"

#End Region

#Region "NITM04, group 04, types 001-999"

#End Region

#Region "NITM05, group 05, types 001-999"

#End Region

#Region "NITM06, group 06, types 001-999"

#End Region

#Region "NITM07, group 07, types 001-999"

#End Region

#Region "NITM08, group 08, types 001-999"

#End Region

#Region "NITM09, group 09, types 001-999"

#End Region

#Region "NITM10, group 10, beam types 001-999"

#End Region

#Region "NITM11, group 11, types 001-999"

#End Region


#Region "NITM13, group 13, types 001-999"

#Region "struct sZOR_FELD"
    ''' <summary>
    ''' This record is declared Sequential explicitly, which is also the layout Visual Basic gives
    ''' the other structures here by default. Six Integers (24 bytes) come first, then only Singles.
    ''' Every field is 4 bytes wide, so there is no padding: 24 + four two-Single arrays (32) + four
    ''' scalars (16) + five two-Single arrays (40) + two six-Single arrays (48) = 160 bytes, forty
    ''' 4-byte slots. Each two-element array is read as two consecutive Singles, with index 0 at the
    ''' lower address.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Private Structure sZOR_FELD                       'sofistik struct sZOR_FELD a
        '  sofistik struct sZOR_FELD a
        Public pgg As Integer   'long pknfl
        Public pgh As Integer   'long pklfl
        Public pgi As Integer   'long pkken
        Public pgj As Integer   'long pkmain
        Public pgk As Integer   'long pkundf
        Public pgl As Integer   'long pkznum
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgm() As Single   'float  pkzmom[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgn() As Single   'float  pkzmgd[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgo() As Single   'float  pkznel[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgp() As Single   'float  pkznez[2]
        Public pgq As Single   'float  pkthst
        Public pgr As Single   'float  pkthgl
        ' oben Basisfelder Lastfall
        Public pgs As Single   'float  pkcosp
        Public pgt As Single   'float  pkcost
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgu() As Single   'float  pkfeld[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgv() As Single   'float  pkflat[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgw() As Single   'float  pkfenx[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgx() As Single   'float  pkmcrx[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pgy() As Single   'float  pkvcr[2]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public pgz() As Single   'float  pksgmx[6]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public pha() As Single   'float  pkthx[6]
    End Structure

#End Region

#Region "struct sTYP_BST"
    ''' <summary>
    ''' One Integer followed by an inline block of 255 Integers gives 256 slots, exactly 1024 bytes.
    ''' The marshaler copies all 255 entries on every read whatever the leading Integer holds,
    ''' because nothing in the layout ties the array length to it.
    ''' </summary>
    Private Structure sTYP_BST
        Public mgt As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public mgu() As Integer
    End Structure
#End Region

#Region "struct sAUFLAGER"
    ''' <summary>
    ''' Three Integers and a 17-Integer inline array make 80 bytes. The same 17-Integer block recurs
    ''' in several records below, and its offset is four times the number of 4-byte fields before
    ''' it, here 3 × 4 = 12.
    ''' </summary>
    Private Structure sAUFLAGER
        Public izd As Integer
        Public ize As Integer
        Public izf As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public izg() As Integer
    End Structure
#End Region

#Region "struct sGESCHOSS"
    ''' <summary>
    ''' Two Integers, three Singles, a 10-Single array, two more Singles and a 30-Single array make
    ''' 47 slots of 4 bytes, 188 bytes in all. The 30-element block starts at offset 8 + 12 + 40 + 8
    ''' = 68.
    ''' </summary>
    Private Structure sGESCHOSS
        Public odq As Integer
        Public odr As Integer
        Public ods As Single
        Public odt As Single
        Public odu As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)>
        Public odv() As Single
        Public odw As Single
        Public odx As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)>
        Public ody() As Single
    End Structure
#End Region

#Region "struct sKNOTEN_TRAGWERK"
    ''' <summary>
    ''' Six Integers and then the 17-Integer block make 23 slots or 92 bytes, and the block begins
    ''' at offset 24.
    ''' </summary>
    Private Structure sKNOTEN_TRAGWERK
        Public hux As Integer
        Public huy As Integer
        Public huz As Integer
        Public hva As Integer
        Public hvb As Integer
        Public hvc As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public hvd() As Integer
    End Structure
#End Region

#Region "struct sKNOTEN"
    ''' <summary>
    ''' Three Integers, seven Singles, one Integer and a 17-Integer block make 28 slots, 112 bytes.
    ''' The seven fields after the first three Integers are declared Single, so each takes 4 bytes.
    ''' The Integer after them therefore sits at offset 12 + 28 = 40, and the array starts at 44.
    ''' </summary>
    Private Structure sKNOTEN
        Public kpr As Integer
        Public kps As Integer
        Public kpt As Integer   'long  pkfela
        Public kpu As Single   'double  pkx
        Public kpv As Single   'double  pky
        Public kpw As Single   'double  pkz
        Public kpx As Single   'double  pkphix
        Public kpy As Single   'double  pkphiy
        Public kpz As Single   'double  pkphiz
        Public kqa As Single   'double  pkphiy
        Public kqb As Integer   'long  pkfelb
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public kqc() As Integer
    End Structure
#End Region

#Region "struct sKNOT_INF"
    ''' <summary>
    ''' This record is 16 bytes: one Integer, one Single, and a two-Single array read as consecutive
    ''' values at offsets 8 and 12.
    ''' </summary>
    Private Structure sKNOT_INF
        Public kny As Integer
        Public knz As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public koa() As Single
    End Structure
#End Region

#Region "struct sSPRING_REL"
    ''' <summary>
    ''' Four Integers followed by 1022 Singles give 1026 slots, 4104 bytes, with the array starting
    ''' at offset 16. The leading Integers do not shrink the record, so reading one record copies
    ''' all 1022 values.
    ''' </summary>
    Private Structure sSPRING_REL
        Public jop As Integer   'pktyp
        Public joq As Integer   '//type: 1 3D, 2 plane x-y
        Public jor As Integer   'pknfl // number of stiffnesses (1,3,6 (2)) read
        Public jos As Integer   'pklfl // number of displacements
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1022)>
        Public jot() As Single  'long  pknpc
    End Structure
#End Region

#Region "AQUA03, struct sKNTH"
    ''' <summary>
    ''' Integer, Single, Integer make 12 bytes, with the Single at offset 4 between the two
    ''' Integers. Swapping the field order would silently reinterpret the bits rather than fail.
    ''' </summary>
    Private Structure sKNTH
        Public kot As Integer   'long  pknr
        Public kou As Single   'float  pkh
        Public kov As Integer   'long  pkpt
    End Structure
#End Region

#Region "AQUA04, Struct sKSPR"
    ''' <summary>
    ''' Four Integers, one Single, a three-Single array and five Singles make 13 slots, 52 bytes.
    ''' The array occupies offsets 20 to 31, and the next Single begins at 32.
    ''' </summary>
    Private Structure sKSPR
        Public qqj As Integer   'long  pkk
        Public qqk As Integer   'long  pkkk
        Public qql As Integer   'long  pkh1
        Public qqm As Integer   'long  pkh2
        Public qqn As Single   'float  pkv
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public qqo() As Single  'float  pklu[3]
        Public qqp As Single   'float  pklo
        Public qqq As Single   'float  pklu
        Public qqr As Single   'float  pkkz
        Public qqs As Single   'float  pksp
        Public qqt As Single   'float  pkkf
    End Structure
#End Region

#Region "struct sFLAECHE"
    ''' <summary>
    ''' One Integer is followed by three three-Single arrays, each pair of arrays separated by two
    ''' scalar Singles: 14 slots or 56 bytes. The arrays sit at offsets 4, 24 and 44. In this record
    ''' a name note sits above the field it belongs to.
    ''' </summary>
    Private Structure sFLAECHE
        Public qwo As Integer
        'float  pppp[3]; // points 1 to 3; 3 considered 2x
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public qwp() As Single
        Public qwq As Single
        'float  pbre;
        Public qwr As Single
        'float  pdic[3]; // direction of intersection line with current layer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public qws() As Single
        Public qwt As Single
        'float  pdhe;
        Public qwu As Single
        'float  pkeg[3];
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public qwv() As Single

        '//intern computed
    End Structure
#End Region

#Region "struct sTYP_WND"
    ''' <summary>
    ''' Two Integers and six Singles make 32 bytes. Every field is 4 bytes, so each offset is four
    ''' times the field's zero-based position, and the last Single is at 28.
    ''' </summary>
    Private Structure sTYP_WND
        Public mul As Integer
        Public mum As Integer
        Public mun As Single
        Public muo As Single
        Public mup As Single
        Public muq As Single
        Public mur As Single
        Public mus As Single
    End Structure
#End Region

#End Region

#Region "NITM14, group 14, types 001-999"

#Region "struct sFELD_1D"
    ''' <summary>
    ''' This record has 31 fields of 4 bytes, 124 bytes in all: three Integers, then 28 Singles
    ''' split by the inline notes into two runs of 14. With no arrays, any field's offset is four
    ''' times its position; for example, the first Single after the second note is at 3×4 + 14×4 =
    ''' 68.
    ''' </summary>
    Private Structure sFELD_1D    'Sofistik struct sFELD_1D r

        '  sofistik struct sFELD_1D d
        Public kbs As Integer
        Public kbt As Integer
        Public kbu As Integer   'long pkeps // ready settings, st bar, stiffner, wall, etc. (special Wall above)
        Public kbv As Single   'float pkemy
        Public kbw As Single   'float pkemz
        Public kbx As Single   'float pkryz
        Public kby As Single   'float pkfyz
        Public kbz As Single   'float pkfziu
        Public kca As Single   'float pkfzio
        Public kcb As Single   'float pkppa
        Public kcc As Single   'float pkppe
        Public kcd As Single   'float pkjmu
        Public kce As Single   'float pkjmo
        Public kcf As Single   'float pkqva
        Public kcg As Single   'float pkqve0
        Public kch As Single   'float pkax
        Public kci As Single   'float pkqve1
        ' bis hier Stabanschlu
        ' ab hier Einheitsst
        Public kcj As Single   'float pkphiy
        Public kck As Single   'float pkphiz
        Public kcl As Single   'float pkga
        Public kcm As Single   'float pkvl
        Public kcn As Single   'float pkemw
        Public kco As Single   'float pkhst
        Public kcp As Single   '//pkkst
        Public kcq As Single   'float pkrho
        Public kcr As Single   '//pkcyy
        Public kcs As Single   '//pkcyz
        Public kct As Single   'float pkt
        'pqm: sofistik CLASS CBasis m_pBasis
        Public kcu As Single
        Public kcv As Single   '//pkvel
        Public kcw As Single   'float pksigr  !! deviation of fy or fi
        'Ende pqm
    End Structure
#End Region

#End Region

#Region "NITM15, group 15, types 001-999"

#Region "struct sLINIEN_LINK"
    ''' <summary>
    ''' Three Integers and then three Singles make 24 bytes, with the Singles starting at offset 12.
    ''' </summary>
    Private Structure sLINIEN_LINK
        Public pkz As Integer   'pnlst1
        Public pla As Integer   'pnlst2
        Public plb As Integer   'pnlst3
        Public plc As Single    'pcrx    // if applicable, coordinates for auto generated links
        Public pld As Single    'pcry    // if applicable, coordinates for auto generated links
        Public ple As Single    'pcrz    // if applicable, coordinates for auto generated links
    End Structure

#End Region

#End Region

#Region "NITM16, group 16, types 001-999"

#End Region

#Region "NITM17, group 17, types 001-999"

#End Region

#Region "NITM18, group 18, types 001-999"

#Region "struct sORT"
    ''' <summary>
    ''' Two Integers make 8 bytes, the same size as the Integer-and-Single record further down.
    ''' </summary>
    Private Structure sORT
        Public kyg As Integer
        Public kyh As Integer
    End Structure
#End Region

#End Region

#Region "NITM19, group 19, types 001-999"

#Region "struct sFELD_SCHALE"
    ''' <summary>
    ''' This record is 31 slots, 124 bytes. Twelve Integers come first: a scalar, a four-Integer
    ''' array, three scalars and another four-Integer array, filling offsets 0 to 47. Singles follow
    ''' from offset 48: arrays of 3 and 5, two scalars, and a nine-Single array starting at 48 + 12
    ''' + 20 + 8 = 88.
    ''' </summary>
    Private Structure sFELD_SCHALE
        Public pmk As Integer   'pknr
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public pml() As Integer   'pnpun[4] // Punkten
        Public pmm As Integer    '// settings of edges (modified from 3 to 4 directions
        Public pmn As Integer   'pnmat
        Public pmo As Integer   'pnref
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public pmp() As Integer   'pnelc[4]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public pmq() As Single   'pnemx[3]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public pmr() As Single   'pnrxz[5]
        Public pms As Single   'pksecr
        Public pmt As Single   'pkthxz
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public pmu() As Single   'pkavz[9]
    End Structure
#End Region

#Region " Struct r_GLSchale: r_GL"

    ''' <summary>
    ''' Four scalar Integers and two three-Single arrays make 40 bytes, with the arrays at offsets
    ''' 16 and 28.
    ''' </summary>
    Private Structure abf
        ' "static" sofistic variable entfernt um es 1:1 zu übernehmen
        ' Ebenso die "n-max-Elemente" welche auch aus der SOF variable entfernt wurden
        '  sofistik struct r_GLSchale r
        Public mhz As Integer  'nelc  //grundelement
        Public mia As Integer  'nelf[8]  // 8 Bereiche
        Public mib As Integer  'nowv   // fr Bereichsziffern
        Public mic As Integer  'nombv  // Belegung
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public mid() As Single 'em[3] // Volumen, Gravitation und Temperatur (Grundelement)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public mie() As Single
    End Structure
#End Region

#End Region

#Region "NITM20, group 20, types 001-999"

#End Region

#Region "NITM21"

#End Region

#Region "NITM22"

    ''' <summary>
    ''' Six Integers and then five Singles make 44 bytes. The field names skip from maf to mah,
    ''' which has no effect on the layout because only declaration order and type decide offsets, so
    ''' mah sits at offset 24.
    ''' </summary>
    Private Structure aaf
        Public maa As Integer  'pktyp  //Laeng ! Infinite: maa aktive, -maa inaktiv; &10000=Zwangverformung
        Public mab As Integer  'pkodp  //sysP1 /sysP2 // Nummer vom Bezugsystem (Positiv keine Umrechnung)
        Public mac As Integer  'pkkfl  // A2=EA
        Public mad As Integer  'pkefk  // Kennziffer von E1=EI2
        Public mae As Integer  'pknrl1   // erklrungsbedrftig---------
        Public maf As Integer  'pknrl2        // -----------------------------------
        Public mah As Single  'pky
        Public mai As Single  'pkz
        Public maj As Single  'pkcosp  'pkfi
        Public mak As Single  'pkcost
        Public mal As Single  'pkvel
    End Structure

#End Region

#Region "NITM23"

#End Region

#Region "NITM24, types 001-999"

#End Region


#Region "NITM25, types 001-999"

    ''' <summary>
    ''' Five Integers, a 17-Integer block and one more Integer after it make 23 slots, 92 bytes. The
    ''' last Integer lies past the array at offset 20 + 68 = 88, so changing SizeConst here also
    ''' moves that field.
    ''' </summary>
    Private Structure lm
        Public hfz As Integer
        Public hga As Integer
        Public hgb As Integer
        Public hgc As Integer
        Public hgd As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public hge() As Integer
        Public hgf As Integer

    End Structure

#End Region

#Region "NITM26, group 26, types 001-999"

#Region "struct sEIGE"
    ''' <summary>
    ''' Four Integers, one Single, a three-Single array and five Singles make 13 slots, 52 bytes.
    ''' The array occupies offsets 20 to 31, and the five trailing Singles run from 32 to 51.
    ''' </summary>
    Private Structure sEIGE 'prot = 147
        Public qpd As Integer   'pkkno
        Public qpe As Integer   'pktr[0]
        Public qpf As Integer   'pktr[1]
        Public qpg As Integer   'pktr[2]
        Public qph As Single   'pgew
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public qpi() As Single   'pkckg_123 // Schwerpunkt aus Geometrie
        Public qpj As Single   'pim1
        'float pimty
        Public qpk As Single
        'float pimtx
        Public qpl As Single
        'pimtz
        Public qpm As Single
        'float    pimsyz
        Public qpn As Single
    End Structure
#End Region

#End Region

#Region "NITM28"

#End Region

#Region "NITM31, group 31, types 001-999"

#Region "struct sBETO"
    ''' <summary>
    ''' Seven Integers (28 bytes) come first, then thirteen scalar Singles in groups of three, five
    ''' and five, a three-Single array and a 16-Integer array: 39 slots, 156 bytes. Contiguous
    ''' scalars of one 4-byte type marshal to the same bytes as an inline array of that type, so the
    ''' scalar groups read the data the notes list as arrays. The first Single is at offset 28, the
    ''' three-Single array at 28 + 52 = 80, and the Integer array at 92.
    ''' </summary>
    Private Structure sBETO
        Public ljy As Integer
        Public ljz As Integer
        Public lka As Integer
        Public lkb As Integer
        Public lkc As Integer
        Public lkd As Integer
        Public lke As Integer
        'float  bezei[3] Bezeichnung
        Public lkf As Single
        Public lkg As Single
        Public lkh As Single
        'float  diagr[5] // Material in Param., Parabella etc
        Public lki As Single
        Public lkj As Single
        Public lkk As Single
        Public lkl As Single
        Public lkm As Single
        'float  diagp[5] // 23 Punkte
        Public lkn As Single
        Public lko As Single
        Public lkp As Single
        Public lkq As Single
        Public lkr As Single
        'float  fe[3] // Betonteilsicherheiten
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public lks() As Single
        'long   parr[16] // pztre
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)>
        Public lkt() As Integer
    End Structure
#End Region

#End Region

#Region "NITM31, group 31"

#Region "struct sTXTN"
    ''' <summary>
    ''' Five Integers, 29 scalar Singles, seven more Singles and two six-Single arrays make 53
    ''' slots, 212 bytes. The scalar names jump from phh to phj, which changes nothing in the
    ''' layout. The two arrays start at offsets 20 + 36×4 = 164 and 188.
    ''' </summary>
    Private Structure sTXTN
        ' sofistik struct sTXTN f
        Public phb As Integer   'pknr
        Public phc As Integer   'pkut
        Public phd As Integer
        Public phe As Integer
        Public phf As Integer
        Public phg As Single
        Public phh As Single
        Public phj As Single
        Public phk As Single
        Public phl As Single
        Public phm As Single
        Public phn As Single
        Public pho As Single
        Public php As Single
        Public phq As Single
        Public phr As Single
        Public phs As Single
        Public pht As Single
        Public phu As Single    'pkrohm
        Public phv As Single
        Public phw As Single
        Public phx As Single
        Public phy As Single
        Public phz As Single
        Public pia As Single
        Public pib As Single
        Public pic As Single   'pks0b
        Public pid As Single   'pkdrbt direction of reinforcements
        Public pie As Single   'pks0t
        Public pif As Single   'pkdrt
        Public pig As Single   'pksbwb 
        Public pih As Single   'pksbwt
        Public pii As Single   'pkssb 
        Public pij As Single   'pksil
        'pTXTN->template<TCh> crack(TCh x, const TRbd& rbd, int nr) const
        Public pik As Single
        Public pil As Single
        Public pim As Single
        Public pin As Single
        Public pio As Single
        Public pip As Single
        Public piq As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public pir() As Single  'pkzsvb 
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public pis() As Single  'pkzsvt

    End Structure
#End Region

#End Region

#Region "NITM32, group 32, types 001-999"

#Region "struct sMATE"
    ''' <summary>
    ''' Nine Integers, a seven-Integer array at offset 36 and two more Integers make 18 Integers, 72
    ''' bytes. The final two fields lie after the array, at offsets 64 and 68.
    ''' </summary>
    Private Structure sMATE    'static sofistik struct sMATE r
        'Materialverknpfung
        Public hfn As Integer
        Public hfo As Integer
        Public hfp As Integer
        Public hfq As Integer
        Public hfr As Integer
        Public hfs As Integer
        Public hft As Integer
        Public hfu As Integer
        Public hfv As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public hfw() As Integer
        Public hfx As Integer
        Public hfy As Integer
    End Structure
#End Region

#End Region

#Region "NITM33, group 33, types 001-999"

#Region "struct sDUEB"
    ''' <summary>
    ''' Four Integers, a 12-Single array at offset 16 and a four-Single array at offset 64 make 80
    ''' bytes in all.
    ''' </summary>
    Private Structure sDUEB ' NITM33 'drue = 155
        Public lmy As Integer
        Public lmz As Integer   'pkfela
        Public lna As Integer
        Public lnb As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public lnc() As Single  'pgel[] (Layer Name, thickness?,...)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public lnd() As Single  'pgrt[] (Lineare Temperaturvorgabe)
    End Structure
#End Region

#End Region

#Region "NITM38, group 38, types 001-999"

#Region "struct sBIEg"
    ''' <summary>
    ''' Four Singles and no Integer make 16 bytes, at offsets 0, 4, 8 and 12.
    ''' </summary>
    Private Structure sBIEg 'NITM38 'pmbiegel not found
        Public jyp As Single    'pmbie
        Public jyq As Single    'pmmz
        Public jyr As Single    'pm_dia
        Public jys As Single
    End Structure
#End Region

#End Region

#Region "NITM40, group 40, types 001-999"

#Region "struct sRIPS"
    ''' <summary>
    ''' One Integer, three Singles and a six-Single array starting at offset 16 make 40 bytes.
    ''' </summary>
    Private Structure sRIPS
        Public ouy As Integer   'pkmat
        Public ouz As Single    'pky0
        Public ova As Single    'pkz0
        Public ovb As Single    'pkz
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public ovc() As Single   'pkdart
    End Structure
#End Region

    ''' <summary>
    ''' This is the only record with Doubles. The two leading Integers fill exactly 8 bytes, so the
    ''' first Double lands on an 8-byte boundary at offset 8 without padding. Four three-Double
    ''' arrays follow at 16, 40, 64 and 88, ending at 112 bytes. Removing one leading Integer would
    ''' make default packing insert four padding bytes before the Double instead of shifting it to
    ''' offset 4.
    ''' </summary>
    Private Structure op
        Public iea As Integer
        Public ieb As Integer
        Public iec As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public ied() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public iee() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public ief() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public ieg() As Double
    End Structure

    ''' <summary>
    ''' Two Integers and a 128-Single array at offset 8 make 130 slots, 520 bytes.
    ''' </summary>
    Private Structure ob
        Public hzs As Integer
        Public hzt As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)>
        Public hzu() As Single
    End Structure

    ''' <summary>
    ''' The brackets escape the reserved word To, and any reference to this type needs them as well.
    ''' One Integer, two Singles and a four-Single array at offset 12 make 28 bytes.
    ''' </summary>
    Private Structure [to]
        Public jya As Integer
        Public jyb As Single
        Public jyc As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public jyd() As Single
    End Structure

    ''' <summary>
    ''' Three Integers and a 124-Single array at offset 12 make 127 slots, 508 bytes.
    ''' </summary>
    Private Structure abo
        Public mkp As Integer
        Public mkq As Integer
        Public mkr As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=124)>
        Public mks() As Single
    End Structure

    ''' <summary>
    ''' Six Integers and then sixteen Singles make 22 slots, 88 bytes. With no arrays, each offset
    ''' is four times the field's zero-based position, so the last Single is at 84.
    ''' </summary>
    Private Structure ack
        Public mst As Integer
        Public msu As Integer
        Public msv As Integer
        Public msw As Integer
        Public msx As Integer
        Public msy As Integer
        Public msz As Single
        Public mta As Single
        Public mtb As Single
        Public mtc As Single
        Public mtd As Single
        Public mte As Single
        Public mtf As Single
        Public mtg As Single
        Public mth As Single
        Public mti As Single
        Public mtj As Single
        Public mtk As Single
        Public mtl As Single
        Public mtm As Single
        Public mtn As Single
        Public mto As Single
    End Structure

    ''' <summary>
    ''' One Integer and one Single make 8 bytes.
    ''' </summary>
    Private Structure aiw
        Public qcq As Integer
        Public qcr As Single
    End Structure

#End Region


#Region "SOP01, group 01, types 001-999"

#End Region

#Region "SOF02"
#End Region

#Region "SOF03, group 03, types 001-999 - Laststellungen"
#Region "tastruct sSTELL"

    ''' <summary>
    ''' Three Integers and an inline array of 9999 Integers make 10002 slots, 40008 bytes. The
    ''' marshaler copies the whole array on every read, however many entries a record uses, so the
    ''' native memory it reads from must span all 40008 bytes.
    ''' </summary>
    Private Structure sSTELL
        Public jqy As Integer   'pknr
        Public jqz As Integer   'pktlcd TLF-Schalter
        Public jra As Integer   'pknpos Anzahl Positionen       
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)>
        Public jrb() As Integer 'pkpos MAximal ZERO_NITM_QI_STELL_POS !!!!
    End Structure

#End Region

#End Region

#Region "SOF05, group 05, types 001-999 -Lastgruppen"

    ''' <summary>
    ''' One Integer, a 32-Integer array at offset 4 and a Single at offset 132 make 136 bytes.
    ''' </summary>
    Private Structure vx
        Public ksj As Integer   'pknr
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public ksk() As Integer 'pkvar[32]
        Public ksl As Single   'pkcstt
    End Structure

#End Region

#Region "SOnn, group 00, types 001-999"


#End Region

#Region "SOnn, group 50, types 001-999"

#End Region


#Region "SOF80"

#Region "struct sLASTELEMENTE"
    ''' <summary>
    ''' Two Integers, one Single, a 20-Integer array at offset 12 and a 30-Integer array at offset
    ''' 92 make 53 slots, 212 bytes. The record aem in the group 90 region has the same types in the
    ''' same order, so one buffer layout fits both.
    ''' </summary>
    Private Structure sLASTELEMENTE
        Public ocs As Integer   'pknr
        Public oct As Integer   'pktyp
        Public ocu As Single   'pcval
        'pcvar[NC_LUINP],   //variable loads?, NC_LUINP = 20
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)>
        Public ocv() As Integer
        'pikvar[NC_LUVAR];  //variable constant loads? NC_LUVAR = 30
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)>
        Public ocw() As Integer
    End Structure
#End Region

#End Region


#Region "SOF81, group 00, types 001-999 fr Randbedingungen, Symmetrien etc"

    ''' <summary>
    ''' Two Integers are followed by 127 agk records stored by value, not as pointers. Offset 8
    ''' satisfies any alignment up to the default 8-byte packing, so the array starts there, and the
    ''' record size is 8 plus 127 times the marshaled size of agk. Any change to agk is therefore
    ''' multiplied 127 times in this record.
    ''' </summary>
    Private Structure sRB_INP     'sRB_INP      
        Public pck As Integer                     'pknvar;     // anzahl der eingegebenen Randbedingungen
        Public pcl As Integer                     'pktypo;     // gesamttyp der eingegebenen randbedingungen (negativ bei unvollstndigen randbedingung)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=127)>
        Public pcm() As Import_Sofistik.agk       'pkrb[1];    // struktur in rbdata.h
    End Structure
#End Region


#Region "SOF85, group 85, types 001-999 - Armierungen"

#Region "struct sVERB"
    ''' <summary>
    ''' Eight Integers come first: a scalar, a four-Integer array and three scalars. Nineteen
    ''' Singles follow: a three-element array at offset 32, a five-element array at 44, two scalars
    ''' at 64 and 68, and a nine-element array at 72, for 108 bytes in all.
    ''' </summary>
    Private Structure sVERB
        Public mif As Integer   'Schwerpunktslinie
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public mig() As Integer 'Parameter // Knoten[4] 
        Public mih As Integer   'Material 
        Public mii As Integer   'Geometrie
        Public mij As Integer   'Breite, Hhe, startdicke
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public mik() As Single  'em[3] // Volumen, Gravitation und Temperatur
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public mil() As Single  'exyz[5] // Koordinaten x,y,z,phi,ez
        Public mim As Single    'thst, thgl
        Public mio As Single   'cosp, cost
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public mip() As Single  'avol[9]
    End Structure
#End Region

#Region "struct sBEWEH"
    ''' <summary>
    ''' One Integer and five Singles make 24 bytes.
    ''' </summary>
    Private Structure sBEWEH    'Im SOFISTIK 2021 auch in SOP nicht mehr vorhanden
        Public pzc As Integer   'pkodp
        Public pzd As Single    'pkbb
        Public pze As Single    'pkdb
        Public pzf As Single    'pkkfa
        Public pzg As Single    'pkefi
        Public pzh As Single    'pkvel
    End Structure

#End Region

#Region "struct sNICHTLINEARSTAB"
    ''' <summary>
    ''' One Integer and nine Singles make 40 bytes, with the Singles occupying offsets 4 through 39.
    ''' </summary>
    Private Structure sNICHTLINEARSTAB
        Public pqg As Integer  'pknr
        Public pqh As Single  'pkbb
        Public pqi As Single  'pkdb
        Public pqj As Single  'pkef0
        Public pqk As Single  'pkefdp
        Public pql As Single  'pksbet
        Public pqm As Single  'pkvel0
        Public pqn As Single  'pkvel
        Public pqo As Single  'pkfy
        Public pqp As Single  'pkew
    End Structure

#End Region

#Region "struct sLINIEN_NODES"


#Region "struct sGBIT"
    ''' <summary>
    ''' Four Integers and then twelve Singles make 64 bytes; the first Single is at offset 16 and
    ''' the last at 60.
    ''' </summary>
    Private Structure sGBIT    'Gurtbalken die auf Linien liegen Neu bei v2022
        Public luo As Integer   'pknr
        Public lup As Integer   'pkmood
        Public luq As Integer   'pknd1
        Public lur As Integer   'pkfl1
        Public lus As Single   'pkz1
        Public lut As Single   'pkdit1
        Public luu As Single   'pkdir1
        Public luv As Single   'pkexc1
        'pkcyy1 // FREMD !!!!
        Public luw As Single
        Public lux As Single   'pkrpdw1
        Public luy As Single   'pkrpdp1
        Public luz As Single   'pkr4w1
        Public lva As Single   'pkr4p1
        Public lvb As Single  'pqflb1 Flanschbreite
        Public lvc As Single   '//dr_z dr_y
        Public lvd As Single   'pqflp1 Flanschdicken
    End Structure
#End Region

#End Region


#Region "Added on 20.05.2015"

#Region "SOF84, group 84, types 001-999 Abscnitte"
    ''' <summary>
    ''' One Integer and eight Singles make 36 bytes. In this record the name note below each field
    ''' belongs to the field above it: there are nine notes for nine fields, the first one after the
    ''' Integer.
    ''' </summary>
    Private Structure ajz
        Public qtx As Integer
        'pinr;	//Minusindex
        Public qty As Single
        'pidx;	//Laenge fuer Lasteingabe
        Public qtz As Single
        'pidy; //Breite linear
        Public qua As Single
        'pidx2; //Breite quadratisch
        Public qub As Single
        'pidy2; //Laenge quadratisch
        Public quc As Single
        'piscw;	//Wichtungsfaktor
        Public qud As Single
        'piscx; //Vergroesserung Laenge
        Public que As Single
        'piscy; //Vergroesserung Breite
        Public quf As Single
        'piscdx; //Vergroesserung Laenge (nicht direkt veraenderbar)
    End Structure
#End Region

#Region "struct sVECT"
    ''' <summary>
    ''' Five Integers are followed by 256 la records embedded by value. The array starts at offset
    ''' 20 if la needs at most 4-byte alignment, or at 24 if it needs 8. The total size is that
    ''' start plus 256 times the size of la.
    ''' </summary>
    Private Structure sVECT    'Vektoren
        Public hdx As Integer
        Public hdy As Integer
        Public hdz As Integer
        Public hea As Integer
        Public heb As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
        Public hec() As Import_Sofistik.la
    End Structure
#End Region

#Region "struct sLINELOADS_DATA"
    ''' <summary>
    ''' One Integer and six Singles make 28 bytes, with the Singles from offset 4 to 27.
    ''' </summary>
    Private Structure sLINELOADS_DATA
        Public qwh As Integer   'pknr
        Public qwi As Single   'pkaxy 
        Public qwj As Single   'pkpx1 // Last 1
        Public qwk As Single   'pkpz1 // Last 1
        Public qwl As Single   'pkpx2 // Last 2
        Public qwm As Single   'pkpz2 // Last 2
        Public qwn As Single   'pkmt // Movement
    End Structure
#End Region

#Region "struct sFLAECHENLASTEN"
    ''' <summary>
    ''' After the leading Integer come seven pairs, each one Single plus a four-Single array, in
    ''' 20-byte steps at offsets 4, 24, 44, 64, 84, 104 and 124. A twelve-Single array follows at
    ''' 144, ending at 192 bytes, 48 slots. The name notes in this record sit below the field they
    ''' describe.
    ''' </summary>
    Private Structure sFLAECHENLASTEN
        Public pra As Integer
        'pnfx ;  //Last-No.
        Public prb As Single
        'pndn ; //Wirkungsrichtung
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public prc() As Single
        'pncx[4]; //Eckpunkt (x/y/z)
        Public prd As Single
        'pnvx ; //Vorzeichenregel 
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public pre() As Single
        'pnpx[4] ; // Knickrichtung X am Knoten 
        Public prg As Single
        'pnvy ; //Vorzeichenregel
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public prh() As Single
        'pnpy[4] ; // Knickrichtung Y am Knoten 
        Public pri As Single
        'pnvz ; //Vorzeichenregel
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public prj() As Single
        'pnpz[4] ; // Knickrichtung Z am Knoten
        Public prk As Single
        'pnvw ; //Vorzeichenregel
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public prl() As Single
        'pnlw[4] ; // Laengen
        Public prm As Single
        'pnfs ; //Filterstr.
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public prn() As Single
        'pnff[4];   // Filterfl.
        Public pro As Single
        'pnfe ; //Filterecken
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public prp() As Single
        'pnfc[4]    // Filterchord
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public prq() As Single    'pdps[12]// pkdps[12]
    End Structure

#End Region

#End Region

#End Region

#Region "SOF82"

#End Region

#Region "AQB01, aquasys / FE-Plaxis, group 01, types 001-999"

#End Region

#Region "AQB03, group 03, CPICKY, types 001-999"
#End Region

#Region "FE-Plaxis, group 60, types 003-004 - CACFE, Netz"

    ''' <summary>
    ''' Six Integers and a 17-Integer block at offset 24 make 92 bytes. The name note below each
    ''' scalar belongs to the field above it.
    ''' </summary>
    Private Structure abk
        Public mjf As Integer
        'pknr; // keine 11
        Public mjg As Integer
        'pkftyp不; // 100er
        Public mjh As Integer
        'pknpos FORTRAN KOPIE
        Public mji As Integer
        'pkfdir不; // Anzahl der FElement Kanten nur f殕1D element.
        Public mjj As Integer
        'pkefr%; // Plaxisnummer fr Knoten
        Public mjk As Integer
        'pkefga不;// Pnts auf Konturlinie
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public mjl() As Integer
    End Structure

    ''' <summary>
    ''' Two Integers and five Singles make 28 bytes.
    ''' </summary>
    Private Structure aim
        Public pyi As Integer
        Public pyj As Integer
        Public pyk As Single
        Public pyl As Single
        Public pym As Single
        Public pyn As Single
        Public pyo As Single
    End Structure

    ''' <summary>
    ''' Two Integers and six Singles make 32 bytes.
    ''' </summary>
    Private Structure xm
        Public lay As Integer
        Public laz As Integer
        Public lba As Single
        Public lbb As Single
        Public lbc As Single
        Public lbd As Single
        Public lbe As Single
        Public lbf As Single
    End Structure

    ''' <summary>
    ''' Two Integers, one Single and a 64-Single array at offset 12 make 67 slots, 268 bytes.
    ''' </summary>
    Private Structure ado
        Public nrs As Integer
        Public nru As Integer
        Public nrv As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)>
        Public nrw() As Single
    End Structure

    ''' <summary>
    ''' Two Integers and twenty Singles make 88 bytes. With no arrays, each offset is four times the
    ''' field's zero-based position.
    ''' </summary>
    Private Structure aiq
        Public pzi As Integer
        Public pzj As Integer
        Public pzk As Single
        Public pzl As Single
        Public pzm As Single
        Public pzn As Single
        Public pzo As Single
        Public pzp As Single
        Public pzq As Single
        Public pzr As Single
        Public pzs As Single
        Public pzt As Single
        Public pzu As Single
        Public pzv As Single
        Public pzw As Single
        Public pzx As Single
        Public pzy As Single
        Public pzz As Single
        Public qaa As Single
        Public qab As Single
        Public qac As Single
        Public qad As Single
    End Structure

    ''' <summary>
    ''' Two Integers, three Singles, a 12-Single array at offset 20 and a 17-Integer block at offset
    ''' 68 make 136 bytes.
    ''' </summary>
    Private Structure aeg
        Public oav As Integer
        Public oaw As Integer
        Public oax As Single
        Public oay As Single
        Public oaz As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public oba() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public obb() As Integer
    End Structure

    ''' <summary>
    ''' Four Integers, seventeen Singles, one Integer at offset 84 and four more Singles make 26
    ''' slots, 104 bytes. The lone Integer inside the run of Singles must stay Integer-typed,
    ''' because reading those four bytes as a Single would reinterpret the bits rather than convert
    ''' the value.
    ''' </summary>
    Private Structure re
        Public jbt As Integer
        Public jbu As Integer
        Public jbv As Integer
        Public jbw As Integer
        Public jbx As Single
        Public jby As Single
        Public jbz As Single
        Public jca As Single
        Public jcb As Single
        Public jcc As Single
        Public jcd As Single
        Public jce As Single
        Public jcf As Single
        Public jcg As Single
        Public jch As Single
        Public jci As Single
        Public jcj As Single
        Public jck As Single
        Public jcl As Single
        Public jcm As Single
        Public jcn As Single
        Public jco As Integer
        Public jcp As Single
        Public jcq As Single
        Public jcr As Single
        Public jcs As Single
    End Structure

    ''' <summary>
    ''' Six Singles and no Integer field make 24 bytes.
    ''' </summary>
    Private Structure aka
        Public qug As Single
        Public quh As Single
        Public qui As Single
        Public quj As Single
        Public quk As Single
        Public qul As Single
    End Structure

    ''' <summary>
    ''' One Integer and ten Singles make 44 bytes.
    ''' </summary>
    Private Structure aif
        Public pwl As Integer
        Public pwm As Single
        Public pwn As Single
        Public pwo As Single
        Public pwp As Single
        Public pwq As Single
        Public pwr As Single
        Public pws As Single
        Public pwt As Single
        Public pwu As Single
        Public pwv As Single
    End Structure

#End Region

#Region "SOF07, group 07, types 001-999"

    ''' <summary>
    ''' Three Integers and a 17-Integer block at offset 12 make 80 bytes. The name note below each
    ''' scalar belongs to the field above it.
    ''' </summary>
    Private Structure lt
        Public hgz As Integer
        'pknr
        Public hha As Integer
        'pkcmnr
        Public hhb As Integer
        'pnanz
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public hhc() As Integer
    End Structure

    ''' <summary>
    ''' This record is 46 slots, 184 bytes: four Integers, 21 Singles, an Integer at offset 100,
    ''' seven Singles, an eight-Integer array at offset 132, and five Singles from offset 164. The
    ''' scalar names skip from ixx to ixz, which leaves the layout untouched.
    ''' </summary>
    Private Structure ql
        Public ixl As Integer
        Public ixm As Integer
        Public ixn As Integer
        Public ixo As Integer
        Public ixp As Single
        Public ixq As Single
        Public ixr As Single
        Public ixs As Single
        Public ixt As Single
        Public ixu As Single
        Public ixv As Single
        Public ixw As Single
        Public ixx As Single
        Public ixz As Single
        Public iya As Single
        Public iyb As Single
        Public iyc As Single
        Public iyd As Single
        Public iye As Single
        Public iyf As Single
        Public iyg As Single
        Public iyh As Single
        Public iyi As Single
        Public iyj As Single
        Public iyk As Single
        Public iyl As Integer
        Public iym As Single
        Public iyn As Single
        Public iyo As Single
        Public iyp As Single
        Public iyq As Single
        Public iyr As Single
        Public iys As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public iyt() As Integer
        Public iyu As Single
        Public iyv As Single
        Public iyw As Single
        Public iyx As Single
        Public iyy As Single
    End Structure

    ''' <summary>
    ''' Two Integers and seventeen Singles make 76 bytes.
    ''' </summary>
    Private Structure aiz
        Public qds As Integer
        Public qdt As Integer
        Public qdu As Single
        Public qdv As Single
        Public qdw As Single
        Public qdx As Single
        Public qdy As Single
        Public qdz As Single
        Public qea As Single
        Public qeb As Single
        Public qec As Single
        Public qed As Single
        Public qee As Single
        Public qef As Single
        Public qeg As Single
        Public qeh As Single
        Public qei As Single
        Public qej As Single
        Public qek As Single
    End Structure

    ''' <summary>
    ''' Four Integers and ten Singles make 56 bytes, with the Singles running from offset 16 to 55.
    ''' </summary>
    Private Structure zv
        Public lwv As Integer
        Public lww As Integer
        Public lwx As Integer
        Public lwy As Integer
        Public lwz As Single
        Public lxa As Single
        Public lxb As Single
        Public lxc As Single
        Public lxd As Single
        Public lxe As Single
        Public lxf As Single
        Public lxg As Single
        Public lxh As Single
        Public lxi As Single
    End Structure

    ''' <summary>
    ''' Six Integers, a four-Integer array at offset 24, three Integers from 40 and six Singles from
    ''' 52 make 19 slots, 76 bytes.
    ''' </summary>
    Private Structure sq
        Public jrl As Integer
        Public jrm As Integer
        Public jrn As Integer
        Public jro As Integer
        Public jrp As Integer
        Public jrq As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public jrr() As Integer
        Public jrs As Integer
        Public jrt As Integer
        Public jru As Integer
        Public jrv As Single
        Public jrw As Single
        Public jrx As Single
        Public jry As Single
        Public jrz As Single
        Public jsa As Single
    End Structure

    ''' <summary>
    ''' One Integer followed by 39 Singles makes 160 bytes, and the last Single is at offset 156.
    ''' </summary>
    Private Structure aex
        Public ojh As Integer
        Public oji As Single
        Public ojj As Single
        Public ojk As Single
        Public ojl As Single
        Public ojm As Single
        Public ojn As Single
        Public ojo As Single
        Public ojp As Single
        Public ojq As Single
        Public ojr As Single
        Public ojs As Single
        Public ojt As Single
        Public oju As Single
        Public ojv As Single
        Public ojw As Single
        Public ojx As Single
        Public ojy As Single
        Public ojz As Single
        Public oka As Single
        Public okb As Single
        Public okc As Single
        Public okd As Single
        Public oke As Single
        Public okf As Single
        Public okg As Single
        Public okh As Single
        Public oki As Single
        Public okj As Single
        Public okk As Single
        Public okl As Single
        Public okm As Single
        Public okn As Single
        Public oko As Single
        Public okp As Single
        Public okq As Single
        Public okr As Single
        Public oks As Single
        Public okt As Single
        Public oku As Single
    End Structure

    ''' <summary>
    ''' Sixteen Integers come first: a scalar, three two-Integer arrays at offsets 4, 12 and 20, and
    ''' nine scalars from 28. A final Single at offset 64 brings the record to 68 bytes.
    ''' </summary>
    Private Structure agp
        Public pcy As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pcz() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pda() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public pdb() As Integer
        Public pdc As Integer
        Public pdd As Integer
        Public pde As Integer
        Public pdf As Integer
        Public pdg As Integer
        Public pdh As Integer
        Public pdi As Integer
        Public pdj As Integer
        Public pdk As Integer
        Public pdl As Single
    End Structure

    ''' <summary>
    ''' Four Integers and one Single are followed by 255 tk records embedded by value. The array
    ''' starts at offset 20 if tk's alignment is 4 bytes, or 24 if it is 8. The record size grows by
    ''' 255 times any change in the size of tk.
    ''' </summary>
    Private Structure tl
        Public jxf As Integer
        Public jxg As Integer
        Public jxh As Integer
        Public jxi As Integer
        Public jxj As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public jxk() As Import_Sofistik.tk
    End Structure

    ''' <summary>
    ''' Two Integers and ten Singles make 48 bytes.
    ''' </summary>
    Private Structure xk
        Public kzx As Integer
        Public kzy As Integer
        Public kzz As Single
        Public laa As Single
        Public lab As Single
        Public lac As Single
        Public lad As Single
        Public lae As Single
        Public laf As Single
        Public lag As Single
        Public lah As Single
        Public lai As Single
    End Structure

    ''' <summary>
    ''' Six Integers are followed by five Single arrays of 12, 4, 12, 24 and 12 elements at offsets
    ''' 24, 72, 88, 136 and 232, making 70 slots, 280 bytes.
    ''' </summary>
    Private Structure aam
        Public mdc As Integer
        Public mdd As Integer
        Public mde As Integer
        Public mdf As Integer
        Public mdg As Integer
        Public mdh As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public mdi() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public mdj() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public mdk() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=24)>
        Public mdl() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public mdm() As Single
    End Structure

    ''' <summary>
    ''' Two Integers and thirteen Singles make 60 bytes.
    ''' </summary>
    Private Structure ads
        Public ntg As Integer
        Public nth As Integer
        Public nti As Single
        Public ntj As Single
        Public ntk As Single
        Public ntl As Single
        Public ntm As Single
        Public ntn As Single
        Public nto As Single
        Public ntp As Single
        Public ntq As Single
        Public ntr As Single
        Public nts As Single
        Public ntt As Single
        Public ntu As Single
    End Structure

#End Region

#Region "SOF10, group 10, types 001-999"

#End Region

#Region "SOF14, group 14, types 001-999"

#End Region

#Region "SOF90, group 00, types 131"

    ''' <summary>
    ''' This record has the same field types, array lengths and order as sLASTELEMENTE, so both occupy 212
    ''' bytes, with arrays at offsets 12 and 92, and a buffer of one kind reads correctly as the
    ''' other. The name note below each field belongs to the field above it.
    ''' </summary>
    Private Structure aem
        Public oci As Integer
        'pknr
        Public ocj As Integer
        'pktld
        Public ock As Single
        'pcval
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)>
        Public ocl() As Integer
        'pcvar[NC_LUINP]
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)>
        Public ocm() As Integer
        'pikvar[NC_LUVAR]
    End Structure

#End Region

#Region "GEO01, group 01, types 001-999"

#End Region

#Region "LENI, group 01, types 001-999"

    ''' <summary>
    ''' Four Integers and fourteen Singles make 72 bytes. With no arrays, each offset is four times
    ''' the field's zero-based position. The name note below each field belongs to the field above
    ''' it.
    ''' </summary>
    Private Structure ro
        Public jhq As Integer
        'pknr
        Public jhr As Integer
        'pktyp
        Public jhs As Integer
        'pkkfe1
        Public jht As Integer
        'pkkfe2
        Public jhu As Single
        'pklen
        Public jhv As Single
        'pkdxa
        Public jhw As Single
        'pkdya
        Public jhx As Single
        'pkdza
        Public jhy As Single
        'pkdxe
        Public jhz As Single
        'pkdye
        Public jia As Single
        'pkdze
        Public jib As Single
        'pkrx
        Public jic As Single
        'pkry
        Public jid As Single
        'pkrz
        Public jie As Single
        'pksc
        Public jif As Single
        'pkdint
        Public jig As Single
        'pknsun
        Public jih As Single
        'pkbre
    End Structure

    ''' <summary>
    ''' Three Integers and a 21-Single array at offset 12 make 96 bytes.
    ''' </summary>
    Private Structure aay
        Public mgj As Integer
        Public mgk As Integer
        Public mgl As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=21)>
        Public mgm() As Single
    End Structure

#End Region

#Region "SOF61"

    ''' <summary>
    ''' Four Integers, a two-Integer array at offset 16 and three Singles from 24 make 36 bytes. The
    ''' name note below each field belongs to the field above it.
    ''' </summary>
    Private Structure vu
        Public krw As Integer
        'pknr;	//interne Nummer des Punktes
        Public krx As Integer
        'pkpt;	//Belegung
        Public kry As Integer
        'pkntr; //Nummer der Bezeichnung des Knotens
        Public krz As Integer
        'pkkno; //Knotennummer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public ksa() As Integer
        'pktr[2];//Nummer der Bezeichnungen des Eigenlastanteiles, und total
        Public ksb As Single
        'pgew;   //Eigenlast fuer alle Richtungen
        Public ksc As Single
        'pm1;    //Eigenlast total
        Public ksd As Single
        'pagewg; //Wasser

    End Structure

    ''' <summary>
    ''' One Integer and six Singles make 28 bytes.
    ''' </summary>
    Private Structure ake
        Public qwa As Integer
        Public qwb As Single
        Public qwc As Single
        Public qwd As Single
        Public qwe As Single
        Public qwf As Single
        Public qwg As Single
    End Structure

    ''' <summary>
    ''' Two Integers and eleven Singles make 52 bytes.
    ''' </summary>
    Private Structure ahw
        Public ppg As Integer
        Public pph As Integer
        Public ppi As Single
        Public ppj As Single
        Public ppk As Single
        Public ppl As Single
        Public ppm As Single
        Public ppn As Single
        Public ppo As Single
        Public ppp As Single
        Public ppq As Single
        Public ppr As Single
        Public pps As Single
    End Structure

    ''' <summary>
    ''' Three Integers and 28 Singles make 124 bytes, with the Singles spanning offsets 12 to 123.
    ''' </summary>
    Private Structure uj
        Public kfs As Integer
        Public kft As Integer
        Public kfu As Integer
        Public kfv As Single
        Public kfw As Single
        Public kfx As Single
        Public kfy As Single
        Public kfz As Single
        Public kga As Single
        Public kgb As Single
        Public kgc As Single
        Public kgd As Single
        Public kge As Single
        Public kgf As Single
        Public kgg As Single
        Public kgh As Single
        Public kgi As Single
        Public kgj As Single
        Public kgk As Single
        Public kgl As Single
        Public kgm As Single
        Public kgn As Single
        Public kgo As Single
        Public kgp As Single
        Public kgq As Single
        Public kgr As Single
        Public kgs As Single
        Public kgt As Single
        Public kgu As Single
        Public kgv As Single
        Public kgw As Single
    End Structure

#End Region

#Region "SOF30 knotensteifen, restliche Dreiecksriegel"

#End Region

#Region "SOF35, Belastung FE und Randlasten FE-Knoten und Elemente, Input, group 35, types 001-999"

    ''' <summary>
    ''' This record is 149 slots, 596 bytes. Four Integers come first, then eight Single arrays of
    ''' 16, 24, 12, 12, 8, 8, 32 and 16 elements starting at offset 16 (128 Singles, 512 bytes),
    ''' then a 17-Integer block at offset 528. The notes below the fields belong to the field above,
    ''' and the byte layout follows SizeConst alone.
    ''' </summary>
    Private Structure abq
        Public mlv As Integer
        'pkindex    not used
        Public mlw As Integer
        'pknr
        Public mlx As Integer
        'pkefl // Elementnummer
        Public mly As Integer
        'pnartel // Art des FE
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)>
        Public mlz() As Single
        'pnwert[16]; //zugewiesene Werte  // oder 15???
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=24)>
        Public mma() As Single
        'pnco[12]; //KoordinatenS, erste 6 Eckpunkte au r_GRFE, nachsten 6 Zwischenpunkte
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public mmb() As Single
        'pngra[12];//Quader von Kanten
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public mmc() As Single
        'pnsurfx[12];//Surfacen des Quaders
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public mmd() As Single
        'pnvol[8]; ///in den Ecken eingetragene Hilfsgroessen
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public mme() As Single
        ' 4, 6, 8, 10, 13, 15, nothing 17
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public mmf() As Single
        'pnLiNeighBor[32] // linke untere Ecke Index i, Elm 0, IndexM Element 4, linkage[i]=4   invert
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)>
        Public mmg() As Single
        'pnsurNeighBor[32] //Waehrend Schritt, Neighbor = get(Vol,Vo2,Vo3,Vo4), Element 4?, Liste, in welchen Element der Koten in Element 1 nicht intergriert 
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public mmh() As Integer
        'pkpoint[17]
    End Structure

    ''' <summary>
    ''' Four Integers, a two-Integer array at offset 16 and a Single at 24 make 28 bytes.
    ''' </summary>
    Private Structure vs
        Public krn As Integer
        Public kro As Integer
        Public krp As Integer
        Public krq As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public krr() As Integer
        Public krs As Single
    End Structure

    ''' <summary>
    ''' Three Integers and a 17-Integer block at offset 12 make 80 bytes.
    ''' </summary>
    Private Structure aax
        Public mgf As Integer
        Public mgg As Integer
        Public mgh As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public mgi() As Integer
    End Structure
#End Region

#Region "SOF09"

#End Region

#Region " OK 02.02.2016 struct sFEDER  -- Can be replaced"
    ''' <summary>
    ''' Four Integers and a three-Single array at offset 16 make 28 bytes.
    ''' </summary>
    Private Structure sFEDER    'sForair Federn v2022, FEDER
        Public kxn As Integer   'pknr      'interne nummer des Punktes
        Public kxo As Integer   'pkpt      'Belegung
        Public kxp As Integer   'pkntr     'Nummer der Propertie
        Public kxq As Integer   'pkkno     'Knotennummer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public kxr() As Single  'pkcf[3]   'Federkonstanten(ungleich von Null)
    End Structure
#End Region

#Region "SOF93, group 93, types 001-999 Bewehrungsquerschnitte"

#End Region

End Module
