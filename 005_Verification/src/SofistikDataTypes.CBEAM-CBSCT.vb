' Maps records of a structural analysis result database onto fixed-layout value types, one
' Structure per record kind, so that the interop marshaller can lay a block of raw bytes over
' named fields. Every field is a 4-byte Integer or Single, or a fixed-length inline array of these
' or of a nested record built the same way, so no padding arises and each record's byte size is
' four times its count of scalar values. Visual Basic structures default to sequential layout, so
' the marshaller reads fields in declaration order and that order is the record format. The types
' hold data only and share no state. Several kinds repeat or extend the layout of another kind, as
' noted at each.
Partial Public Module SofistikDataTypes

    ''' <summary>
    ''' One Integer key followed by 38 Single values, 156 bytes in all (39 × 4). CBEAM_FTR declares
    ''' the same 39 fields in the same order, and CBEAM_FTC repeats its first 22 fields.
    ''' </summary>
    Public Structure CBEAM_FOR
        ''' <summary>
        ''' m_NR sits at offset 0 and the Singles start at offset 4, so m_X is bytes 4–7 and the
        ''' last field, m_BETA2_W, is bytes 152–155.
        ''' </summary>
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
        Public m_Q1 As Single
        Public m_Q2 As Single
        Public m_Q3 As Single
        Public m_Q0 As Single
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
    ''' Eleven 4-byte fields, 44 bytes: two Integer keys, then the same nine Singles from m_X to
    ''' m_MT2 that follow m_NR in CBEAM_FOR. Because m_NQ comes first, m_NR is at offset 4 here
    ''' instead of 0, so a CBEAM_FOR record cannot be read through this type.
    ''' </summary>
    Public Structure CBEAM_FOX
        Public m_NQ As Integer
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
    End Structure

    ''' <summary>
    ''' 22 fields, 88 bytes: an Integer key named m_ID followed by the 21 Singles m_X through m_PTZ.
    ''' These match the first 22 fields of CBEAM_FTR in order and type, and the record ends where
    ''' CBEAM_FTR continues with m_Q1.
    ''' </summary>
    Public Structure CBEAM_FTC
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
    ''' Same 39-field, 156-byte layout as CBEAM_FOR. The two types are separate declarations, so
    ''' editing one leaves the other unchanged.
    ''' </summary>
    Public Structure CBEAM_FTR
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
        Public m_Q1 As Single
        Public m_Q2 As Single
        Public m_Q3 As Single
        Public m_Q0 As Single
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
    ''' Ten 4-byte values, 40 bytes: two Integers, an inline pair of Integers at offsets 8–15, two
    ''' Singles at 16 and 20, and an inline run of four Singles at 24–39. CBEAM_HRC has the
    ''' identical layout with m_NR in place of m_ID.
    ''' </summary>
    Public Structure CBEAM_HR0
        Public m_ID As Integer
        Public m_TYP As Integer
        ''' <summary>
        ''' ByValArray embeds both Integers in the record itself rather than a pointer. On a
        ''' structure made with New or Dim, the array is Nothing until it is assigned or filled by
        ''' the marshaller. Copying the structure copies only the array reference, so both copies
        ''' then share the same elements.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Public m_IBIT() As Integer
        Public m_X As Single
        Public m_REAC As Single
        ''' <summary>
        ''' For writing back to unmanaged memory the array needs four elements to fill the declared
        ''' slot; a shorter array makes the marshaller throw.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public m_STV() As Single
    End Structure

    ''' <summary>
    ''' Layout identical to CBEAM_HR0, 40 bytes, with the leading Integer named m_NR.
    ''' </summary>
    Public Structure CBEAM_HRC
        Public m_NR As Integer
        Public m_TYP As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Public m_IBIT() As Integer
        Public m_X As Single
        Public m_REAC As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public m_STV() As Single
    End Structure

    ''' <summary>
    ''' 27 fields, 108 bytes: six Integers at offsets 0–23, then 21 Singles at 24–107. CBEAM_MPT
    ''' repeats this layout field for field.
    ''' </summary>
    Public Structure CBEAM_MP0
        Public m_NR As Integer
        Public m_TYPE As Integer
        Public m_MNO As Integer
        Public m_MRF As Integer
        Public m_NPTS As Integer
        Public m_NRF As Integer
        Public m_X As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_SIGX As Single
        Public m_TAUXY As Single
        Public m_TAUXZ As Single
        Public m_F0 As Single
        Public m_KAPAP As Single
        Public m_KAPAD As Single
        Public m_CCW As Single
        Public m_TEMP As Single
        Public m_TEMPMAX As Single
        Public m_EPS_S As Single
        Public m_EPS_TS As Single
        ''' <summary>
        ''' Holds a slot in the record like any other field. Removing it would shift m_IZONE and
        ''' every later field four bytes earlier and misalign them against the data.
        ''' </summary>
        Public m_DUMMY As Single
        Public m_IZONE As Single
        Public m_EPST As Single
        Public m_EPSX As Single
        Public m_A_MPT As Single
        Public m_FC_TEMP As Single
        Public m_FT_TEMP As Single
    End Structure

    ''' <summary>
    ''' Same six-Integer, 21-Single layout as CBEAM_MP0, 108 bytes.
    ''' </summary>
    Public Structure CBEAM_MPT
        Public m_NR As Integer
        Public m_TYPE As Integer
        Public m_MNO As Integer
        Public m_MRF As Integer
        Public m_NPTS As Integer
        Public m_NRF As Integer
        Public m_X As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_SIGX As Single
        Public m_TAUXY As Single
        Public m_TAUXZ As Single
        Public m_F0 As Single
        Public m_KAPAP As Single
        Public m_KAPAD As Single
        Public m_CCW As Single
        Public m_TEMP As Single
        Public m_TEMPMAX As Single
        Public m_EPS_S As Single
        Public m_EPS_TS As Single
        Public m_DUMMY As Single
        Public m_IZONE As Single
        Public m_EPST As Single
        Public m_EPSX As Single
        Public m_A_MPT As Single
        Public m_FC_TEMP As Single
        Public m_FT_TEMP As Single
    End Structure

    ''' <summary>
    ''' Four fields, 16 bytes: an Integer key and three Singles.
    ''' </summary>
    Public Structure CBEAM_PIF
        Public m_NR As Integer
        Public m_REDP As Single
        Public m_REDA As Single
        Public m_REDQ As Single
    End Structure

    ''' <summary>
    ''' 34 values, 136 bytes: two Integers, three Singles, then two inline arrays of 12 Singles and
    ''' 17 Integers.
    ''' </summary>
    Public Structure CBEAM_RF0
        Public m_NR As Integer
        Public m_NVERS As Integer
        Public m_ASLMAX As Single
        Public m_ASBMAX As Single
        Public m_VMMAX As Single
        ''' <summary>
        ''' The 12 Singles occupy offsets 20–67, and they must keep this size so that m_TEXT starts
        ''' at offset 68.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=12)> Public m_RESERVED() As Single
        ''' <summary>
        ''' Seventeen raw Integers, 68 bytes at offsets 68–135. The structure does no conversion on
        ''' them, so any interpretation is left to the code that reads the field. CBORE and CBOUN
        ''' end with the same 17-Integer array.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Public m_TEXT() As Integer
    End Structure

    ''' <summary>
    ''' 47 values, 188 bytes: two Integers, three Singles, an inline array of 10 Singles, two more
    ''' Singles and an inline array of 30 Singles.
    ''' </summary>
    Public Structure CBEAM_RFC
        Public m_NR As Integer
        Public m_NQ As Integer
        Public m_X As Single
        Public m_ASUM As Single
        Public m_ATOR As Single
        ''' <summary>
        ''' m_ASL spans offsets 20–59, so m_VM begins at 60, m_ASBMAX at 64 and m_ASB at 68, running
        ''' to 187.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Public m_ASL() As Single
        Public m_VM As Single
        Public m_ASBMAX As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=30)> Public m_ASB() As Single
    End Structure

    ''' <summary>
    ''' 53 values, 212 bytes: two Integers, a Single, then inline arrays of 20 and 30 Integers.
    ''' </summary>
    Public Structure CBEAM_RFI
        Public m_NR As Integer
        Public m_NQ As Integer
        Public m_X As Single
        ''' <summary>
        ''' Here m_ASL holds 20 Integer elements, whereas CBEAM_RFC holds 10 Single elements under
        ''' the same name. Values cannot be copied element by element between the two without
        ''' handling both the length and the type.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=20)> Public m_ASL() As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=30)> Public m_ASV() As Integer
    End Structure

    ''' <summary>
    ''' Five fields, 20 bytes: four Integers, then one Single at offset 16.
    ''' </summary>
    Public Structure CBEAM_SCT
        Public m_ID As Integer
        Public m_NQ As Integer
        Public m_ITYP As Integer
        Public m_ITP2 As Integer
        Public m_X As Single
    End Structure

    ''' <summary>
    ''' Eight fields, 32 bytes: two Integers, then six Singles.
    ''' </summary>
    Public Structure CBEAM_SL
        Public m_NR As Integer
        Public m_TYP As Integer
        Public m_X As Single
        Public m_I_2 As Single
        Public m_PA As Single
        Public m_I_4 As Single
        Public m_YA As Single
        Public m_ZA As Single
    End Structure

    ''' <summary>
    ''' 18 fields, 72 bytes: two Integers, then 16 Singles. These are identical in order and type to
    ''' the first 18 fields of CBEAM_STR, which continues with m_RCTRL at offset 72.
    ''' </summary>
    Public Structure CBEAM_STC
        Public m_NR As Integer
        Public m_MNR As Integer
        Public m_X As Single
        Public m_SIGC As Single
        Public m_SIGT As Single
        Public m_TAU As Single
        Public m_SIGV As Single
        Public m_SI As Single
        Public m_SII As Single
        Public m_SIGO As Single
        Public m_SIGU As Single
        Public m_DSIG As Single
        Public m_DTAU As Single
        Public m_SIGW As Single
        Public m_VB As Single
        Public m_BUCK As Single
        Public m_I_14 As Single
        Public m_SIGCT As Single
    End Structure

    ''' <summary>
    ''' 71 values, 284 bytes. After the Integer key come 40 Singles at offsets 4–163, then two
    ''' 7-Single arrays, five Singles and an 11-Single array.
    ''' </summary>
    Public Structure CBEAM_STI
        Public m_NR As Integer
        Public m_X As Single
        Public m_EA As Single
        Public m_GAY As Single
        Public m_GAZ As Single
        Public m_GIT As Single
        Public m_EIY As Single
        Public m_EIZ As Single
        Public m_EIYZ As Single
        Public m_GAYZ As Single
        Public m_KPX As Single
        Public m_KPY As Single
        Public m_KPZ As Single
        Public m_EMIN As Single
        Public m_EMAX As Single
        Public m_GE1 As Single
        Public m_GE2 As Single
        Public m_GE3 As Single
        Public m_EA0 As Single
        Public m_EIY0 As Single
        Public m_EIZ0 As Single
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
        ''' m_DE_0 covers offsets 164–191 and m_DE_1 covers 192–219. Both must keep seven elements,
        ''' or every scalar after them moves.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=7)> Public m_DE_0() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=7)> Public m_DE_1() As Single
        Public m_I_54 As Single
        Public m_ERF_MIN As Single
        Public m_ERF_MAX As Single
        Public m_HC As Single
        Public m_CCW As Single
        ''' <summary>
        ''' The trailing 11 Singles occupy offsets 240–283. Changing SizeConst here changes
        ''' Marshal.SizeOf for the whole structure.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=11)> Public m_I_59() As Single
    End Structure

    ''' <summary>
    ''' 29 fields, 116 bytes: CBEAM_STC's 18-field layout followed by 11 more Singles, from m_RCTRL
    ''' at offset 72 to m_MT2F at 112.
    ''' </summary>
    Public Structure CBEAM_STR
        Public m_NR As Integer
        Public m_MNR As Integer
        Public m_X As Single
        Public m_SIGC As Single
        Public m_SIGT As Single
        Public m_TAU As Single
        Public m_SIGV As Single
        Public m_SI As Single
        Public m_SII As Single
        Public m_SIGO As Single
        Public m_SIGU As Single
        Public m_DSIG As Single
        Public m_DTAU As Single
        Public m_SIGW As Single
        Public m_VB As Single
        Public m_BUCK As Single
        Public m_I_14 As Single
        Public m_SIGCT As Single
        Public m_RCTRL As Single
        Public m_ES0 As Single
        Public m_ESY As Single
        Public m_ESZ As Single
        Public m_YC As Single
        Public m_ZC As Single
        Public m_ESW As Single
        Public m_VYF As Single
        Public m_VZF As Single
        Public m_MTF As Single
        Public m_MT2F As Single
    End Structure

    ''' <summary>
    ''' 14 fields, 56 bytes: two Integers, then twelve Singles.
    ''' </summary>
    Public Structure CBEAM_TL
        Public m_NR As Integer
        Public m_TYP As Integer
        Public m_X As Single
        Public m_L As Single
        Public m_PA As Single
        Public m_PE As Single
        Public m_YA As Single
        Public m_ZA As Single
        Public m_YE As Single
        Public m_ZE As Single
        Public m_DYA As Single
        Public m_DZA As Single
        Public m_DYE As Single
        Public m_DZE As Single
    End Structure

    ''' <summary>
    ''' 22 fields, 88 bytes: six Integers at offsets 0–23, then sixteen Singles at 24–87.
    ''' </summary>
    Public Structure CBEAM_TND
        Public m_NR As Integer
        Public m_NRS As Integer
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
    ''' Eleven values, 44 bytes: an Integer, a Single, and an inline array of nine Singles at
    ''' offsets 8–43. CBSCT also carries an m_DL Single and a nine-Single m_T array, but at
    ''' different offsets.
    ''' </summary>
    Public Structure CBEAM_TRA
        Public m_NR As Integer
        Public m_DL As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_T() As Single
    End Structure

    ''' <summary>
    ''' 13 values, 52 bytes: three Integers, two 4-Integer arrays at offsets 12–27 and 28–43, and a
    ''' 2-Single array at 44–51. Only the last two values are Singles.
    ''' </summary>
    Public Structure CBEAM_TRS
        ''' <summary>
        ''' Unlike most records here, the first field is m_LF, and m_NR sits at offset 4.
        ''' </summary>
        Public m_LF As Integer
        Public m_NR As Integer
        Public m_BPAT As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public m_NODA() As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public m_NODE() As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Public m_XN() As Single
    End Structure

    ''' <summary>
    ''' 67 values, 268 bytes: two Integers, a Single and an inline array of 64 Singles starting at
    ''' offset 12.
    ''' </summary>
    Public Structure CBEAM_TSN
        Public m_NR As Integer
        Public m_MNRX As Integer
        Public m_X As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=64)> Public m_TS() As Single
    End Structure

    ''' <summary>
    ''' Same header as CBEAM_TSN but with 256 Singles in m_TS, giving 259 values and 1036 bytes. The
    ''' two types cannot be read interchangeably even though their first three fields agree.
    ''' </summary>
    Public Structure CBEAM_TST
        Public m_NR As Integer
        Public m_MNRX As Integer
        Public m_X As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=256)> Public m_TS() As Single
    End Structure

    ''' <summary>
    ''' 17 fields, 68 bytes: two Integers, then fifteen Singles.
    ''' </summary>
    Public Structure CBEAM_WL
        Public m_NR As Integer
        Public m_TYP As Integer
        Public m_FA As Single
        Public m_FE As Single
        Public m_FT As Single
        Public m_VXA As Single
        Public m_VYA As Single
        Public m_VZA As Single
        Public m_VXE As Single
        Public m_VYE As Single
        Public m_VZE As Single
        Public m_VXAM As Single
        Public m_VYAM As Single
        Public m_VZAM As Single
        Public m_VXEM As Single
        Public m_VYEM As Single
        Public m_VZEM As Single
    End Structure

    ''' <summary>
    ''' 33 values, 132 bytes: an Integer key, nine Singles at offsets 4–39, an inline array of six
    ''' Singles at 40–63, and 17 raw Integers at 64–131.
    ''' </summary>
    Public Structure CBORE
        Public m_ID As Integer
        Public m_X As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_DX As Single
        Public m_DY As Single
        Public m_DZ As Single
        Public m_ALF As Single
        Public m_HGWL As Single
        Public m_HGWH As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Public m_I_10() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Public m_TEXT() As Integer
    End Structure

    ''' <summary>
    ''' Seven fields, 28 bytes: an Integer key and six Singles. CBORE_BAX and CBORE_BLA begin with
    ''' the same seven fields in the same order.
    ''' </summary>
    Public Structure CBORE_BAM
        Public m_ID As Integer
        Public m_Z1 As Single
        Public m_Z2 As Single
        Public m_K0 As Single
        Public m_K1 As Single
        Public m_K2 As Single
        Public m_K3 As Single
    End Structure

    ''' <summary>
    ''' 13 fields, 52 bytes: CBORE_BAM's seven fields, then six more Singles from m_M0 to m_PMAX at
    ''' offsets 28–51.
    ''' </summary>
    Public Structure CBORE_BAX
        Public m_ID As Integer
        Public m_Z1 As Single
        Public m_Z2 As Single
        Public m_K0 As Single
        Public m_K1 As Single
        Public m_K2 As Single
        Public m_K3 As Single
        Public m_M0 As Single
        Public m_C0 As Single
        Public m_TANR As Single
        Public m_TAND As Single
        Public m_KQ As Single
        Public m_PMAX As Single
    End Structure

    ''' <summary>
    ''' 16 fields, 64 bytes: CBORE_BAM's seven fields followed by nine Singles at offsets 28–63.
    ''' </summary>
    Public Structure CBORE_BLA
        Public m_ID As Integer
        Public m_Z1 As Single
        Public m_Z2 As Single
        Public m_K0 As Single
        Public m_K1 As Single
        Public m_K2 As Single
        Public m_K3 As Single
        Public m_F0 As Single
        Public m_F1 As Single
        Public m_F2 As Single
        Public m_PM1 As Single
        Public m_PM2 As Single
        Public m_P0 As Single
        Public m_P1 As Single
        Public m_P2 As Single
        Public m_P3 As Single
    End Structure

    ''' <summary>
    ''' Seven fields, 28 bytes, shaped like CBORE_BAM, with the four Singles after m_Z2 named m_D0
    ''' to m_D3. CBORE_DYL extends this layout.
    ''' </summary>
    Public Structure CBORE_DYA
        Public m_ID As Integer
        Public m_Z1 As Single
        Public m_Z2 As Single
        Public m_D0 As Single
        Public m_D1 As Single
        Public m_D2 As Single
        Public m_D3 As Single
    End Structure

    ''' <summary>
    ''' Nine fields, 36 bytes: CBORE_DYA's layout plus two Singles, m_M0 at offset 28 and m_M2 at
    ''' 32.
    ''' </summary>
    Public Structure CBORE_DYL
        Public m_ID As Integer
        Public m_Z1 As Single
        Public m_Z2 As Single
        Public m_D0 As Single
        Public m_D1 As Single
        Public m_D2 As Single
        Public m_D3 As Single
        Public m_M0 As Single
        Public m_M2 As Single
    End Structure

    ''' <summary>
    ''' 16 fields, 64 bytes: six Integers at offsets 0–23, then ten Singles at 24–63.
    ''' </summary>
    Public Structure CBORE_LAY
        Public m_ID As Integer
        Public m_MNR As Integer
        Public m_VARI As Integer
        Public m_ILAY As Integer
        Public m_I_4 As Integer
        Public m_I_5 As Integer
        Public m_S As Single
        Public m_ES As Single
        Public m_DES As Single
        Public m_MUE As Single
        Public m_PMAX As Single
        Public m_PMAL As Single
        Public m_C As Single
        Public m_PHI As Single
        Public m_GAM As Single
        Public m_GAMB As Single
    End Structure

    ''' <summary>
    ''' 14 values, 56 bytes: three Integers, a Single at offset 12, and ten Singles in m_B at
    ''' offsets 16–55.
    ''' </summary>
    Public Structure CBORE_TAB
        Public m_ID As Integer
        Public m_OPT As Integer
        Public m_CLASS As Integer
        Public m_FACS As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Public m_B() As Single
    End Structure

    ''' <summary>
    ''' Also 14 values and 56 bytes, with the same three-Integer, one-Single, ten-Single shape as
    ''' CBORE_TAB. The two have equal size although their fields differ.
    ''' </summary>
    Public Structure CBORE_TAD
        Public m_ID As Integer
        Public m_I_1 As Integer
        Public m_I_2 As Integer
        Public m_D As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Public m_SIGD() As Single
    End Structure

    ''' <summary>
    ''' 28 values, 112 bytes: six Integers, two Singles, a three-Single array at offsets 32–43, and
    ''' 17 raw Integers at 44–111.
    ''' </summary>
    Public Structure CBOUN
        Public m_NR As Integer
        Public m_NVON As Integer
        Public m_NBIS As Integer
        Public m_NDEL As Integer
        Public m_TYP As Integer
        Public m_MESS As Integer
        Public m_CA As Single
        Public m_CE As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_DXYZ() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Public m_TEXT() As Integer
    End Structure

    ''' <summary>
    ''' A record holding an array of nested records: two Integers followed by 127 inline
    ''' CBOUN_LC_LPT entries of 8 bytes each, so 8 + 127 × 8 = 1024 bytes in all.
    ''' </summary>
    Public Structure CBOUN_LC
        Public m_NR As Integer
        Public m_TYP As Integer
        ''' <summary>
        ''' Each element is marshalled in place as its own Integer and Single pair, with entry k
        ''' starting at offset 8 + 8k. For example, the last entry, k = 126, occupies offsets
        ''' 1016–1023.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=127)> Public m_LPT() As CBOUN_LC_LPT
    End Structure

    ''' <summary>
    ''' One 8-byte pair, an Integer then a Single. This field order fixes how each slot of
    ''' CBOUN_LC.m_LPT is read.
    ''' </summary>
    Public Structure CBOUN_LC_LPT
        Public m_N As Integer
        Public m_P As Single
    End Structure

    ''' <summary>
    ''' Six fields, 24 bytes: two Integers, then four Singles.
    ''' </summary>
    Public Structure CBOUN_RES
        Public m_NR As Integer
        Public m_NK As Integer
        Public m_PX As Single
        Public m_PY As Single
        Public m_PZ As Single
        Public m_MN As Single
    End Structure

    ''' <summary>
    ''' Eight fields, 32 bytes: an Integer key and seven Singles. There is no m_NK, so m_PX is at
    ''' offset 4 here but at 8 in CBOUN_RES.
    ''' </summary>
    Public Structure CBOUN_SUM
        Public m_NR As Integer
        Public m_PX As Single
        Public m_PY As Single
        Public m_PZ As Single
        Public m_MN As Single
        Public m_MX As Single
        Public m_MY As Single
        Public m_MZ As Single
    End Structure

    ''' <summary>
    ''' 15 values, 60 bytes: an Integer key, eight inline Integers at offsets 4–35, two Integers at
    ''' 36 and 40, and four Singles at 44–59.
    ''' </summary>
    Public Structure CBRIC
        Public m_NR As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Public m_NODE() As Integer
        Public m_MAT As Integer
        Public m_NRA As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public m_DET() As Single
    End Structure

    ''' <summary>
    ''' 26 values, 104 bytes: an Integer key, nine Singles, three 3-Single arrays at offsets 40–75,
    ''' three Singles at 76–87, and a 4-Single array at 88–103.
    ''' </summary>
    Public Structure CBRIC_CFD
        Public m_NR As Integer
        Public m_VX As Single
        Public m_VY As Single
        Public m_VZ As Single
        Public m_Q As Single
        Public m_HOPT As Single
        Public m_VXA As Single
        Public m_VYA As Single
        Public m_VZA As Single
        Public m_MUED As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_DUX() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_DVX() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_DWX() As Single
        Public m_TK As Single
        Public m_MUET As Single
        Public m_ED As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public m_SCALAR() As Single
    End Structure

    ''' <summary>
    ''' Seven fields, 28 bytes: an Integer key and six Singles. CBRIC_EST has the same layout, and
    ''' the same six Singles recur in the same order in CBRIC_NSC, CBRIC_NST, CBRIC_STC, CBRIC_STR
    ''' and CBRIC_STR_SG.
    ''' </summary>
    Public Structure CBRIC_ESC
        Public m_NR As Integer
        Public m_SIGX As Single
        Public m_SIGY As Single
        Public m_SIGZ As Single
        Public m_TVXY As Single
        Public m_TVXZ As Single
        Public m_TVYZ As Single
    End Structure

    ''' <summary>
    ''' Identical layout to CBRIC_ESC, 28 bytes.
    ''' </summary>
    Public Structure CBRIC_EST
        Public m_NR As Integer
        Public m_SIGX As Single
        Public m_SIGY As Single
        Public m_SIGZ As Single
        Public m_TVXY As Single
        Public m_TVXZ As Single
        Public m_TVYZ As Single
    End Structure

    ''' <summary>
    ''' Twelve fields, 48 bytes: five Integers, then seven Singles. There is no leading m_NR key.
    ''' </summary>
    Public Structure CBRIC_LOA
        Public m_VON As Integer
        Public m_BIS As Integer
        Public m_DEL As Integer
        Public m_TYP As Integer
        Public m_LNR As Integer
        Public m_P As Single
        Public m_DPDX As Single
        Public m_DPDY As Single
        Public m_DPDZ As Single
        Public m_XREF As Single
        Public m_YREF As Single
        Public m_ZREF As Single
    End Structure

    ''' <summary>
    ''' 15 values, 60 bytes: CBRIC_REI's layout with an extra Integer m_NG in front, which moves
    ''' every later field four bytes further in.
    ''' </summary>
    Public Structure CBRIC_NRI
        Public m_NG As Integer
        Public m_NR As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_AS() As Single
        Public m_OAL As Single
        Public m_OAF As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_SD() As Single
        Public m_SIGB As Single
        Public m_SHZMAX As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_ORIGIN() As Single
    End Structure

    ''' <summary>
    ''' Eight fields, 32 bytes: two Integers, then the six Singles of CBRIC_ESC. CBRIC_NST extends
    ''' this layout with m_FY.
    ''' </summary>
    Public Structure CBRIC_NSC
        Public m_NG As Integer
        Public m_NR As Integer
        Public m_SIGX As Single
        Public m_SIGY As Single
        Public m_SIGZ As Single
        Public m_TVXY As Single
        Public m_TVXZ As Single
        Public m_TVYZ As Single
    End Structure

    ''' <summary>
    ''' Nine fields, 36 bytes: CBRIC_NSC's layout plus one Single at offset 32.
    ''' </summary>
    Public Structure CBRIC_NST
        Public m_NG As Integer
        Public m_NR As Integer
        Public m_SIGX As Single
        Public m_SIGY As Single
        Public m_SIGZ As Single
        Public m_TVXY As Single
        Public m_TVXZ As Single
        Public m_TVYZ As Single
        Public m_FY As Single
    End Structure

    ''' <summary>
    ''' 28 Integers, 112 bytes, with no Singles at all: a key, eight inline Integers, one more
    ''' Integer, then inline arrays of 12 and 6 Integers at offsets 40–87 and 88–111.
    ''' </summary>
    Public Structure CBRIC_P
        Public m_NR As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Public m_NODE() As Integer
        Public m_MAT As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=12)> Public m_EDGE() As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Public m_FACE() As Integer
    End Structure

    ''' <summary>
    ''' 14 values, 56 bytes: an Integer key, a 3-Single array, two Singles, another 3-Single array,
    ''' two Singles, and a final 3-Single array at offsets 44–55.
    ''' </summary>
    Public Structure CBRIC_REI
        Public m_NR As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_AS() As Single
        Public m_OAL As Single
        Public m_OAF As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_SD() As Single
        Public m_SIGB As Single
        Public m_SHZMAX As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_ORIGIN() As Single
    End Structure

    ''' <summary>
    ''' 25 values, 100 bytes: five Integers, five Singles, and five inline 3-Single arrays laid back
    ''' to back at offsets 40–99.
    ''' </summary>
    Public Structure CBRIC_RIM
        Public m_NRG As Integer
        Public m_NR As Integer
        Public m_TYP As Integer
        Public m_GTYP As Integer
        Public m_IDRA As Integer
        Public m_OAL As Single
        Public m_OAF As Single
        Public m_XREF As Single
        Public m_YREF As Single
        Public m_ZREF As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_DI() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_AS() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_AM() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_WK() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Public m_SIG() As Single
    End Structure

    ''' <summary>
    ''' Nine fields, 36 bytes: CBRIC_ESC's seven fields plus two Singles at offsets 28 and 32.
    ''' </summary>
    Public Structure CBRIC_STC
        Public m_NR As Integer
        Public m_SIGX As Single
        Public m_SIGY As Single
        Public m_SIGZ As Single
        Public m_TVXY As Single
        Public m_TVXZ As Single
        Public m_TVYZ As Single
        Public m_HP1 As Single
        Public m_HP2 As Single
    End Structure

    ''' <summary>
    ''' An Integer followed by 15 inline CBRIC_STP_HTYP entries of 12 bytes each, so 4 + 15 × 12 =
    ''' 184 bytes. Entry k starts at offset 4 + 12k.
    ''' </summary>
    Public Structure CBRIC_STP
        Public m_TYP As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=15)> Public m_HTYP() As CBRIC_STP_HTYP
    End Structure

    ''' <summary>
    ''' 12 bytes: two Integers, then a Single. This order fixes how each of the 15 slots in
    ''' CBRIC_STP.m_HTYP is read.
    ''' </summary>
    Public Structure CBRIC_STP_HTYP
        Public m_ID As Integer
        Public m_IDIM As Integer
        Public m_MAXVAL As Single
    End Structure

    ''' <summary>
    ''' 760 bytes in all: an Integer key and six Singles (28 bytes), then eight inline CBRIC_STR_SG
    ''' entries of 24 bytes each at offsets 28–219, then fifteen 9-Single arrays of 36 bytes each at
    ''' 220–759.
    ''' </summary>
    Public Structure CBRIC_STR
        Public m_NR As Integer
        Public m_SIGX As Single
        Public m_SIGY As Single
        Public m_SIGZ As Single
        Public m_TVXY As Single
        Public m_TVXZ As Single
        Public m_TVYZ As Single
        ''' <summary>
        ''' Entry i begins at offset 28 + 24i; for i = 7 that is 196, ending at 219.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Public m_SG() As CBRIC_STR_SG
        ''' <summary>
        ''' m_HP1 starts at offset 220, and each following array starts 36 bytes later. So m_HP15
        ''' starts at 220 + 14 × 36 = 724 and ends at 759.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP1() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP2() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP3() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP4() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP5() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP6() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP7() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP8() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP9() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP10() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP11() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP12() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP13() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP14() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HP15() As Single
    End Structure

    ''' <summary>
    ''' 24 bytes: the same six Singles, in the same order, as the fields after m_NR in CBRIC_STR and
    ''' CBRIC_ESC, but without a key.
    ''' </summary>
    Public Structure CBRIC_STR_SG
        Public m_SIGX As Single
        Public m_SIGY As Single
        Public m_SIGZ As Single
        Public m_TVXY As Single
        Public m_TVXZ As Single
        Public m_TVYZ As Single
    End Structure

    ''' <summary>
    ''' Six Integers, 24 bytes, with no Singles.
    ''' </summary>
    Public Structure CBRIC_SU
        Public m_ID As Integer
        Public m_I_1 As Integer
        Public m_NBRIC As Integer
        Public m_MBRIC As Integer
        Public m_NSUR As Integer
        Public m_MBRI As Integer
    End Structure

    ''' <summary>
    ''' 13 Integers, 52 bytes: a 4-Integer array at offset 0, two Integers at 16 and 20, and a
    ''' 7-Integer array at 24–51. There is no leading key field.
    ''' </summary>
    Public Structure CBRIC_SUR
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Public m_NODE() As Integer
        Public m_IJMP As Integer
        Public m_NBRI As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=7)> Public m_NREL() As Integer
    End Structure

    ''' <summary>
    ''' Eight fields, 32 bytes: an Integer key and seven Singles. CBRIC_TMP shares its first five
    ''' fields but widens the last three into 9-Single arrays.
    ''' </summary>
    Public Structure CBRIC_TM
        Public m_NR As Integer
        Public m_QX As Single
        Public m_QY As Single
        Public m_QZ As Single
        Public m_Q As Single
        Public m_TEFF As Single
        Public m_HYDR As Single
        Public m_LFR As Single
    End Structure

    ''' <summary>
    ''' 32 values, 128 bytes: five scalars as in CBRIC_TM, then three 9-Single arrays at offsets
    ''' 20–55, 56–91 and 92–127. Reading a CBRIC_TM record through this type, or the reverse,
    ''' misplaces every field after m_Q.
    ''' </summary>
    Public Structure CBRIC_TMP
        Public m_NR As Integer
        Public m_QX As Single
        Public m_QY As Single
        Public m_QZ As Single
        Public m_Q As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_TEFF() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_HYDR() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_LFR() As Single
    End Structure

    ''' <summary>
    ''' 27 values, 108 bytes: an Integer key, a 2-Integer array, an Integer, a Single, a 9-Single
    ''' array at offsets 20–55, a 6-Single array at 56–79, an Integer at 80, a 2-Single array at
    ''' 84–91, and four Singles at 92–107.
    ''' </summary>
    Public Structure CBSCT
        Public m_NR As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Public m_NODE() As Integer
        Public m_NP As Integer
        Public m_DL As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Public m_T() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Public m_EX() As Single
        ''' <summary>
        ''' An Integer placed between Single arrays. Declaring it as Single would keep the size but
        ''' read its four bytes as a floating-point value.
        ''' </summary>
        Public m_NREF As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Public m_SPAR() As Single
        Public m_BETY As Single
        Public m_BETZ As Single
        Public m_LDFY As Single
        Public m_LDFZ As Single
    End Structure

    ''' <summary>
    ''' 13 fields, 52 bytes: three Integers, then ten Singles.
    ''' </summary>
    Public Structure CBSCT_CRC
        Public m_ID As Integer
        Public m_MNR As Integer
        Public m_EXP As Integer
        Public m_T As Single
        Public m_PHI As Single
        Public m_EPS As Single
        Public m_RH As Single
        Public m_TEMP As Single
        Public m_TWA As Single
        Public m_TWE As Single
        Public m_BETH As Single
        Public m_TS As Single
        Public m_TC As Single
    End Structure

    ''' <summary>
    ''' 15 fields, 60 bytes: two Integers, m_X at offset 8, then two runs of six Singles at offsets
    ''' 12–35 and 36–59.
    ''' </summary>
    Public Structure CBSCT_CRF
        Public m_NR As Integer
        Public m_ID As Integer
        Public m_X As Single
        Public m_SDNI As Single
        Public m_SDVY As Single
        Public m_SDVZ As Single
        Public m_SDMT As Single
        Public m_SDMY As Single
        Public m_SDMZ As Single
        Public m_SRNI As Single
        Public m_SRVY As Single
        Public m_SRVZ As Single
        Public m_SRMT As Single
        Public m_SRMY As Single
        Public m_SRMZ As Single
    End Structure

    ''' <summary>
    ''' 15 fields, 60 bytes. It has the same size and the same split as CBSCT_CRF, two Integers and
    ''' thirteen Singles, though the Singles differ in name and grouping.
    ''' </summary>
    Public Structure CBSCT_CRP
        Public m_NR As Integer
        Public m_MNR As Integer
        Public m_X As Single
        Public m_DNI As Single
        Public m_DMYI As Single
        Public m_DMZI As Single
        Public m_NI As Single
        Public m_MYI As Single
        Public m_MZI As Single
        Public m_SDNI As Single
        Public m_SDMYI As Single
        Public m_SDMZI As Single
        Public m_SNI As Single
        Public m_SMYI As Single
        Public m_SMZI As Single
    End Structure

    ''' <summary>
    ''' 11 values, 44 bytes: two Integers, four Singles, and a 5-Single array at offsets 24–43.
    ''' </summary>
    Public Structure CBSCT_CRT
        Public m_NR As Integer
        Public m_NRS As Integer
        Public m_X As Single
        Public m_DZZ As Single
        Public m_DZR As Single
        Public m_DZ As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Public m_DZFAK() As Single
    End Structure

End Module
