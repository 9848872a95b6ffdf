' Declares fixed binary record layouts as private structures of the Import_Sofistik module, which
' the interop marshaller maps field by field onto raw record bytes. There are no methods; the only
' contract each structure keeps is its field order, its field types (Integer and Single are 4
' bytes, Double is 8) and the SizeConst of every ByValArray. Visual Basic structures default to
' sequential layout, so the order of the Dim lines is the byte order, and inserting, removing or
' retyping one field shifts every offset after it. Some records embed others inline: aij holds 15
' aii entries, while kz, vi and tv hold arrays of ky, sKNTH and tu. As Private members of a Partial
' Module, these structures can be reached from any part of Import_Sofistik and from nowhere else.
Imports System.Runtime.InteropServices

Partial Public Module Import_Sofistik

#Disable Warning BC42105 ' Die Funktion gibt nicht in allen Codepfaden einen Wert zurück.

#Region "Parts"

#Region "Type"

    '1	type	1
    '2	typ	2I
    '3	nr	3I
    '4	__	3I
    '5	fnmt	5C
    '6	med	7C
    Private Structure kz
        ''' <summary>
        ''' Five 4-byte Integers fill offsets 0 to 19, so the embedded hdt array starts at offset 20
        ''' and the marshalled size is 20 plus 256 times the marshalled size of ky.
        ''' </summary>
        Dim hdo As Integer
        Dim hdp As Integer
        Dim hdq As Integer
        Dim hdr As Integer
        Dim hds As Integer
        ''' <summary>
        ''' ByValArray with SizeConst 256 places exactly 256 ky elements inline rather than a
        ''' pointer; a structure created with New leaves hdt as Nothing until it is assigned or
        ''' filled by the marshaller.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)> Dim hdt() As ky
    End Structure

#End Region 'Type See p386

#Region "System"

    '1	type	1
    '2	nr	2I
    '3	text	13C
    '4	akt	81C-¼2I
    '5	bt	7C
    '6	btd	7C
    '7	dv	7C
    '8	k1	-¼I
    '9	legd	-¼I
    '10	lege	-¼I
    '11	lggd	-¼I
    '12	lgge	-¼I
    '13	bihd	-¼I
    '14	bihe	-¼I
    '15	bigd	-¼I
    '16	bige	-¼I
    '17	dihd	-¼I
    '18	dihe	-¼2I
    '19	digd	-¼I
    '20	dige	-¼I
    '21	feld	-¼I
    '22	felg	-¼I
    '23	vokd	-¼I
    '24	vokg	-¼I
    '25	togd	-¼I
    '26	toge	-¼I
    Private Structure adj
        ''' <summary>
        ''' Three Integers followed by ten Singles give a flat 52-byte record with no padding,
        ''' because every field is 4 bytes wide and 4-byte aligned.
        ''' </summary>
        Dim npf As Integer
        Dim npg As Integer
        Dim nph As Integer
        ''' <summary>
        ''' The Single block starts at offset 12 (3 × 4) and ends at offset 52; only the first 52
        ''' bytes of a buffer are read into this layout.
        ''' </summary>
        Dim npi As Single
        Dim npj As Single
        Dim npk As Single
        Dim npl As Single
        Dim npn As Single
        Dim npo As Single
        Dim npp As Single
        Dim npq As Single
        Dim npr As Single
        Dim nps As Single
        '27	typo	-¼I
        '28	no	-¼I
        '29	noto	-¼I
        '30	kst	-¼I
        '31	dbk	-¼I
        '32	go	-¼2F
        '33	wp	-¼2F
        '34	m_p	-¼3F
        '35	m_s	-¼3F
        '36	k_s	-¼3F
        '37	nx	-¼4F
        '38	nd	-¼15F
        '39	__	-¼2I

    End Structure

#End Region 'Type See p1505

#Region "Stairs"

    '1	type	1
    '2	stan	1I
    '3	typ	1I
    '4	___	1I
    '5	name	16C
    '6	nrp	1I
    '7	nrs	1I
    '8	____	1I
    '9	nrt	1I-¼I
    '10	delt	-¼9F
    '11	____	-¼4I
    Private Structure aij
        ''' <summary>
        ''' pxe occupies offsets 0 to 3 and the fifteen aii entries follow directly; each aii is 12
        ''' bytes (two Integers and a Single), so element k starts at offset 4 + 12k and the whole
        ''' record is 184 bytes.
        ''' </summary>
        Dim pxe As Integer
        ''' <summary>
        ''' The aii elements are stored by value inside the record, so any change to the fields of
        ''' aii changes both the stride of this array and the total size of aij.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=15)> Dim pxf() As aii

    End Structure
    ''' <summary>
    ''' Auflager QUE
    ''' </summary>
    Private Structure sj
        '1	type	1
        '2	no	1I
        '3	key	1I
        '4	nlg	1I
        '5	delx	1F
        '6	dely	1F
        '7	dyp	1F
        '8	fac	1F
        '9	dirx	1F
        '10	diry	1F
        '11	dirz	1F
        '12	c	1F
        '13	exc	1F
        '14	k	1F
        '15	skew	1F
        '16	dbx	1F
        '17	dby	1F
        '18	dbz	1F
        Dim jpx As Integer
        ''' <summary>
        ''' jpx sits at offset 0, with jpy and jpz at 4 and 8; the three Integers come before
        ''' fourteen Singles, giving 68 bytes in all.
        ''' </summary>
        Dim jpy As Integer
        Dim jpz As Integer
        ''' <summary>
        ''' jqa starts at offset 12, and each following Single lies 4 bytes further on, so jqn ends
        ''' the record at offset 68.
        ''' </summary>
        Dim jqa As Single
        Dim jqb As Single
        Dim jqc As Single
        Dim jqd As Single
        Dim jqe As Single
        Dim jqf As Single
        Dim jqg As Single
        Dim jqh As Single
        Dim jqi As Single
        Dim jqj As Single
        Dim jqk As Single
        Dim jql As Single
        Dim jqm As Single
        Dim jqn As Single
    End Structure

#End Region ' See p1665

#Region "Cube"

    '1	type	1
    '2	cno	1I
    '3	espx	2s
    '4	espy	2s
    '5	e_s	2s
    '6	espn	1I
    '7	nc	1I
    Private Structure vy
        ''' <summary>
        ''' Seven Integers (28 bytes) and then five Singles (20 bytes) make a 48-byte record with no
        ''' arrays, so every value is copied straight from its offset.
        ''' </summary>
        Dim ksm As Integer
        Dim ksn As Integer
        Dim kso As Integer
        Dim ksp As Integer
        Dim ksq As Integer
        Dim ksr As Integer
        Dim kss As Integer
        ''' <summary>
        ''' The Single block starts at offset 28 (7 × 4), with ksx ending at 48.
        ''' </summary>
        Dim kst As Single
        Dim ksu As Single
        Dim ksv As Single
        Dim ksw As Single
        Dim ksx As Single
        '8	po	1I

    End Structure

#End Region 'Type

#Region "Cordinates System"

    '1	type	1
    '2	cno	1I
    '3	t_axyz	2I
    '4	t_po	2I
    '5	p	3F-¼2I
    '6	alfa	1F
    '7	beta	1F
    '8	gamma	1F
    Private Structure zm

        ''' <summary>
        ''' Two Integers followed by five Singles make a 28-byte record in which every field is
        ''' 4-byte aligned.
        ''' </summary>
        Dim lsk As Integer
        Dim lsl As Integer
        ''' <summary>
        ''' The five Singles occupy offsets 8 through 27.
        ''' </summary>
        Dim lsm As Single
        Dim lsn As Single
        Dim lso As Single
        Dim lsp As Single
        Dim lsq As Single

    End Structure

#End Region 'Type See p1665

#Region "Point"

    '1	type	1
    '2	pnr	1I
    '3	loaD	1I
    '4	loaD_t	1I
    '5	px	4F
    '6	py	4F
    '7	pz	4F
    '8	pm	4F
    '9	pb	12F
    Private Structure aib
        ''' <summary>
        ''' The 192-byte layout has a leading Integer and Single, then a four-Single array and a
        ''' scalar Single in turn seven times, and ends with a twelve-element array; for example prt
        ''' covers offsets 8 to 23 and pru sits at 24.
        ''' </summary>
        Dim prr As Integer
        Dim prs As Single
        ''' <summary>
        ''' Each SizeConst:=4 array is inlined as 16 bytes; when the structure is written back with
        ''' Marshal.StructureToPtr, every such array must already hold exactly four elements or the
        ''' marshaller refuses it.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim prt() As Single
        Dim pru As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim prv() As Single
        Dim prw As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim psa() As Single
        Dim psb As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim psc() As Single
        Dim psd As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim pse() As Single
        Dim psf As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim psg() As Single
        Dim psh As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim psj() As Single
        ''' <summary>
        ''' psk starts at offset 144 (prr and prs 8 bytes, seven arrays of 16 bytes, six scalars of
        ''' 4 bytes), and its twelve Singles take 48 bytes, bringing the record to 192.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Dim psk() As Single

    End Structure

#End Region ' See p1665

#Region "Member load"

    '1	type	1
    '2	l_typ	1I
    '3	lc	1I
    '4	lc_typ	1I
    Private Structure wf
        ''' <summary>
        ''' Two Integers and two Singles give a 16-byte record, so kub sits at offset 8 and kuc at
        ''' 12.
        ''' </summary>
        Dim ktz As Integer
        Dim kua As Integer
        '5	nf	1I
        Dim kub As Single
        Dim kuc As Single
        '6	nt	1I-¼3F
        '7	q	4F
        '8	qb	12F
    End Structure

#End Region ' See p1665

#Region "Cross section contour"

    '1	type	1
    '2	pnr	1I
    '3	mat	1I
    '4	Cs1	1I
    '5	Cs2	1I
    '6	Cs4	1I
    '7	exc	2s
    '8	ezx	2s
    '9	b1	2F
    '10	b2	2F
    '11	ho	2F
    '12	hu	2F
    Private Structure ait
        ''' <summary>
        ''' Six Singles and nothing else make a 24-byte record, with qbi at offset 0 and qbn at 20.
        ''' </summary>
        Dim qbi As Single
        Dim qbj As Single
        Dim qbk As Single
        Dim qbl As Single
        Dim qbm As Single
        Dim qbn As Single
        '13	__	1I-¼3F
        '14	fh	-¼4F
        '15	c_sec	-¼3F
        '16	A_web	-¼1F
        '17	A_fl_o	-¼2F
        '18	A_fl_u	-¼2F
        '19	ex_sv	-¼1F
        '20	Wpl_y	-¼2F
        '21	ez_sv	-¼1F
        '22	Wpl_z	-¼2F
        '23	A_sv_n	-¼1F
        '24	A_sv_a	-¼1F
        '25	Cw	-¼1F

    End Structure

#End Region 'Type See p1893

#Region "Cross section contour"

#Region "Points: To Beton wall, circle"

    '1	type	1
    '2	pnr	1I
    '3	mat	1I
    '4	Cs1	1I-¼1Aw8C
    '5	___	5I-¼5F
    '6	flaec	1F-¼3F
    '7	bx	1F
    '8	by	1F
    '9	bz	1F-¼1Aw12C
    '10	exc	2s-¼1Ax12C

    '• The components "cs4" and "__" define the discretization of a circle, which consists
    'of four identical parts (cs4=1,.4), eight parts (cs4=5,.8), twelve parts (cs4=9,.12) or
    'sixteen parts (cs4=13,.16). Here, the standard subdivision is stored in the program
    'for generating a sufficiently fine model.However,a circle can be defined subdivided
    'independently of the standard subdivision. In this case, the type text element "7H"
    'and the total number of circular segments are to be entered as descriptive element "t"
    'at the beginning of the descriptive elements in the "cs4" field. Then all data for the
    'circle segments are sequentially entered into the structure (an incomplete data set is
    'not accepted). For example, to subdivide a circular segment into 30 parts, a record is
    'written in the following format:
    'ho	9F	t1="7H" nzk=30,mrk=3.1415927,flaec=41.5,bx=0.540,by=0.320
    '11	__	-¼3F

    '“t0” = number of total points of the contour
    '“t1” = point index, from which a new element starts
    '“t3” = total number of circle segments
    '“t4.. ” = angular measure
    '“t5” = area of the circle segment
    '“t8..“ = 'x'- and 'y'-coordinates and optionally thickness, of all circular segments

    Private Structure mh
        ''' <summary>
        ''' Three Integers and four Singles form a 28-byte header, and the hundred-Single hpy array
        ''' follows at offset 28, so the whole record is 428 bytes.
        ''' </summary>
        Dim hpr As Integer
        Dim hps As Integer
        Dim hpt As Integer
        Dim hpu As Single
        Dim hpv As Single
        Dim hpw As Single
        Dim hpx As Single
        ''' <summary>
        ''' hpy is always copied as 100 Singles; nothing in this layout marks how many of them are
        ''' in use, so every element is taken from the buffer as it is.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)> Dim hpy() As Single
    End Structure

    ''' <summary>
    ''' Three Integers and then two Singles make 20 bytes, with kje at offset 12 and kjf at 16.
    ''' </summary>
    Private Structure uo
        Dim kjb As Integer
        Dim kjc As Integer
        Dim kjd As Integer
        Dim kje As Single
        Dim kjf As Single
    End Structure

    ''' <summary>
    ''' One Integer followed by eleven Singles makes a 48-byte record, with kex starting at offset 4
    ''' and kfi ending at 48.
    ''' </summary>
    Private Structure ug
        Dim kew As Integer
        Dim kex As Single
        Dim kez As Single
        Dim kfa As Single
        Dim kfb As Single
        Dim kfc As Single
        Dim kfd As Single
        Dim kfe As Single
        Dim kff As Single
        Dim kfg As Single
        Dim kfh As Single
        Dim kfi As Single
    End Structure

    ''' <summary>
    ''' The two-Integer hct array is inlined at offsets 0 to 7, followed by hcu, hcv and hcw at 8,
    ''' 12 and 16, for 20 bytes in all.
    ''' </summary>
    Private Structure kv
        ''' <summary>
        ''' As an array field, hct is Nothing in a structure made with New and must hold exactly two
        ''' Integers before the structure is marshalled out.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim hct() As Integer
        Dim hcu As Integer
        Dim hcv As Integer
        Dim hcw As Integer
    End Structure

    ''' <summary>
    ''' At 404 bytes this is one of the larger flat records: one Integer, then Singles mixed with
    ''' fixed Single arrays, and finally a seventeen-Integer array at offset 336.
    ''' </summary>
    Private Structure ajc
        Dim qfs As Integer
        Dim qft As Single
        Dim qfu As Single
        Dim qfv As Single
        Dim qfw As Single
        Dim qfx As Single
        Dim qfy As Single
        Dim qfz As Single
        Dim qga As Single
        Dim qgb As Single
        Dim qgc As Single
        Dim qgd As Single
        Dim qge As Single
        ''' <summary>
        ''' qgf begins at offset 52, after qfs (4 bytes) and the twelve Singles qft to qge (48
        ''' bytes), and spans 12 bytes.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qgf() As Single
        Dim qgg As Single
        Dim qgh As Single
        Dim qgi As Single
        Dim qgj As Single
        Dim qgk As Single
        ''' <summary>
        ''' qgl and qgm are adjacent three-Single arrays at offsets 84 and 96; qgn then stands alone
        ''' at 108, before qgo at 112 and qgp at 124.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qgl() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qgm() As Single
        Dim qgn As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qgo() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qgp() As Single
        Dim qgq As Single
        Dim qgr As Single
        Dim qgs As Single
        Dim qgt As Single
        Dim qgu As Single
        Dim qgv As Single
        Dim qgw As Single
        ''' <summary>
        ''' The four six-Single arrays qgx to qha start at offset 164 and follow one another every
        ''' 24 bytes, at 164, 188, 212 and 236.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Dim qgx() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Dim qgy() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Dim qgz() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Dim qha() As Single
        ''' <summary>
        ''' qhb is the only seven-element array here, so it breaks the 24-byte rhythm: it covers 260
        ''' to 287, qhc then takes 288 to 295, qhd 296 to 319 and qhe 320 to 335.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Dim qhb() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim qhc() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Dim qhd() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim qhe() As Single
        ''' <summary>
        ''' The trailing seventeen Integers occupy offsets 336 to 403; the same seventeen-Integer
        ''' tail also closes zn, mp, yy, zh, oc and pi.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim qhf() As Integer
    End Structure

    ''' <summary>
    ''' Two Integers followed by seventeen Singles give 76 bytes, with qdb at offset 8 and qdr at
    ''' 72.
    ''' </summary>
    Private Structure aiy
        Dim qcz As Integer
        Dim qda As Integer
        Dim qdb As Single
        Dim qdc As Single
        Dim qdd As Single
        Dim qde As Single
        Dim qdf As Single
        Dim qdg As Single
        Dim qdh As Single
        Dim qdi As Single
        Dim qdj As Single
        Dim qdk As Single
        Dim qdl As Single
        Dim qdm As Single
        Dim qdn As Single
        Dim qdo As Single
        Dim qdp As Single
        Dim qdq As Single
        Dim qdr As Single
    End Structure

    ''' <summary>
    ''' Scalars and three-Single arrays alternate to make 92 bytes: hvi at 0, four Singles at 4, hvn
    ''' at 20, hvo at 32, three Singles at 44, hvs at 56, hvt at 68 and three closing Singles at 80.
    ''' </summary>
    Private Structure ne
        Dim hvi As Integer
        Dim hvj As Single
        Dim hvk As Single
        Dim hvl As Single
        Dim hvm As Single
        ''' <summary>
        ''' Each of the four three-element arrays must hold exactly three Singles when the structure
        ''' is marshalled back to unmanaged memory.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim hvn() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim hvo() As Single
        Dim hvp As Single
        Dim hvq As Single
        Dim hvr As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim hvs() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim hvt() As Single
        Dim hvu As Single
        Dim hvv As Single
        Dim hvw As Single
    End Structure

    '1	type	1
    '2	pnr	1I
    '3	Cs1	1I
    '4	Cs2	1I
    '5	Cs4	1I-1I:hl/h2/ft/sk/fb/sb/h1/h2/__
    '6	w1	2F
    '7	w2	2F
    '8	hl	2F
    '9	h2	2F
    '10	ft	2F
    '11	sk	1F-¼3F
    '12	__	1F-¼1Aw12C
    '13	exc	2s-¼1Ax12C
    Private Structure pr
        ''' <summary>
        ''' Three Integers and then fourteen Singles give 68 bytes, with iod at offset 12; apart
        ''' from field names this is the same shape and size as sj.
        ''' </summary>
        Dim ioa As Integer
        Dim iob As Integer
        Dim ioc As Integer
        Dim iod As Single
        Dim ioe As Single
        Dim iof As Single
        Dim iog As Single
        Dim ioh As Single
        Dim ioi As Single
        Dim ioj As Single
        Dim iok As Single
        Dim iol As Single
        Dim iom As Single
        Dim ion As Single
        Dim ioo As Single
        Dim iop As Single
        Dim ioq As Single
    End Structure
#End Region

#Region "Material" ' See p1891"

    '2	pnr	1I
    '3	mnr	1I
    '4	___	2I
    '5	p_t	13C-¼38C
    '14	Es1	1F
    '15	Gt	1F
    '16	al	1F
    '17	E_t	1F
    '18	dff	1F
    '19	bkr	1F
    '20	zdr	1F
    '21	spl	1F
    '22	r	2F
    '23	Ft	2F 'reducierte Betonfestigkeit, nur bei CS9104 oder CS9105
    '24	grav	4F
    '25	gamq	4F
    '26	Es2	1F
    '27	Es_r	1F
    '28	Es_s	1F
    '29	ro_c	1F
    '30	msk	17I
    Private Structure zn
        ''' <summary>
        ''' The first nine fields are Integers (36 bytes), followed by the nine-Single lta at 36,
        ''' twenty-six Singles from ltb at 72, the twelve-Single lub at 176 and the
        ''' seventeen-Integer luc at 224, for 292 bytes.
        ''' </summary>
        Dim lsr As Integer
        Dim lss As Integer
        Dim lst As Integer
        ''' <summary>
        'Material number
        ''' </summary>
        Dim lsu As Integer
        ''' <summary>
        'Modulus of elasticity
        ''' </summary>
        Dim lsv As Integer
        ''' <summary>
        ''' lsw sits at offset 20, between lsv at 16 and lsx at 24; every field from lsr to lsz is a
        ''' 4-byte Integer, so its bytes are read as a whole number.
        ''' </summary>
        Dim lsw As Integer
        ''' <summary>
        'CS3/cs4=2/mct -1 = derived from design standard (then K3, FC/FT and E are always reduced by the same factor)
        ''' </summary>
        Dim lsx As Integer
        ''' <summary>
        ''' lsy and lsz, at offsets 28 and 32, complete the Integer block before the first array.
        ''' </summary>
        Dim lsy As Integer
        Dim lsz As Integer
        ''' <summary>
        ''' lta places nine Singles inline at offsets 36 to 71.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Dim lta() As Single
        ''' <summary>
        ''' ltb through lua are twenty-six consecutive Singles, with ltb at 72 and lua at 172.
        ''' </summary>
        Dim ltb As Single
        Dim ltc As Single
        Dim ltd As Single
        Dim lte As Single
        Dim ltf As Single
        Dim ltg As Single
        Dim lth As Single
        Dim lti As Single
        Dim ltj As Single
        Dim ltk As Single
        Dim ltl As Single
        Dim ltm As Single
        Dim ltn As Single
        Dim lto As Single
        Dim ltp As Single
        Dim ltq As Single
        Dim ltr As Single
        Dim lts As Single
        Dim ltt As Single
        Dim ltu As Single
        Dim ltv As Single
        Dim ltw As Single
        Dim ltx As Single
        Dim lty As Single
        Dim ltz As Single
        Dim lua As Single
        ''' <summary>
        ''' lub covers offsets 176 to 223.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Dim lub() As Single
        ''' <summary>
        ''' luc covers 224 to 291, so Marshal.SizeOf reports 292 for this structure.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim luc() As Integer

    End Structure

#End Region 'Type See p1891"

#Region "Load"

    '1	type	1
    '2	pnr	1I
    '3	l_typ	1I
    '4	lc	1I
    Private Structure yv
        ''' <summary>
        ''' Two Integers and the twelve-Single lnz array make 56 bytes; yu further down has exactly
        ''' the same shape.
        ''' </summary>
        Dim lnx As Integer
        Dim lny As Integer
        '5	llb	4F-¼3F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Dim lnz() As Single

    End Structure

#End Region 'Type See p1962

#Region "Content Deposit and Project Information" ' See p1903"

    '2	pnr1	1I
    '3	pnr2	1I
    '4	icon	1I-¼2I
    '5	koff	1I
    '6	k_f	1I
    '7	kari	1I-¼6I
    '8	ports	1I
    '9	kule	1I
    '10	f_gr	1I
    '11	alfa	1I-¼13F
    '12	M_c	1I
    '13	y_M	1I
    '14	z_M	1I-¼9Aw30C
    '15	pan_r	-¼10F
    '16	bly	-¼ 2F

#End Region 'Type See p1903"

#Region "Types"

    '1	type	1
    Private Structure vi
        '2	no	1I
        Dim kow As Integer
        '3	key	1I
        Dim kox As Integer
        '4	be1	1{Aw dx=dim(be1,1)}
        '-2I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim koy() As Integer
        '5	nlg	1I-¼1Aw9D
        Dim koz As Integer
        '6	bet	1I-¼1Aw6C
        Dim kpa As Integer
        '7	fyn	1I-¼1Aw6C
        Dim kpb As Integer
        '8	fqd	1I-¼1Aw6C
        Dim kpc As Integer
        '9	fbd	1I-¼1Aw6C
        Dim kpd As Integer
        '10	fsd	1I-¼1Aw6C
        Dim kpe As Integer
        '11	Xd	1I-¼33F
        '12	kwd	9D 'Que
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Dim kpf() As sKNTH

        '13	be2	33I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=33)> Dim kpg() As Integer
    End Structure

    ''' <summary>
    ''' One Integer, nine Singles, the six-Single hru at offset 40 and the seventeen-Integer hrv at
    ''' 64 make a 132-byte record; offsets follow the order of the Dim lines, not the numbering of
    ''' the notes between them.
    ''' </summary>
    Private Structure mp
        '!-> SJ (Supports, SPR)
        '2	zeta	1I
        Dim hrk As Integer
        '3	csx	1F
        Dim hrl As Single
        '4	Ra	-¼3F/2F
        Dim hrm As Single
        ''' <summary>
        ''' hrm and hrn are adjacent Singles at offsets 8 and 12.
        ''' </summary>
        Dim hrn As Single
        '8	Ef	-¼1F
        Dim hro As Single
        '9	ry	-¼16F
        Dim hrp As Single
        ''' <summary>
        ''' hrp, hrq and hrr run from offset 20 to 31, followed by hrs at 32 and hrt at 36.
        ''' </summary>
        Dim hrq As Single
        Dim hrr As Single
        '6	rz	1F
        Dim hrs As Single
        '7	rx	1F
        Dim hrt As Single
        '5	csz	6F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Dim hru() As Single
        '10	akt	-¼ 8I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim hrv() As Integer

    End Structure

    ''' <summary>
    ''' Types
    ''' </summary>
    Private Structure lh

        ''' <summary>
        ''' hfa plus 36 Integers make 148 bytes; zd has an identical layout.
        ''' </summary>
        Dim hfa As Integer
        ''' <summary>
        ''' Putting the array type on As Integer() instead of on the name has the same effect;
        ''' SizeConst 36 fixes the array at 144 inline bytes starting at offset 4.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=36)> Dim hfb As Integer()

        'Gruppe (kgr)
        '10	kgr	                  -¼1I
        'Wenn der erste Datensatz des Typs gerade gültig bleiben soll (z.B. Querschnitt oder Material), wird die Gruppennummer kgr auf den Wert 32 gesetzt. In diesem Fall werden alle folgenden Typdatensätze dem ersten Datensatz dieses Typs zugeordnet, bis ein neuer Datensatz dieses Typs eingegeben wird mit einer anderen Gruppennummer als 32.

    End Structure

#End Region 'Group See p497

#Region "!-> Prestressing; only Type"

    'CS 109 (single prestress in the structure, but not the prestressing steel itself)
    'CS 111 (tendon group: prestressing steel)
    'CS 4111 (prestress steel with defined curving)
    Private Structure adf
        '1	type	1
        '2	ist	1I
        Dim nkk As Integer
        '3	cst	1F
        Dim nkl As Single
        '4	vz	3F
        Dim nkm As Single
        ''' <summary>
        ''' Only nkk is an Integer; every later field is a Single, so any bytes holding an integer
        ''' value would be read as a float bit pattern, not converted. Offsets run nkk 0, nkl 4, nkm
        ''' to nko 8–19 and nkp to nkt 20–39, and the record totals 284 bytes.
        ''' </summary>
        Dim nkn As Single
        Dim nko As Single
        '5	lb	5F
        Dim nkp As Single
        ''' <summary>
        ''' nkp to nkt are five consecutive Singles at 20, 24, 28, 32 and 36, followed by nku at 40.
        ''' </summary>
        Dim nkq As Single
        Dim nkr As Single
        Dim nks As Single
        Dim nkt As Single
        '6	no	1I
        'Tendon group number
        'CS 111
        'CS 4111
        'constitutive law
        '7	m  	1F
        '8	e_px  	1F
        '9	spr  	11F


        'no=0   defined by tsx command
        'no=322 defines the 322nd prestress load tri000000 in the sst file

        Dim nku As Single
        '10	fo  	1F
        'Rated tension in the cable
        '	a is a kind of anti-slip. In some prestress crane materials (Spierings) it is a nominal cross-sectional area (m2),
        'whereas for OVM central (Freyssinet) it is a nominal tension (kN). Only return and pull with anti-slip (a positive
        'resp. negative) are allowed.
        'If the rated tension is negative, then the calculation works as usual, but an error message is printed.If "A" is
        'positive and negative, a positive value is assumed and a warning is issued
        'dp	Thickness drag disc for the calculation of the slip of the crane
        'crane slip (0=without additional slip of the crane)

        'In all other cases, "a" is a reference surface for the conversion of adhesive force into spring constant CF
        'ref = 0 Reference area of an 1200mm H-beam
        Dim nkv As Single
        ''' <summary>
        ''' nkv to nlb are seven Singles from offset 44 to 71.
        ''' </summary>
        Dim nkw As Single
        Dim nkx As Single
        Dim nky As Single
        Dim nkz As Single
        Dim nla As Single
        Dim nlb As Single
        '11	ncn  	1I-1F
        Dim nlc As Single
        ''' <summary>
        ''' nlc and nld occupy 72 to 79, followed by nle at 80 and nlf at 84.
        ''' </summary>
        Dim nld As Single
        '12	xcn  	1F
        Dim nle As Single
        '13	zcn  	1F-¼1F
        Dim nlf As Single
        '14	sp al	1F-1F
        Dim nlg As Single
        ''' <summary>
        ''' nlg and nlh sit at 88 and 92.
        ''' </summary>
        Dim nlh As Single
        '15	dal	    4F-1F
        Dim nli As Single
        ''' <summary>
        ''' The four Singles nli to nll cover 96 to 111, and nlm follows at 112.
        ''' </summary>
        Dim nlj As Single
        Dim nlk As Single
        Dim nll As Single
        '16	cl	    1F-¼7I
        Dim nlm As Single
        '17	huc 	3F
        Dim nln As Single
        ''' <summary>
        ''' nln to nlp cover 116 to 127; nlq to nlu then fill 128 to 147.
        ''' </summary>
        Dim nlo As Single
        Dim nlp As Single
        '18	pc 	1F ! P = ().1 -> pc=0.1; P > 0.1: pc=P 
        'percentage of permitted total relaxation, which has to be deducted. 
        Dim nlq As Single
        '19	prz	1F
        Dim nlr As Single
        '20	fc   	1F
        Dim nls As Single
        '21	ac   	1F
        Dim nlt As Single
        '22	uc   	1F
        Dim nlu As Single
        '23	fv   	1F-1I
        Dim nlv As Single
        ''' <summary>
        ''' nlv, nlw and nlx lie at 148, 152 and 156, and nly follows at 160, just before the first
        ''' seven-element array.
        ''' </summary>
        Dim nlw As Single
        Dim nlx As Single
        'Number of applications
        Dim nly As Single
        '24	hbsp	7F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Dim nlz() As Single
        '25	hasp	7F-1I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Dim nma() As Single
        ''' <summary>
        ''' nlz (164) and nma (192) are two seven-Single arrays of 28 bytes each; nmb to nmf then
        ''' fill 220 to 239.
        ''' </summary>
        Dim nmb As Single
        Dim nmc As Single
        Dim nmd As Single
        Dim nme As Single
        ''' <summary>
        ''' The eleven-Single nmg array follows at offset 240 and ends the record at 284.
        ''' </summary>
        Dim nmf As Single
        '26	radi    6F
        '! nmh	-¼5F
        '! nmi	-¼5F
        '! nmj	-¼5F
        '! nmk	-¼5F

        'B	11	16	No: number of post-tensioning
        'B	1	4	Ist	Type of prestressing system
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=11)> Dim nmg() As Single
    End Structure


#End Region 'Group See p497

#Region "Group"

    '1	type	1
    '2	nr	2I
    '3	kgr	1I-¼1I
    Private Structure zd
        ''' <summary>
        ''' lra at offset 0 and the 36 Integers of lrb from offset 4 give 148 bytes, the same shape
        ''' as lh.
        ''' </summary>
        Dim lra As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=36)> Dim lrb As Integer()
    End Structure

#End Region 'Group See p469

#Region "Support- Springs(SPR)"

#Region "Circular Arc"

    '1	type	1
    '2	mpgr	1I
    '3	3310	1I
    '4	__	1I
    '5	c_px	1F
    '6	c_py	1F
    '7	c_mx	1F
    '8	c_my	1F
    '9	c_mz	1F
    '10	rki1	1F
    '11	rki2	1F
    Private Structure akj

        ''' <summary>
        ''' One Integer and seven Singles make a 32-byte record, with qxx at offset 4 and qyd at 28.
        ''' </summary>
        Dim qxw As Integer
        Dim qxx As Single
        Dim qxy As Single
        Dim qxz As Single
        Dim qya As Single
        Dim qyb As Single
        Dim qyc As Single
        Dim qyd As Single
        '12	rki3	1F
    End Structure

#End Region ' See p1671

#Region "Advanced"

    ''' <summary>
    ''' jye, jyf and jyg fill the first 12 bytes and the eight-Single jyh covers 12 to 43, for 44
    ''' bytes; any value after jyg is reached by index into jyh, with jyh(0) at offset 12.
    ''' </summary>
    Private Structure tp

        '1	type	1
        '2	mpgr	1I
        '3	3316	1I
        Dim jye As Integer
        '4	dlt1	1F
        Dim jyf As Single
        '5	dlt2	1F
        Dim jyg As Single
        '7	dlt3	1F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Dim jyh() As Single
        '8	rk_p	1F
        '9	rmy1	1F
        '10	rmy2	1F
        '11	rmy3	1F
        '12	rml1	1F
        '13	rml2	1F
        '14	rml3	1F
        '15	Mkkl	1F
        '16	rk_L	1F
        '17	rk_G 	1F-1|I
        '18	f_pl	1F-¼2|I
    End Structure

#End Region ' See p1671

#End Region 'Types

#Region "Joint"

    '1	type	1
    '2	mpgr	1I
    '3	3300	1I
    '4	__	1I
    '5	cx	1F
    '6	cy	1F
    '7	cz	1F
    '8	eps de	1F
    '9	eps shf	1F
    '10	cmx	1F
    '11	cmy	1F
    '12	cmz	1F
    Private Structure aki
        ''' <summary>
        ''' qxf and nine Singles fill offsets 0 to 39; three three-Single arrays follow at 40, 52
        ''' and 64, then three Singles at 76 to 87 and the four-Single qxv at 88, for 104 bytes.
        ''' </summary>
        Dim qxf As Integer
        ''' <summary>
        ''' qxg begins at offset 4, and each Single up to qxo moves 4 bytes further, with qxo ending
        ''' at 39.
        ''' </summary>
        Dim qxg As Single
        Dim qxh As Single
        Dim qxi As Single
        Dim qxj As Single
        Dim qxk As Single
        Dim qxl As Single
        Dim qxm As Single
        Dim qxn As Single
        Dim qxo As Single
        '13	source	3I-4F
        '14	dfl	1F
        '15	info	1F
        '16	sql	1F
        '17	rz	3F
        '18	rx	3F
        '19	R0	3F
        '20	Ra	3F
        '21	f_R	1F
        '22	f_R	1F
        '23	u_W 	1F
        '24	orti	4F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qxp() As Single
        ''' <summary>
        ''' qxq at 52 and qxr at 64 must each hold exactly three Singles; a managed array of another
        ''' length stops the structure from being marshalled back to unmanaged memory.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qxq() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim qxr() As Single
        Dim qxs As Single
        Dim qxt As Single
        Dim qxu As Single
        ''' <summary>
        ''' qxv spans 88 to 103 and closes the 104-byte record.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim qxv() As Single


    End Structure

#End Region '- Spring (SPR) - See p1506

#End Region 'Spring

#Region "!-> Prestressing; only Cross sections"

    ''' <summary>
    ''' qsc at 0, the eight-Integer qsd at 4 to 35, qse at 36, qsf at 40 and the four-Single qsg at
    ''' 44 to 59 make 60 bytes.
    ''' </summary>
    Private Structure ajt
        '1	ist	1I
        Dim qsc As Integer
        '2	no	8I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Dim qsd As Integer()
        '3	ist	1I-¼8I
        Dim qse As Integer
        '4	n1	1I-¼8I
        Dim qsf As Integer
        '5	nlg	4F-¼7D
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim qsg As Single()
    End Structure

#End Region 'Type See p1919

#Region "!-> CS02"


#Region "!--- CS22 Sprint in ELI Nodes"

    '1	type	1
    '2	pnr	1I
    '3	--	1I-¼ 2I-¼ 8F-¼ 5I-¼ 7F
    ''' <summary>
    '44	code	8H
    ''' </summary>
    Private Structure qu
        '45	kdfv	1I
        Dim jad As Integer
        '46	craz	1I
        Dim jae As Integer
        '47	craiu	1I
        Dim jaf As Integer
        '48	ro10	1F
        Dim jag As Single
        '49	ro12	1F
        Dim jah As Single
        '50	ro14	1F
        Dim jai As Single
        '51	ro16	1F
        Dim jaj As Single
        '52	ro20	1F
        Dim jak As Single
        '53	ig	1F
        'Das Eisengewicht je Richtung wird wie folgt berechnet
        'In X - Richtung: E(D10*ro10 + D12*ro12 + D14*ro14 + D16*ro16 + D20*ro20)
        'In Z - Richtung (äquivalenter Durchmesser): 1/sqrt(E((D10/10)2 + (D12/12)2 + (D14/14)2 + (D16/16)2+ (D20/20)2)
        Dim jal As Single
        '54	crb	1F
        Dim jam As Single
        '55	crc	1F
        Dim jan As Single
        '56	crd	1F
        Dim jao As Single
        '57	mat	1I
        Dim jap As Single
        '58	kc	-1|F

        Dim jaq As Single
        ''' <summary>
        ''' jar ends a 60-byte record of three Integers (jad to jaf) and twelve Singles (jag to
        ''' jar); jap is declared as a Single, so its four bytes are read as a float.
        ''' </summary>
        Dim jar As Single

    End Structure

#End Region 'Type See p1354 CS22 Sprint in ELI Nodes

    ''' <summary>
    ''' Two Integers, three Singles, the ten-Single odm at 20, two Singles at 60 and 64, and the
    ''' thirty-Single odp at 68 make 188 bytes.
    ''' </summary>
    Private Structure aeq
        ''' <summary>
        'CS35 Flat slab - columns
        '17	type	1
        'CS9160: transverse stiffeners
        '4.1, seite 2-28
        '! CS35: knr	-¼ 2I
        ''' </summary>
        'Vorletzte (unter) Düse Nummer (2-stellig)
        Dim odh As Integer
        'Letzte (unter)                Düse Nummer (2-stellig)


        Dim odi As Integer
        '! CS35: ycp	7F
        Dim odj As Single
        'row 1 y-coord. with the  "odn"    
        '! CS35: zcp	7F
        '! CS9160
        Dim odk As Single
        'row 1 z-coord. with the  "odn"   
        Dim odl As Single
        '! CS35: sqr	9|F 
        'zcp2	9F
        'zcp3	9F
        '! CS9160
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)> Dim odm() As Single
        'row 2 z-coord. with the  "odn"   
        '! CS35: dpw	1F
        'Products x-coordinate
        '! CS9160
        Dim odn As Single
        'z-coordinate products   
        '! CS35: yro	1F
        'Refer to vertical shear reinforcement, ns = number of shear planes (CS35 for ns = 1 in the second main direction)
        '! CS9160
        Dim odo As Single
        'rows y-coordinate    
        '! CS35: zro	29F
        'rows z-coordinate    
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)> Dim odp() As Single
    End Structure


#End Region 'Type See p1354 !--- CS22 Sprint in ELI Nodes

#Region "Meshing Parameters"

    '1	type	1
    '2	ksui	1
    '3	ksp	2F
    '4	kad	1I-¼2Iw 5F-¼4Iw 5F
    '5	kwm	1-¼4Iw 5F-¼4Iw 5F
    '6	ora	1F
    '7	ou	1F
    '8	neu	1F
    '9	kg	1F
    '10	pk	1F
    '11	FE_pro	1F
    Private Structure la
        ''' <summary>
        ''' Three Integers make 12 bytes: hdu at 0, hdv at 4 and hdw, declared below the note, at 8.
        ''' </summary>
        Dim hdu As Integer
        Dim hdv As Integer
        '12	ezop	1I
        Dim hdw As Integer
    End Structure

#End Region 'Type See p1330

#Region "Moment Hinges"

    '1	type	1
    '2	no	1I
    '3	mk_t	1I
    '4	iri	1I-¼1f
    Private Structure aag

        ''' <summary>
        ''' Six Integers (mam to mar, offsets 0 to 23) and five Singles (mas and mau to may, offsets
        ''' 24 to 43) give 44 bytes.
        ''' </summary>
        Dim mam As Integer
        Dim man As Integer
        Dim mao As Integer
        Dim map As Integer
        Dim maq As Integer
        '5	no_m	1I-¼2I
        Dim mar As Integer
        '6	lak_1	1F
        Dim mas As Single
        '7	Ta	4F-¼3F
        Dim mau As Single
        ''' <summary>
        ''' mau to may are four adjacent Singles at 28, 32, 36 and 40.
        ''' </summary>
        Dim mav As Single
        Dim maw As Single
        Dim may As Single
        '8	kr	1F
    End Structure

#End Region 'Type See p1981

#Region "Beam definition"

    '1	type	1
    '2	no	1I
    '3	key	1I
    '4	mr_Kopie kind	1I-¼1I
    '5	kag	1I
    '6	sy.. sz	7I
    '7	Lc	1I-¼1I
    '8	dst	1I-¼3F
    '9	md	4F
    '10	msg	5F-¼2|I
    '11	Cl	2|I-¼4Iw 9F-¼1F
    '12	el	2{I,2}
    '13	elt	25{t}-¼1C
    '14	fug	1F-¼1C
    '15	fuk	1F-¼1C
    Private Structure agu
        ''' <summary>
        ''' The record is 148 bytes: pet at 0, the four-Integer peu at 4, pev to pex at 20 to 31,
        ''' the Single arrays pey (3) at 32 and pez (5) at 44, pfa and pfb at 64 and 68, pfc (9) at
        ''' 72, pfd at 108, pfe (4) at 112, pff at 128 and pfg (4) at 132.
        ''' </summary>
        Dim pet As Integer
        ''' <summary>
        ''' peu and every other fixed array in this record are Nothing on a structure created with
        ''' New and must be given their full SizeConst length before it is marshalled out.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim peu As Integer()
        Dim pev As Integer
        Dim pew As Integer
        Dim pex As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim pey As Single()
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Dim pez As Single()
        Dim pfa As Single
        Dim pfb As Single
        ''' <summary>
        ''' pfc spans 36 bytes, and the Integer pfd declared after the notes below sits right behind
        ''' it at offset 108.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Dim pfc As Single()
        'Nullpunkt
        'Für l1 und l2 dürfen 0, 1 und 2 gewählt werden (kann nicht negativ gewählt werden)
        ' -	0:	keine zusätzlichen Stäbe (Diese Mineral Stäbe werden nicht durch einen Hilfsstab definiert.)
        ' -	1:	Mineral Stab (Diese Stäbe werden durch eine richtungslose Linienlast und zugehörigen Spannungen generiert.)
        ' -	2:	normaler Stab (Diese Stäbe werden durch eine richtungsabhängige Linienlast und zugehörigen Schnittkräften generiert.)
        ' el 	EL 	    = 1	-   CL 	Relaxierte Enden an Anfang und Ende des Stabes (Knoten sind elastisch gelenkig voneinander gelöst.)
        ' -	EL 	>= 2 	-   CL 	Der Stab wird an der entsprechenden Stelle in el Elemente unterteilt. Nur wenn cl = .., .. allen Knoten zugeordnet wird, werden diese als Gelenkverbund angesehen.
        Dim pfd As Integer
        ''' <summary>
        ''' pfe is followed by the Integer pff and the four-Single pfg, both declared beneath the
        ''' notes, which end the record at 148.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim pfe As Single()
        'Festlegung des Übergabe von Windlasten auf das lokale Koordinatensystem
        Dim pff As Integer
        'Abhängig des Parameters OC werden die Windlasten im globalen x-y-System (OC = 1) oder im lokalen X-Z-Koordinatensystem (OC = 2) interpretiert.
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim pfg As Single()
        'Vier Wind - bzw.Windsogflächenlasten an den vier beliebigen Stabpunkten
    End Structure

#End Region ' See p1378

#Region "Boolean"

    '1	type	1
    Private Structure acu
        '2	no	1I
        Dim myy As Integer
        '3	op	1F
        Dim myz As Single
        '4	nb	1F
        Dim mza As Single
        '5	lp1	1F
        Dim mzb As Single
        '6	lp2	1F
        Dim mzc As Single
        '7	lp3	1F
        Dim mzd As Single
        '8	lp4	1F
        Dim mze As Single
        '9	lp5	1F
        Dim mzf As Single
        '10	lp6	1F
        Dim mzg As Single
        '11	lp7	1F
        Dim mzh As Single
        '12	lp8	1F
        Dim mzi As Single
        '13	lp9	1F
        Dim mzj As Single
        '14	lpx	1F
        Dim mzk As Single
        '15	cen	1F
        Dim mzl As Single
        '16	chu	1F
        Dim mzm As Single
        '17	chr	1F
        Dim mzn As Single
        '18	cho	1F
        Dim mzo As Single
        '19	chu	1F
        Dim mzp As Single
        '20	d_lp1	1F
        Dim mzq As Single
        '21	d_lp2	1F
        Dim mzr As Single
        '22	d_lp3	1F
        Dim mzs As Single
        '23	d_lp4	1F
        Dim mzt As Single
    End Structure

#End Region ' See p1994

#Region "Group"
    ''' <summary>
    'Ladegruppen/Lastfälle j
    Private Structure agt
        ''' <summary>
        ''' peg and twelve Singles give a 52-byte record, with peh at offset 4.
        ''' </summary>
        Dim peg As Integer
        ''' <summary>Eigenlastfaktor der j-ten Ladegruppe/
        'Lastfalls
        ''' </summary>
        Dim peh As Single
        ''' <summary>
        'Temperaturkoeffizienten der j-ten Ladegruppe/ Lastfall
        ''' </summary>
        Dim pei As Single
        ''' <summary>
        'Ansatz einer kontiunuierlichen Bettung
        ''' </summary>
        Dim pej As Single
        ''' <summary>
        'Windfaktoren der j-ten Ladegruppe / Lastfall
        ''' </summary>
        Dim pek As Single
        ''' <summary>
        'Wind3D-Faktoren der j-ten Ladegruppe / Lastfall
        ''' </summary>
        Dim pel As Single
        ''' <summary>
        'Ansatz des Vorspannprogramms VSP
        ''' </summary>
        Dim pem As Single
        ''' <summary>
        'Ansatz Wind 3D
        ''' </summary>
        Dim pen As Single
        ''' <summary>
        'Ansatz des Kabelliniengenerators für den Grob-Lastfall
        ''' </summary>
        Dim peo As Single
        ''' <summary>
        ''' pep and peq sit at offsets 36 and 40, after peh to peo at 4 to 32.
        ''' </summary>
        Dim pep As Single
        Dim peq As Single
        ''' <summary>
        'Hinweis auf die Auswertung der gesuchten Ergebnisse, Grundlage für das Lastfallkombinieren
        ''' </summary>
        Dim per As Single
        ''' <summary>
        ''' pes is the last field, at offset 48, after per at 44.
        ''' </summary>
        Dim pes As Single
    End Structure

#End Region 'Load

#Region "Buckling Modes"

    '1	type	1
    '2	nr	2I
    '3	code	16C
    '4	nba	2I
    '5	ni	2I
    '6	lc_typ	2I
    '7	lc	2I
    '8	ida	2I
    '9	lcr	2I
    '10	para	2F
    '11	f_bu	1F
    '12	N_cr	1F
    '13	f_lim	1F
    '14	lcsty	1I-¼6S-¼4F
    '15	n_cur	1I-¼2I
    '16	cur	4I
    Private Structure yy
        ''' <summary>
        ''' Ten Integers fill offsets 0 to 39 and the seventeen-Integer lpp follows at 40, so the
        ''' record is 108 bytes and holds no floating-point field.
        ''' </summary>
        Dim lpf As Integer
        Dim lpg As Integer
        Dim lph As Integer
        Dim lpi As Integer
        Dim lpj As Integer
        Dim lpk As Integer
        Dim lpl As Integer
        Dim lpm As Integer
        Dim lpn As Integer
        ''' <summary>
        ''' lpo is the tenth Integer, at offset 36, directly before the lpp array.
        ''' </summary>
        Dim lpo As Integer
        '17	knr	17I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim lpp As Integer()
    End Structure

#End Region '2. Order of the System and Structural Analysis

#Region "Beton Designation"

    '1	type	1
    '2	nr	2I
    '3	fck	1F
    '4	al	1F
    '5	gam	1F
    '6	gamQ	1F
    '7	gamF	1F
    '8	dua	1F
    '9	rb	1F
    '10	msgl	1F
    '11	msqu	1F
    '12	msbe	1F
    '13	sf	2s¼1I-¼2F
    '14	rgu	-¼1F
    '15	ds	-¼1F
    '16	mdr	-¼14F
    '17	zrm	-¼2F
    '18	iplo	-¼1I
    Private Structure ahd

        ''' <summary>
        ''' Nine 4-byte fields make 36 bytes: four Integers, three Singles (pjg, pjh and pji at 16,
        ''' 20 and 24) and two more Integers.
        ''' </summary>
        Dim pjc As Integer
        Dim pjd As Integer
        Dim pje As Integer
        Dim pjf As Integer
        Dim pjg As Single
        Dim pjh As Single
        '19	ivb	-¼1I
        Dim pji As Single

        ''' <summary>
        ''' After the three Singles the layout switches back to Integer, so pjj and pjk at 28 and 32
        ''' are read as whole numbers.
        ''' </summary>
        Dim pjj As Integer
        Dim pjk As Integer
    End Structure
#End Region ' See p1871

#Region "Members"

#Region "Concrete Bar (BAR)"

#Region "Reinforced"

    ''' <summary>
    ''' The record is 76 bytes: qyq at 0, six Singles qyr to qyw at 4 to 27, the Integer qyx at 28,
    ''' the four-Integer qyy at 32 to 47 and seven Singles qyz to qzf at 48 to 75.
    ''' </summary>
    Private Structure akm
        '1	type	1
        '2	nr	1I
        '3	ist	1I
        '4	mat	1I
        Dim qyq As Integer
        '5	bx	1F
        Dim qyr As Single
        '6	by	1F
        Dim qys As Single
        '7	fck	1F
        Dim qyt As Single
        '8	fsk	1F
        Dim qyu As Single
        '9	gam	1F
        Dim qyv As Single
        '10	typ	1F-¼1I
        Dim qyw As Single
        '11	geom	1F-¼4I
        Dim qyx As Integer
        '12	typt	1F-¼4I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim qyy() As Integer
        '13	exc	1F
        Dim qyz As Single
        '14	eyc	1F
        Dim qza As Single
        '15	ezc	1F
        Dim qzb As Single
        '16	c	1F
        Dim qzc As Single
        '17	kvb	1F-1F
        Dim qzd As Single
        '18	lku	1F
        Dim qze As Single
        '19	han	1F-1F
        Dim qzf As Single

    End Structure

#End Region 'Type See p1628

#End Region 'Member - Concrete Bar (BAR) - See p1628

#Region "Frames (FR)"

#Region "Modifications Winkler Springs"

    ''' <summary>
    ''' A single 4-byte Integer, hbu, is the whole record.
    ''' </summary>
    Private Structure kp
        '2	stio_9	1I 'kp.stio
        'Legende für stio_9
        'stio	Satz SPRO51 SPRO60 SPRO41
        '10000	alle	-
        '20000	1	X	-	-
        '30000	1, 2	-	X	-
        '40000	-	-	X
        Dim hbu As Integer
    End Structure

    ''' <summary>
    ''' Five Integers make 20 bytes, with paz at 0 and pbd at 16.
    ''' </summary>
    Private Structure agf
        Dim paz As Integer
        Dim pba As Integer
        Dim pbb As Integer
        Dim pbc As Integer
        Dim pbd As Integer
    End Structure

    ''' <summary>
    ''' Three Integers make 12 bytes, the same shape as la.
    ''' </summary>
    Private Structure kt
        Dim hcn As Integer
        Dim hco As Integer
        Dim hcp As Integer
    End Structure

#End Region ' See p1688

#Region "For Introduction of Preformated Structure Grid and Extrusion Members"

    ''' <summary>
    ''' The record is 144 bytes: lri and lrj at 0 and 4, lrk (3 Singles) at 8, lrl (9 Singles) at
    ''' 20, lrm to lrq at 56 to 75, and the seventeen-Integer lrr at 76 to 143.
    ''' </summary>
    Private Structure zh

        Dim lri As Integer
        Dim lrj As Integer
        '3	p	 	3F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim lrk() As Single
        '4	kvbd	 	1F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Dim lrl() As Single
        Dim lrm As Single
        Dim lrn As Single
        Dim lro As Single
        Dim lrp As Single
        Dim lrq As Single

        ''' <summary>
        ''' lrr is the same seventeen-Integer tail found in zn, mp, oc and pi.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim lrr() As Integer
    End Structure

#End Region ' See p1688


#End Region 'Frames (FR) See p1688

#Region "Member - Surface"
#Region "!-->CS102 - Area - circular"

#Region "!-> CS103 - Area – Tri (3 – 4 Nodes)"

    ''' <summary>
    ''' Bereich dreieckig
    ''' CS103, 3-4 Knoten}
    ''' </summary>
    Private Structure md
        'CS102 - Area - circular
        '1	type	1types_eben
        '2	no	1I
        Dim hls As Integer
        '3	key	1I
        Dim hlt As Integer
        '4	mid	1D
        ''' <summary>
        ''' Materialnummer
        ''' </summary>
        Dim hlu As Integer

        'Erdbeben-Ergebnisse
        '5	smt	2F
        Dim hlv As Single

        ''' <summary>
        ''' md starts with three Integers (hls, hlt and hlu, 0 to 11), then twenty-seven Singles
        ''' from hlv at 12 to hmv at 116, the two-Single hmw at 120 and hmx to hmz at 128 to 139,
        ''' for 140 bytes; hlw sits at 16.
        ''' </summary>
        Dim hlw As Single
        '6	mrod	1F
        Dim hlx As Single
        '7	nmod	1F-¼1F
        Dim hly As Single
        '8	vro	3F
        Dim hlz As Single
        ''' <summary>
        ''' hma and hmb, at 32 and 36, complete a triple that begins with hlz at 28.
        ''' </summary>
        Dim hma As Single
        Dim hmb As Single
        '9	cen	1F
        Dim hmc As Single
        '10	mrg	1F
        Dim hmd As Single
        '11	mro	1F-¼1F
        Dim hme As Single
        '12	vrg	3F
        Dim hmf As Single
        ''' <summary>
        ''' hmf, hmg and hmh form a triple at 52, 56 and 60.
        ''' </summary>
        Dim hmg As Single
        Dim hmh As Single
        '13	v_ro_d	2F-¼1D
        '14	mrg_d	1F
        Dim hmi As Single
        '15	mro_d	1F
        Dim hmj As Single
        '16	RStx_z	1F
        Dim hmk As Single
        '17	RStz	1F-¼2F
        Dim hml As Single
        '18	fgre	1F
        Dim hmm As Single
        '19	wz	1F
        Dim hmn As Single
        '20	cor	1F
        Dim hmo As Single
        '21	sk_sk	2F-¼1F
        Dim hmp As Single
        ''' <summary>
        ''' hmp and hmq sit at 92 and 96, followed by hmr at 100 and hms at 104.
        ''' </summary>
        Dim hmq As Single
        '22	km.[11..78]	17I
        Dim hmr As Single
        '23	wme	1F
        Dim hms As Single
        '24	elf	3F
        Dim hmt As Single
        ''' <summary>
        ''' hmt, hmu and hmv, at 108, 112 and 116, are the last scalar Singles before the hmw array.
        ''' </summary>
        Dim hmu As Single
        Dim hmv As Single
        '25	fa	8F-¼2F
        '26	fo	9F-¼2F
        '27	Index	2I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim hmw As Single()
        '28	fe	3F
        Dim hmx As Single
        ''' <summary>
        ''' hmx, hmy and hmz occupy 128 to 139 and close the record at 140 bytes.
        ''' </summary>
        Dim hmy As Single
        Dim hmz As Single
        '29	for_n	1D-¼3F
        '30	numShea	1F-
        '31	assembling	1|I
        '32	layer	4F-
        '33	N_ajour	1F-
        '34	MyMi	1F-
        '35	MzMi	1F-
        '36	VMitt	1F-
        '37	Vxi_Min	1F-
        '38	Vzi_Min	1F-
        '39	MxyMin	1F-
        '40	N_ajour_max	1F-
        '41	rawinfo	2F-
        '42	Zusatz	1F-
        '43	Abminderung	1F-


    End Structure

    ''' <summary>
    ''' A 44-byte header (jzf 0, jzg 4, jzh 8, jzi 20, jzj 24, jzk 36, jzl 40) comes before the
    ''' 63-element tu array at offset 44, so the total size is 44 plus 63 times the marshalled size
    ''' of tu.
    ''' </summary>
    Private Structure tv
        Dim jzf As Integer
        Dim jzg As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim jzh() As Integer
        Dim jzi As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim jzj() As Integer
        Dim jzk As Single
        Dim jzl As Single
        ''' <summary>
        ''' The 63 tu entries are inlined, so any change to the layout of tu changes the size of tv.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)> Dim jzm() As tu
    End Structure

    ''' <summary>
    ''' The record is 156 bytes: seven Integers hzv to iab at 0 to 27, iac (3) at 28, iad at 40, iae
    ''' (5) at 44, the Singles iaf and iag at 64 and 68, iah (2) at 72, iai (2) at 80 and iaj (17
    ''' Integers) at 88.
    ''' </summary>
    Private Structure oc
        Dim hzv As Integer
        Dim hzw As Integer
        Dim hzx As Integer
        Dim hzy As Integer
        Dim hzz As Integer
        Dim iaa As Integer
        Dim iab As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim iac() As Integer
        Dim iad As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Dim iae() As Integer
        ''' <summary>
        ''' iaf and iag are the first floating-point fields, at offsets 64 and 68.
        ''' </summary>
        Dim iaf As Single
        Dim iag As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim iah() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim iai() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim iaj() As Integer
    End Structure

#End Region ' See p1812


#Region "Beton Wall (BW)"
    ''' <summary>
    ''' The record is 732 bytes: four Integers at 0 to 15, the Integer arrays jwj (4) at 16 and jwk
    ''' (8) at 32, the Single arrays jwl (32) at 64 and jwm (7) at 192, and the 128-Integer jwn at
    ''' 220.
    ''' </summary>
    Private Structure ti

        '1	type	1
        '2	no	1I
        Dim jwf As Integer
        '3	key	1I
        Dim jwg As Integer
        '6	dc_det	1 Index in Type 3 for Beton
        Dim jwh As Integer
        '8	ktyp	1
        'Quader
        'Ring
        'Materialnummer
        Dim jwi As Integer
        '9	Geom. type + embedded material	4I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim jwj() As Integer
        '10	Coordinates of top 4 points	8I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Dim jwk() As Integer
        '11	Coordinates	32F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)> Dim jwl() As Single
        '12	deformation	7F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Dim jwm() As Single
        '13	akt	128I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)> Dim jwn() As Integer
    End Structure

#End Region 'Type See p1800

#End Region 'Surface

#Region "Species of Cross-Sectional Elements (CS 141- CS170)"

#Region "Type"
    '1	type	1
    Private Structure lj

        '2	no	1I 'lj.leno
        Dim hfh As Integer
        '3	key	1I 
        Dim hfi As Integer
        '4	mr_Kopie_kind	1I-¼1I	lj.mkino
        Dim hfj As Integer

    End Structure

#End Region

#End Region ' See p1751

#Region "Wall joint"

    '1	type	1
    Private Structure lx
        '2	wno	1I
        Dim hih As Integer
        '3	key	1I
        Dim hii As Integer
        '4	kwg	1I-¼1Aw6D
        Dim hij As Integer
        '5	xm	1F
        Dim hik As Single
        '6	ym	1F
        Dim hil As Single
        '7	zm	1F
        Dim him As Single
        '8	exw	1F
        Dim hin As Single
        '9	ezw	1F
        Dim hio As Single
        '10	p	6F
        Dim hip As Single
        ''' <summary>
        ''' hik to hix are fourteen Singles from offset 12 to 67, after three Integers; hip through
        ''' hiu form a run of six starting at 32.
        ''' </summary>
        Dim hiq As Single
        Dim hir As Single
        Dim his As Single
        Dim hit As Single
        Dim hiu As Single
        '11	Rz	4F
        Dim hiv As Single
        ''' <summary>
        ''' hiv, hiw and hix sit at 56, 60 and 64, and the eighteen-Single hiy follows at 68, ending
        ''' the record at 140 bytes.
        ''' </summary>
        Dim hiw As Single
        Dim hix As Single
        '12	Ra	2F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=18)> Dim hiy() As Single

    End Structure

#End Region 'Type See p1866

#End Region 'Member - Surface

#End Region 'Members

#Region "Ebenen"

    '1	type	1
    Private Structure oj
        '2	no	1I
        Dim icw As Integer
        '3	typ 	1I
        'typ=0: Ebene mit Normalenrichtung (xn, yn, zn)
        'typ=1: Ebene mit 3 Punkten (p1, p2, p3)
        Dim icx As Integer
        '4	xn 	1D
        Dim icy As Double
        '5	yn 	1D
        Dim icz As Double
        '6	zn 	1D
        Dim ida As Double

        '8	nno	1I  
        '7	d 	1D
        Dim idb As Double
        '9	p1	3D 
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim idc() As Double
        '10	p2	3D 
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim idd() As Double
        '11	p3	3D 
        '12	g	3F
        Dim ide As Double
        ''' <summary>
        ''' Apart from the two leading Integers every field is a Double; those Integers fill exactly
        ''' 8 bytes, so icy begins on its 8-byte boundary and no padding arises. Offsets are icy 8,
        ''' icz 16, ida 24, idb 32, idc 40, idd 64, ide 88, idf 96, idg 104, idh 112, idi 136, idj
        ''' 160, idk 168 and idl 176, for 184 bytes.
        ''' </summary>
        Dim idf As Double
        Dim idg As Double

        ''' <summary>
        ''' idh and idi each take 24 bytes (3 × 8); inserting a 4-byte field anywhere before them
        ''' would add alignment padding and shift every later Double.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim idh() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim idi() As Double
        ''' <summary>
        ''' idj, idk and idl are three plain Doubles from 160 to 183.
        ''' </summary>
        Dim idj As Double
        Dim idk As Double
        Dim idl As Double
    End Structure

#End Region ' See p1171 

#Region "Suporting Line"

    '1	type	1
    Private Structure yw
        '2	no	1I
        Dim loa As Integer
        '3	key	1I
        Dim lob As Integer
        '4	nlg	1I
        Dim loc As Integer
        '5	nnt	1I
        Dim lod As Integer
        '6	nnf	1I
        Dim loe As Integer
        '7	ntp	1I
        Dim lof As Integer
        '8	nn1	1I
        Dim log As Integer
        '9	nn2	1I
        Dim loh As Integer
        '10	dx	1|F
        '11	dy	1F-¼1|F
        Dim loi As Integer
        ''' <summary>
        ''' Eleven Integers (loa to lok, 0 to 43), three Singles (lol, lom and loo at 44, 48 and 52)
        ''' and the sixteen-Integer lop at 56 make 120 bytes; loi and loj are declared as Integer,
        ''' so their bytes are read as whole numbers.
        ''' </summary>
        Dim loj As Integer
        '12	dz	1F-¼1|F
        '13	dyp	1F
        '14	dzp	1F
        '15	drx	1F
        '16	dry	1F
        '17	dyc	1F
        '18	dzc	1F
        '19	jw1	1I
        Dim lok As Integer
        '20	jw2	1I
        Dim lol As Single
        '21	dwa	1F
        Dim lom As Single
        '22	dwe	1F-¼1|F
        Dim loo As Single
        '23	nx	14|I-
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Dim lop() As Integer


    End Structure

#End Region ' See p1580

#Region "Transverse Reinforcement"

    '1	type	1
    Private Structure ach
        '2	no	1I
        Dim mrk As Integer
        '3	CS	1F-
        Dim mrl As Single
        '4	fsd	9|F-
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Dim mrm() As Single

    End Structure

#End Region 'Type See p1997

#Region "Type (Triangle with poles)"

    ''' <summary>
    ''' kko and twelve Singles make 52 bytes, with kkp, kkq and kkr at 4, 8 and 12 and kks and kkt
    ''' at 16 and 20.
    ''' </summary>
    Private Structure uv
        'Type No
        Dim kko As Integer
        '1	x-coord	N
        Dim kkp As Single
        '2	y-coord	N
        Dim kkq As Single
        '3	z-coord	N
        Dim kkr As Single
        '7	Fixation	3 Ind
        Dim kks As Single
        '6	mass	1 Ind
        Dim kkt As Single
        '11	rx	5 Ind
        Dim kku As Single
        ''' <summary>
        ''' kku to kky are five consecutive Singles at 24 to 43.
        ''' </summary>
        Dim kkv As Single
        Dim kkw As Single
        Dim kkx As Single
        Dim kky As Single
        '8	cx	5|Ind a.
        Dim kkz As Single
        ''' <summary>
        ''' kkz and kla, at 44 and 48, close the record.
        ''' </summary>
        Dim kla As Single
        '13	azimuth	1 Ind
        'Orientation of the element angle in autodesk in Grad(°)
        'Default	Makes the system use the default setting: The z-axis is in the horizontal plane, pointing towards the global z-axis, 
    End Structure

#End Region 'Type See p1180

#Region "Openings"

    '1	type	1
    Private Structure qe
        '2	no	1I
        Dim itr As Integer
        '3	mr_Jopie_kind	1I-¼1I
        Dim its As Integer
        '4	slab_n	1I
        Dim itt As Integer
        '5	umoBB	4F
        Dim itu As Integer
        ''' <summary>
        ''' Four Integers (itr to itu, 0 to 15) come before twenty-seven Singles, giving 124 bytes;
        ''' itv to itx sit at 16, 20 and 24.
        ''' </summary>
        Dim itv As Single
        Dim itw As Single
        Dim itx As Single
        '6	sh28	5F
        Dim ity As Single
        ''' <summary>
        ''' ity to iuc, five Singles, lie at 28 to 47.
        ''' </summary>
        Dim itz As Single
        Dim iua As Single
        Dim iub As Single
        Dim iuc As Single
        '7	weak	1F-¼8F
        Dim iud As Single
        ''' <summary>
        ''' iud to iuj, seven Singles, cover 48 to 75.
        ''' </summary>
        Dim iue As Single
        Dim iuf As Single
        Dim iug As Single
        Dim iuh As Single
        Dim iui As Single
        Dim iuj As Single
        '8	akt	2M-
        Dim iuk As Single
        ''' <summary>
        ''' iuk to iuq, seven more Singles, cover 76 to 103.
        ''' </summary>
        Dim iul As Single
        Dim ium As Single
        Dim iun As Single
        Dim iuo As Single
        Dim iup As Single
        Dim iuq As Single
        '9	id-dep	2-
        Dim iur As Single
        '10	leng	2-
        Dim ius As Single
        ''' <summary>
        ''' iur sits at 104, and ius and iut at 108 and 112.
        ''' </summary>
        Dim iut As Single
        '11	b_t	4-
        Dim iuu As Single
        ''' <summary>
        ''' iuu at 116 and iuv at 120 end the record at 124 bytes.
        ''' </summary>
        Dim iuv As Single
    End Structure

#End Region 'Type See p1239

#Region "Partitions"

    '1	type	1
    Private Structure rk
        '2	nr	1I
        Dim jgh As Integer
        '3	nol	1I
        Dim jgi As Integer
        '4	cmx	1F
        Dim jgj As Integer
        '5	cmy	1F
        '6	cmz	1F
        '7	akt	4I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim jgk() As Integer
    End Structure

#End Region 'Type See p1337

#Region "Struts And Ties"

    '1	type	1
    Private Structure ahe
        '2	no	1I
        Dim pjl As Integer
        '3	key	1I
        Dim pjm As Integer
        '4	dicke	1F
        Dim pjn As Single
        '9	nno	1F
        Dim pjo As Single
        '10	p	10F
        Dim pjp As Single
        ''' <summary>
        ''' pjl and pjm are Integers and every field from pjn onward is a Single, giving 48 bytes;
        ''' pjp to pjw are eight consecutive Singles at 16 to 47.
        ''' </summary>
        Dim pjq As Single
        Dim pjr As Single
        Dim pjs As Single
        Dim pjt As Single
        Dim pju As Single
        Dim pjv As Single
        Dim pjw As Single
        '11	post	3F
        'p1.....p10	Ecken
        'post	Rotierungsachse bei der Eingabe der Punkte
    End Structure

#End Region ' See p1947 

#Region "Boreholes"

    '1	type	1
    Private Structure ku
        '2	no	1I
        Dim hcq As Integer
        '3	key	1I
        Dim hcr As Integer
        '4	res	512F-¼16F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Dim hcs() As Integer
    End Structure

#End Region '- Boreholes ' See p246



#Region "Anchor  (ANC)"

    ''' <summary>
    ''' The record is 64 bytes: iww, iwx and iwy at 0 to 11, iwz at 12, the two-Integer ixa at 16,
    ''' ixb at 24, and nine Singles ixc to ixk at 28 to 63.
    ''' </summary>
    Private Structure qk
        '1	type	1
        '2	no	1I
        Dim iww As Integer
        '3	key	1I
        Dim iwx As Integer
        '4	akt	1I-¼4H
        Dim iwy As Integer
        '5	facx	1F
        Dim iwz As Single
        '6	customer	2I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim ixa As Integer()
        '7	no	1I-¼7F
        Dim ixb As Integer
        '8	kuk	1F
        Dim ixc As Single
        '9	lir	1F
        Dim ixd As Single
        '10	kui	1F
        Dim ixe As Single
        '11	krr	1F
        Dim ixf As Single
        '12	krs	1F
        Dim ixg As Single
        '13	lak	1F 
        Dim ixh As Single
        '14	e_da	1F
        Dim ixi As Single
        '15	z_z 	1F
        Dim ixj As Single
        '16	cz2 	1F
        Dim ixk As Single
    End Structure

#End Region ' - Anchor  (ANC)

#Region "Axes for Design Control"

    '1	type	1
    Private Structure wp
        '2	no	1I
        Dim kwf As Integer
        '3	nlg	1I
        Dim kwg As Integer
        '4	key	1I-¼1Aw4D
        Dim kwi As Integer
        '5	nx	1I
        Dim kwj As Integer
        '6	typ	1I
        Dim kwk As Integer
        '7	dlg	1I
        Dim kwm As Integer
        '8	x	1D
        'Definition of the axis
        'Mittelachse e des Stabes (eingegeben als
        'Pkte 1 - 2 in der BLOCK #PROP eingegeben
        '9	y	1D
        'kript. Knickachse: Pkte 3 - 4 oder 5 - 6
        '10	z	1D
    End Structure

#End Region 'Type See p1481

#Region "Key Area"

    '1	type	1
    Private Structure pg
        '2	no	1I
        Dim iiy As Integer
        '3	von	1I
        Dim iiz As Integer
        '4	bis	1I
        Dim ija As Integer
        '5	src	17I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim ijb() As Integer

    End Structure

#End Region 'Type See p1816

#Region "Contour Certain Sonderbelange"

    '1	type	1
    Private Structure wa
        '2	pnr	1I
        Dim ktc As Integer
        '3	npt	1I
        Dim ktd As Integer

    End Structure

#End Region 'Type See p1882

#Region "Reinforced based on fictitious cross-section for CS71"

    ''' <summary>
    ''' The record is 104 bytes: lik, lil and lim at 0 to 11, lin (2 Integers) at 12, lio at 20, lip
    ''' (4 Integers) at 24, liq at 40, twelve Singles lir to ljc at 44 to 91, and the three-Single
    ''' ljd at 92.
    ''' </summary>
    Private Structure ye
        '1	type	1
        'CS70 	Painting grid of the top (incl. ribs)
        'together with
        'CS 71 	Effective width of the concrete (when winding the plate)
        '2	no	1I
        Dim lik As Integer
        '3	key	1I
        Dim lil As Integer
        '4	emod	 	1I
        Dim lim As Integer
        '5	akt	10Iw2D-1I:am/bm/ac/fs/sd/__-¼4I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Dim lin() As Integer
        '6	ck.co.rek.	2I	1I-1F:sk/fs
        Dim lio As Integer
        ''' <summary>
        ''' lip covers 24 to 39; its four elements follow lio with no padding because every field
        ''' here is 4 bytes wide.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Dim lip() As Integer
        '7	mno2	1I-9I:mk/storesu/dso/ni/ed/cs/c_a/gt/typshea
        Dim liq As Integer
        '8	mx	1F
        Dim lir As Single
        '9	my	1F
        Dim lis As Single
        '10	mz	1F
        Dim lit As Single
        '11	vx	1F
        Dim liu As Single
        '12	vy	1F
        Dim liv As Single
        '13	vz	1F
        Dim liw As Single
        '14	lkx 	1F
        Dim lix As Single
        '15	lky 	1F
        Dim liy As Single
        '16	lkz 	1F
        Dim liz As Single
        '17	poi2	1F
        Dim lja As Single
        '18	ro_x	1F
        Dim ljb As Single
        '19	effekt. Abstände	3F
        'vs
        Dim ljc As Single
        'vt
        '20	Coordinates GAM1 is calculate from the steel upper layer
        '21	Coordinates GAM2 is calculate from the top layer of concrete
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Dim ljd() As Single

    End Structure

    ''' <summary>
    ''' Two Integers and a Single make 12 bytes; this is the element type of the fifteen-entry pxf
    ''' array in aij, so its size sets the stride of that array.
    ''' </summary>
    Private Structure aii
        '1	args	1I
        Dim pxb As Integer
        '2	d	1I
        Dim pxc As Integer
        '3	zbar	1F
        Dim pxd As Single
    End Structure

#End Region 'Type See 1531 Path 1-234-10-8

#Region "Liquid Surface"

    '1	type	1
    Private Structure adc
        '2	no	1I
        Dim nib As Integer
        '3	key	1I
        Dim nic As Integer
        '4	dfl	1F
        Dim nid As Single
        '5	xfl	1F
        Dim nie As Single
        '6	yfl	1F
        Dim nif As Single
        '7	dwr	1F
        Dim nig As Single
        '8	xwr	1F
        Dim nih As Single
        '9	ywr	1F
        Dim nii As Single
        '10	phi	1F
        Dim nij As Single
        '11	hit	1F-¼1I
        Dim nik As Single

        ''' <summary>
        ''' nil closes a 44-byte record of two Integers (nib and nic) and nine Singles, from nid at
        ''' 8 to nil at 40.
        ''' </summary>
        Dim nil As Single
    End Structure

#End Region 'Type See p1180

#Region "Type"

    ''' <summary>
    ''' lnu and lnv followed by the twelve Singles of lnw make 56 bytes, the same shape as yv.
    ''' </summary>
    Private Structure yu
        '2	gpnr	1I
        Dim lnu As Integer
        '3	dp_dcx	1I
        Dim lnv As Integer
        '4	tcc_tension_mx	3F-1i:akt
        'DCM-Coupling (TCC)
        '1. Spring stiffness
        '2. Beam number of the zero bar

        '5	tcc_tension_mx	3F
        '6	tcc_shear	3F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Dim lnw() As Single

    End Structure

#End Region 'Type See p1923


#Region "Type"

    ''' <summary>
    ''' Six Integers, otf to otk, fill 0 to 23 and twenty-one Singles, otl to ouf, fill 24 to 107,
    ''' so the record is 108 bytes with no arrays.
    ''' </summary>
    Private Structure afh
        '1	type	1
        '2	no	1I
        Dim otf As Integer
        '3	mr_Kopie_kind	1I
        Dim otg As Integer
        '4	rgu	1I
        Dim oth As Integer
        '5	key	1I
        Dim oti As Integer
        '6		 	   	 
        Dim otj As Integer
        '7	kwd_d	1I
        Dim otk As Integer
        '8	weak	1F
        Dim otl As Single
        '9	plim	1F
        Dim otm As Single
        '10	dicke	1F
        Dim otn As Single
        '11	Deckenrand-Bedingungen	1F-¼1Aw4l
        Dim oto As Single
        '12	kdr1	
        Dim otp As Single
        '13	kdr2	
        Dim otq As Single
        '14	ksr
        Dim otr As Single
        '15	vrd
        Dim ots As Single
        '16	ksk  	
        Dim ott As Single
        '17	idf
        Dim otu As Single
        '18	efc	
        Dim otv As Single
        '19	efs	
        Dim otw As Single
        '20	G_py	
        Dim otx As Single
        '21	eX	
        Dim oty As Single
        '22	eZ	
        Dim otz As Single
        '23	pyq	Neigung der Plastifizierungslinie
        'Die Querkraftplastifizierung wird erst berücksichtigt, wenn die Querkraft eine der Plastifizierungslinien erreicht.Der mittlere plastische Moment wird entsprechend der
        'Neigung der Plastifizierungslinie um das Poisson-Verhältnis gemindert. Null oder nicht definiert bedeutet: Plastifizierungslinie senkrecht zum Ufer (Querkräfte werden nicht berücksichtigt)
        'Eine Neigung zwischen 45 und 60 Grad wird empfohlen, um dem reinen Momentenzustand bei Auflagerreaktion Rechnung zu tragen.
        Dim oua As Single
        '24	pyu	Überlappungswinkel zwischen zwei Plastifizierungslinien: 15.- 30.- 45.- 60.- 90.-
        'Um Kolleration zu vermeiden, werden die Plastifizierungslinien standartmässig bei kleinen Winkeln um einen Grad verändert. Bei großen Winkeln ist dies nicht nötig.
        Dim oub As Single
        '25	zfl	Y-Z-Überlappungswinkel zwischen zwei Plastifizierungslinien: 45.-
        Dim ouc As Single
        '26	ich 	Winkel des Schnittes zur nächsten Plastifizierungslinie Im Standard 45 Grad
        Dim oud As Single
        '27	pyc	Neigung der sekundären Plastifizierungs-linie, ohne zfl und ich kann gesetzt werden:
        'Standard: 15 - 30 - 45 - 70 Grad
        Dim oue As Single
        '28	iyw	1F
        Dim ouf As Single
    End Structure

#End Region 'Type See p1485

#Region " Section Cutting Force Volume for Rectangular (CS201- CS222)"

    '2	nr	1I
    Private Structure acz
        '1	nrkp	1I
        Dim nep As Integer
        '3	xkp	1F
        Dim neq As Single
        '4	ykp	1F
        Dim ner As Single
        '5	dxkp	1F
        Dim nes As Single
        '6	dykp	1F
        Dim net As Single
        '7	con	1F-¼33|F
        Dim neu As Single
        ''' <summary>
        ''' nev is the seventh field; with nep at 0 and neq to neu at 4 to 23, the run of
        ''' thirty-three Singles from nev to ngc covers 24 to 155, so the record is 156 bytes.
        ''' </summary>
        Dim nev As Single
        Dim nex As Single
        Dim ney As Single
        Dim nez As Single
        Dim nfa As Single
        Dim nfb As Single
        Dim nfc As Single
        Dim nfd As Single
        Dim nfe As Single
        Dim nff As Single
        Dim nfg As Single
        Dim nfh As Single
        Dim nfi As Single
        Dim nfj As Single
        Dim nfk As Single
        Dim nfl As Single
        Dim nfm As Single
        Dim nfn As Single
        Dim nfo As Single
        Dim nfp As Single
        Dim nfq As Single
        Dim nfr As Single
        Dim nfs As Single
        Dim nft As Single
        Dim nfu As Single
        Dim nfv As Single
        Dim nfw As Single
        Dim nfx As Single
        Dim nfy As Single
        Dim nfz As Single
        Dim nga As Single
        Dim ngb As Single
        ''' <summary>
        ''' ngc, at offset 152, is the last field of the record.
        ''' </summary>
        Dim ngc As Single
        '8	wplz-	1F
        'CS218 - Section Cutting Force Volume for Welded Box -Sections
        'Widerstandsmoment plastisch
        'Das Widerstandsmoment besitzt einen negativen Wert. Siehe Bild 227.
        'Abbildung 227: Widerstandsmoment plastisch
        'CS215, CS223
        'CS231 - Prestress Cable

    End Structure

#End Region 'Type See p1404 Page 395


#Region "Coordinate Points of Membrane"

    '1	type	1
    Private Structure yk
        '2	no	1I
        Dim llq As Integer
        '3	key	1I
        Dim llr As Integer
        '4	x1	3F-¼48F
        '5	y1	3F
        '6	z1	3F
        '7	x2	3F
        '8	y2	3F
        '9	z2	3F
        '10	x3	3F
        '11	y3	3F
        '12	z3	3F
        '13	x4	3F
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=192)> Dim lls() As Single
        '14	y4	3F
        '15	z4	3F
        '16	x5	3F
        '17	y5	3F
        '18	z5	3F
        '19	x6	3F
        '20	y6	3F
        '21	z6	3F
        '22	x7	3F
        '23	y7	3F
        '24	z7	3F
        '25	x8	3F
        '26	y8	3F
        '27	z8	3F
        '28	dx	48F
        '29	dy	48F
        '30	dz	48F
        '31	der	48F
        '32	ang	48F
        '33	flag	48F
        '34	ign	48F
        '35	ilg	48F
        '36	lve	48F
        '37	vrt	8I 
        '38	sk1	1F
        '39	sk2	1F
        '40	exx	1F
        '41	eyy	1F
        '42	wnk	1F 
    End Structure

#End Region 'Type See p1623 

#Region "Point Loads and Member Loads "

    ''' <summary>
    ''' pag at 0, the eight-Integer pah at 4 to 35 and the 1176 Singles of pai from offset 36 make
    ''' 4740 bytes, and any buffer read into this layout must supply that many.
    ''' </summary>
    Private Structure agc
        '1	type	1
        Dim pag As Integer
        '2	akt	8Iw147(24F-1I:nr/ny/$am/$at//3F-1Iw2t:nr/jny)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Dim pah() As Integer
        'pah(2) = nr	(Strukturtypnummer)

        'pah(3)=	can be the following values: - 1 general, bar, cs25 - 2 bar, cs02 (for the others should be 0)
        'pah(4)=	is the "data" index
        'pah(8)=	can be the following values: - 1 general, bar, cs25 - 2 bar, cs02 (for the others should be 0)

        'pah(3&5&8)=0
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1176)> Dim pai() As Single
    End Structure


#End Region

#Region "Stress-Cell Reinforcement (BEF)"

    ''' <summary>
    ''' The record is 88 bytes: iji, ijj and ijk at 0 to 11, the Singles ijl and ijm at 12 and 16,
    ''' and the seventeen-Integer ijn at 20 to 87.
    ''' </summary>
    Private Structure pi

        '1	type	1
        '2	no	1I
        Dim iji As Integer
        '3	ist	1I
        Dim ijj As Integer
        '4	key	1I
        Dim ijk As Integer
        '5	x1	1F
        Dim ijl As Single
        '6	y1	1F
        Dim ijm As Single
        '7	akt	8Iw2D-1I:am/bm//3I
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Dim ijn() As Integer
    End Structure

#End Region '- Stress-Cell Reinforcement (BEF) See p1426


#End Region 'Part 

End Module
