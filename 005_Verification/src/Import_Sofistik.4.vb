' Declares fixed-layout value types whose members are only 32-bit Integer and Single values and
' inline arrays of them, so each structure occupies four bytes per scalar slot with no padding
' between members. Visual Basic gives structures sequential layout by default, so a member's byte
' offset is the total size of the members declared before it. Reordering, inserting or resizing
' any member shifts every later offset and changes which bytes each field reads. The types are
' Private to the module and carry no methods or shared state.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

Partial Public Module Import_Sofistik

#Region "Structs"
    ''' <summary>
    ''' Three Integers, two 4-element Integer arrays and a 2-element Single array make 3+4+4+2 = 13
    ''' slots, or 52 bytes; mrq starts at byte 12, mrr at 28 and mrs at 44.
    ''' </summary>
    Private Structure aci
        Dim mrn As Integer
        Dim mro As Integer
        Dim mrp As Integer
        ''' <summary>
        ''' ByValArray places SizeConst elements inline at this offset. A structure made with New or
        ''' left at its default holds Nothing here until it is marshalled from unmanaged memory,
        ''' which creates an array of exactly SizeConst elements, or until an array is assigned. Dim
        ''' members and Public members of a Structure are both public, so the mixed keywords change
        ''' nothing. Assigning one structure to another copies the array reference, not the
        ''' elements, so both copies share the same array.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public mrq() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public mrr() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mrs() As Single
    End Structure

    ''' <summary>
    ''' One Integer followed by fourteen Singles gives 15 slots, or 60 bytes; lde sits at offset 4
    ''' and ldr at 56. xu further down has the same type sequence and size.
    ''' </summary>
    Private Structure xt
        Dim ldd As Integer
        Dim lde As Single
        Dim ldf As Single
        Dim ldg As Single
        Dim ldh As Single
        Dim ldi As Single
        Dim ldj As Single
        Dim ldk As Single
        Dim ldl As Single
        Dim ldm As Single
        Dim ldn As Single
        Dim ldo As Single
        Dim ldp As Single
        Dim ldq As Single
        Dim ldr As Single
    End Structure

    ''' <summary>
    ''' An Integer and six Singles make 28 bytes, with qct at offset 4.
    ''' </summary>
    Private Structure aix
        Dim qcs As Integer
        Dim qct As Single
        Dim qcu As Single
        Dim qcv As Single
        Dim qcw As Single
        Dim qcx As Single
        Dim qcy As Single
    End Structure

    ''' <summary>
    ''' Two Integers followed by four Singles make 24 bytes, with kxj at offset 8; zl has the same
    ''' shape.
    ''' </summary>
    Private Structure wt
        Dim kxh As Integer
        Dim kxi As Integer
        Dim kxj As Single
        Dim kxk As Single
        Dim kxl As Single
        Dim kxm As Single
    End Structure

    ''' <summary>
    ''' 3 scalar slots plus 64 Singles give 67 slots, or 268 bytes. nrq is a Single between the two
    ''' leading Integers and the array, and nrr fills bytes 12 to 267.
    ''' </summary>
    Private Structure adn
        Dim nro As Integer
        Dim nrp As Integer
        Dim nrq As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Public nrr() As Single
    End Structure

    ''' <summary>
    ''' Two Integers and thirteen Singles also make 60 bytes, the same size as xt. Here, however,
    ''' bytes 4 to 7 are an Integer rather than a Single, so the two types are not interchangeable.
    ''' </summary>
    Private Structure adl
        Dim nqj As Integer
        Dim nqk As Integer
        Dim nql As Single
        Dim nqm As Single
        Dim nqn As Single
        Dim nqo As Single
        Dim nqp As Single
        Dim nqq As Single
        Dim nqr As Single
        Dim nqs As Single
        Dim nqt As Single
        Dim nqu As Single
        Dim nqv As Single
        Dim nqw As Single
        Dim nqx As Single
    End Structure

    ''' <summary>
    ''' Three Integers and one Single make 16 bytes, with kqw at offset 12; ml has the same layout.
    ''' </summary>
    Private Structure vp
        Dim kqt As Integer
        Dim kqu As Integer
        Dim kqv As Integer
        Dim kqw As Single
    End Structure

    ''' <summary>
    ''' Every slot is an Integer: 2 + 14 = 16 slots, or 64 bytes, with kve starting at offset 8.
    ''' </summary>
    Private Structure wj
        Dim kvc As Integer
        Dim kvd As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=14)> Public kve() As Integer
    End Structure

    ''' <summary>
    ''' Four Integers and thirteen Singles make 17 slots, or 68 bytes, with the Singles starting at
    ''' offset 16; rt has the identical sequence.
    ''' </summary>
    Private Structure rr
        Dim jjs As Integer
        Dim jjt As Integer
        Dim jju As Integer
        Dim jjv As Integer
        Dim jjw As Single
        Dim jjx As Single
        Dim jjy As Single
        Dim jjz As Single
        Dim jka As Single
        Dim jkb As Single
        Dim jkc As Single
        Dim jkd As Single
        Dim jke As Single
        Dim jkf As Single
        Dim jkg As Single
        Dim jkh As Single
        Dim jki As Single
    End Structure

    ''' <summary>
    ''' One Integer, one Single and a 7-Single array make 9 slots, or 36 bytes; kkn begins at offset
    ''' 8.
    ''' </summary>
    Private Structure uu
        Dim kkl As Integer
        Dim kkm As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public kkn() As Single
    End Structure

    ''' <summary>
    ''' Two Integers, four Singles and a 5-Single array make 11 slots, or 44 bytes; nub begins at
    ''' offset 24.
    ''' </summary>
    Private Structure adt
        Dim ntv As Integer
        Dim ntw As Integer
        Dim ntx As Single
        Dim nty As Single
        Dim ntz As Single
        Dim nua As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public nub() As Single
    End Structure

    Private Structure zl
        Dim lse As Integer
        Dim lsf As Integer
        Dim lsg As Single
        Dim lsh As Single
        Dim lsi As Single
        Dim lsj As Single
    End Structure

    ''' <summary>
    ''' 3 + 253 = 256 slots give exactly 1024 bytes. lzk runs from offset 12 to the end of the
    ''' record.
    ''' </summary>
    Private Structure aab
        Dim lzh As Integer
        Dim lzi As Integer
        Dim lzj As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=253)> Public lzk() As Integer
    End Structure

    ''' <summary>
    ''' Six Integers make 24 bytes; wk has the same layout.
    ''' </summary>
    Private Structure yt
        Dim lno As Integer
        Dim lnp As Integer
        Dim lnq As Integer
        Dim lnr As Integer
        Dim lns As Integer
        Dim lnt As Integer
    End Structure

    ''' <summary>
    ''' Three Integers and fifteen Singles make 18 slots, or 72 bytes.
    ''' </summary>
    Private Structure pv
        Dim iqh As Integer
        Dim iqi As Integer
        Dim iqj As Integer
        Dim iqk As Single
        Dim iql As Single
        Dim iqm As Single
        Dim iqn As Single
        Dim iqo As Single
        Dim iqp As Single
        Dim iqq As Single
        Dim iqr As Single
        Dim iqs As Single
        Dim iqt As Single
        Dim iqu As Single
        Dim iqv As Single
        Dim iqw As Single
        Dim iqx As Single
        Dim iqy As Single
    End Structure

    Private Structure vw
        Dim kse As Integer
        Dim ksf As Integer
        Dim ksg As Single
        Dim ksh As Single
        Dim ksi As Single
    End Structure

    ''' <summary>
    ''' Two Integers and eleven Singles make 13 slots, or 52 bytes.
    ''' </summary>
    Private Structure um
        Dim kib As Integer
        Dim kic As Integer
        Dim kid As Single
        Dim kie As Single
        Dim kif As Single
        Dim kig As Single
        Dim kih As Single
        Dim kii As Single
        Dim kij As Single
        Dim kik As Single
        Dim kil As Single
        Dim kim As Single
        Dim kin As Single
    End Structure

    ''' <summary>
    ''' The record opens with an array, so hbp covers bytes 0 to 7, hbq is at 8, hbr at 12, hbs at
    ''' 16 and hbt at 24, for 32 bytes that are all Integer.
    ''' </summary>
    Private Structure ko
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public hbp() As Integer
        Dim hbq As Integer
        Dim hbr As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public hbs() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public hbt() As Integer
    End Structure

    ''' <summary>
    ''' Three Integers and ten Singles make 52 bytes, with nov at offset 12. The gaps in the member
    ''' names do not affect the layout; only the member count does.
    ''' </summary>
    Private Structure adi
        Dim nor As Integer
        Dim nos As Integer
        Dim nou As Integer
        Dim nov As Single
        Dim now As Single
        Dim nox As Single
        Dim noy As Single
        Dim noz As Single
        Dim npa As Single
        Dim npb As Single
        Dim npc As Single
        Dim npd As Single
        Dim npe As Single
    End Structure

    ''' <summary>
    ''' One Integer followed by 38 Singles makes 39 slots, or 156 bytes. The letters skipped in the
    ''' names add no slots, so neo, the last member, sits at offset 152.
    ''' </summary>
    Private Structure acy
        Dim nda As Integer
        Dim ndb As Single
        Dim ndc As Single
        Dim ndd As Single
        Dim nde As Single
        Dim ndg As Single
        Dim ndh As Single
        Dim ndi As Single
        Dim ndj As Single
        Dim ndk As Single
        Dim ndl As Single
        Dim ndm As Single
        Dim ndn As Single
        Dim ndo As Single
        Dim ndp As Single
        Dim ndq As Single
        Dim ndr As Single
        Dim ndt As Single
        Dim ndu As Single
        Dim ndv As Single
        Dim ndw As Single
        Dim ndx As Single
        Dim ndy As Single
        Dim ndz As Single
        Dim nea As Single
        Dim neb As Single
        Dim nec As Single
        Dim ned As Single
        Dim nee As Single
        Dim nef As Single
        Dim neg As Single
        Dim neh As Single
        Dim nei As Single
        Dim nej As Single
        Dim nek As Single
        Dim nel As Single
        Dim nem As Single
        Dim nen As Single
        Dim neo As Single
    End Structure

    ''' <summary>
    ''' Two Integers, Singles and Single arrays through qke, and then 17 Integers add up to 102
    ''' slots, or 408 bytes. As a trace, qjf starts after 11 slots at offset 44, and the 85 slots
    ''' before qkf put that array at offset 340.
    ''' </summary>
    Private Structure aje
        Dim qiu As Integer
        Dim qiv As Integer
        Dim qiw As Single
        Dim qix As Single
        Dim qiy As Single
        Dim qiz As Single
        Dim qja As Single
        Dim qjb As Single
        Dim qjc As Single
        Dim qjd As Single
        Dim qje As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qjf() As Single
        Dim qjg As Single
        Dim qjh As Single
        Dim qji As Single
        Dim qjj As Single
        Dim qjk As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qjl() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qjm() As Single
        Dim qjn As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qjo() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qjp() As Single
        Dim qjq As Single
        Dim qjr As Single
        Dim qjs As Single
        Dim qjt As Single
        Dim qju As Single
        Dim qjv As Single
        Dim qjw As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qjx() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qjy() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qjz() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qka() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public qkb() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qkc() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qkd() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public qke() As Single
        ''' <summary>
        ''' A 17-element Integer array also closes aeh, ago, oa, abp, aad, ov, vk, aja, vj, tc and
        ''' ox, each time as the final 68 bytes.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public qkf() As Integer
    End Structure

    ''' <summary>
    ''' 2 + 3 + 12 scalar and Single slots reach offset 68, where obi begins; the total is 34 slots,
    ''' or 136 bytes.
    ''' </summary>
    Private Structure aeh
        Dim obc As Integer
        Dim obd As Integer
        Dim obe As Single
        Dim obf As Single
        Dim obg As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public obh() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public obi() As Integer
    End Structure

    ''' <summary>
    ''' ore is at 0, orf at 4 to 11, org through orj at 12 to 27, ork at 28, orl at 32 to 67, orm
    ''' and orn at 68 and 72, and oro at 76 to 103, for 104 bytes.
    ''' </summary>
    Private Structure afd
        Dim ore As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public orf() As Integer
        Dim org As Integer
        Dim orh As Integer
        Dim ori As Integer
        Dim orj As Integer
        Dim ork As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Public orl() As Single
        Dim orm As Single
        Dim orn As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public oro() As Single
    End Structure

    ''' <summary>
    ''' The Single koc sits between two Integers, at offset 4 of a 12-byte record.
    ''' </summary>
    Private Structure vf
        Dim kob As Integer
        Dim koc As Single
        Dim kod As Integer
    End Structure

    ''' <summary>
    ''' Six Integers and then Single arrays of 12, 4, 12, 24 and 12 make 70 slots, or 280 bytes. iib
    ''' starts at 24, iic at 72, iid at 88, iie at 136 and iif at 232.
    ''' </summary>
    Private Structure pa
        Dim ihv As Integer
        Dim ihw As Integer
        Dim ihx As Integer
        Dim ihy As Integer
        Dim ihz As Integer
        Dim iia As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public iib() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public iic() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public iid() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=24)> Public iie() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public iif() As Single
    End Structure

    ''' <summary>
    ''' Two Integers and 17 Integers make 19 slots, or 76 bytes.
    ''' </summary>
    Private Structure ago
        Dim pcv As Integer
        Dim pcw As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public pcx() As Integer
    End Structure

    ''' <summary>
    ''' Four Singles and no Integer make 16 bytes; aik has the same layout.
    ''' </summary>
    Private Structure tz
        Dim jzz As Single
        Dim kaa As Single
        Dim kab As Single
        Dim kac As Single
    End Structure

    ''' <summary>
    ''' Integer, Integer, Single, Single in 16 bytes; afp and wl share this layout.
    ''' </summary>
    Private Structure we
        Dim ktv As Integer
        Dim ktw As Integer
        Dim ktx As Single
        Dim kty As Single
    End Structure

    ''' <summary>
    ''' 1 + 9999 = 10,000 slots give 40,000 bytes. Marshal.PtrToStructure reads all of them from the
    ''' source address and creates a 9,999-element array on every call, whatever lgt holds.
    ''' </summary>
    Private Structure ya
        Dim lgt As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)> Public lgu() As Integer
    End Structure

    ''' <summary>
    ''' Three Integers and 100 Singles make 103 slots, or 412 bytes, with jav at offset 12.
    ''' </summary>
    Private Structure qv
        Dim jas As Integer
        Dim jat As Integer
        Dim jau As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)> Public jav() As Single
    End Structure

    ''' <summary>
    ''' 3 + 9 + 3 + 3 = 18 slots, or 72 bytes; hxt starts at 12, hxu at 48 and hxv at 60.
    ''' </summary>
    Private Structure nu
        Dim hxq As Integer
        Dim hxr As Single
        Dim hxs As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Public hxt() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public hxu() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public hxv() As Single
    End Structure

    ''' <summary>
    ''' Eight Integers, one Single and Single arrays of 3 and 4 fill 16 slots, so mhk's 64 Integers
    ''' occupy bytes 64 to 319, for 320 bytes in all.
    ''' </summary>
    Private Structure abd
        Dim mgz As Integer
        Dim mha As Integer
        Dim mhb As Integer
        Dim mhc As Integer
        Dim mhd As Integer
        Dim mhe As Integer
        Dim mhf As Integer
        Dim mhg As Integer
        Dim mhh As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public mhi() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public mhj() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Public mhk() As Integer
    End Structure

    ''' <summary>
    ''' A 3-Single array followed by two Singles repeats, with qwy at 8, qxb at 28 and qxe at 48 to
    ''' 59, for 60 bytes.
    ''' </summary>
    Private Structure akh
        Dim qww As Integer
        Dim qwx As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qwy() As Single
        Dim qwz As Single
        Dim qxa As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qxb() As Single
        Dim qxc As Single
        Dim qxd As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qxe() As Single
    End Structure

    Private Structure abj
        Dim miy As Integer
        Dim miz As Integer
        Dim mja As Integer
        Dim mjb As Single
        Dim mjc As Single
        Dim mjd As Single
        Dim mje As Single
    End Structure

    Private Structure afp
        Dim ovv As Integer
        Dim ovw As Integer
        Dim ovx As Single
        Dim ovy As Single
    End Structure

    ''' <summary>
    ''' Five Integers and two Singles fill 28 bytes, then hzp is at 28, hzq at 44 and hzr at 60 to
    ''' 127, for 128 bytes.
    ''' </summary>
    Private Structure oa
        Dim hzi As Integer
        Dim hzj As Integer
        Dim hzk As Integer
        Dim hzl As Integer
        Dim hzm As Integer
        Dim hzn As Single
        Dim hzo As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public hzp() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public hzq() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public hzr() As Integer
    End Structure

    ''' <summary>
    ''' The first 22 slots are all Integer (88 bytes). Eight Singles then reach 120, mlt covers 120
    ''' to 135, and mlu covers 136 to 203, for 51 slots, or 204 bytes.
    ''' </summary>
    Private Structure abp
        Dim mkt As Integer
        Dim mku As Integer
        Dim mkv As Integer
        Dim mkw As Integer
        Dim mkx As Integer
        Dim mky As Integer
        Dim mkz As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public mla() As Integer
        Dim mlb As Integer
        Dim mlc As Integer
        Dim mld As Integer
        Dim mle As Integer
        Dim mlf As Integer
        Dim mlg As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mlh() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mli() As Integer
        Dim mlj As Integer
        Dim mlk As Integer
        Dim mll As Single
        Dim mlm As Single
        Dim mln As Single
        Dim mlo As Single
        Dim mlp As Single
        Dim mlq As Single
        Dim mlr As Single
        Dim mls As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public mlt() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public mlu() As Integer
    End Structure

    Private Structure ahf
        Dim pjx As Integer
        Dim pjy As Integer
        Dim pjz As Single
        Dim pka As Single
        Dim pkb As Single
        Dim pkc As Single
        Dim pkd As Single
        Dim pke As Single
        Dim pkf As Single
        Dim pkg As Single
        Dim pkh As Single
        Dim pki As Single
    End Structure

    ''' <summary>
    ''' 1 + 2 + 4 + 6 + 1 + 1 = 15 Integer slots put hes at offset 60, and 255 more make 270 slots,
    ''' or 1080 bytes.
    ''' </summary>
    Private Structure lf
        Dim hem As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public hen() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public heo() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public hep() As Integer
        Dim heq As Integer
        Dim her As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)> Public hes() As Integer
    End Structure

    ''' <summary>
    ''' Four Integers and 1022 Singles make 1026 slots, or 4104 bytes, with joy at offset 16.
    ''' </summary>
    Private Structure sg
        Dim jou As Integer
        Dim jov As Integer
        Dim jow As Integer
        Dim jox As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1022)> Public joy() As Single
    End Structure

    ''' <summary>
    ''' Four Integers, a 4-Integer array and 1020 Singles make 1028 slots, or 4112 bytes. jbi starts
    ''' at 32, so the float data sits 16 bytes later than joy does in sg.
    ''' </summary>
    Private Structure ra
        Dim jbd As Integer
        Dim jbe As Integer
        Dim jbf As Integer
        Dim jbg As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public jbh() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1020)> Public jbi() As Single
    End Structure

    ''' <summary>
    ''' Three scalar slots, then ocg at 12 to 91 and och at 92 to 211, for 212 bytes.
    ''' </summary>
    Private Structure ael
        Dim ocd As Integer
        Dim oce As Integer
        Dim ocf As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)> Public ocg() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)> Public och() As Integer
    End Structure

    ''' <summary>
    ''' Six Integers fill bytes 0 to 23. lzt covers 24 to 43, lzu to lzw cover 44 to 55, lzx covers
    ''' 56 to 67 and lzy covers 68 to 135. The total of 136 bytes equals aeh's, but with a different
    ''' type order.
    ''' </summary>
    Private Structure aad
        Dim lzn As Integer
        Dim lzo As Integer
        Dim lzp As Integer
        Dim lzq As Integer
        Dim lzr As Integer
        Dim lzs As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public lzt() As Single
        Dim lzu As Single
        Dim lzv As Single
        Dim lzw As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public lzx() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public lzy() As Integer
    End Structure

    ''' <summary>
    ''' Three Integers, 16 Singles and 17 Integers make 36 slots, or 144 bytes.
    ''' </summary>
    Private Structure ov
        Dim igl As Integer
        Dim igm As Integer
        Dim ign As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public igo() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public igp() As Integer
    End Structure

    Private Structure aik
        Dim pxg As Single
        Dim pxh As Single
        Dim pxi As Single
        Dim pxj As Single
    End Structure


    ''' <summary>
    ''' One Integer and 21 Singles make 22 slots, or 88 bytes.
    ''' </summary>
    Private Structure acw
        Dim naq As Integer
        Dim nar As Single
        Dim nas As Single
        Dim nat As Single
        Dim nau As Single
        Dim nav As Single
        Dim naw As Single
        Dim nax As Single
        Dim nay As Single
        Dim naz As Single
        Dim nba As Single
        Dim nbb As Single
        Dim nbc As Single
        Dim nbd As Single
        Dim nbe As Single
        Dim nbf As Single
        Dim nbg As Single
        Dim nbh As Single
        Dim nbi As Single
        Dim nbj As Single
        Dim nbk As Single
        Dim nbl As Single
    End Structure

    ''' <summary>
    ''' Four Integers make 16 bytes; agy and wx have the same layout.
    ''' </summary>
    Private Structure vq
        Dim kqx As Integer
        Dim kqy As Integer
        Dim kqz As Integer
        Dim kra As Integer
    End Structure

    Private Structure od
        Dim iak As Integer
        Dim ial As Integer
        Dim iam As Integer
        Dim ian As Integer
        Dim iao As Integer
        Dim iap As Integer
        Dim iaq As Single
        Dim iar As Single
        Dim ias As Single
    End Structure

    ''' <summary>
    ''' Four Integers and 17 Integers make 21 slots, or 84 bytes, identical in layout to vj.
    ''' </summary>
    Private Structure vk
        Dim kpm As Integer
        Dim kpn As Integer
        Dim kpo As Integer
        Dim kpp As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public kpq() As Integer
    End Structure

    ''' <summary>
    ''' 1 + 255 = 256 slots give 1024 bytes, the same size as aab, whose array instead begins at
    ''' offset 12.
    ''' </summary>
    Private Structure abc
        Dim mgx As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)> Public mgy() As Integer
    End Structure

    Private Structure ml
        Dim hqu As Integer
        Dim hqv As Integer
        Dim hqw As Integer
        Dim hqx As Single
    End Structure


    Private Structure wl
        Dim kvl As Integer
        Dim kvm As Integer
        Dim kvn As Single
        Dim kvo As Single
    End Structure

    ''' <summary>
    ''' The brackets escape the reserved word Of, so every reference to this type must also use
    ''' [of]. It holds three Integers in 12 bytes.
    ''' </summary>
    Private Structure [of]
        Dim ibo As Integer
        Dim ibp As Integer
        Dim ibq As Integer
    End Structure

    ''' <summary>
    ''' 3 + 64 Integer slots make 268 bytes, the same size as adn, but every slot here is an
    ''' Integer.
    ''' </summary>
    Private Structure qm
        Dim iyz As Integer
        Dim iza As Integer
        Dim izb As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Public izc() As Integer
    End Structure

    ''' <summary>
    ''' Three Integers and fourteen Singles make 17 slots, or 68 bytes.
    ''' </summary>
    Private Structure pq
        Dim inh As Integer
        Dim ini As Integer
        Dim inj As Integer
        Dim ink As Single
        Dim inl As Single
        Dim inm As Single
        Dim inn As Single
        Dim ino As Single
        Dim inq As Single
        Dim inr As Single
        Dim ins As Single
        Dim inu As Single
        Dim inv As Single
        Dim inw As Single
        Dim inx As Single
        Dim iny As Single
        Dim inz As Single
    End Structure

    Private Structure wk
        Dim kvf As Integer
        Dim kvg As Integer
        Dim kvh As Integer
        Dim kvi As Integer
        Dim kvj As Integer
        Dim kvk As Integer
    End Structure

    ''' <summary>
    ''' One Integer and eight Singles reach 36. The five 2-Single arrays then start at 36, 44, 52,
    ''' 60 and 68, qez covers 76 to 107 and qfa covers 108 to 175, for 176 bytes.
    ''' </summary>
    Private Structure aja
        Dim qel As Integer
        Dim qem As Single
        Dim qen As Single
        Dim qeo As Single
        Dim qep As Single
        Dim qeq As Single
        Dim qer As Single
        Dim qes As Single
        Dim qet As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qeu() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qev() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qew() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qex() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qey() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Public qez() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public qfa() As Integer
    End Structure

    ''' <summary>
    ''' Three Integers, one Single and 10 Singles make 56 bytes.
    ''' </summary>
    Private Structure mr
        Dim hsm As Integer
        Dim hsn As Integer
        Dim hso As Integer
        Dim hsp As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)> Public hsq() As Single
    End Structure

    ''' <summary>
    ''' Twenty-one scalar slots put qib at offset 84, and the record totals 80 slots, or 320 bytes.
    ''' From qib through qit the type sequence matches aje's from qjl through qkd.
    ''' </summary>
    Private Structure ajd
        Dim qhg As Integer
        Dim qhh As Single
        Dim qhi As Single
        Dim qhj As Single
        Dim qhk As Single
        Dim qhl As Single
        Dim qhm As Single
        Dim qhn As Single
        Dim qho As Single
        Dim qhp As Single
        Dim qhq As Single
        Dim qhr As Single
        Dim qhs As Single
        Dim qht As Single
        Dim qhu As Single
        Dim qhv As Single
        Dim qhw As Single
        Dim qhx As Single
        Dim qhy As Single
        Dim qhz As Single
        Dim qia As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qib() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qic() As Single
        Dim qid As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qie() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qif() As Single
        Dim qig As Single
        Dim qih As Single
        Dim qii As Single
        Dim qij As Single
        Dim qik As Single
        Dim qil As Single
        Dim qim As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qin() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qio() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qip() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qiq() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public qir() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qis() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qit() As Single
    End Structure

    ''' <summary>
    ''' Four Integers, a 4-Integer array and 99 Singles make 107 slots, or 428 bytes, with jvv at
    ''' 32.
    ''' </summary>
    Private Structure te
        Dim jvq As Integer
        Dim jvr As Integer
        Dim jvs As Integer
        Dim jvt As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public jvu() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=99)> Public jvv() As Single
    End Structure

    Private Structure vj
        Dim kph As Integer
        Dim kpi As Integer
        Dim kpj As Integer
        Dim kpk As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public kpl() As Integer
    End Structure

    Private Structure ajh
        Dim qmk As Integer
        Dim qml As Integer
        Dim qmm As Integer
        Dim qmn As Single
        Dim qmo As Single
        Dim qmp As Single
        Dim qmq As Single
        Dim qmr As Single
        Dim qms As Single
    End Structure

    ''' <summary>
    ''' The Single arrays mpn (20 to 55) and mpo (56 to 79) are followed by the Integer mpp at 80.
    ''' The Singles then resume at 84 through 107, for 108 bytes.
    ''' </summary>
    Private Structure acd
        Dim mpj As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mpk() As Integer
        Dim mpl As Integer
        Dim mpm As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Public mpn() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public mpo() As Single
        Dim mpp As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mpq() As Single
        Dim mpr As Single
        Dim mps As Single
        Dim mpt As Single
        Dim mpu As Single
    End Structure

    Private Structure xu
        Dim lds As Integer
        Dim ldt As Single
        Dim ldu As Single
        Dim ldv As Single
        Dim ldw As Single
        Dim ldx As Single
        Dim ldy As Single
        Dim ldz As Single
        Dim lea As Single
        Dim leb As Single
        Dim lec As Single
        Dim led As Single
        Dim lee As Single
        Dim lef As Single
        Dim leg As Single
    End Structure

    ''' <summary>
    ''' Three Integers and Singles fill up to byte 92, where the trailing Integer hyg sits, for 24
    ''' slots, or 96 bytes.
    ''' </summary>
    Private Structure nv
        Dim hxw As Integer
        Dim hxx As Integer
        Dim hxy As Integer
        Dim hxz As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public hya() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public hyb() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public hyc() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public hyd() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public hye() As Single
        Dim hyf As Single
        Dim hyg As Integer
    End Structure

    Private Structure rt
        Dim jla As Integer
        Dim jlb As Integer
        Dim jlc As Integer
        Dim jld As Integer
        Dim jle As Single
        Dim jlf As Single
        Dim jlg As Single
        Dim jlh As Single
        Dim jli As Single
        Dim jlj As Single
        Dim jlk As Single
        Dim jll As Single
        Dim jlm As Single
        Dim jln As Single
        Dim jlo As Single
        Dim jlp As Single
        Dim jlq As Single
    End Structure

    ''' <summary>
    ''' Unlike the other 17-Integer arrays, hek is not last here. It spans 12 to 79, and hel follows
    ''' at 80 to 95.
    ''' </summary>
    Private Structure le
        Dim heg As Integer
        Dim heh As Integer
        Dim hej As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public hek() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public hel() As Integer
    End Structure

    ''' <summary>
    ''' Two Integers and 64 Integers make 264 bytes.
    ''' </summary>
    Private Structure aav
        Dim mfz As Integer
        Dim mga As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Public mgb() As Integer
    End Structure

    ''' <summary>
    ''' Two Integers and eleven Singles make 13 slots, or 52 bytes.
    ''' </summary>
    Private Structure ul
        Dim kho As Integer
        Dim khp As Integer
        Dim khq As Single
        Dim khr As Single
        Dim khs As Single
        Dim kht As Single
        Dim khu As Single
        Dim khv As Single
        Dim khw As Single
        Dim khx As Single
        Dim khy As Single
        Dim khz As Single
        Dim kia As Single
    End Structure

    Private Structure ahr
        Dim pnx As Single
        Dim pny As Single
        Dim pnz As Single
    End Structure

    Private Structure agy
        Dim pfw As Integer
        Dim pfy As Integer
        Dim pfz As Integer
        Dim pga As Integer
    End Structure

    ''' <summary>
    ''' Four Integers and five Singles make 36 bytes.
    ''' </summary>
    Private Structure rj
        Dim jfy As Integer
        Dim jfz As Integer
        Dim jga As Integer
        Dim jgb As Integer
        Dim jgc As Single
        Dim jgd As Single
        Dim jge As Single
        Dim jgf As Single
        Dim jgg As Single
    End Structure

    ''' <summary>
    ''' At eight bytes, an Integer then a Single, this is the smallest record declared here.
    ''' </summary>
    Private Structure wc
        Dim ktq As Integer
        Dim ktr As Single
    End Structure

    ''' <summary>
    ''' Three Integers and seven Singles make 40 bytes.
    ''' </summary>
    Private Structure lv
        Dim hhf As Integer
        Dim hhg As Integer
        Dim hhh As Integer
        Dim hhi As Single
        Dim hhj As Single
        Dim hhk As Single
        Dim hhl As Single
        Dim hhm As Single
        Dim hhn As Single
        Dim hho As Single
    End Structure

    ''' <summary>
    ''' Eight Integers fill 0 to 31, fourteen Singles fill 32 to 87 and jus fills 88 to 155, for 156
    ''' bytes.
    ''' </summary>
    Private Structure tc
        Dim jtw As Integer
        Dim jtx As Integer
        Dim jty As Integer
        Dim jtz As Integer
        Dim jua As Integer
        Dim jub As Integer
        Dim juc As Integer
        Dim jud As Integer
        Dim jue As Single
        Dim juf As Single
        Dim jug As Single
        Dim juh As Single
        Dim jui As Single
        Dim juj As Single
        Dim juk As Single
        Dim jul As Single
        Dim jum As Single
        Dim jun As Single
        Dim juo As Single
        Dim jup As Single
        Dim juq As Single
        Dim jur As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public jus() As Integer
    End Structure

    ''' <summary>
    ''' Nine Integers fill 0 to 35. ihg starts at 36, ihh at 84, ihi at 148 and ihj at 172 to 239,
    ''' for 240 bytes.
    ''' </summary>
    Private Structure ox
        Dim igx As Integer
        Dim igy As Integer
        Dim igz As Integer
        Dim iha As Integer
        Dim ihb As Integer
        Dim ihc As Integer
        Dim ihd As Integer
        Dim ihe As Integer
        Dim ihf As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public ihg() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public ihh() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public ihi() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public ihj() As Integer
    End Structure

    Private Structure wx
        Dim kxw As Integer
        Dim kxx As Integer
        Dim kxy As Integer
        Dim kxz As Integer
    End Structure

#End Region 'Structs

End Module
