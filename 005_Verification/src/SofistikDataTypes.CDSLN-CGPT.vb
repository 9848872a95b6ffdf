' Declares value-type records whose fields mirror fixed binary layouts, so a block of native
' memory can be copied into a managed structure by the interop marshaller. There are no methods:
' each structure is only a layout. Correctness rests on three things matching the native record:
' the order of the fields, their widths (Integer and Single take 4 bytes, Double takes 8) and the
' SizeConst of every inline array. Several records share one identical layout under different
' names, and a few extend another record by appending fields, so edits to one often have to be
' weighed against its twins. Option Strict Off lets Double-to-Single and Integer-to-Single
' assignments between these records compile without explicit conversions.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

Partial Public Module SofistikDataTypes

    ''' <summary>
    ''' Like every structure in this module, this one uses Visual Basic's default sequential layout,
    ''' so fields are marshalled in declaration order. Reordering, inserting or retyping any field
    ''' shifts every later offset and makes the data read wrongly without raising an error. Here six
    ''' Integers, one Single and 17 Integers give 24 four-byte slots, 96 bytes, and m_HDIV is the
    ''' only floating value, at byte offset 24.
    ''' </summary>
    Public Structure CDSLN_DEF
        Public m_ID0 As Integer
        Public m_DSLN As Integer
        Public m_FREF As Integer '////FRE/FSA
        Public m_NCS As Integer '////NCS/NCC
        Public m_RES0 As Integer
        Public m_NIDS As Integer
        Public m_HDIV As Single
        ''' <summary>
        ''' The name arrives as 17 Integers (68 bytes) rather than as a String, so any conversion to
        ''' text is left to the code that reads the record; a marshalled read always creates this
        ''' array with exactly 17 elements.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public m_NAME() As Integer  '' ///NAME
    End Structure
    ''' <summary>
    ''' One Integer key followed by 39 Singles gives 160 bytes with no padding. Every slot after
    ''' m_NR is a 4-byte float, so treating one of them as an Integer would reinterpret its bits
    ''' rather than convert its value.
    ''' </summary>
    Public Structure CDSLN_DES
        Public m_NR As Integer
        Public m_X As Single
        Public m_NI As Single
        Public m_MYI As Single
        Public m_MZI As Single
        Public m_SCF As Single
        Public m_E0 As Single ' /// X/S0
        Public m_EY As Single
        Public m_EZ As Single
        Public m_E1 As Single
        Public m_E2 As Single
        Public m_HL As Single
        Public m_HVM As Single
        Public m_HX As Single
        Public m_EDCMIN As Single
        Public m_EDCMAX As Single
        Public m_FCHK As Single
        Public m_TCF As Single
        Public m_SCN As Single
        Public m_SCVY As Single
        Public m_SCVZ As Single
        Public m_SCMT As Single
        Public m_SCMY As Single
        Public m_SCMZ As Single
        Public m_SCMB As Single
        Public m_SCT2 As Single
        Public m_SCCOMB As Single
        Public m_SCBN As Single
        Public m_CSIGC As Single
        Public m_CSIGT As Single
        Public m_CTAU As Single
        Public m_CSGV As Single
        Public m_CSGR As Single
        Public m_CAS As Single
        Public m_CASL As Single
        Public m_CCW As Single
        Public m_CSGD As Single
        Public m_CTAU0 As Single
        Public m_C2T As Single
        Public m_CLASS As Single
    End Structure
    ''' <summary>
    ''' One Integer plus 21 Singles, 88 bytes. These 22 slots line up field for field with the first
    ''' 22 of CDSLN_FTR, except that the key is named m_ID here and m_NR there.
    ''' </summary>
    Public Structure CDSLN_FTC
        Public m_ID As Integer
        Public m_X As Single
        Public m_N As Single
        Public m_VY As Single
        Public m_VZ As Single
        Public m_MT As Single
        Public m_MY As Single
        Public m_MZ As Single
        Public m_MB As Single
        Public m_MT2 As Single
        Public m_UX As Single
        Public m_UY As Single
        Public m_UZ As Single
        Public m_PHIX As Single
        Public m_PHIY As Single
        Public m_PHIZ As Single
        Public m_PHIW As Single
        Public m_MT3 As Single
        Public m_PA As Single
        Public m_PT As Single
        Public m_PTY As Single
        Public m_PTZ As Single
    End Structure
    ''' <summary>
    ''' Repeats the CDSLN_FTC sequence and appends 17 more Singles starting at byte offset 88, for
    ''' 39 slots and 156 bytes. Adding a field to only one of the two records would break this
    ''' shared prefix.
    ''' </summary>
    Public Structure CDSLN_FTR
        Public m_NR As Integer
        Public m_X As Single
        Public m_N As Single
        Public m_VY As Single
        Public m_VZ As Single
        Public m_MT As Single
        Public m_MY As Single
        Public m_MZ As Single
        Public m_MB As Single
        Public m_MT2 As Single
        Public m_UX As Single
        Public m_UY As Single
        Public m_UZ As Single
        Public m_PHIX As Single
        Public m_PHIY As Single
        Public m_PHIZ As Single
        Public m_PHIW As Single
        Public m_MT3 As Single
        Public m_PA As Single
        Public m_PT As Single
        Public m_PTY As Single
        Public m_PTZ As Single
        Public m_Q1 As Single ' /// QS1/Z1
        Public m_Q2 As Single ' /// QS2/Z2
        Public m_Q3 As Single ' /// QS3/Z3
        Public m_Q0 As Single ' /// QS0/Z0
        Public m_UXX As Single
        Public m_UYY As Single
        Public m_UZZ As Single
        Public m_ALPH_X As Single
        Public m_BETA_X As Single
        Public m_BETA_Y As Single
        Public m_BETA_Z As Single
        Public m_BETA_W As Single
        Public m_ALPH2_X As Single
        Public m_BETA2_X As Single
        Public m_BETA2_Y As Single
        Public m_BETA2_Z As Single
        Public m_BETA2_W As Single
    End Structure
    ''' <summary>
    ''' Two Integers, three Singles, a 12-Single block and a 17-Integer text block: 34 slots, 136
    ''' bytes.
    ''' </summary>
    Public Structure CDSLN_RF0
        Public m_NR As Integer
        Public m_NVERS As Integer
        Public m_ASLMAX As Single
        Public m_ASBMAX As Single
        Public m_VMMAX As Single
        ''' <summary>
        ''' m_RESERVED keeps m_TEXT at byte offset 68 (20 bytes of scalars plus 12 × 4); removing or
        ''' resizing it moves the text block.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public m_RESERVED() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public m_TEXT() As Integer  '' ///NAME
    End Structure
    ''' <summary>
    ''' Two Integer keys, three Singles, a 10-element m_ASL, two Singles and a 30-element m_ASB: 47
    ''' slots, 188 bytes, with m_ASB starting at byte offset 68 (20 + 40 + 8).
    ''' </summary>
    Public Structure CDSLN_RFC
        Public m_NR As Integer
        Public m_NQ As Integer
        Public m_X As Single
        Public m_ASUM As Single 'summarische Biegebewehrung (mm2)
        Public m_ATOR As Single
        ''' <summary>
        ''' Ten inline Singles. CDSLN_RFI declares its m_ASL as 20 Integers, so the two arrays
        ''' cannot be exchanged even though their names match.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)> Public m_ASL() As Single
        Public m_VM As Single
        Public m_ASBMAX As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)> Public m_ASB() As Single
    End Structure
    ''' <summary>
    ''' Has the same three leading fields as CDSLN_RFC, followed by 20 and then 30 Integers: 53
    ''' slots, 212 bytes. Both arrays are Integer, so their contents come back as whole numbers, not
    ''' floats.
    ''' </summary>
    Public Structure CDSLN_RFI
        Public m_NR As Integer
        Public m_NQ As Integer
        Public m_X As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)> Public m_ASL() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)> Public m_ASV() As Integer
    End Structure
    ''' <summary>
    ''' Four Integers, m_X, a 12-Single m_T and twelve Singles: 29 slots, 116 bytes. The plain
    ''' extents and the *SEL extents are separated by m_XMIN and m_XMAX, so this exact order has to
    ''' be kept.
    ''' </summary>
    Public Structure CDSLN_SCT
        Public m_ID As Integer
        Public m_NQ As Integer
        Public m_ITYP As Integer
        Public m_ITP2 As Integer
        Public m_X As Single
        ''' <summary>
        ''' Starts at byte offset 20, directly after m_X, and fills 48 bytes.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public m_T() As Single
        Public m_YMIN As Single
        Public m_ZMIN As Single
        Public m_YMAX As Single
        Public m_ZMAX As Single
        Public m_XMIN As Single
        Public m_XMAX As Single
        Public m_YMINSEL As Single
        Public m_ZMINSEL As Single
        Public m_YMAXSEL As Single
        Public m_ZMAXSEL As Single
        Public m_YSC As Single ' /// YSC/1
        Public m_ZSC As Single ' /// ZSC/2
    End Structure
    ''' <summary>
    ''' Two Integers and 16 Singles, 72 bytes. CDSLN_STR repeats these 18 slots in the same order,
    ''' so changes here have to be repeated there to keep the shared prefix aligned.
    ''' </summary>
    Public Structure CDSLN_STC
        Public m_NR As Integer
        Public m_MNR As Integer '////MNR/SDL
        Public m_X As Single
        Public m_SIGC As Single     'Betondruck
        Public m_SIGT As Single     'Betonzugspannung
        Public m_TAU As Single      'Schubspannung
        Public m_SIGV As Single     'Schubspannung aus Querkraft QY
        Public m_SI As Single       'Innerer Hebelarm
        Public m_SII As Single      'Innerer Hebelarm (Rechteckquerschnitt)
        Public m_SIGO As Single     'Betonoberspannung Plastisch
        Public m_SIGU As Single     'Betonunterspannung plastisch
        Public m_DSIG As Single     'Hauptdruckspannung
        Public m_DTAU As Single     'maximale Schubspannung tau_xy
        Public m_SIGW As Single     'verschmierte Bewehrungsspannung
        Public m_VB As Single       'verschmierter Bewehrungsgehalt (bezogen auf b*d)
        Public m_BUCK As Single     'Angabe einer gefährdeten Fahne gegen lokales Ausbeulen
        Public m_I_14 As Single     'nicht verwendet
        Public m_SIGCT As Single    'Summe Betondruckspannung-Totaler Dehnungszustand ohne Verschmierung
    End Structure
    ''' <summary>
    ''' One Integer, 40 Singles, two 7-Single arrays, five Singles and an 11-Single tail: 71 slots,
    ''' 284 bytes. In a record created with New or left at its default value, m_DE_0, m_DE_1 and
    ''' m_I_59 are Nothing. They hold arrays only after a marshalled read or after code assigns
    ''' arrays to them.
    ''' </summary>
    Public Structure CDSLN_STI
        Public m_NR As Integer
        Public m_X As Single
        Public m_EA As Single       'Dehnsteifigkeit EA
        Public m_GAY As Single      'Schubsteifigkeit GAY
        Public m_GAZ As Single      'Schubsteifigkeit  GAZ
        Public m_GIT As Single      'Torsionssteifigkeit
        Public m_EIY As Single      'Biegesteifigkeit EIY
        Public m_EIZ As Single      'Biegesteifigkeit EIZ
        Public m_EIYZ As Single     'Zentrifugalmoment
        Public m_GAYZ As Single
        Public m_KPX As Single
        Public m_KPY As Single
        Public m_KPZ As Single
        Public m_EMIN As Single
        Public m_EMAX As Single
        Public m_GE1 As Single
        Public m_GE2 As Single
        Public m_GE3 As Single
        Public m_EA0 As Single      'EA Tangente
        Public m_EIY0 As Single     'EIY Tangente
        Public m_EIZ0 As Single     'EIZ Tangente
        Public m_DYSM As Single
        Public m_DZSM As Single
        Public m_PRE As Single
        Public m_YS As Single
        Public m_ZS As Single
        Public m_ECM As Single
        Public m_GCMS As Single
        Public m_NI As Single
        Public m_VYI As Single
        Public m_VZI As Single
        Public m_MTI As Single
        Public m_MYI As Single
        Public m_MZI As Single
        Public m_MBI As Single
        Public m_E0 As Single
        Public m_GKPY As Single
        Public m_GKPZ As Single
        Public m_KFVY As Single
        Public m_KFVZ As Single
        Public m_KFMT As Single
        ''' <summary>
        ''' m_DE_0 starts at byte offset 164 (41 × 4), and m_DE_1 follows it at 192.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public m_DE_0() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public m_DE_1() As Single
        Public m_I_54 As Single
        Public m_ERF_MIN As Single
        Public m_ERF_MAX As Single
        Public m_HC As Single
        Public m_CCW As Single
        ''' <summary>
        ''' The final 44 bytes; a marshalled read allocates exactly 11 elements here, as it does for
        ''' every ByValArray according to its SizeConst.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=11)> Public m_I_59() As Single
    End Structure
    ''' <summary>
    ''' Starts with the same 18 slots as CDSLN_STC, then adds 11 Singles from byte offset 72, for 29
    ''' slots and 116 bytes in total.
    ''' </summary>
    Public Structure CDSLN_STR
        Public m_NR As Integer
        Public m_MNR As Integer '////MNR/SDL
        Public m_X As Single
        Public m_SIGC As Single     'Betondruck
        Public m_SIGT As Single     'Betonzugspannung
        Public m_TAU As Single      'Schubspannung
        Public m_SIGV As Single     'Schubspannung aus Querkraft QY
        Public m_SI As Single       'Innerer Hebelarm
        Public m_SII As Single      'Innerer Hebelarm (Rechteckquerschnitt)
        Public m_SIGO As Single     'Betonoberspannung Plastisch
        Public m_SIGU As Single     'Betonunterspannung plastisch
        Public m_DSIG As Single     'Hauptdruckspannung
        Public m_DTAU As Single     'maximale Schubspannung tau_xy
        Public m_SIGW As Single     'verschmierte Bewehrungsspannung
        Public m_VB As Single       'verschmierter Bewehrungsgehalt (bezogen auf b*d)
        Public m_BUCK As Single     'Angabe einer gefährdeten Fahne gegen lokales Ausbeulen
        Public m_I_14 As Single     'nicht verwendet
        Public m_SIGCT As Single     'Summe Betondruck- spannung-Totaler Dehnungszustand ohne Verschmierung
        Public m_RCTRL As Single     'Indikatormaß für Bauteilrisse
        Public m_ES0 As Single
        Public m_ESY As Single
        Public m_ESZ As Single
        Public m_YC As Single 'Eingabe Yc, Zc
        Public m_ZC As Single
        Public m_ESW As Single
        Public m_VYF As Single
        Public m_VZF As Single
        Public m_MTF As Single
        Public m_MT2F As Single
    End Structure
    ''' <summary>
    ''' Six Integers followed by 16 Singles, 88 bytes; the floating-point block starts at byte
    ''' offset 24 with m_X.
    ''' </summary>
    Public Structure CDSLN_TND
        Public m_NR As Integer
        Public m_NRS As Integer ' Untersystem/Phase/Surface
        Public m_MNR As Integer
        Public m_IBA1 As Integer
        Public m_IBA2 As Integer
        Public m_IBA3 As Integer
        Public m_X As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_ZZ As Single
        Public m_AZ As Single
        Public m_D As Single
        Public m_UZ As Single
        Public m_NY As Single
        Public m_NZ As Single
        Public m_YHR As Single
        Public m_ZHR As Single
        Public m_AHR As Single
        Public m_AR As Single
        Public m_TEMP As Single
        Public m_REDFAK As Single
        Public m_XSI As Single
    End Structure
    ''' <summary>
    ''' Three 4-byte header slots and 64 Singles, 268 bytes. Assigning one CDSLN_TSN to another
    ''' variable copies m_NR, m_MNRX and m_X, but only the reference to m_TS, so both copies share
    ''' one array and an edit through either one shows in both.
    ''' </summary>
    Public Structure CDSLN_TSN
        Public m_NR As Integer
        Public m_MNRX As Integer
        Public m_X As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Public m_TS() As Single
    End Structure
    Public Structure CDSLN_TST
        Public m_NR As Integer
        Public m_MNRX As Integer
        Public m_X As Single
        ''' <summary>
        ''' 256 Singles, 1024 bytes, starting at byte offset 12 as in CDSLN_TSN. The two records
        ''' differ only in this length, 1036 bytes against 268.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)> Public m_TS() As Single
    End Structure
    ''' <summary>
    ''' Six Integers, then Singles in groups of 5, 1, 1, 1 and 3, then a 17-Integer block: 34 slots,
    ''' 136 bytes.
    ''' </summary>
    Public Structure CGAR
        Public m_ID As Integer
        Public m_NOG As Integer  ' Gruppe
        Public m_NOM As Integer
        Public m_NOR As Integer ' Nummer
        Public m_ITP As Integer
        Public m_IBC As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public m_TD() As Single
        Public m_CB As Single
        Public m_CQ As Single
        Public m_TROT As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_TAL() As Single
        ''' <summary>
        ''' Starts at byte offset 68 (24 + 20 + 12 + 12) and is shaped like m_NAME in CDSLN_DEF.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public m_TEXT() As Integer
    End Structure
    ''' <summary>
    ''' Two Integers followed by 256 Doubles. The leading pair fills exactly 8 bytes, so the Double
    ''' block starts 8-byte aligned with no padding, for 2056 bytes in total. CGARD_NKV and
    ''' CGAXD_NKN have this identical layout.
    ''' </summary>
    Public Structure CGARD_NKU
        Public m_ILN As Integer
        Public m_DEG As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)> Public m_S() As Double
    End Structure
    ''' <summary>
    ''' Has the same layout as CGARD_NKU but is a separate type, so a value of one cannot be
    ''' assigned to the other except field by field.
    ''' </summary>
    Public Structure CGARD_NKV
        Public m_ILN As Integer
        Public m_DEG As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)> Public m_S() As Double
    End Structure
    ''' <summary>
    ''' Four Integers (16 bytes) and five Doubles, 56 bytes. It uses the same M, N, X, Y, Z and T
    ''' names as CGAR_SURF but in double precision, so copying values into CGAR_SURF narrows them to
    ''' Single, and Option Strict Off lets that compile without a cast.
    ''' </summary>
    Public Structure CGARD_PTS
        Public m_ID As Integer
        Public m_IT As Integer
        Public m_M As Integer
        Public m_N As Integer
        Public m_W As Double
        Public m_X As Double
        Public m_Y As Double
        Public m_Z As Double
        Public m_T As Double
    End Structure
    ''' <summary>
    ''' Six Integers and five Singles, 44 bytes; CGAR_HOLE declares exactly the same fields in the
    ''' same order.
    ''' </summary>
    Public Structure CGAR_BOUN
        Public m_ID As Integer
        Public m_NG As Integer
        Public m_NA As Integer
        Public m_NB As Integer
        Public m_NM As Integer ' MNR
        Public m_IFC As Integer
        Public m_T As Single ' 6
        Public m_DFIX As Single
        Public m_CA As Single
        Public m_CQ As Single
        Public m_CM As Single
    End Structure
    ''' <summary>
    ''' Seven 4-byte slots, 28 bytes. CGAR_CON4 matches it field for field, so which of the two a
    ''' row is depends only on the type the reader chooses.
    ''' </summary>
    Public Structure CGAR_CON3
        Public m_ID As Integer
        Public m_NG As Integer
        Public m_NA As Integer
        Public m_NB As Integer
        Public m_NM As Integer ' MNR
        Public m_MAT As Integer
        Public m_T As Single
    End Structure
    Public Structure CGAR_CON4
        Public m_ID As Integer
        Public m_NG As Integer
        Public m_NA As Integer
        Public m_NB As Integer
        Public m_NM As Integer ' MNR
        Public m_MAT As Integer
        Public m_T As Single ' 6
    End Structure
    ''' <summary>
    ''' Six Integers and five Single arrays of 12, 4, 12, 24 and 12 elements: 70 slots, 280 bytes.
    ''' Because all of them are inline, m_UV starts at byte offset 72 and m_TINC at 136.
    ''' </summary>
    Public Structure CGAR_COON
        Public m_ID As Integer
        Public m_IT As Integer
        Public m_IU0 As Integer
        Public m_IU1 As Integer
        Public m_IV0 As Integer
        Public m_IV1 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public m_SP() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public m_UV() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public m_CXYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=24)> Public m_TINC() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public m_TWIST() As Single
    End Structure
    ''' <summary>
    ''' An Integer key plus 63 Integers gives exactly 64 slots, 256 bytes; CGLN_DADS and CGPT_DADS
    ''' repeat this layout.
    ''' </summary>
    Public Structure CGAR_DADS
        Public m_ID As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)> Public m_IDD() As Integer
    End Structure
    ''' <summary>
    ''' Three Integers plus 253 gives 256 Integers, 1024 bytes. This matches CGLN_ELNR, whose third
    ''' field is named m_IBIT rather than m_ID2.
    ''' </summary>
    Public Structure CGAR_ELNR
        Public m_ID As Integer
        Public m_ETYP As Integer
        Public m_ID2 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=253)> Public m_NR() As Integer
    End Structure
    ''' <summary>
    ''' Two Integers and 12 Singles, 56 bytes; CGLN_EXYZ has the same header but carries 192
    ''' Singles.
    ''' </summary>
    Public Structure CGAR_EXYZ
        Public m_ID As Integer
        Public m_ID1 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public m_XYZ() As Single
    End Structure
    ''' <summary>
    ''' Six Integers, 12 Singles, then inline arrays of 16, 6 and 9999 Singles: 10039 slots, 40156
    ''' bytes per record. Every marshalled read therefore allocates the full 9999-element m_XPAR,
    ''' however many of those values the row actually uses.
    ''' </summary>
    Public Structure CGAR_GEO
        Public m_ID As Integer
        Public m_NG As Integer
        Public m_MGRI As Integer
        Public m_NGRI As Integer
        Public m_MSPL As Integer
        Public m_NSPL As Integer
        Public m_SX As Single   ' 6
        Public m_SY As Single
        Public m_SZ As Single
        Public m_TX As Single
        Public m_TY As Single
        Public m_TZ As Single
        Public m_NX As Single
        Public m_NY As Single
        Public m_NZ As Single
        Public m_X As Single
        Public m_Y As Single
        Public m_Z As Single
        ''' <summary>
        ''' m_PAR starts at byte offset 72, m_BOX at 136 and m_XPAR at 160.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public m_PAR() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public m_BOX() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)> Public m_XPAR() As Single
    End Structure
    Public Structure CGAR_HOLE
        Public m_ID As Integer
        Public m_NG As Integer
        Public m_NA As Integer
        Public m_NB As Integer
        Public m_NM As Integer ' MNR
        Public m_IFC As Integer
        Public m_T As Single ' 6
        Public m_DFIX As Single
        Public m_CA As Single
        Public m_CQ As Single
        Public m_CM As Single
    End Structure
    ''' <summary>
    ''' One Integer and 9999 Integers, exactly 40000 bytes; CGLN_MATC shares this layout, and both
    ''' allocate the whole array on every marshalled read.
    ''' </summary>
    Public Structure CGAR_MATC
        Public m_NR As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)> Public m_IDS() As Integer
    End Structure
    ''' <summary>
    ''' Six Integers followed by four 3-Single arrays, 72 bytes. The arrays sit back to back, so
    ''' m_PTA starts at byte offset 36, m_PTE at 48 and m_PTM at 60.
    ''' </summary>
    Public Structure CGAR_MESH
        Public m_ID As Integer
        Public m_NG As Integer
        Public m_NA As Integer
        Public m_NB As Integer
        Public m_I4 As Integer
        Public m_I5 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_HSIZE() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_PTA() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_PTE() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_PTM() As Single
    End Structure
    ''' <summary>
    ''' A single 4-byte Integer; CGLN_REF starts with the same m_IGM and adds three more slots.
    ''' </summary>
    Public Structure CGAR_REF
        Public m_IGM As Integer
    End Structure
    ''' <summary>
    ''' The trailing comments count slots from 1. The 14 scalar slots take 56 bytes and m_GUID fills
    ''' slots 15 to 30, so the record is 120 bytes.
    ''' </summary>
    Public Structure CGAR_SUPP
        Public m_ID As Integer ' 1
        Public m_IDS As Integer ' 2
        Public m_REF As Integer ' 3
        Public m_NOG As Integer ' 4
        Public m_NOM As Integer ' 5
        Public m_IBC As Integer ' 6
        Public m_I6 As Integer ' 7
        Public m_RCTL As Integer ' 8 CTRL
        Public m_RPTR As Integer ' 9 RECESS PTR
        Public m_RPT0 As Integer ' 10 RECESS NR
        Public m_I10 As Integer ' 11
        Public m_D As Single ' 12
        Public m_CA As Single ' 13
        Public m_CQ As Single ' 14
        ''' <summary>
        ''' 16 Integers (64 bytes), the same shape as m_GUID in CGLN_SUPP.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public m_GUID() As Integer
    End Structure
    ''' <summary>
    ''' Six Integers and four Singles, 40 bytes; CGARD_PTS is the double-precision record with the
    ''' same coordinate names.
    ''' </summary>
    Public Structure CGAR_SURF
        Public m_ID As Integer
        Public m_IT As Integer
        Public m_M As Integer
        Public m_N As Integer
        Public m_N3 As Integer
        Public m_N4 As Integer
        Public m_X As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_T As Single
    End Structure
    ''' <summary>
    ''' Two Integers fill 8 bytes, so m_R and the four 3-Double arrays stay 8-byte aligned with no
    ''' padding: 8 + 8 + 4 × 24 = 112 bytes. Under the default packing, inserting one more Integer
    ''' before m_R would add 4 bytes of padding and shift every Double.
    ''' </summary>
    Public Structure CGAXD_ARC
        Public m_ILN As Integer
        Public m_IDF As Integer
        Public m_R As Double ' 2
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DIR() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZA() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZE() As Double
    End Structure
    ''' <summary>
    ''' Four Integers, one Double, Double arrays of 5, 5, 3, 3 and 2 elements, one more Double, then
    ''' two trailing Integers: 16 + 8 + 144 + 8 + 8 = 184 bytes. The two final Integers together
    ''' fill 8 bytes, so the size stays a multiple of 8.
    ''' </summary>
    Public Structure CGAXD_ATB
        Public m_ID0 As Integer
        Public m_ID1 As Integer
        Public m_ID2 As Integer
        Public m_ID3 As Integer
        Public m_S As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public m_L() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public m_R() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DIR() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public m_D() As Double
        Public m_TAU As Double
        Public m_TXT0 As Integer
        Public m_TXT As Integer
    End Structure
    ''' <summary>
    ''' Two Integers, one Double and two 3-Double arrays, 64 bytes; CGAXD_PT has the same shape,
    ''' with its scalar named m_S instead of m_W.
    ''' </summary>
    Public Structure CGAXD_CPT
        Public m_ILN As Integer
        Public m_ID1 As Integer
        Public m_W As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DIR() As Double
    End Structure
    ''' <summary>
    ''' The double-precision form of CGLN_GEO, with an extra m_ID1 after the key and a trailing
    ''' m_XAT: 2 Integers and 22 Doubles, 184 bytes, against 88 bytes for CGLN_GEO. The numbered
    ''' comments count from m_ILN as slot 1.
    ''' </summary>
    Public Structure CGAXD_GEO
        Public m_ILN As Integer
        Public m_ID1 As Integer ' 2
        Public m_GPG As Double ' 3
        Public m_GPA As Double ' 4
        Public m_DD As Double
        Public m_S1 As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ1() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DXYZ1() As Double
        Public m_RG1 As Double
        Public m_RA1 As Double
        Public m_S2 As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ2() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DXYZ2() As Double
        Public m_RG2 As Double
        Public m_RA2 As Double
        Public m_XAT As Double
    End Structure
    ''' <summary>
    ''' Same 2056-byte layout as CGARD_NKU and CGARD_NKV: 8 bytes of Integers, then 256 Doubles.
    ''' </summary>
    Public Structure CGAXD_NKN
        Public m_ILN As Integer
        Public m_DEG As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)> Public m_S() As Double
    End Structure
    Public Structure CGAXD_PT
        Public m_ILN As Integer
        Public m_ID1 As Integer ' 2
        Public m_S As Double ' 3
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DIR() As Double
    End Structure
    ''' <summary>
    ''' Four Integers and then seven Doubles, 72 bytes; the Integers fill 16 bytes, so the first
    ''' Double starts at an 8-byte boundary.
    ''' </summary>
    Public Structure CGAXD_VTB
        Public m_ID0 As Integer
        Public m_ID1 As Integer
        Public m_ID2 As Integer
        Public m_ID3 As Integer
        Public m_S As Double
        Public m_H As Double
        Public m_R As Double
        Public m_R2 As Double
        Public m_X As Double
        Public m_L1 As Double
        Public m_L2 As Double
    End Structure
    ''' <summary>
    ''' The trailing comments count Integer slots from 1. After m_DUMMY (slots 14 and 15) come
    ''' m_SGRP as slot 16, m_T as 17 and the 12-Single m_XYZ as slots 18 to 29, for 116 bytes.
    ''' </summary>
    Public Structure CGLAR_0
        Public m_ID As Integer ' 1
        Public m_NGAR As Integer ' 2
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public m_NGRP() As Integer ' 3.. 6
        Public m_MGRI As Integer ' 7 MESH
        Public m_NGRI As Integer ' 8 MESH
        Public m_ID32 As Integer ' 9
        Public m_ID20 As Integer ' 10
        Public m_NNOD As Integer ' 11 NODES
        Public m_NQUA As Integer ' 12 QUAD
        Public m_NSEG As Integer ' 13
        ''' <summary>
        ''' These two slots keep m_SGRP at byte offset 60; removing them moves every field after it.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public m_DUMMY() As Integer ' 14.. 15
        Public m_SGRP As Integer
        Public m_T As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public m_XYZ() As Single
    End Structure
    Public Structure CGLAR_L
        Public m_ID As Integer
        Public m_INR As Integer
        Public m_NSEG As Integer
        Public m_PA As Single ' 4
        Public m_PE As Single
        Public m_MA As Single
        Public m_ME As Single
    End Structure
    ''' <summary>
    ''' Four Integers and two 3-Single arrays, 40 bytes, with m_XYZ at byte offset 16 and m_DXYZ at
    ''' 28.
    ''' </summary>
    Public Structure CGLAR_NOD
        Public m_ID As Integer ' 1 Punktnummer
        Public m_INR As Integer ' 2 Zus.Pkt.nr
        Public m_NFIX As Integer
        Public m_NCOD As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DXYZ() As Single
    End Structure
    Public Structure CGLAR_P
        Public m_ID As Integer
        Public m_INR As Integer
        Public m_NODE As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public m_P() As Single
    End Structure
    ''' <summary>
    ''' m_ID and the four m_NODE entries fill the first five slots, followed by m_MAT, m_MRF and
    ''' m_NRA. The Single part starts at byte offset 32 with m_DET, and the record totals 108 bytes.
    ''' </summary>
    Public Structure CGLAR_QUA
        Public m_ID As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public m_NODE() As Integer
        Public m_MAT As Integer
        Public m_MRF As Integer
        Public m_NRA As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DET() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public m_THICK() As Single
        Public m_CB As Single
        Public m_CQ As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Public m_T() As Single
    End Structure
    Public Structure CGLAR_SEG
        Public m_ID As Integer
        Public m_NR As Integer
        Public m_X As Single ' 3
        Public m_L As Single
    End Structure
    ''' <summary>
    ''' One Integer and 36 Integers, 148 bytes; m_IDBIM arrives as raw Integers and is not converted
    ''' to text.
    ''' </summary>
    Public Structure CGLC_GUID
        Public m_ID As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=36)> Public m_IDBIM() As Integer
    End Structure
    ''' <summary>
    ''' Six Integers, 16 Singles and a 17-Integer m_TEXT: 39 slots, 156 bytes. m_HMESH sits at byte
    ''' offset 64, between the m_I_0 and m_I_11 arrays, so resizing either array moves it.
    ''' </summary>
    Public Structure CGLN
        Public m_ID As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public m_PT() As Integer
        Public m_I3 As Integer
        Public m_IBT As Integer ' 4
        Public m_IBC As Integer ' 5
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)> Public m_I_0() As Single
        Public m_HMESH As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_I_11() As Single
        Public m_PROG As Single
        Public m_I_15 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public m_TEXT() As Integer
    End Structure
    ''' <summary>
    ''' Six Integers and 13 Singles, 76 bytes; the trailing comments count slots from 1, which puts
    ''' m_IBC in slot 5.
    ''' </summary>
    Public Structure CGLN_BEAM
        Public m_ID As Integer ''1
        Public m_NOG As Integer
        Public m_NQ As Integer
        Public m_NP As Integer
        Public m_IBC As Integer '5
        Public m_DIV As Integer
        Public m_EYA As Single
        Public m_EZA As Single
        Public m_EYE As Single
        Public m_EZE As Single
        Public m_CA As Single
        Public m_CQ As Single
        Public m_CM As Single
        Public m_CX As Single
        Public m_CY As Single
        Public m_CZ As Single
        Public m_CXX As Single
        Public m_CYY As Single
        Public m_CZZ As Single
    End Structure
    ''' <summary>
    ''' Eleven Integer slots, because m_NQ and m_IBC here are arrays of 2 and 4, followed by 15
    ''' Singles, 104 bytes. In CGLN_BEAM the same names are scalars, so moving data between the two
    ''' records means picking array elements explicitly.
    ''' </summary>
    Public Structure CGLN_BPRO
        Public m_ID As Integer '1
        Public m_TYP As Integer
        Public m_NOG As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public m_NQ() As Integer
        Public m_NP As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public m_IBC() As Integer
        Public m_DIV As Integer
        Public m_KR As Single
        Public m_R12 As Single
        Public m_R13 As Single
        Public m_R14 As Single
        Public m_R15 As Single
        Public m_EXA As Single
        Public m_EYA As Single
        Public m_EZA As Single
        Public m_EXE As Single
        Public m_EYE As Single
        Public m_EZE As Single
        Public m_TROT As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_TAL() As Single
    End Structure
    Public Structure CGLN_DADS
        Public m_ID As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)> Public m_IDD() As Integer
    End Structure
    Public Structure CGLN_ELNR
        Public m_ID As Integer
        Public m_ETYP As Integer
        Public m_IBIT As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=253)> Public m_NR() As Integer
    End Structure
    ''' <summary>
    ''' Two Integers and 192 inline Singles, 776 bytes.
    ''' </summary>
    Public Structure CGLN_EXYZ
        Public m_ID As Integer
        Public m_ID1 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=192)> Public m_XYZ() As Single
    End Structure
    ''' <summary>
    ''' One Integer and 21 Singles, 88 bytes. This is the CGAXD_GEO sequence without m_ID1 and m_XAT
    ''' and in single precision, so copying from that record narrows each value.
    ''' </summary>
    Public Structure CGLN_GEO
        Public m_ILN As Integer
        Public m_GPG As Single
        Public m_GPA As Single
        Public m_DD As Single
        Public m_S1 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DXYZ1() As Single
        Public m_RG1 As Single
        Public m_RA1 As Single
        Public m_S2 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ2() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_DXYZ2() As Single
        Public m_RG2 As Single
        Public m_RA2 As Single
    End Structure
    Public Structure CGLN_MATC
        Public m_NR As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)> Public m_IDS() As Integer
    End Structure
    ''' <summary>
    ''' 16 bytes: m_IGM as in CGAR_REF, one more Integer, then two Singles.
    ''' </summary>
    Public Structure CGLN_REF
        Public m_IGM As Integer
        Public m_IGS As Integer ' System IGS
        Public m_SMIN As Single
        Public m_SMAX As Single
    End Structure
    Public Structure CGLN_SCT
        Public m_ID As Integer
        Public m_REFT As Integer
        Public m_ITYP As Integer
        Public m_I1 As Integer
        Public m_S As Single
    End Structure
    ''' <summary>
    ''' Seven Integers, 13 Singles, a 3-Single m_TAL and a 16-Integer m_GUID: 39 slots, 156 bytes.
    ''' Counting slots from 1, as the inline numbers do, m_R8 is slot 16 and m_GUID begins at slot
    ''' 24. m_KR is an Integer here but a Single in CGLN_BPRO.
    ''' </summary>
    Public Structure CGLN_SUPP
        Public m_ID As Integer ' 1
        Public m_IDS As Integer
        Public m_REF As Integer
        Public m_NOG As Integer
        Public m_NOM As Integer
        Public m_IBC As Integer
        Public m_KR As Integer ' 7
        Public m_W As Single
        Public m_CA As Single
        Public m_CQ As Single
        Public m_CM As Single
        Public m_DRX As Single ' 12
        Public m_DRY As Single
        Public m_DRZ As Single
        Public m_D As Single
        Public m_R8 As Single ' 16
        Public m_R9 As Single
        Public m_FKA As Single
        Public m_FKE As Single
        Public m_TROT As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_TAL() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public m_GUID() As Integer
    End Structure
    ''' <summary>
    ''' Two Integers, 17 Singles and a 17-Integer m_TEXT: 36 slots, 144 bytes, with m_TEXT starting
    ''' at byte offset 76.
    ''' </summary>
    Public Structure CGPT
        Public m_ID As Integer
        Public m_IBC As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Public m_T() As Single
        Public m_BX As Single
        Public m_BY As Single
        Public m_THICK As Single
        Public m_HMESH As Single
        Public m_R17 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public m_TEXT() As Integer
    End Structure
    ''' <summary>
    ''' Two Integers and four Singles, 24 bytes. CGPT_COL shares the first five fields and replaces
    ''' m_T with m_L and m_FAK, for 28 bytes.
    ''' </summary>
    Public Structure CGPT_COH
        Public m_ID As Integer
        Public m_NS As Integer
        Public m_X As Single
        Public m_Y As Single
        Public m_A As Single
        Public m_T As Single
    End Structure
    Public Structure CGPT_COL
        Public m_ID As Integer
        Public m_NS As Integer
        Public m_X As Single
        Public m_Y As Single
        Public m_A As Single
        Public m_L As Single
        Public m_FAK As Single
    End Structure
    ''' <summary>
    ''' m_M embeds 15 CGPT_CON_M records inline at 20 bytes each, so the record is 8 + 300 = 308
    ''' bytes, and every marshalled read fills all 15 entries.
    ''' </summary>
    Public Structure CGPT_CON
        Public m_ID As Integer
        Public m_CONID As Integer
        ''' <summary>
        ''' CGPT_CON_M is itself a structure, so its layout is part of this one; any change to
        ''' CGPT_CON_M changes the size and offsets of CGPT_CON as well.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=15)> Public m_M() As CGPT_CON_M
    End Structure
    ''' <summary>
    ''' Four Integers and one Single, 20 bytes; this size is the stride between the entries of
    ''' CGPT_CON.m_M.
    ''' </summary>
    Public Structure CGPT_CON_M
        Public m_NELT As Integer
        Public m_NREL As Integer
        Public m_NODE As Integer
        Public m_NARB As Integer
        Public m_X As Single
    End Structure
    Public Structure CGPT_DADS
        Public m_ID As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)> Public m_IDD() As Integer
    End Structure
End Module
