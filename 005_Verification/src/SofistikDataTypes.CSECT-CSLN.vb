' Declares value types that mirror fixed-size native records for sections, section groups,
' structural lines and supports, and none of them has any behaviour of its own. Each Structure is
' a run of 4-byte Int32 and Single slots, some interrupted or followed by inline arrays, so an
' instance maps to a contiguous block whose size is four times its slot count. The interop
' marshaller does that mapping and takes fields strictly in declaration order, so the order, the
' type of each field and every SizeConst together form the contract with the native side. Several
' records share identical layouts, so only the Structure type chosen for a block decides which
' names its bytes get.
Imports System.Runtime.InteropServices


Partial Public Module SofistikDataTypes

    ''' <summary>
    ''' Sixteen 4-byte slots, 64 bytes in all: Int32 at offsets 0, 4 and 8, a Single at 12, the
    ''' two-element m_TYP array at 16 to 23, the Int32 m_INL at 24, and nine Singles from 28 to 63.
    ''' Every member is 4 bytes wide, so Sequential layout adds no padding and Marshal.SizeOf gives
    ''' 64. Inserting, removing or reordering a field shifts the offset of every field after it.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CAB
        Public m_ID As Int32 '              Section definition ID
        Public m_IR As Int32 '              Assembly ID, group ID (see CGRP_GRP)
        Public m_IC As Int32 '              Cable type
        Public m_D As Single '              Cable diameter
        ''' <summary>
        ''' ByValArray embeds the two Int32 values inline instead of storing a pointer to them. A
        ''' new instance of the structure leaves the array field as Nothing, so code that fills the
        ''' record must first allocate it with exactly two elements, for example New Int32(1) {}.
        ''' The marshaller refuses an embedded array shorter than SizeConst. Assigning one instance
        ''' to another copies only the array reference, so both copies then share a single array.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_TYP As Int32() ' 2        Model type, material type
        ''' <summary>
        ''' m_INL is an Int32 at offset 24, while its neighbour m_NLI at 28 is a Single. Values must
        ''' be assigned with the declared type, because the same four bytes read as the other type
        ''' give a different number.
        ''' </summary>
        Public m_INL As Int32 '             Weldstud ID for LIMA
        Public m_NLI As Single '            Limit value for LIMA
        ''' <summary>
        ''' m_NDR is a Single, so even a whole-number value travels as a float. For example, 7 is
        ''' stored as 7.0 and not as the Int32 7, and reading it as an integer needs an explicit
        ''' conversion such as CInt.
        ''' </summary>
        Public m_NDR As Single '            Number of cores
        Public m_F As Single '              Force
        Public m_K As Single '              Diameter factor
        Public m_W As Single '              Cross-section
        Public m_KE As Single '             Modulus of elasticity
        Public m_ZD As Single '             Specific extension
        Public m_ZB As Single '             Breaking elongation
        Public m_GAM As Single '            Concrete  weight
    End Structure


    ''' <summary>
    ''' Nine slots, 36 bytes: four Int32 at offsets 0 to 15, then five Singles at 16 to 35. The
    ''' first four slots follow the same Int32 pattern as many CSECT records, but what comes after
    ''' them differs from record to record, so a block must be read with the structure that matches
    ''' its kind.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CIR

        Public m_ID As Int32    '               /01  CSECT_CIR       Section definition ID
        Public m_MNO As Int32   '               /02  CSECT_CIR       Material no.
        Public m_ITP As Int32   '               /03  CSECT_CIR       Definition type
        Public m_TNR As Int32   '               /04  CSECT_CIR       Thickness no.
        Public m_Y As Single    '                /05  CSECT_CIR      Y-component
        Public m_Z As Single    '                /06  CSECT_CIR      Z-component
        Public m_R As Single    '                /07  CSECT_CIR      Radius
        Public m_RI As Single   '                /08  CSECT_CIR      Inside radius
        ''' <summary>
        ''' The trailing note gives m_UC a 1/0 meaning, but the slot is a Single at offset 32. A
        ''' value of 1 must therefore be stored as 1.0; writing the Int32 bit pattern of 1 into
        ''' these bytes would be read back as a tiny nonzero float.
        ''' </summary>
        Public m_UC As Single  '                 /09  CSECT_CIR      Uplift carrying (1/0)
    End Structure

    ''' <summary>
    ''' Four Int32 header slots and then 1022 Singles, 1026 slots or 4104 bytes in all, with m_YZ
    ''' starting at offset 16. CSECT_NEP declares the same names, types and sizes, so a block of
    ''' either kind marshals into the other without any error, and only the caller's choice of type
    ''' tells them apart.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CPL   ' user defined cross-section type CPL (deprecated, see /CSECT_NEP )
        Public m_ID As Int32   '='ID '              /21  CSECT_CPL      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /22  CSECT_CPL      Material no.
        Public m_IDP As Int32   '='IDP '                /23  CSECT_CPL      Polynomial ID
        Public m_TNR As Int32   '='TNR '                /24  CSECT_CPL      Thickness no.
        ''' <summary>
        ''' The array always spans 1022 Singles, from offset 16 to 4103, however many values a
        ''' section really uses, so unused tail entries are marshaled as well. Allocate it as New
        ''' Single(1021) {} before writing.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1022)>
        Public m_YZ As Single()  '='YZ(1022)'         /25  CSECT_CPL      Y/Z-components
    End Structure

    ''' <summary>
    ''' Twenty slots, 80 bytes: m_ID, m_MNO, m_BIT and m_TNR as Int32 at offsets 0 to 15, then
    ''' sixteen Singles from m_Y at 16 to m_BZFK at 76.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CPT  ' general section input for cracked member
        Public m_ID As Int32   '='ID '              /67  CSECT_CPT      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /68  CSECT_CPT      Material no.
        ''' <summary>
        ''' m_BIT is a plain Int32 at offset 8, and nothing in this module names its bits.
        ''' Individual flags have to be tested with And masks defined wherever the record is
        ''' interpreted.
        ''' </summary>
        Public m_BIT As Int32   '='BIT  '               /69  CSECT_CPT      Bit-coded information
        Public m_TNR As Int32   '='TNR '                /70  CSECT_CPT      Thickness no.
        Public m_Y As Single    '='Y '                /71  CSECT_CPT      Y-component
        Public m_Z As Single   '='Z '                /72  CSECT_CPT      Z-component
        Public m_B0 As Single   '='B0 '                /73  CSECT_CPT      Width perpendicular to shear force
        Public m_WTM As Single   '='WTM'                /74  CSECT_CPT      Linear modulus
        Public m_WTR As Single    '='WTR'                /75  CSECT_CPT      Circular modulus
        Public m_WVY As Single   '='WVY'                /76  CSECT_CPT      Stevant moment around y
        Public m_WVZ As Single    '='WVZ'                /77  CSECT_CPT      Stevant moment around z
        Public m_FRS As Single    '='FRS'                /78  CSECT_CPT      Frame resistance factor
        Public m_W0 As Single  '='W0 '                /79  CSECT_CPT      Sector value
        Public m_SIGY As Single '='SIGY'                /80  CSECT_CPT      Steel stress for linear materials
        Public m_BB As Single  '='BB '                /81  CSECT_CPT      Material width (modified width)
        Public m_VYFK As Single  '='VYFK'                /82  CSECT_CPT      Strength knockdown around Y
        Public m_VZFK As Single  '='VZFK'                /83  CSECT_CPT      Strength knockdown around Z
        Public m_BQFK As Single   '='BQFK'              /84  CSECT_CPT      Strength knockdown for transverse shear
        Public m_BYFK As Single    '='BYFK'             /85  CSECT_CPT      Strength knockdown for torsion around Y
        Public m_BZFK As Single   '='BZFK'            /86  CSECT_CPT      Strength knockdown for torsion around Z
    End Structure

    ''' <summary>
    ''' Seventeen slots, 68 bytes: four Int32, then thirteen Singles from m_Y at offset 16 to m_PHIE
    ''' at 64. CSECT_CRP and CSECT_CSL declare exactly the same list. CSECT_LRF has similar names
    ''' but differs: it carries start and end coordinates and places its m_R after m_A, so it is 72
    ''' bytes and its offsets do not match.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CRF
        'user-defined cross-sectoin type CRP (deprecated, see /CSECT_PRO )
        Public m_ID As Int32   '='ID '              /103  CSECT_CRF     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /104  CSECT_CRF     Material no.
        Public m_IR As Int32   '='IRa '                /105  CSECT_CRF     Refnos.
        Public m_TNR As Int32   '='TNR '                /106  CSECT_CRF     Thickness no.
        Public m_Y As Single   '='Y '                /107  CSECT_CRF     Y-coordinate
        Public m_Z As Single   '='Z '                /108  CSECT_CRF     Z-coordinate
        Public m_R As Single   '='R '                /109  CSECT_CRF     Radius
        ''' <summary>
        ''' m_I_4 is a Single at offset 36 despite its leading I. In this record only the first four
        ''' slots are Int32.
        ''' </summary>
        Public m_I_4 As Single    '='I4'            /110  CSECT_CRF     Moment of inertia
        Public m_AS As Single    '='AS '            /111  CSECT_CRF     Reinforcement area per m
        Public m_ASMA As Single    '='ASMA'            /112  CSECT_CRF     Reinforcement intensity area
        Public m_RNG As Single    '='RNG '            /113  CSECT_CRF     Reinforcement perimeter
        Public m_FT As Single   '='FT '                /114  CSECT_CRF     Diamter of steel wire
        Public m_D As Single   '='D '                /115  CSECT_CRF     Effective height
        Public m_AREF As Single   '='AREF'                /116  CSECT_CRF     Element area for structural part
        Public m_A As Single   '='A '                /117  CSECT_CRF     Cross-cut ection area
        Public m_PHIA As Single   '='PHIA'                /118  CSECT_CRF     Diameter for concrete
        Public m_PHIE As Single   '='PHIE'                /119  CSECT_CRF     Dia. roof of rebar
    End Structure

    ''' <summary>
    ''' Same seventeen-slot, 68-byte layout as CSECT_CRF: Int32 at offsets 0, 4, 8 and 12, and
    ''' Singles from 16 to 67. Reading a block with the wrong one of these two types still marshals
    ''' without an error, but it binds the values to the other record's field names.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CRP
        'user-defined cross-sectoin type CRP (deprecated, see /CSECT_PRO )
        Public m_ID As Int32   '='ID '              /121  CSECT_CRP      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /122  CSECT_CRP     Material no.
        Public m_IR As Int32   '='IRa '                /123  CSECT_CRP      Refnos.
        Public m_TNR As Int32   '='TNR '                /124  CSECT_CRP      Thickness no.
        Public m_Y As Single   '='Y '                /125  CSECT_CRP      Y-coordinate
        Public m_Z As Single   '='Z '                /126  CSECT_CRP      Z-coordinate
        Public m_R As Single   '='R '                /127  CSECT_CRP      Radius
        Public m_I_4 As Single    '='I4'            /128  CSECT_CRP      Moment of inertia
        Public m_AS As Single    '='AS '            /129  CSECT_CRP      Reinforcement area per m
        Public m_ASMA As Single    '='ASMA'            /130  CSECT_CRP      Reinforcement intensity area
        Public m_RNG As Single    '='RNG '            /131  CSECT_CRP      Reinforcement perimeter
        Public m_FT As Single   '='FT '                /132  CSECT_CRP     Diamter of steel wire
        Public m_D As Single   '='D '                /133  CSECT_CRP      Effective height
        Public m_AREF As Single   '='AREF'                /134  CSECT_CRP      Element area for structural part
        Public m_A As Single   '='A '                /135  CSECT_CRP      Cross-cut ection area
        Public m_PHIA As Single   '='PHIA'                /136  CSECT_CRP      Diameter for concrete
        Public m_PHIE As Single   '='PHIE'                /137  CSECT_CRP      Dia. roof of rebar
    End Structure

    ''' <summary>
    ''' Third record with the CSECT_CRF layout, 68 bytes. The three are separate Structure types, so
    ''' a field change made to one leaves the other two untouched, and from then on their sizes no
    ''' longer match.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CSL
        'user-defined cross-sectoin type CSL (deprecated, see /CSECT_LSL )

        Public m_ID As Int32   '='ID '              /18  CSECT_CSL      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /19  CSECT_CSL      Material no.
        Public m_IR As Int32   '='IRa '                /20  CSECT_CSL       Refnos.
        Public m_TNR As Int32   '='TNR '                /21  CSECT_CSL       Thickness no.
        Public m_Y As Single   '='Y '                /22  CSECT_CSL       Y-coordinate
        Public m_Z As Single   '='Z '                /23  CSECT_CSL       Z-coordinate
        Public m_R As Single   '='R '                /24  CSECT_CSL       Radius
        Public m_I_4 As Single    '='I4'            /25  CSECT_CSL       Moment of inertia
        Public m_AS As Single    '='AS '            /26  CSECT_CSL       Reinforcement area per m
        Public m_ASMA As Single    '='ASMA'            /27  CSECT_CSL       Reinforcement intensity area
        Public m_RNG As Single    '='RNG '            /28  CSECT_CSL       Reinforcement perimeter
        Public m_FT As Single   '='FT '                /29  CSECT_CSL      Diamter of steel wire
        Public m_D As Single   '='D '                /30  CSECT_CSL       Effective height
        Public m_AREF As Single   '='AREF'                /31  CSECT_CSL       Element area for structural part
        Public m_A As Single   '='A '                /32  CSECT_CSL       Cross-cut ection area
        Public m_PHIA As Single   '='PHIA'                /33  CSECT_CSL       Diameter for concrete
        Public m_PHIE As Single   '='PHIE'                /34  CSECT_CSL       Dia. roof of rebar
    End Structure

    ''' <summary>
    ''' Thirty slots, 120 bytes: four Int32 at offsets 0 to 15, then twenty-six Singles from m_YA at
    ''' 16 to m_BMAX at 116.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CUT ' user defined cross-section type CUT
        Public m_ID As Int32   '='ID '              /86  CSECT_CUT      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /87  CSECT_CUT      Material no.
        Public m_IDP As Int32   '='IDP '                /88  CSECT_CUT      Polynomial ID/-coeffcients array
        Public m_TNR As Int32   '='TNR '                /89  CSECT_CUT      Thickness no.
        Public m_YA As Single   '='YA '                /90  CSECT_CUT      Y-component of section point A
        Public m_ZA As Single   '='ZA '                /91  CSECT_CUT      Z-component of section point A
        Public m_YE As Single    '='YE '              /92  CSECT_CUT      Y-component of section point E
        Public m_ZE As Single    '='ZE '              /93  CSECT_CUT      Z-component of section point E
        Public m_B0 As Single   '='B0 '                /94  CSECT_CUT      Width perpendicular to shear force
        Public m_N As Single   '='N '                 /95  CSECT_CUT      Existing normal force
        Public m_M As Single   '='M '                /96  CSECT_CUT      Record moment at flange
        Public m_WTM As Single   '='WTM'                /97  CSECT_CUT      Linear modulus
        Public m_WTD As Single    '='WTD'              /98  CSECT_CUT      Circular modulus
        Public m_VYFK As Single   '='VYFK'                /99  CSECT_CUT      Strength knockdown around Y
        Public m_VZFK As Single   '='VZFK'               /100  CSECT_CUT      Strength knockdown around Z
        Public m_BV As Single   '='BV '               /101  CSECT_CUT      Average width for web
        Public m_PHIB As Single    '='PHIB'            /102  CSECT_CUT      Stress factor web
        ''' <summary>
        ''' m_IRB is a Single at offset 64 even though its name starts with I, like the Int32
        ''' identifiers. Treating it as an Int32 would misread those four bytes.
        ''' </summary>
        Public m_IRB As Single   '='IRB '              /103  CSECT_CUT      Cross-stress factor web
        Public m_TY As Single    '='TY '              /104  CSECT_CUT      Torsional constant*modulus poi.
        Public m_TZ As Single    '='TZ '              /105  CSECT_CUT      Torsional constant*modulus zetaz
        Public m_BRED As Single    '='BRED'           /106  CSECT_CUT      Reduced width for local buckling
        Public m_ASBM As Single    '='ASBM'           /107  CSECT_CUT      Amount of reinforcement
        Public m_BETC As Single    '='BETC'            /108  CSECT_CUT      Betor material safe
        Public m_MUE As Single    '='MUE '            /109  CSECT_CUT      Utilization factor for tnor
        Public m_ACT As Single   '='ACT '                /110  CSECT_CUT      Transverse cross-section
        Public m_KSL As Single   '='KSL '                /111  CSECT_CUT      Shear lag factor
        Public m_SXE As Single   '='SXE '                /112  CSECT_CUT      Edge distance in shear cente axis
        Public m_COTT As Single   '='COTT'                /113  CSECT_CUT      Cotangent of Theto1 intern.compr.
        Public m_BMIN As Single    '='BMIN'            /114  CSECT_CUT      Minimum width
        Public m_BMAX As Single    '='BMAX'           /115  CSECT_CUT      Maximum width
    End Structure

    ''' <summary>
    ''' Ten slots, 40 bytes: m_ID, m_IREF and m_ALF as Int32 at offsets 0 to 11, then seven Singles
    ''' from 12 to 39. m_ALF is an Int32 here but a Single in CSECT_TRA and CSECT_WPA, so a value
    ''' moved between these records has to be converted, not copied byte for byte.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_CW
        Public m_ID As Int32   '='ID  '            /493  CSECT_CW       Section definition ID
        Public m_IREF As Int32   '='IREF'            /494  CSECT_CW       API-ref definition ID
        Public m_ALF As Int32   '='ALF '            /495  CSECT_CW       Angled-corner ref.ID for distor.
        Public m_CY As Single   '='CY '                /496  CSECT_CW       Y-coordinate ref.point
        Public m_CZ As Single   '='CZ '                /497  CSECT_CW       Z-coordinate ref.point
        Public m_CT As Single   '='CT '                /498  CSECT_CW       Torsion centre
        Public m_CHYD As Single   '='CHYD'                /499  CSECT_CW       Hydro.centre of gravity
        Public m_CLAT As Single   '='CLAT'                /500  CSECT_CW       Warpin.centre of gravity
        Public m_S As Single   '='S '                /501  CSECT_CW       Geometric section
        Public m_AG As Single   '='AG '             /502  CSECT_CW       Bending surface
    End Structure

    ''' <summary>
    ''' Seventeen slots, 68 bytes: three Int32 followed by fourteen Singles from m_A at offset 12 to
    ''' m_GAM at 64. This is the same shape as CSECT_EFF, CSECT_ERR, CSECT_PAR and CSECT_PEF, except
    ''' that the second slot is named m_MNR and the third m_IBC.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_DES
        Public m_ID As Int32     '=' * '             /228  CSECT_DES      Section definition ID
        Public m_MNR As Int32    '=' MNR '                /229  CSECT_DES      Material no.
        ''' <summary>
        ''' m_IBC occupies offset 8, the slot CSECT_EFF calls m_MRF. If a block of this kind were
        ''' read as CSECT_EFF, the type code would land in m_MRF with no error raised.
        ''' </summary>
        Public m_IBC As Int32    '=' IBC '                /230  CSECT_DES      Type (=1: Flat bar)
        Public m_A As Single     ''=A '                /231  CSECT_DES      Cross-section
        Public m_AY As Single    ''=AY '               /232  CSECT_DES      Efficative cross-section in y
        Public m_AZ As Single    ''=AZ '               /233  CSECT_DES      Effective cross-section in z
        Public m_IT As Single    ''=IT '               /234  CSECT_DES      Moment of inertia for torsion
        Public m_IY As Single    ''=IY '               /235  CSECT_DES      Moment of inertia around y
        Public m_IZ As Single    ''=IZ '               /236  CSECT_DES      Moment of inertia around z
        Public m_IYZ As Single   ''=IYZ'               /237  CSECT_DES      Centifugal moments iyz
        Public m_YS As Single    ''=YS '               /238  CSECT_DES      Y-center of gravity
        Public m_ZS As Single    ''=ZS '               /239  CSECT_DES      Z-center of gravity
        Public m_YSC As Single   ''=YSC'               /240  CSECT_DES      Shear center in y-direction
        Public m_ZSC As Single   ''=ZSC'               /241  CSECT_DES      Shear center in z-direction
        Public m_EM As Single    ''=EM '               /242  CSECT_DES      Correction factor
        Public m_GM As Single    ''=GM '               /243  CSECT_DES      Correction factor
        Public m_GAM As Single   ''=GAM'               /244  CSECT_DES      Specific weight
    End Structure

    ''' <summary>
    ''' Seventeen slots, 68 bytes: m_ID, m_MNO and m_MRF as Int32 at 0, 4 and 8, then fourteen
    ''' Singles from m_A at 12 to m_GAM at 64. CSECT_ERR, CSECT_PAR and CSECT_PEF repeat this exact
    ''' list, which makes the four interchangeable in memory.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_EFF
        Public m_ID As Int32  '='ID   '             /56  CSECT_EFF      Section definition ID
        Public m_MNO As Int32  '='MNO  '               /57  CSECT_EFF      Material no.
        Public m_MRF As Int32  '='MRF  '             /58  CSECT_EFF      Reference material
        Public m_A As Single  '='A   '                /59  CSECT_EFF      Cross-section
        Public m_AY As Single  '='AY '                /60  CSECT_EFF      E ffective cross-section in y
        Public m_AZ As Single  '='AZ '                /61  CSECT_EFF      Effective cross-section in z
        Public m_IT As Single  '='IT '                /62  CSECT_EFF      Moment of inertia for torsion
        Public m_IY As Single  '='IY '                /63  CSECT_EFF      Moment of inertia around y
        Public m_IZ As Single  '='IZ '                /64  CSECT_EFF      Moment of inertia around z
        Public m_IYZ As Single  '='IYZ'                /65  CSECT_EFF      Centrifugal moments iyz
        ''' <summary>
        ''' m_YS starts at byte 40: the 12-byte Int32 header plus seven Singles, m_A through m_IYZ,
        ''' at 4 bytes each.
        ''' </summary>
        Public m_YS As Single  '='YS  '               /66  CSECT_EFF      Y-center of gravity
        Public m_ZS As Single  '='ZS   '             /67  CSECT_EFF      Z-center of gravity
        Public m_YSC As Single  '='YSC'                /68  CSECT_EFF      Shear center in y-direction
        Public m_ZSC As Single  '='ZSC'                /69  CSECT_EFF      Shear center in z-direction
        Public m_EM As Single  '='EM '                /70  CSECT_EFF      Correction factor
        Public m_GM As Single  '='GM'                /71  CSECT_EFF      Correction factor
        Public m_GAM As Single  '='GAM'                /72  CSECT_EFF      Specific weight
    End Structure

    ''' <summary>
    ''' Same seventeen-slot layout as CSECT_EFF. The trailing notes use doubled apostrophes, but in
    ''' Visual Basic everything after the first apostrophe is comment text, so they have no effect
    ''' on the layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_ERR ' section reference for section-referenced output
        Public m_ID As Int32       ''=ID''                /40  CSECT_ERR       Section definition ID reference
        Public m_MNO As Int32     ''=MNO''               /41  CSECT_ERR       Material no.
        Public m_MRF As Int32     ''=MRF''               /42  CSECT_ERR       Reference material
        Public m_A As Single     ''=A ''                /43  CSECT_ERR       Cross-section
        Public m_AY As Single    ''=AY''                /44  CSECT_ERR       Effective cross-section in y
        Public m_AZ As Single    ''=AZ''                /45  CSECT_ERR       Effective cross-section in z
        Public m_IT As Single    ''=IT''                /46  CSECT_ERR       Moment of inertia for torsion
        Public m_IY As Single    ''=IY''                /47  CSECT_ERR       Moment of inertia around y
        Public m_IZ As Single    ''=IZ''                /48  CSECT_ERR       Moment of inertia around z
        Public m_IYZ As Single   ''=IYZ''               /49  CSECT_ERR       Centrifugal moments iyz
        Public m_YS As Single    ''=YS''                /50  CSECT_ERR       Y-center of gravity
        Public m_ZS As Single    ''=ZS''                /51  CSECT_ERR       Z-center of gravity
        Public m_YSC As Single    ''=YSC''                /52  CSECT_ERR       Shear center in y-direction
        Public m_ZSC As Single    ''=ZSC''                /53  CSECT_ERR       Shear center in z-direction
        Public m_EM As Single    ''=EM''                /54  CSECT_ERR       Correction factor
        Public m_GM As Single    ''=GM''                /55  CSECT_ERR       Correction factor
        Public m_GAM As Single    ''=GAM''                /56  CSECT_ERR       Specific weight
    End Structure

    ''' <summary>
    ''' Seven slots, 28 bytes, all Int32: m_ID, m_MNO and m_NREL at offsets 0 to 11, then the
    ''' four-element m_NODE array at 12 to 27.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_FEM
        Public m_ID As Int32   '='ID '            /420  CSECT_FEM      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /421  CSECT_FEM      Material no.
        Public m_NREL As Int32  '='NREL '               /422  CSECT_FEM      Number of  section-sub-division  for interpolation.
        ''' <summary>
        ''' The array must be allocated with four elements, for example New Int32(3) {}. All four
        ''' are marshaled regardless of the values in the other fields.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_NODE As Int32()  '='NODE(4)'          /423  CSECT_FEM      Element node index
    End Structure

    ''' <summary>
    ''' Twenty slots, 80 bytes: three Int32, then seventeen Singles from m_UO at offset 12 to m_UAIR
    ''' at 76. Here m_ITP comes before m_MNO, so the material number sits at offset 8, not at the
    ''' offset 4 used by most CSECT records.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_GV

        Public m_ID As Int32 '                 /590  CSECT_GV   GV cross-section values
        Public m_ITP As Int32 '                /591  CSECT_GV    Prefab type
        Public m_MNO As Int32 '                /592  CSECT_GV    Material no.
        Public m_UO As Single '                /593  CSECT_GV    OuterWidth
        Public m_UI As Single '                /594  CSECT_GV    Inner width
        Public m_TMIN As Single '              /595  CSECT_GV    MinimumThickness
        Public m_TMAX As Single '              /596  CSECT_GV    Maximum thickness
        Public m_KTZ As Single ' '             /597  CSECT_GV    Material factor
        Public m_UOM As Single '               /598  CSECT_GV    Outer width with tolerance
        Public m_UIM As Single '               /599  CSECT_GV    Inner width with tolerance
        Public m_ARO As Single '               /600  CSECT_GV    Outside area
        Public m_AR As Single '                /601  CSECT_GV    Inside area
        Public m_IPM As Single '               /602  CSECT_GV    Torsion constant inv
        ''' <summary>
        ''' m_IYM, m_IZM and m_IYZM sit at offsets 52, 56 and 60: the 12-byte header plus ten
        ''' Singles before them.
        ''' </summary>
        Public m_IYM As Single '               /603  CSECT_GV    Moment of inertia around y
        Public m_IZM As Single '               /604  CSECT_GV    Moment of inertia around z
        Public m_IYZM As Single '              /605  CSECT_GV    Centrifugal moments iyz
        Public m_YSM As Single '               /606  CSECT_GV    Y-center of gravity
        Public m_ZSM As Single '               /607  CSECT_GV    Z-center of gravity
        Public m_DW As Single '                /608  CSECT_GV    Density 
        Public m_UAIR As Single '              /609  CSECT_GV    Outside area including vents and stamps
    End Structure

    ''' <summary>
    ''' Seventeen slots, 68 bytes: m_ID, m_I_2 and m_TYPE as Int32, then fourteen Singles from m_NW
    ''' at 12 to m_QMAX at 64. The bounds are ordered YMIN, YMAX, ZMIN, ZMAX, one pair per axis.
    ''' CSECT_NER and CSECT_WPA instead interleave them as YMIN, ZMIN, YMAX, ZMAX, so bounds cannot
    ''' be copied between these records by position.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_HYA ' definition of free-flow cross section
        Public m_ID As Int32   '='ID '              /  CSECT_HYA       Section definition ID
        Public m_I_2 As Int32   '='I2   '           /  CSECT_HYA       = 0 for open section
        Public m_TYPE As Int32   '='TYPE'           /  CSECT_HYA       = 1 for pipe,
        Public m_NW As Single    '='NW  '             /  CSECT_HYA        wall roughness factor
        Public m_YMIN As Single  '='YMIN '            /  CSECT_HYA        limit of section
        Public m_YMAX As Single   '='YMAx'           /  CSECT_HYA        limit of section
        Public m_ZMIN As Single   '='ZMIN'            /  CSECT_HYA        limit of section
        Public m_ZMAX As Single   '='ZMAX'            /  CSECT_HYA        limit of section
        Public m_KS As Single    '='KS  '             /  CSECT_HYA       slip factor
        Public m_S As Single   '='S '              /  CSECT_HYA      height of the trapez section  =  YE - ZA / SIN (SLK)
        Public m_I_8 As Single   '='I8  '            /  CSECT_HYA      Free  u1
        Public m_I_9 As Single   '='I9   '           /  CSECT_HYA      Free  u2
        Public m_I_10 As Single   '='I10 '             /  CSECT_HYA      Free  u3
        Public m_HP As Single   '='HP '              /  CSECT_HYA      Pipe full level
        Public m_LMIN As Single   '='LMIN'            /  CSECT_HYA        sorted  depth
        Public m_LMAX As Single   '='LMAX'            /  CSECT_HYA      depth  of the pipe
        Public m_QMAX As Single   '='QMAX'            /  CSECT_HYA      maximum  flow
    End Structure

    ''' <summary>
    ''' Twelve slots, 48 bytes: m_ID, m_I_1 and m_I_2 as Int32, then nine Singles from m_A at offset
    ''' 12 to m_ZS at 44. CSECT_HYP matches it field for field.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_HYD ' section-related hydraulic crosssection
        Public m_ID As Int32 '                 /  CSECT_HYD       Section definition ID
        ''' <summary>
        ''' m_I_1 carries no description, but it still holds offset 4. Without it m_I_2 and every
        ''' Single after it would move up by 4 bytes.
        ''' </summary>
        Public m_I_1 As Int32 '                /  CSECT_HYD
        Public m_I_2 As Int32 '                /  CSECT_HYD       = 0 for open channel,
        Public m_A As Single '                 /  CSECT_HYD
        Public m_UT As Single '                /  CSECT_HYD      wetted perimeter bottom
        Public m_UP As Single '                /  CSECT_HYD      wetted perimeter side
        Public m_R As Single '                 /  CSECT_HYD      circular radius
        Public m_ZET1 As Single '              /  CSECT_HYD      friction loss factor
        Public m_ZET2 As Single '              /  CSECT_HYD      inner friction loss factor
        Public m_SLK As Single '               /  CSECT_HYD      bank slope
        Public m_YS As Single '                /  CSECT_HYD      = 0
        Public m_ZS As Single '                /  CSECT_HYD      = 0
    End Structure

    ''' <summary>
    ''' Same 48-byte, twelve-slot layout as CSECT_HYD. The two differ only in the type name used for
    ''' marshaling and in their trailing notes.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_HYP
        Public m_ID As Int32   '='ID '               /  CSECT_HYP       Section definition ID
        Public m_I_1 As Int32   '='I1  '             /  CSECT_HYP       = 1 for hydraulic pressure member
        Public m_I_2 As Int32   '='I2 '              /  CSECT_HYP       = 1 pipe,
        Public m_A As Single    '='A  '               /  CSECT_HYP       cross sectoin
        Public m_UT As Single   '='UT '                /  CSECT_HYP       ignored (wetted perimeter for open channel was bottom),
        Public m_UP As Single    '='UP '              /  CSECT_HYP       ignored for circle,
        Public m_R As Single     '='R  '              /  CSECT_HYP       radius,
        Public m_ZET1 As Single   '='ZET1'            /  CSECT_HYP       loss factor,
        Public m_ZET2 As Single   '='ZET2'            /  CSECT_HYP       innet loss factor,
        Public m_SLK As Single     '='SLK'            /  CSECT_HYP       slip factor,
        Public m_YS As Single     '='YS '              /  CSECT_HYP       center of gravity,
        Public m_ZS As Single     '='ZS '              /  CSECT_HYP       center of gravity
    End Structure

    ''' <summary>
    ''' Ten slots, 40 bytes: four Int32 from m_ID to m_TNR, then six Singles from m_YA at offset 16
    ''' to m_SLK at 36.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_HYS
        Public m_ID As Int32   '='ID '               /  CSECT_HYS       Section definition ID
        Public m_MAT As Int32  '='MAT  '             /  CSECT_HYS
        Public m_NR As Int32   '='NR '               /  CSECT_HYS
        Public m_TNR As Int32  '='TNR '                /  CSECT_HYS       Thickness reference if any
        Public m_YA As Single  '='YA '                /  CSECT_HYS       y-limit of section
        Public m_ZA As Single  '='ZA '                /  CSECT_HYS       Z-limit of section
        Public m_YE As Single   '='YE '               /  CSECT_HYS      height of the trapez section
        Public m_ZE As Single   '='ZE '               /  CSECT_HYS      height of the trapez section
        Public m_KS As Single    '='KS  '            /  CSECT_HYS       slip factor
        Public m_SLK As Single    '='SLK '            /  CSECT_HYS       bank slope
    End Structure

    ''' <summary>
    ''' Twenty slots, 80 bytes, all Int32: three scalars at offsets 0 to 11, then seventeen text
    ''' words at 12 to 79. CSGRP has the same twenty-Int32 layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_IBA 'Description of geometric area text
        Public m_ID As Int32   '='ID '               /  CSECT_IBA       Section definition ID
        Public m_IBA As Int32  '='IBA  '             /  CSECT_IBA       sorted  text
        Public m_IBD As Int32   '='IBD '            /  CSECT_IBA       depth  of the pipe
        ''' <summary>
        ''' The text is held as Int32 words, not as a String, which keeps the record a fixed size.
        ''' Any conversion to or from characters happens outside these types. Allocate exactly 17
        ''' elements before marshaling.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT As Int32()   '='(17)'           /  CSECT_IBA       8  characters
    End Structure

    ''' <summary>
    ''' 10002 slots, 40008 bytes, the largest record here: three Int32 followed by 9999 Int32 values
    ''' from offset 12. Each marshal copies the whole array, so a read or write moves about 40 KB
    ''' however few entries are actually in use.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_INS
        Public m_ID As Int32  '='ID  '             /75  CSECT_INS      Section definition ID
        Public m_KWH As Int32  '='KWH  '             /76  CSECT_INS      Key for input mode no/h
        Public m_KWL As Int32  '='KWL  '             /77  CSECT_INS      Key for input mode ib/no
        ''' <summary>
        ''' Allocate this array as New Int32(9998) {}. Visual Basic gives the upper bound, so that
        ''' creates the 9999 elements SizeConst requires.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)>
        Public m_IB As Int32()  '='IB(9999)'             /78  CSECT_INS     Stiffener numbers
    End Structure

    ''' <summary>
    ''' Thirty-one slots, 124 bytes: m_ID, m_MNR, m_INR and m_TNR as Int32, then twenty-seven
    ''' Singles from m_ALOW at offset 16 to m_NPLT at 120.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_LAY ' user defined cross-section type LAY
        Public m_ID As Int32   '='ID '              /31  CSECT_LAY       Section definition ID
        Public m_MNR As Int32   '='MNR '                /32  CSECT_LAY       Material no.
        Public m_INR As Int32   '='INR '                /33  CSECT_LAY       Index of layer
        Public m_TNR As Int32   '='TNR '                /34  CSECT_LAY       Thickness no.
        Public m_ALOW As Single   '='ALOW'                /35  CSECT_LAY       Minimum for optimisation of A
        Public m_AHIG As Single   '='AHIG'                /36  CSECT_LAY       Maximum for optimisation of A
        Public m_ASUM As Single   '='ASUM'                /37  CSECT_LAY       Total
        Public m_AFAK As Single   '='AFAK'                /38  CSECT_LAY       Increment for optimisation of A
        Public m_YS As Single    '='YS '              /39  CSECT_LAY       Distance of symmetric axis to edge or base plate
        Public m_ZS As Single    '='ZS '              /40  CSECT_LAY       Distance sections line to symmetry center line
        Public m_VAS As Single    '='VAS '            /41  CSECT_LAY       Material utilisation per layer
        Public m_BAS As Single   '='BAS '               /42  CSECT_LAY       Material utilisation per dept unit
        Public m_IY As Single    '='IY '              /43  CSECT_LAY       Moment of inertia around y
        Public m_IZ As Single    '='IZ '              /44  CSECT_LAY       Moment of inertia around z
        Public m_IYZ As Single   '='IYZ'                /45  CSECT_LAY       Centrifugal moments iyz
        Public m_EMOD As Single   '='EMOD'                /46  CSECT_LAY       Calculated modulus of elasticity
        Public m_BETS As Single    '='BETS'            /47  CSECT_LAY       Uplift per unit depth
        Public m_RL As Single   '='RL '                /48  CSECT_LAY       Width perpendicular to shear force
        Public m_DMIN As Single   '='DMIN'                /49  CSECT_LAY       Minimum thickness
        Public m_DMAX As Single    '='DMAX'           /50  CSECT_LAY       Maximum thicknes
        Public m_N As Single    '='N '                /51  CSECT_LAY       Night force
        Public m_MY As Single   '='MY '                /52  CSECT_LAY       Moment around y
        Public m_MZ As Single    '='MZ '              /53  CSECT_LAY       Moment around z
        ''' <summary>
        ''' m_EA through m_EAYZ occupy offsets 92 to 115. CSECT_PRE uses some of the same names but
        ''' has no m_EAYY or m_EAZZ, so the two groups do not line up between the records.
        ''' </summary>
        Public m_EA As Single    '='EA '              /54  CSECT_LAY       Modulus of elasticity
        Public m_EAY As Single    '='EAY'                /55  CSECT_LAY       Static of the element
        Public m_EAZ As Single   '='EAZ   '             /56  CSECT_LAY       Static of the element
        Public m_EAYY As Single   '='EAYY'                /57  CSECT_LAY       Static of the element
        Public m_EAZZ As Single   '='EAZZ'                /58  CSECT_LAY       Static of the element
        Public m_EAYZ As Single  '='EAYZ'                /59  CSECT_LAY       Static of the element
        Public m_NPLC As Single  '='NPLC'                /60  CSECT_LAY       Ideal plastic compression capasity
        Public m_NPLT As Single   '='NPLT'                /61  CSECT_LAY       Ideal plastic tension capasity
    End Structure

    ''' <summary>
    ''' Eighteen slots, 72 bytes: four Int32, then fourteen Singles from m_YA at offset 16 to m_PHIE
    ''' at 68. CSECT_LRP and CSECT_LSL declare the identical list.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_LRF
        Public m_ID As Int32   '='ID '              /121  CSECT_LRF     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /122  CSECT_LRF     Material no.
        Public m_IR As Int32   '='IR  '                 /123  CSECT_LRF     Reference no.
        Public m_TNR As Int32   '='TNR '                /124  CSECT_LRF     Thickness no.
        Public m_YA As Single   '='YA '                /125  CSECT_LRF     Y-coordinate of start
        Public m_ZA As Single   '='ZA '                /126  CSECT_LRF     Z-coordinate of start
        Public m_YE As Single   '='YE '                /127  CSECT_LRF     Y-coordinate of end
        Public m_ZE As Single   '='ZE '                /128  CSECT_LRF     Z-coordinate of end
        Public m_AS As Single   '='AS '                /129  CSECT_LRF     Reinforcement areaper m
        Public m_ASMA As Single   '='ASMA'                /130  CSECT_LRF     Reinforcement intensity area
        Public m_RNG As Single   '='RNG '               /131  CSECT_LRF     Reinforcement perimeter
        Public m_FT As Single   '='FT '                /132  CSECT_LRF     Diamete of steel wire
        Public m_D As Single    '='D '                /133  CSECT_LRF     Effective height
        Public m_AREF As Single   '='AREF'                /134  CSECT_LRF     Element area for struecturial part
        Public m_A As Single   '='A '                /135  CSECT_LRF     Cross-cut section area
        ''' <summary>
        ''' This m_R sits at offset 60, after m_A. In CSECT_CRF a field of the same name sits at
        ''' offset 24, so copying between those records must go by field name, not by bytes.
        ''' </summary>
        Public m_R As Single    '='R  '                /136  CSECT_LRF
        Public m_PHIA As Single   '='PHIA'                /137  CSECT_LRF     Diameter for concrete
        Public m_PHIE As Single   '='PHIE'                /138  CSECT_LRF     Dia. roof of rebar
    End Structure

    ''' <summary>
    ''' Same eighteen-slot, 72-byte layout as CSECT_LRF. Only the type chosen when marshaling
    ''' distinguishes the two.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_LRP
        Public m_ID As Int32   '='ID '              /140  CSECT_LRP     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /141  CSECT_LRP     Material no.
        Public m_IR As Int32   '='IR  '                 /142  CSECT_LRP     Reference no.
        Public m_TNR As Int32   '='TNR '                /143  CSECT_LRP     Thickness no.
        Public m_YA As Single    '='YA '                /144  CSECT_LRP     Y-coordinate of start
        Public m_ZA As Single    '='ZA '                /145  CSECT_LRP     Z-coordinate of start
        Public m_YE As Single    '='YE '                /146  CSECT_LRP     Y-coordinate of end
        Public m_ZE As Single    '='ZE '                /147  CSECT_LRP     Z-coordinate of end
        Public m_AS As Single   '='AS '                /148  CSECT_LRP     Reinforcement areaper m
        Public m_ASMA As Single   '='ASMA'                /149  CSECT_LRP     Reinforcement intensity area
        Public m_RNG As Single   '='RNG '               /150  CSECT_LRP     Reinforcement perimeter
        Public m_FT As Single   '='FT '                /151  CSECT_LRP     Diamete of steel wire
        Public m_D As Single   '='D '                /152  CSECT_LRP     Effective height
        Public m_AREF As Single   '='AREF'                /153  CSECT_LRP     Element area for struecturial part
        Public m_A As Single   '='A '                /154  CSECT_LRP     Cross-cut section area
        Public m_R As Single    '='R  '                /155  CSECT_LRP
        Public m_PHIA As Single   '='PHIA'                /156  CSECT_LRP     Diameter for concrete
        Public m_PHIE As Single   '='PHIE'                /157  CSECT_LRP     Dia. roof of rebar
    End Structure

    ''' <summary>
    ''' Third record with the CSECT_LRF layout, 72 bytes, start and end coordinates at offsets 16 to
    ''' 31.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_LSL
        Public m_ID As Int32   '='ID '              /104  CSECT_LSL     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /105  CSECT_LSL     Material no.
        Public m_IR As Int32   '='IR  '                 /106  CSECT_LSL     Reference no.
        Public m_TNR As Int32   '='TNR '                /107  CSECT_LSL     Thickness no.
        Public m_YA As Single   '='YA '                /108  CSECT_LSL     Y-coordinate of start
        Public m_ZA As Single   '='ZA '                /109  CSECT_LSL     Z-coordinate of start
        Public m_YE As Single   '='YE '                /110  CSECT_LSL     Y-coordinate of end
        Public m_ZE As Single    '='ZE '              /111  CSECT_LSL     Z-coordinate of end
        Public m_AS As Single   '='AS '                /112  CSECT_LSL     Reinforcement areaper m
        Public m_ASMA As Single   '='ASMA'                /113  CSECT_LSL     Reinforcement intensity area
        Public m_RNG As Single   '='RNG '               /114  CSECT_LSL     Reinforcement perimeter
        Public m_FT As Single   '='FT '                /115  CSECT_LSL     Diamete of steel wire
        Public m_D As Single   '='D '                /116  CSECT_LSL     Effective height
        Public m_AREF As Single   '='AREF'                /117  CSECT_LSL     Element area for struecturial part
        Public m_A As Single   '='A '                /118  CSECT_LSL     Cross-cut section area
        Public m_R As Single    '='R  '                /119  CSECT_LSL
        Public m_PHIA As Single   '='PHIA'                /120  CSECT_LSL     Diameter for concrete
        Public m_PHIE As Single   '='PHIE'                /121  CSECT_LSL     Dia. roof of rebar
    End Structure

    ''' <summary>
    ''' Thirty-two slots, 128 bytes, all Int32: m_ID at offset 0 and the 31-element m_MAT array from
    ''' 4 to 127.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_MAT
        Public m_ID As Int32  '='ID  '             /77  CSECT_MAT      Section definition ID
        ''' <summary>
        ''' Allocate 31 elements, for example New Int32(30) {}. All of them are marshaled whether or
        ''' not they are in use.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=31)>
        Public m_MAT As Int32()  '='MAT(31)'             /78  CSECT_MAT      Material no.
    End Structure

    ''' <summary>
    ''' Same 4104-byte layout as CSECT_CPL: four Int32 header slots and 1022 Singles.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_NEP   ' user defined cross-section type NEP
        Public m_ID As Int32   '='ID '              /111  CSECT_NEP     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /112  CSECT_NEP     Material no.
        Public m_IDP As Int32   '='IDP '                /113  CSECT_NEP     Polynomial ID
        Public m_TNR As Int32   '='TNR '                /114  CSECT_NEP     Thickness no.
        ''' <summary>
        ''' The 1022 Singles run from offset 16 to 4103 and are always marshaled in full, so the
        ''' array must hold exactly that many elements.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1022)>
        Public m_YZ As Single()   '='YZ(1022)'                /115  CSECT_NEP      Y/Z-components
    End Structure

    ''' <summary>
    ''' Eleven slots, 44 bytes: four Int32, then seven Singles from m_YMIN at offset 16 to m_SMAX at
    ''' 40. The bounds interleave the axes, Y then Z for the minimum and again for the maximum,
    ''' unlike the per-axis order in CSECT_HYA.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_NER   ' user defined cross-section type NER
        Public m_ID As Int32   '='ID '              /201  CSECT_NER     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /202  CSECT_NER     Material no.
        Public m_IDP As Int32   '='IDP '                /203  CSECT_NER     Polynomial ID
        Public m_TNR As Int32   '='TNR '                /204  CSECT_NER     Thickness no.
        Public m_YMIN As Single    '='YMIN'           /205  CSECT_NER      Minimum y-component
        Public m_ZMIN As Single   '='ZMIN'            /206  CSECT_NER     Minimum z-component
        Public m_YMAX As Single    '='YMAX'           /207  CSECT_NER     Maximum y-component
        Public m_ZMAX As Single   '='ZMAX'            /208  CSECT_NER     Maximum z-component
        Public m_T As Single   '='T '                /209   CSECT_NER     Grid width
        Public m_SMIN As Single  '='SMIN'             /210  CSECT_NER     Minimum distance
        Public m_SMAX As Single   '='SMAX'            /211  CSECT_NER     Maximum distance
    End Structure


    ''' <summary>
    ''' Twenty-four slots, 96 bytes: four Int32, then twenty Singles from m_YA at offset 16 to m_ETA
    ''' at 92. CSECT_WEL declares the same names, types and order.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PAN
        Public m_ID As Int32   '='ID '              /21  CSECT_PAN      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /22  CSECT_PAN      Material no.
        Public m_IDP As Int32   '='IDP '                /23  CSECT_PAN      Polynomial ID
        Public m_TNR As Int32   '='TNR '                /24  CSECT_PAN      Thickness no.
        Public m_YA As Single   '='YA '                /25  CSECT_PAN      Y-coordinate of start
        Public m_ZA As Single   '='ZA '                /26  CSECT_PAN      Z-coordinate of start
        Public m_YE As Single   '='YE '                /27  CSECT_PAN      Y-coordinate of end
        Public m_ZE As Single   '='ZE '                /28  CSECT_PAN      Z-coordinate of end
        Public m_T As Single   '='T '                /29  CSECT_PAN      Plate thickness
        Public m_WA As Single   '='WA '                /30  CSECT_PAN      New width element start
        Public m_WE As Single   '='WE '                /31  CSECT_PAN      New width element end
        Public m_WT As Single   '='WT '                /32  CSECT_PAN      New factor for torsion
        Public m_WVY As Single   '='WVY'                /33  CSECT_PAN      New factor for bending around y
        Public m_WVZ As Single   '='WVZ'                /34  CSECT_PAN      New factor bending around z
        Public m_WT2 As Single    '='WT2'            /35  CSECT_PAN      New factor for biaxial bending
        Public m_XVY As Single   '='XVY '                /36  CSECT_PAN      Buckling utilize around y
        Public m_XVZ As Single  '='XVZ'               /37  CSECT_PAN      Buckling utilize around z
        Public m_XMT2 As Single   '='XMT2'                /38  CSECT_PAN      Buckling utilize biaxial bending
        ''' <summary>
        ''' m_WTBR is a Single at offset 72. Whatever it means, its slot must stay so that m_FIXA
        ''' and the fields after it keep their offsets.
        ''' </summary>
        Public m_WTBR As Single   '='WTBR'                /39  CSECT_PAN      ??
        ''' <summary>
        ''' m_FIXA and m_FIXB are Singles at offsets 76 and 80, so any integer code stored here
        ''' travels as a float, such as 2 as 2.0.
        ''' </summary>
        Public m_FIXA As Single    '='FIXA'             /40  CSECT_PAN     Restraint code
        Public m_FIXB As Single    '='FIXB'           /41  CSECT_PAN      Restraint code
        Public m_TEFF As Single     '='TEFF'          /42  CSECT_PAN      Effective plate thickness
        Public m_AST As Single   '='AST '               /43  CSECT_PAN      Stiffener size and spacing
        Public m_ETA As Single   '='ETA '                /44  CSECT_PAN      Stiffnes factor
    End Structure

    ''' <summary>
    ''' Seventeen slots, 68 bytes, with the same three-Int32 header and fourteen Singles as
    ''' CSECT_EFF.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PAR ' user defined cross-section type PAR
        Public m_ID As Int32    ''=ID''                /15  CSECT_PAR       Section definition ID
        Public m_MNO As Int32   ''=MNO''               /16  CSECT_PAR       Material no.
        Public m_MRF As Int32   ''=MRF''               /17  CSECT_PAR       Reference material
        Public m_A As Single   ''=A ''                /18  CSECT_PAR       Cross-section
        Public m_AY As Single   ''=AY''                /19  CSECT_PAR       Effective cross-section in y
        Public m_AZ As Single   ''=AZ''                /20  CSECT_PAR       Effective cross-section in z
        Public m_IT As Single   ''=IT''                /21  CSECT_PAR       Moment of inertia for torsion
        Public m_IY As Single   ''=IY''                /22  CSECT_PAR       Moment of inertia around y
        Public m_IZ As Single   ''=IZ''                /23  CSECT_PAR       Moment of inertia around z
        Public m_IYZ As Single   ''=IYZ''               /24  CSECT_PAR       Centrifugal moments iyz
        Public m_YS As Single   ''=YS''                /25  CSECT_PAR       Y-center of gravity
        Public m_ZS As Single   ''=ZS''                /26  CSECT_PAR       Z-center of gravity
        Public m_YSC As Single   ''=YSC''                /27  CSECT_PAR       Shear center in y-direction
        Public m_ZSC As Single    ''=ZSC''                /28  CSECT_PAR       Shear center in z-direction
        Public m_EM As Single   ''=EM''                /29  CSECT_PAR       Correction factor
        Public m_GM As Single   ''=GM''                /30  CSECT_PAR       Correction factor
        Public m_GAM As Single    ''=GAM''                /31  CSECT_PAR       Specific weight
    End Structure

    ''' <summary>
    ''' Another record with the CSECT_EFF pattern of seventeen slots. Its trailing notes carry no
    ''' index numbers, which makes no difference to the layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PEF
        Public m_ID As Int32   '='ID '              /                          Section definition ID
        Public m_MNO As Int32   '='MNO  '               /                        Material no.
        Public m_MRF As Int32   '='MRF  '               /                        Reference material
        Public m_A As Single    '='A  '               /                          Cross-section
        Public m_AY As Single   '='AY '                /                          E ffective cross-section in y
        Public m_AZ As Single   '='AZ '                /                          Effective cross-section in z
        Public m_IT As Single   '='IT '                /                          Moment of inertia for torsion
        Public m_IY As Single   '='IY '                /                          Moment of inertia around y
        Public m_IZ As Single   '='IZ '                /                          Moment of inertia around z
        Public m_IYZ As Single  '='IYZ'                /                          Centrifugal moments iyz
        Public m_YS As Single   '='YS  '               /                          Y-center of gravity
        Public m_ZS As Single   '='ZS   '             /                           Z-center of gravity
        Public m_YSC As Single  '='YSC'                /                          Shear center in y-direction
        Public m_ZSC As Single  '='ZSC'                /                          Shear center in z-direction
        Public m_EM As Single   '='EM '                /                          Correction factor
        Public m_GM As Single   '='GM'                /                           Correction factor
        Public m_GAM As Single  '='GAM'                /                          Specific weight
    End Structure


    ''' <summary>
    ''' Nine slots, 36 bytes: m_ID, m_MNO, m_MN2 and m_TNR as Int32, then five Singles from m_YA at
    ''' offset 16 to m_AIR at 32.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PER
        Public m_ID As Int32 ' ='ID'
        Public m_MNO As Int32 '='MNO'
        Public m_MN2 As Int32 '='MN2'
        Public m_TNR As Int32 '='MNR'
        Public m_YA As Single '='YA'
        Public m_ZA As Single '='ZA'
        Public m_YE As Single ' = 'YE'
        Public m_ZE As Single ' = 'ZE'
        Public m_AIR As Single ' = 'AIR'
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PLA
        Public m_ID As Int32 '='ID' /* CSECT_PLA */ // Cross-section definition ID
        Public m_IBC As Int32 '='IBC' /* CSECT_PLA */ // Type (= 1: Plate)
        Public m_IB As Int32 '='IB' /* CSECT_PLA */ // Nr. of sub-divisions (interpolation)
        Public m_WPN As Single '='WPN' /* CSECT_PLA */ // Normalised plastic resistance
        Public m_WPVY As Single '='WPVY' /* CSECT_PLA */ // Plastic reisstance
        Public m_WPVZ As Single '='WPVZ' /* CSECT_PLA */ // Plastic resistance
        Public m_WPMT As Single '='WPMT' /* CSECT_PLA */ // Plastic torsional resitance
        Public m_WPMY As Single '='WPMY' /* CSECT_PLA */ // Plastic resistance
        Public m_WPMZ As Single '='WPMZ' /* CSECT_PLA */ // Plastic resistance
        ''' <summary>
        ''' m_YSP and m_ZSP sit at offsets 36 and 40, after six resistance Singles starting at 12.
        ''' </summary>
        Public m_YSP As Single '='YSP' /* CSECT_PLA */ // Rel. Y-position of PSC
        Public m_ZSP As Single '='ZSP' /* CSECT_PLA */ // Rel. Z-position of PSC
        Public m_WPMB As Single '='WPMB' /* CSECT_PLA */ // Plastic bimoment resistance
        Public m_WPT2 As Single '='WPT2' /* CSECT_PLA */ // Biaxial plastic bending resistance
    End Structure

    ''' <summary>
    ''' Twenty-six slots, 104 bytes: four Int32 at 0 to 15, seventeen Singles at 16 to 83, the Int32
    ''' m_LITD at 84, and four Singles at 88 to 103. CSECT_SPT has exactly the same layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PPT ' Polynomial reinforcement definition
        Public m_ID As Int32   '='ID '              /  CSECT_PPT      Section definition ID
        Public m_MNO As Int32   '='MNO  '               /  CSECT_PPT      Material no.
        Public m_IDP As Int32   '='IDP '                /  CSECT_PPT      Polynomial ID
        Public m_TNR As Int32   '='TNR '                /  CSECT_PPT      Thickness no.
        Public m_Y As Single   '='Y '                /  CSECT_PPT      sectoin points
        Public m_Z As Single   '='Z '                /  CSECT_PPT      section points
        Public m_RT As Single   '='RT '              /  CSECT_PPT      perimeter
        Public m_WTY As Single  '='WTY'              /  CSECT_PPT      rotating axis y
        Public m_WVYY As Single   '='WVYY'              /  CSECT_PPT      moment axis y
        Public m_WVZY As Single   '='WVZY'              /  CSECT_PPT      centrifugal moment axis wvzy
        Public m_WT2Y As Single   '='WT2Y'              /  CSECT_PPT      moment inertia y
        Public m_WTZ As Single   '='WTZ'                /  CSECT_PPT      Rotating axis z
        Public m_WVYZ As Single   '='WVYZ'              /  CSECT_PPT      centrifugal moment axis wvyz
        Public m_WVZZ As Single   '='WVZZ'              /  CSECT_PPT      moment axis z
        Public m_WT2Z As Single   '='WT2Z'              /  CSECT_PPT      moment inertia z
        Public m_W0 As Single  '='W0 '              /  CSECT_PPT      sector value
        Public m_EPSR As Single   '='EPSR'              /  CSECT_PPT      steel strain beyond which the buikling reduction factors is constant
        Public m_EXP As Single  '='EXP '              /  CSECT_PPT      limit for stress exponent R >= 1.5 for exponents < 1.5 use a bilinear stress strain relation
        Public m_FIX As Single  '='FIX '              /  CSECT_PPT      vibration restraint
        ''' <summary>
        ''' m_SIGD at offset 76 and m_TAUD at 80 are adjacent, because the comment line between them
        ''' declares nothing.
        ''' </summary>
        Public m_SIGD As Single   '='SIGD'              /  CSECT_PPT      linear material:    design axial stress resistance      nonlinear material:   fy.k/Gamma (k/Gamma(m0))
        '*   nonlinear material:    reduction factor * stress resistance or elongation limit of stresstrain curve  linear material:    fy.k/Gamma(m0)
        Public m_TAUD As Single  '='TAUD'              /  CSECT_PPT      linear material:    design shear stress resistance      nonlinear materiaL:   fy.k/ Gamma (m0) d
        ''' <summary>
        ''' m_LITD is the only Int32 within the run of Singles, at offset 84: four header Int32 plus
        ''' seventeen Singles, 4 bytes each. Declaring it Single would keep the size at 104 bytes
        ''' but change how its bytes are read, so the integer 1 would appear as a denormal float
        ''' near 1.4E-45.
        ''' </summary>
        Public m_LITD As Int32  '='LITD'              /  CSECT_PPT      = 0 no possibility for warping restraint from other sections       àLITD = 1 reduced lateral restraint by other section
        Public m_SIGY As Single    ''=SIGY''             /  CSECT_PPT      nonlinear material only: yield strength
        Public m_AREF As Single    ''=AREF''            /  CSECT_PPT      reference area
        Public m_TEMP As Single    ''=TEMP''            /  CSECT_PPT      start temperature
        Public m_TEMP1 As Single    ''=TEMP1''            /  CSECT_PPT      final temperature
    End Structure

    ''' <summary>
    ''' Fourteen slots, 56 bytes: m_ID, m_ITP and m_ITS as Int32, then eleven Singles from m_N at
    ''' offset 12 to m_NTM at 52.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PRE
        Public m_ID As Int32   '='ID '              /  CSECT_PRE       Section definition ID
        Public m_ITP As Int32   '='ITP '                /  CSECT_PRE        Type 
        Public m_ITS As Int32   '='ITS '                /  CSECT_PRE        Type 
        Public m_N As Single   '='N '                /  CSECT_PRE          normal force
        Public m_MY As Single   '='MY '                /  CSECT_PRE        n moment around y
        Public m_MZ As Single   '='MZ '                /  CSECT_PRE        moment around z
        Public m_EA As Single   '='EA '                /  CSECT_PRE        modulus of elasticity
        Public m_EAY As Single  '='EAY'                /  CSECT_PRE        static of the element
        Public m_EAZ As Single   '='EAZ'                /  CSECT_PRE        static of the element
        Public m_EAYZ As Single   '='EAYZ'                /  CSECT_PRE        static of the element
        Public m_YSE As Single   '='YSE '              /  CSECT_PRE      reference point y
        Public m_ZSE As Single   '='ZSE '               /  CSECT_PRE      reference point z
        Public m_NCM As Single   '='NCM '               /  CSECT_PRE      normal shift to start
        Public m_NTM As Single   '='NTM '               /  CSECT_PRE      normal shift for existing normal force
    End Structure

    ''' <summary>
    ''' Fifteen slots, 60 bytes: four Int32, then eleven Singles from m_Y at offset 16 to m_A at 56.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PRF
        Public m_ID As Int32   '='ID '              /  CSECT_PRF       Section definition ID
        Public m_MNO As Int32   '='MNO  '               /  CSECT_PRF        Material no.
        Public m_IR As Int32    '='IR  '               /  CSECT_PRF       Reference no.
        Public m_TNR As Int32   '='TNR '                /  CSECT_PRF        Thickness no.
        Public m_Y As Single   '='Y '                /  CSECT_PRF         Y-coordinate of start
        Public m_Z As Single  '='Z '                /  CSECT_PRF          Z-coordinate of start
        Public m_SIG As Single  '='SIG '              /  CSECT_PRF         limit of stresscurve
        ''' <summary>
        ''' The sign rule in its note is not applied anywhere in this record. Whatever Single is
        ''' stored here, negative or not, is marshaled as it is.
        ''' </summary>
        Public m_TEMP As Single   '='TEMP'              /  CSECT_PRF         temperature reduction factor SigR ( T ) / sig R ( 20 deg C),    if the first value is negative then the reduction factor is assumed to be constant for all temperat
        Public m_AS As Single  '='AS '                /  CSECT_PRF         Reinforcement area per m
        Public m_ASMA As Single   '='ASMA'              /  CSECT_PRF         Reinforcement intensity area
        Public m_RNG As Single  '='RNG '               /  CSECT_PRF         Reinforcement perimeter
        Public m_FT As Single   '='FT '                /  CSECT_PRF         Diamter of steel wire
        Public m_D As Single   '='D '                /  CSECT_PRF          Effective height
        Public m_AREF As Single    '='AREF'             /  CSECT_PRF         Reference area
        Public m_A As Single    '='A '                /  CSECT_PRF          Outer dimension
    End Structure

    ''' <summary>
    ''' Forty-six slots, 184 bytes. Four Int32 sit at 0 to 15 and twenty-one Singles from m_Z1 to
    ''' m_AZ at 16 to 99. Then come the Int32 m_RID at 100, seven Singles at 104 to 131, the
    ''' eight-Int32 m_BEZ at 132 to 163, and five Singles at 164 to 183.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_PRO
        Public m_ID As Int32   '='ID   ' '                /  CSECT_PRO   /534 Section definition ID
        Public m_MNO As Int32   '='MNO ' '               /536  CSECT_PRO       Material no.
        Public m_IBIT As Int32  '='IBIT' '               /537  CSECT_PRO      Bit information 
        Public m_TYP As Int32  '='TYP ' '              /538 CSECT_PRO        Type of profile
        Public m_Z1 As Single  '='Z1  ' '                /539  CSECT_PRO      Inner lever
        Public m_Z2 As Single   '='Z2  ' '               /540  CSECT_PRO      Outer lever
        Public m_Z3 As Single  '='Z3  ' '                /541  CSECT_PRO      Height,Radius
        Public m_ALF As Single  '='ALF ' '                /542  CSECT_PRO      Web angle
        Public m_IT As Single   '='IT  ' '               /543  CSECT_PRO      Torsional constant
        Public m_YSC As Single   '='YSC ' '               /544  CSECT_PRO      Shear center y-direction
        Public m_ZSC As Single   '='ZSC ' '              /545  CSECT_PRO      Shear center z-direction
        Public m_H As Single   '='H   ' '                /546  CSECT_PRO      Height
        Public m_B As Single   '='B   ' '                /547  CSECT_PRO      First width
        Public m_S As Single   '='S   ' '               /548  CSECT_PRO      Second width
        Public m_T As Single   '='T   ' '                /549   CSECT_PRO     Thickness
        Public m_R1 As Single   '='R1  ' '                /550  CSECT_PRO     Root radius
        Public m_R2 As Single  '='R2  ' '                /551  CSECT_PRO      Toe radius 
        Public m_YOFF As Single    '='YOFF' '           /552  CSECT_PRO      Fillet/notch offset in y direction 
        Public m_ZOFF As Single   '='ZOFF' '               /553  CSECT_PRO    Fillet/notch offset in z direction
        Public m_CM As Single  '='CM  ' '                 /554  CSECT_PRO      Sweep of the profile
        Public m_WMIN As Single  '='WMIN' '               /555  CSECT_PRO      Sweep at highest point
        Public m_WMAX As Single  '='WMAX' '               /556  CSECT_PRO      Highest point of profile in z
        Public m_WT As Single  '='WT  ' '               /557  CSECT_PRO       Torsional constant
        Public m_AY As Single  '='AY  ' '               /558  CSECT_PRO      Effective y-area
        Public m_AZ As Single   '='AZ  ' '              /559   CSECT_PRO      Effective z-area
        ''' <summary>
        ''' m_RID is an Int32 at offset 100, placed between the Singles m_AZ and m_WU1. Changing its
        ''' type would keep the size the same but misread its four bytes.
        ''' </summary>
        Public m_RID As Int32  '='RID ' '                /560  CSECT_PRO      Reference ID for color application
        Public m_WU1 As Single   '='WU1 '' '              /561  CSECT_PRO      Top double curvature
        Public m_WU2 As Single  '='WU2 '' '               /562  CSECT_PRO      Bottom double curvature
        Public m_WU3 As Single '='WU3 '' '              /563  CSECT_PRO      Torsional constant without Bredt effect
        ''' <summary>
        ''' Declaration order, not the numbers in the trailing notes, sets the offsets. m_YREF and
        ''' m_ZREF therefore sit at 116 and 120, directly after m_WU3, with m_B2 and m_T2 following
        ''' at 124 and 128.
        ''' </summary>
        Public m_YREF As Single '='YREF' '              /576  CSECT_PRO      Reference point on profile y
        Public m_ZREF As Single  '='ZREF' '              /577  CSECT_PRO      Reference point on profile z
        Public m_B2 As Single   '='B2  ' '              /564  CSECT_PRO      Third width for composite profile
        Public m_T2 As Single   '='T2  ' '             /565   CSECT_PRO     Second thickness
        ''' <summary>
        ''' SizeConst 4 * 2 evaluates to 8, so m_BEZ holds eight Int32 values, 32 bytes at offsets
        ''' 132 to 163. Its designation text stays in integer form, and the array must be allocated
        ''' with eight elements.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4 * 2)>
        Public m_BEZ As Int32()   ''='BEZ(8)'             /567   CSECT_PRO     designation of the profile as Text
        ''' <summary>
        ''' The last five Singles, m_VYPL to m_MBPL, occupy offsets 164 to 183, so the record ends
        ''' at 184 bytes.
        ''' </summary>
        Public m_VYPL As Single ''='VYPL'            //  CSECT_PRO      V 
        Public m_VZPL As Single ''='VZPL'            //  CSECT_PRO      V 
        Public m_MTPL As Single ''='MTPL'            //  CSECT_PRO      M 
        Public m_MT2PL As Single ''='MT2PL'            //  CSECT_PRO      M t  
        Public m_MBPL As Single  ''='MBPL'            //  CSECT_PRO      M w   

    End Structure

    ''' <summary>
    ''' Thirty-one slots, 124 bytes: m_ID, m_IQ and m_IR as Int32, then twenty-eight Singles from
    ''' m_H at offset 12 to m_MUE at 120.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_REC
        Public m_ID As Int32 ''='ID  '             /439  CSECT_REC      Section definition ID
        Public m_IQ As Int32    ''='IQ  '             /440  CSECT_REC      Shear reinf.: 0=Yes; 1=No; 3=Yes
        Public m_IR As Int32   ''='IR   '            /441  CSECT_REC      Torsion
        Public m_H As Single  ''='H '              /442  CSECT_REC      Total height
        Public m_B As Single  ''='B   '             /443  CSECT_REC      Width
        Public m_SO As Single   ''='SO'             /444  CSECT_REC      Distance from centroid to upper face
        Public m_SU As Single  ''='SU    '            /445  CSECT_REC      Distance from centroid to lower face
        Public m_ASO As Single   ''='ASO'            /446  CSECT_REC      Top reinforcement
        Public m_ASU As Single   ''='ASU   '            /447  CSECT_REC      Lower reinforcement
        Public m_HO As Single    ''='HO   '            /448  CSECT_REC      Distance from centroid to top border point
        Public m_BO As Single    ''='BO    '           /449  CSECT_REC      Distance from centroid to right border point
        Public m_DASO As Single   ''='DASO '          /450  CSECT_REC     Increment for top reinforcement
        Public m_DASU As Single   ''='DASU'            /451  CSECT_REC      Increment for lower reinforcement
        ''' <summary>
        ''' m_FKIT, m_FKAY and m_FKAZ at offsets 52, 56 and 60, and m_YS and m_ZS at 72 and 76, are
        ''' marked as dummies. Each still takes 4 bytes, and removing any of them would pull m_PHIB
        ''' and everything after it forward.
        ''' </summary>
        Public m_FKIT As Single   ''='FKIT'           /452  CSECT_REC      Dummy
        Public m_FKAY As Single   ''='FKAY'           /453  CSECT_REC      Dummy
        Public m_FKAZ As Single   ''='FKAZ'           /454  CSECT_REC      Dummy
        Public m_YSMP As Single  ''='YSMP'           /455  CSECT_REC      Distance from centroid to reference point
        Public m_ZSSMP As Single  ''='ZSSMP   '           /456  CSECT_REC      Distance from centroid to reference point
        Public m_YS As Single   ''='YS  '           /457  CSECT_REC      Dummy
        Public m_ZS As Single   ''='ZS  '           /458  CSECT_REC      Dummy
        Public m_PHIB As Single  ''='PHIB '           /459  CSECT_REC      Phib(nodeno not defined)
        Public m_BEFF As Single   ''='BEFF'           /460  CSECT_REC      Beff(nodeno not defined)
        Public m_ASBM As Single   ''='ASBM'           /461  CSECT_REC      Asbm(nodeno not defined)
        ''' <summary>
        ''' The last eight Singles, m_A to m_MUE, lack descriptions but fill offsets 92 to 123. They
        ''' must stay in order to keep the record at 124 bytes.
        ''' </summary>
        Public m_A As Single  ''='A'              /462  CSECT_REC  
        Public m_AMIN As Single   ''='AMIN'            /463  CSECT_REC  
        Public m_AMAX As Single  ''='AMAX'            /464  CSECT_REC  
        Public m_SS As Single  ''='SS '          /465  CSECT_REC  
        Public m_DASS As Single   ''='DASS'          /466  CSECT_REC  
        Public m_HMAX As Single  ''='HMAX'          /467  CSECT_REC  
        Public m_BETC As Single  ''='BETC'          /468  CSECT_REC  
        Public m_MUE As Single  ''='MUE '          /469  CSECT_REC  
    End Structure

    ''' <summary>
    ''' 203 slots, 812 bytes: m_ID, m_IM and m_IRTS as Int32, then the 200-element m_REF array of
    ''' Int32 from offset 12 to 811.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_REF
        Public m_ID As Int32 ' ='ID '              /577  CSECT_REF      Section definition ID
        Public m_IM As Int32 '=' IM '                /578  CSECT_REF      Material no.
        Public m_IRTS As Int32 '='IRTS'               /579  CSECT_REF      Internal index for thickness table
        ''' <summary>
        ''' Allocate New Int32(199) {}, which gives 200 elements. The whole array is marshaled
        ''' however many references are actually set.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=200)>
        Public m_REF As Int32() ' 200   '='REF(200)'                /580  CSECT_REF      Reference nos.
    End Structure


    ''' <summary>
    ''' Same 104-byte, twenty-six-slot layout as CSECT_PPT, including the Int32 at offset 84 among
    ''' the Singles.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_SPT
        Public m_ID As Int32 '='ID '              /481  CSECT_SPT      Section definition ID
        Public m_MNO As Int32 '='MNO  '               /482  CSECT_SPT      Material no.
        Public m_IDP As Int32 '='IDP '                /483  CSECT_SPT      Polynomial ID
        Public m_TNR As Int32 '='TNR '                /484  CSECT_SPT      Thickness no.
        Public m_Y As Single '='Y '                /485  CSECT_SPT      coodinate
        Public m_Z As Single  '='Z '                /486  CSECT_SPT      coodinate
        Public m_RT As Single  '='RT '                /487  CSECT_SPT      perimeter
        Public m_WTY As Single '='WTY'                /488  CSECT_SPT      rotating axis y
        Public m_WVYY As Single  '='WVYY'                /489  CSECT_SPT      moment axis y
        Public m_WVZY As Single  '='WVZY'                /490  CSECT_SPT      centrifugal moment axis wvzy
        Public m_WT2Y As Single  '='WT2Y'                /491  CSECT_SPT      moment inertia y
        Public m_WTZ As Single  '='WTZ'                /492  CSECT_SPT      rotating axis z
        Public m_WVYZ As Single  '='WVYZ'                /493  CSECT_SPT      centrifugal moment axis wvyz
        Public m_WVZZ As Single  '='WVZZ'                /494  CSECT_SPT      moment axis z
        Public m_WT2Z As Single  '='WT2Z'                /495  CSECT_SPT      moment inertia z
        Public m_W0 As Single '='W0 '                /496  CSECT_SPT      sector value
        Public m_EPSR As Single  '='EPSR'                /497  CSECT_SPT      steel strain beyond which the buikling reduction factors is constant
        Public m_EXP As Single  '='EXP '                /498  CSECT_SPT      limit for stress exponent R >= 1.5 for exponents < 1.5 use a bilinear stress strain relation
        Public m_FIX As Single  '='FIX '                /499  CSECT_SPT      vibration restraint
        Public m_SIGD As Single  '='SIGD'                /500  CSECT_SPT      linear material:    design axial stress resistance      nonlinear material:   fy.k/Gamma (k/Gamma(m0))
        '*   nonlinear material:    reduction factor * stress resistance or
        Public m_TAUD As Single '='TAUD'                /501  CSECT_SPT     linear material:    design shear stress resistance      nonlinear materiaL:   fy.k/ Gamma (m0) d
        ''' <summary>
        ''' As in CSECT_PPT, this Int32 at offset 84 interrupts the Singles. The four Singles after
        ''' it begin at 88.
        ''' </summary>
        Public m_LITD As Int32 '='LITD'                /502  CSECT_SPT      = 0 no possibility for warping restraint from other sections       àLITD = 1 reduced lateral restraint by other section
        Public m_SIGY As Single  '='SIGY'                /503  CSECT_SPT      nonlinear material only: yield strength
        Public m_AREF As Single  '='AREF'                /504  CSECT_SPT      reference area
        Public m_TEMP As Single  '='TEMP'                /505  CSECT_SPT      start temperature
        Public m_TEMP1 As Single  '='TEMP1'                /506  CSECT_SPT      final temperature
    End Structure

    ''' <summary>
    ''' Sixty-seven slots, 268 bytes: three Int32, then the sixty-four-Int32 m_IBAT array from
    ''' offset 12 to 267.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_TBA ' Text table
        Public m_ID As Int32   '='ID '              /56  CSECT_TBA      Section definition ID
        Public m_IBA As Int32  '='IBA  '             /57  CSECT_TBA      Number of TBA element
        Public m_IBD As Int32  '='IBD '               /58  CSECT_TBA      dimension
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)>
        Public m_IBAT As Int32()  '='IBAT(64)'           /59  CSECT_TBA      Text index
    End Structure

    ''' <summary>
    ''' Six slots, 24 bytes: m_ID, m_ITP and m_I_2 as Int32, then m_ALF, m_YTF and m_ZTF as Singles
    ''' at offsets 12, 16 and 20.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_TRA
        Public m_ID As Int32   '='ID '              /620  CSECT_TRA     Section definition ID
        Public m_ITP As Int32   '='ITP '             /571  CSECT_TRA      Prefab type
        Public m_I_2 As Int32   '='I2   '           /  CSECT_TRA
        Public m_ALF As Single   '='ALF '           /   CSECT_TRA       angle
        Public m_YTF As Single   '='YTF '           /   CSECT_TRA       type prefab for rectangle
        Public m_ZTF As Single   '='ZTF '           /   CSECT_TRA       type prefab for rectangle
    End Structure

    ''' <summary>
    ''' Five slots, 20 bytes: three Int32 at offsets 0 to 11, then two Singles at 12 and 16.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_TUB
        Public m_ID As Int32   '='ID '              /93  CSECT_TUB      Section definition ID
        Public m_IR As Int32   '='IR '                /94  CSECT_TUB      Reference no.
        Public m_IR2 As Int32  '='IR2'               /95  CSECT_TUB      Additional reference no.
        Public m_D As Single   '='D '                /96  CSECT_TUB      Pipe diameter
        Public m_T As Single   '='T '                /97  CSECT_TUB      pipe thickness
    End Structure

    ''' <summary>
    ''' 131 slots, 524 bytes: three Int32, then 128 Int32 text words from offset 12 to 523. Allocate
    ''' all 128 before marshaling.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_TXT ' definition of cross section label
        Public m_ID As Int32  '='ID  '             /  CSECT_TXT       Section definition ID
        Public m_NR As Int32  '='NR  '             /  CSECT_TXT       number of TXT element
        Public m_IDS As Int32   '='IDS '             /  CSECT_TXT       *  :   index of cross section
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)>
        Public m_TXT As Int32()      '='(128)'          /  CSECT_TXT
    End Structure

    ''' <summary>
    ''' Fourteen slots, 56 bytes. The layout is four Int32 at 0 to 15, the Single m_COVER at 16, the
    ''' two-Int32 m_EXP at 20 to 27, and seven Singles from m_WC at 28 to m_A at 52. CSECT_USL
    ''' matches it exactly.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_URF ' user-defined cross-sectoin type URF
        Public m_ID As Int32  '='ID '              /287  CSECT_URF     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /288  CSECT_URF     Material no.
        Public m_IR As Int32   '='IR  '                 /289  CSECT_URF     Reference no.
        Public m_TNR As Int32   '='TNR '                 /290  CSECT_URF     Thickness no.
        Public m_COVER As Single   '='COVER'             /291  CSECT_URF     Concret cover
        ''' <summary>
        ''' The Int32 pair sits between two Singles, so it must keep both its Int32 type and its
        ''' length of 2 for m_WC to stay at offset 28.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_EXP As Int32()   '='EXP(2)'              /292  CSECT_URF     Field of exposition class
        Public m_WC As Single   '='WC'               /294  CSECT_URF     Water-to cement-ratio
        Public m_AS As Single   '='AS 'ETA'               /295  CSECT_URF     Reinforcement areaper m
        Public m_ASMA As Single    '='ASMA'             /296  CSECT_URF     Reinforcement intensity area
        Public m_FT As Single   '='FT '               /297  CSECT_URF     Diamete of steel wire
        Public m_D As Single    '='D '               /298  CSECT_URF     Effective height
        Public m_AREF As Single   '='AREF'               /299  CSECT_URF     Area of element for struecturial part
        Public m_A As Single    '='A '               /300  CSECT_URF     Cross-cut section area
    End Structure

    ''' <summary>
    ''' Same fourteen-slot, 56-byte layout as CSECT_URF, with the Int32 pair m_EXP at offsets 20 to
    ''' 27.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_USL
        Public m_ID As Int32   '='ID '              /166  CSECT_USL     Section definition ID
        Public m_MNO As Int32   '='MNO  '               /167  CSECT_USL     Material no.
        Public m_IR As Int32   '='IR  '                 /168  CSECT_USL     Reference no.
        Public m_TNR As Int32   '='TNR '                 /169  CSECT_USL     Thickness no.
        Public m_COVER As Single  '='COVER'             /170  CSECT_USL     Concret cover
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_EXP As Int32()   '='EXP(2)'              /171  CSECT_USL     Field of exposition class
        Public m_WC As Single  '='WC'               /173  CSECT_USL     Water-to cement-ratio
        Public m_AS As Single   '='AS '               /174  CSECT_USL     Reinforcement areaper m
        Public m_ASMA As Single   '='ASMA'              /175  CSECT_USL     Reinforcement intensity area
        Public m_FT As Single    '='FT '             /176  CSECT_USL     Diamete of steel wire
        Public m_D As Single    '='D '             /177  CSECT_USL     Effective height
        Public m_AREF As Single    '='AREF'           /178  CSECT_USL     Area of element for struecturial part
        Public m_A As Single    '='A '             /179  CSECT_USL     Cross-cut section area
    End Structure

    ''' <summary>
    ''' Five slots, 20 bytes: m_ID, m_ITP and m_IVAL as Int32, then m_RVAL and m_RVALD as Singles at
    ''' offsets 12 and 16. These are separate slots, not overlapping storage, so setting one leaves
    ''' the others unchanged.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_USR ' user-defined cross section
        Public m_ID As Int32  '='ID  '             /38  CSECT_USR      Section definition ID
        Public m_ITP As Int32  '='ITP '                /61  CSECT_USR    Type
        Public m_IVAL As Int32   '='IVAL'             /62  CSECT_USR       integer value
        Public m_RVAL As Single   '='RVAL'           /63  CSECT_USR    integer value
        Public m_RVALD As Single  '='RVALD'          /64  CSECT_USR    value in document unit
    End Structure

    ''' <summary>
    ''' 1028 slots, 4112 bytes. m_ID, m_IND1, m_IND2 and m_IDIM sit at 0 to 15, the four-Int32
    ''' m_NAME at 16 to 31, and 1020 Singles from 32 to 4111. CSECT_VAR has exactly the same layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_VAD
        Public m_ID As Int32   '='ID '              /12  CSECT_VAD      Section definition ID
        Public m_IND1 As Int32   '='IND1'             /13  CSECT_VAD      Index
        Public m_IND2 As Int32   '='IND2 '            /14  CSECT_VAD      Index
        Public m_IDIM As Int32   '='IDIM '            /15  CSECT_VAD      Dimension
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_NAME As Int32() '       '='NAME(4)'           /16  CSECT_VAD      Name
        ''' <summary>
        ''' SizeConst 255 * 4 is evaluated when compiling to 1020. All 1020 Singles are marshaled
        ''' whatever m_IDIM holds, so the array must always be allocated at that full length.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255 * 4)>
        Public m_RVAL As Single()  ' 255       '='(1020)'           /17  CSECT_VAD      Value    4 byte floats value
    End Structure

    ''' <summary>
    ''' Same 4112-byte layout as CSECT_VAD: four Int32 scalars, a four-Int32 name and 1020 Singles.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_VAR
        Public m_ID As Int32 '='ID '              /28  CSECT_VAR      Section definition ID
        Public m_IND1 As Int32 '=IND1'             /29  CSECT_VAR      Index
        Public m_IND2 As Int32 '=IND2 '            /30  CSECT_VAR      Index
        Public m_IDIM As Int32 '=IDIM '            /31  CSECT_VAR      Dimension
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_NAME As Int32() '=(4)'              /32  CSECT_VAR      Name
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255 * 4)>
        Public m_RVAL As Single()   '=(1020)'              /33  CSECT_VAR      Value
    End Structure

    ''' <summary>
    ''' Eighteen slots, 72 bytes: m_ID, m_I_1 and m_I_2 as Int32, then fifteen Singles from m_AYYY
    ''' at offset 12 to m_IPSC at 68.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_WAR
        Public m_ID As Int32  '='ID    ' '             /661  CSECT_WAR      Section definition ID
        Public m_I_1 As Int32  '='I1    ' '            /662  CSECT_WAR      Thin-walled open section (voat)
        Public m_I_2 As Int32  '='I2    ' '            /663  CSECT_WAR      Circular section (vonk)
        Public m_AYYY As Single  '='AYYY  ' '           /664  CSECT_WAR      Geometrical constant
        Public m_AYYZ As Single  '='AYYZ  ' '           /665  CSECT_WAR      Geometrical constant
        Public m_AYZZ As Single  '='AYZZ  ' '           /666  CSECT_WAR      Geometrical constant
        Public m_AZZZ As Single  '='AZZZ  ' '             /667  CSECT_WAR      Geometrical constant
        Public m_AWY As Single  '='AWY   ' '            /668  CSECT_WAR      Geometrical constant
        Public m_AWZ As Single  '='AWZ   ' '            /669  CSECT_WAR      Geometrical constant
        Public m_AWYY As Single  '='AWYY  ' '             /670  CSECT_WAR      Geometrical constant
        Public m_AWZZ As Single    '='AWZZ  ' '        /671  CSECT_WAR      Geometrical constant
        Public m_CM As Single  '='CM    ' '            /672  CSECT_WAR      Location of maximum warping function
        Public m_CMS As Single   '='CMS   ' '           /673  CSECT_WAR      Location of maximum shear stresses
        Public m_WMIN As Single   '='WMIN  ' '           /674  CSECT_WAR      Minimum of warping constant
        Public m_WMAX As Single  '='WMAX  ' '           /675  CSECT_WAR      Maximum of warping constant
        Public m_FYSW As Single  '='FYSW  ' '           /676  CSECT_WAR      Ratio shear yield stress / extens. yield stress / 1.15
        Public m_FZSW As Single  '='FZSW  ' '           /677  CSECT_WAR      Ratio shear yield stress / extens. yield stress / 1.15
        Public m_IPSC As Single   '='IPSC  ' '           /678  CSECT_WAR      I-pole relative the shear center
    End Structure

    ''' <summary>
    ''' 103 slots, 412 bytes. The first three slots match CSECT_CW in name and type, with m_ALF an
    ''' Int32. After them this record has 100 Singles from offset 12, where CSECT_CW has only seven.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_WDE ' dummy definition for non-thin-walled members
        Public m_ID As Int32   '='ID '              /  'CSECT_VAR      Section definition ID
        Public m_IREF As Int32   '='IREF'             /  CSECT_WDE       Control shear node ID
        Public m_ALF As Int32  '='ALF   '            /  CSECT_WDE       Angled-corner ref.ID for distor.
        ''' <summary>
        ''' Allocate New Single(99) {} for the 100 elements. They span offsets 12 to 411.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)>
        Public m_DER As Single()  ' 100  '='DER(100)'           /  CSECT_WDE       Shift angie of corner & flat
    End Structure

    ''' <summary>
    ''' Same twenty-four-slot, 96-byte layout as CSECT_PAN. The // marks in the trailing notes come
    ''' after the apostrophe, so they are ordinary comment text.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_WEL
        Public m_ID As Int32 '='ID' // Section definition ID
        Public m_MNO As Int32 '='MNO' // Material no.
        Public m_IDP As Int32 '='IDP' // Polynomial ID
        Public m_TNR As Int32 '='TNR' // Thickness no.
        Public m_YA As Single '='YA' // Y-coordinate of start
        Public m_ZA As Single '='ZA' // Z-coordinate of start
        Public m_YE As Single '='YE' // Y-coordinate of end
        Public m_ZE As Single '='ZE' // Z-coordinate of end
        Public m_T As Single '='T' // Plate thickness
        Public m_WA As Single '='WA' // New width element start
        Public m_WE As Single '='WE' // New width element end
        Public m_WT As Single '='WT' // New factor for torsion
        Public m_WVY As Single '='WVY' // New factor for bending around y
        Public m_WVZ As Single '='WVZ' // New factor bending around z
        Public m_WT2 As Single '='WT2' // New factor for biaxial bending
        Public m_XVY As Single '='XVY' // Buckling utilize around y
        Public m_XVZ As Single '='XVZ' // Buckling utilize around z
        Public m_XMT2 As Single '='XMT2' // Buckling utilize biaxial bending
        Public m_WTBR As Single '='WTBR' // -- confusing additional H3 NW1 NW2 NW3
        Public m_FIXA As Single '='FIXA' // Restraint code
        Public m_FIXB As Single '='FIXB' // Restraint code
        Public m_TEFF As Single '='TEFF' // Effective plate thickness (also sign NP21)
        Public m_AST As Single '='AST' // Stiffener size and spacing
        Public m_ETA As Single '='ETA' // Stiffnes factor
    End Structure

    ''' <summary>
    ''' 103 slots, 412 bytes: m_ID, m_N and m_NTYP as Int32, then the 100-Single m_ARB array from
    ''' offset 12. CSECT_WLU has the identical layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_WLS ' definition of a linear elastical-plastical soil profile by a predefined point list
        Public m_ID As Int32 '='ID '              /  CSECT_WLS       Section definition ID
        ''' <summary>
        ''' m_N is only a stored count. The array below is always marshaled as all 100 Singles,
        ''' whatever value m_N holds, so the record size never changes with it.
        ''' </summary>
        Public m_N As Int32 '=N'                /  CSECT_WLS       arraysize = maximal 50 pairs of values (2*N = 100)
        Public m_NTYP As Int32 '='NTYP'               /  CSECT_WLS       =0 the depth values are absolute
        '*  =1 the depth values are relative to StartLin (NP2)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)>
        Public m_ARB As Single() '100 ='ARB(100)' /CSECT_WLS      characteristical points Z1 S1 Z2 S2 ... Zn Sn
    End Structure


    ''' <summary>
    ''' Same 412-byte layout as CSECT_WLS: three Int32 followed by 100 Singles.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_WLU ' definition of a linear elastical-plastical uplift profile by a predefined point list
        Public m_ID As Int32 '='ID '              /  CSECT_WLU       Section definition ID
        Public m_N As Int32 ''=N'                /  CSECT_WLU       arraysize = maximal 50 pairs of values (2*N = 100)
        Public m_NTYP As Int32 '='NTYP'               /  CSECT_WLU       =0 the depth values are absolute
        '*  =1 the depth values are relative to StartLin (NP2)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)>
        Public m_ARB As Single() '='ARB(100)' /CSECT_WLU      characteristical points Z1 S1 Z2 S2 ... Zn Sn
    End Structure


    ''' <summary>
    ''' Fifteen slots, 60 bytes: m_ID, m_IBA and m_IBIT as Int32, then twelve Singles from m_KD at
    ''' offset 12 to m_ALF at 56.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSECT_WPA ' WP module input for web post buckling
        'note: ID reference to cross-section definitioN
        Public m_ID As Int32 '='ID  /  CSECT_WPA '   /612  CSECT_WPA       Section definition ID
        Public m_IBA As Int32 '='IBA   /  CSECT_WPA '      /613  CSECT_WPA       IBA referencer to TBA and define for CSECT_TBA (text table)
        Public m_IBIT As Int32 '='IBIT  /  CSECT_WPA    '   /614  CSECT_WPA       Beam flange at top or bottom of section (1/2)
        Public m_KD As Single '='KD '     /  CSECT_WPA  '          /615  CSECT_WPA       Frame resistance factor
        ''' <summary>
        ''' m_ICE and m_TRAF are Singles at offsets 16 and 20, so selector values such as 1 or -1
        ''' are stored as 1.0 or -1.0.
        ''' </summary>
        Public m_ICE As Single '='ICE   /  CSECT_WPA  '         /616  CSECT_WPA       Calculation procedure (=1: Bending uplift)
        Public m_TRAF As Single '='TRAF  /  CSECT_WPA  '           /617  CSECT_WPA       Shear force V+, V- (1/-1)
        Public m_YMIN As Single '='YMIN  /  CSECT_WPA  '           /618  CSECT_WPA       Extension of element in y-axis
        Public m_ZMIN As Single '='ZMIN  /  CSECT_WPA  '          /619  CSECT_WPA       Extension of element in z-axis
        Public m_YMAX As Single '='YMAX  /  CSECT_WPA  '           /620  CSECT_WPA       Extension of element in y-axis
        Public m_ZMAX As Single '='ZMAX  /  CSECT_WPA  '           /621  CSECT_WPA       Extension of element in z-axis
        Public m_YREF As Single '='YREF  /  CSECT_WPA  '          /622  CSECT_WPA       Shift coefficient in y-axis
        Public m_ZREF As Single '='ZREF  /  CSECT_WPA  '           /623  CSECT_WPA       Shift coefficient in z-axis
        ''' <summary>
        ''' m_CORN has no description, but it holds offset 48. m_CWF and m_ALF depend on it to stay
        ''' at 52 and 56.
        ''' </summary>
        Public m_CORN As Single '='CORN  /  CSECT_WPA  '
        Public m_CWF As Single '='CWF   /  CSECT_WPA  '           /624  CSECT_WPA       Coefficient for stiffener area
        Public m_ALF As Single '='ALF   /  CSECT_WPA  '           /625  CSECT_WPA       Web inclination
    End Structure

    ''' <summary>
    ''' Twenty-five slots, 100 bytes: three Int32, then five Singles from m_LEN at offset 12 to
    ''' m_DSPE at 28, then seventeen Int32 text words from 32 to 99.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSEG_DEF
        Public m_ID As Int32 '=  'ID '
        Public m_TYP As Int32 '=  'TYP'
        Public m_BIT As Int32 '=  'BIT'
        Public m_LEN As Single '=  'LEN'
        Public m_ALFA As Single '=  'ALFA'
        Public m_ALFR As Single '=  'ALFR'
        Public m_DSPA As Single '=  'DSPA'
        Public m_DSPE As Single '=  'DSPE'
        ''' <summary>
        ''' The text array must have exactly 17 elements, for example New Int32(16) {}.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT As Int32() '=  'TEXT(17)'
    End Structure


    ''' <summary>
    ''' Twenty slots, 80 bytes, all Int32: m_ID0, m_TYP and m_BIT at offsets 0 to 11, then seventeen
    ''' text words. This matches the layout of CSECT_IBA.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSGRP '
        Public m_ID0 As Int32  ' =            ' ID0'
        Public m_TYP As Int32  ' =            ' TYP'
        Public m_BIT As Int32  ' =            ' BIT'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT As Int32()        ' =            ' TEXT(17)'
    End Structure

    ''' <summary>
    ''' 256 slots, 1024 bytes, all Int32: m_ID at 0 and 255 numbers from offset 4. CSGRP_LIS and
    ''' CSGRP_SUB have the same layout.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSGRP_ADD '
        Public m_ID As Int32  ' 1004 ' =            ' ID'
        ''' <summary>
        ''' In Visual Basic, New Int32(254) {} creates 255 elements, which is the count SizeConst
        ''' requires here.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public m_NR As Int32()      '254     ' =            ' NR(255) '
    End Structure

    ''' <summary>
    ''' Twenty-four slots, 96 bytes: three Int32, then twenty-one Singles in m_PAR from offset 12 to
    ''' 95.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSGRP_BOX '
        Public m_ID As Int32 '4002 =            ' ID'
        Public m_TYP As Int32   '       ' =            ' TYP'
        Public m_BIT As Int32   '                  ' =            ' BIT'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=21)>
        Public m_PAR As Single()    '=    ' =            ' PAR(21)'
    End Structure

    ''' <summary>
    ''' Same 1024-byte layout as CSGRP_ADD: one Int32 followed by 255 Int32 values.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSGRP_LIS '
        Public m_ID As Int32   ' 1002 ' =            ' ID '
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public m_NR As Int32()      '    254     ' =            ' NR(255) '
    End Structure

    ''' <summary>
    ''' 213 slots, 852 bytes. Three Int32 sit at 0 to 11, m_T takes twelve Singles at 12 to 59,
    ''' m_EXT nine Singles at 60 to 95, and m_VERT 189 Singles at 96 to 851.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSGRP_POL '
        Public m_ID As Int32  '4003 =            ' ID'
        Public m_TYP As Int32 '          ' =            ' TYP'
        Public m_BIT As Int32 '                  ' =            ' BIT'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public m_T As Single()      '   1-11' =            ' T(12)'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public m_EXT As Single()      '      =            ' EXT(9)'
        ''' <summary>
        ''' SizeConst 63 * 3 evaluates to 189 Singles, 756 bytes. The array has to be allocated with
        ''' 189 elements even when fewer vertices are in use.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63 * 3)>
        Public m_VERT As Single()     '      =            VERT(V3 N)

    End Structure


    ''' <summary>
    ''' Eighty slots, 320 bytes. Eight Int32 sit at 0 to 31, then the Single m_TROT at 32, the
    ''' three-Single m_TAL at 36 to 47, the four-Single m_RDAT at 48 to 63, and sixty-four Int32 in
    ''' m_DATA at 64 to 319.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSGRP_SEL '
        Public m_ID As Int32 ' =5    '        ' =            ' ID'
        Public m_TYPE As Int32 ' =     '        ' =            ' TYPE'
        Public m_BIT As Int32 '                  ' =            ' BIT'
        Public m_ITP As Int32 '     ' =            ' ITP'
        Public m_DIV As Int32 '        ' =            ' DIV'
        Public m_IDQ As Int32 '         =            ' IDQ'
        Public m_IDH As Int32 '                  ' =            ' IDH'
        Public m_IDX As Int32 '     ' =            ' IDX'
        Public m_TROT As Single '     ' =            ' TROT'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TAL As Single()       ' =            ' TAL(3)  '
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_RDAT As Single()      ' =            ' RDAT(4) '
        ''' <summary>
        ''' m_DATA is Int32 while the two arrays before it are Single. Integer and float payloads
        ''' therefore cannot be swapped between them without conversion.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)>
        Public m_DATA As Int32()      ' =            ' DATA(64)'
    End Structure

    ''' <summary>
    ''' Same 1024-byte layout as CSGRP_ADD and CSGRP_LIS.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSGRP_SUB '
        Public m_ID As Int32  '1003 =            ' ID'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public m_NR As Int32()      '254     ' =            ' NR(255) '
    End Structure

    ''' <summary>
    ''' Forty-two slots, 168 bytes. Ten Int32 sit at 0 to 39, then the Single m_HMESH at 40, m_TUP
    ''' at 44 to 55, m_TROT at 56 and m_TAL at 60 to 71. Seven Singles from m_PROG to m_R15 fill 72
    ''' to 99, and seventeen Int32 text words fill 100 to 167.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN
        Public m_ID As Int32  '        ' =            ' ID'
        Public m_IDS As Int32  '       ' =            ' IDS'
        Public m_REF As Int32  '      ' =            ' REF'
        Public m_SREF As Int32  '     ' =            ' SREF'
        Public m_NA As Int32  '       ' =            ' NA'
        Public m_NB As Int32  '       ' =            ' NB'
        Public m_IBT As Int32  '      ' =            ' IBT'
        Public m_IBC As Int32  '      ' =            ' IBC'
        ''' <summary>
        ''' m_ID8 and m_ID9, at offsets 32 and 36, are the last Int32 slots. The Singles begin right
        ''' after them at m_HMESH, offset 40.
        ''' </summary>
        Public m_ID8 As Int32    '        =            ' ID8'
        Public m_ID9 As Int32   '     ' =            ' ID9'
        Public m_HMESH As Single    '        =            ' HMESH'
        ''' <summary>
        ''' Both three-Single arrays, m_TUP and m_TAL, must be allocated with three elements, with
        ''' the Single m_TROT at offset 56 between them.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TUP As Single()    '        =            ' TUP(3)'
        Public m_TROT As Single    '        =            ' TROT'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TAL As Single()    '        =            ' TAL(3)'
        Public m_PROG As Single   '        ' =            ' _PROG'
        Public m_R10 As Single    '        =            ' R10'
        Public m_R11 As Single   '        ' =            ' R11'
        Public m_R12 As Single    '        =            ' R12'
        Public m_R13 As Single    '        =            ' R13'
        Public m_R14 As Single    '        =            ' R14'
        Public m_R15 As Single    '        =            ' R15'
        ''' <summary>
        ''' m_TEXT begins at offset 100, after seven trailing Singles, and must hold 17 Int32
        ''' values.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT As Int32()    '    3   =            ' TEXT(17)'
    End Structure

    ''' <summary>
    ''' Fifteen slots, 60 bytes: m_ILN and m_IDF as Int32, m_R as a Single at 8, then four
    ''' three-Single arrays at offsets 12, 24, 36 and 48. Each of the four arrays must be allocated
    ''' with three elements, or the marshaller rejects the record.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_ARC
        Public m_ILN As Int32
        Public m_IDF As Int32
        Public m_R As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ As Single()
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR As Single()
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZA As Single()
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZE As Single()
    End Structure

    ''' <summary>
    ''' Twenty-five slots, 100 bytes, all Int32: eight scalars at offsets 0 to 31, then seventeen
    ''' words of m_DTXT from 32 to 99.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_ATTR
        Public m_ID As Int32 '    ' =            ' ID'
        Public m_I1 As Int32 '     =            ' I1'
        Public m_I2 As Int32 '      =           ' I2'
        Public m_GRXA As Int32 '     ' =            ' GRXA'
        Public m_GRYA As Int32 '      =           ' GRYA'
        Public m_ELVB As Int32 '      =           ' ELVB'
        Public m_ELVT As Int32 '      =           ' ELVT'
        Public m_DPOS As Int32 '      =           ' DPOS'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_DTXT As Int32()  '=17 ' =            ' DTXT(17)'
    End Structure

    ''' <summary>
    ''' Twenty-six slots, 104 bytes. Int32 fill offsets 0 to 43, arranged as three scalars, m_NQ,
    ''' m_NP, m_IBC and m_DIV. Twelve Singles from m_KR to m_TROT fill 44 to 91, and the
    ''' three-Single m_TAL ends the record at 92 to 103.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_BEAM        ' Section datatype for line element
        Public m_ID As Int32  '        ' =            ' ID'
        Public m_TYP As Int32 '          ' =           ' TYP'
        Public m_NOG As Int32 '          ' =           ' NOG'
        ''' <summary>
        ''' m_NQ holds two Int32 at offsets 12 to 19, with the scalar m_NP following at 20.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_NQ As Int32()    '    =    ' '. NQ(2)'
        Public m_NP As Int32 '          ' =           ' NP'
        ''' <summary>
        ''' m_IBC holds four Int32 at offsets 24 to 39, and m_DIV follows at 40. Both arrays in this
        ''' record need their exact SizeConst lengths.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_IBC As Int32()       '=    ' =           ' IBC(4)'
        Public m_DIV As Int32 '          ' =           ' DIV'
        ''' <summary>
        ''' m_KR here is a Single at offset 44, but CSLN_SUPP declares an m_KR as Int32. A value of
        ''' that name passed between the two records must be converted, not reinterpreted.
        ''' </summary>
        Public m_KR As Single '          ' =           ' KR'
        Public m_R12 As Single '          ' =           ' R12'
        Public m_R13 As Single '          ' =           ' R13'
        Public m_R14 As Single '          ' =           ' R14'
        Public m_R15 As Single '          ' =           ' R15'
        Public m_EXA As Single '          ' =           ' EXA'
        Public m_EYA As Single '          ' =           ' EYA'
        Public m_EZA As Single '          ' =           ' EZA'
        Public m_EXE As Single '          ' =           ' EXE'
        Public m_EYE As Single '          ' =           ' EYE'
        Public m_EZE As Single '          ' =           ' EZE'
        Public m_TROT As Single '          ' =           ' TROT'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TAL As Single()    '    =    ' =           ' TAL(3)' // Orientation angle
    End Structure

    ''' <summary>
    ''' Eight slots, 32 bytes: m_ILN as Int32, m_W as a Single at 4, then two three-Single arrays at
    ''' 8 and 20. CSLN_PT has the same layout, with m_S in place of m_W.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_CPT
        Public m_ILN As Int32       'Line Point Data
        Public m_W As Single      '       ' W'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ As Single()      '   ' XYZ(3)'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR As Single()      '   ' DIR(3)'
    End Structure

    ''' <summary>
    ''' 194 slots, 776 bytes: two Int32, then 192 Singles from offset 8 to 775, always marshaled in
    ''' full.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_EXYZ
        Public m_ID As Int32 '            ' =            ' ID'
        Public m_ID1 As Int32 '           ' =            'ID1'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=192)>
        Public m_XYZ As Single()  '=192   ' =            ' XYZ(+/3 -)'
    End Structure

    ''' <summary>
    ''' Thirty-seven slots, 148 bytes: m_ID, then thirty-six Int32 in m_IDBIM from offset 4. The
    ''' identifier is held as integers rather than as a System.Guid, so any conversion happens
    ''' outside this type.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_GUID
        Public m_ID As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=36)>
        Public m_IDBIM As Int32()
    End Structure

    ''' <summary>
    ''' 258 slots, 1032 bytes: m_ILN and m_DEG as Int32, then 256 Singles from offset 8. The array
    ''' is marshaled at full length whatever m_DEG holds.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_NKN
        Public m_ILN As Int32 '              ' =            'ILN'
        Public m_DEG As Int32 '              ' =            'DEG'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
        Public m_S As Single()  '   256       ' =            'S(+/2 N)'
    End Structure

    ''' <summary>
    ''' Same 32-byte layout as CSLN_CPT: one Int32, one Single, and two three-Single arrays at 8 and
    ''' 20.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_PT
        Public m_ILN As Int32        'Line Point Data
        Public m_S As Single      '       ' S'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ As Single()      '   ' XYZ(3) '
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR As Single()      '   ' DIR(3)'
    End Structure

    ''' <summary>
    ''' Five slots, 20 bytes: four Int32 at offsets 0 to 15 and one Single at 16.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_SCT
        Public m_ID As Int32 '            ' =            'ID'
        Public m_REFT As Int32 '      !       ' =            'REFT'
        Public m_ITYP As Int32 '      !       ' =            'ITYP'
        Public m_I1 As Int32 ' =            ' I1'
        Public m_S As Single  '            ' =            'S'
    End Structure

    ''' <summary>
    ''' Thirty-nine slots, 156 bytes. Seven Int32 fill 0 to 27 and thirteen Singles from m_W to
    ''' m_TROT fill 28 to 79. The three-Single m_TAL takes 80 to 91, and sixteen Int32 in m_GUID
    ''' take 92 to 155.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)>
    Public Structure CSLN_SUPP
        Public m_ID As Int32 '            ' =            'ID'
        Public m_IDS As Int32 '       ' =            ' IDS'
        Public m_REF As Int32 '      ' =            ' REF'
        Public m_NOG As Int32 '      ' =            ' NOG'
        Public m_NOM As Int32 '      ' =            ' NOM'
        Public m_IBC As Int32 '      ' =            ' IBC'
        ''' <summary>
        ''' m_KR is an Int32 at offset 24 here, unlike the Single of the same name in CSLN_BEAM.
        ''' </summary>
        Public m_KR As Int32 '       ' =            ' KR'
        Public m_W As Single    ' =     ' '          ' =            ' W'
        Public m_CA As Single    '     ' =            ' CA'
        Public m_CQ As Single    '     ' =            ' CQ'
        Public m_CM As Single    '     ' =            ' CM'
        Public m_DRX As Single '     ' =            ' DRX'
        Public m_DRY As Single '      ' =            ' DRY'
        Public m_DRZ As Single '      ' =            ' DRZ'
        Public m_D As Single    '     ' =            ' D'
        Public m_R8 As Single    '     ' =            ' R8'
        Public m_R9 As Single    '     ' =            ' R9'
        Public m_FKA As Single '     ' =            ' FKA'
        Public m_FKE As Single '     ' =            ' FKE'
        Public m_TROT As Single '     ' =            ' TROT'
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TAL As Single()   '   ' =            ' TAL(3)'
        ''' <summary>
        ''' m_GUID spans sixteen Int32 values, 64 bytes, whereas a System.Guid occupies 16 bytes. It
        ''' therefore cannot be swapped for a Guid field without changing the record size from 156
        ''' bytes.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)>
        Public m_GUID As Int32()       ' GUID(16)'
    End Structure


End Module
