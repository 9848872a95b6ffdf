' Declares fixed-layout value types that mirror native records byte for byte, which suits reading
' a block of unmanaged memory with Marshal.PtrToStructure and then using the fields directly. The
' types have no methods and hold only data. Each is Private to the enclosing partial module, so
' only code in that module can use them. They rely on the default sequential layout of Visual
' Basic structures, where fields occupy memory in declared order, Integer and Single take four
' bytes each and Double eight. Fixed-length arrays use MarshalAs ByValArray so their elements sit
' inline instead of behind pointers, and three types embed others inline: ty holds tx, wi holds wh
' and aiu holds ait. Reordering fields, changing a type or changing a SizeConst shifts every later
' offset and silently misreads the record.
Imports System.Runtime.InteropServices

Partial Public Module Import_Sofistik

    ''' <summary>
    ''' Marshaled size is 48 bytes: three Integers (0 to 11), three inline Integer pairs at offsets
    ''' 12, 20 and 28, then hck, hcl and hcm at 36, 40 and 44.
    ''' </summary>
    Private Structure kr

        Public hce As Integer
        Public hcf As Integer
        Public hcg As Integer

        ''' <summary>
        ''' SizeConst fixes the inline length, so reading from native memory always yields a fresh
        ''' two-element array. A value created with New has this field as Nothing until an array is
        ''' assigned, and an array shorter than SizeConst cannot be marshaled back out.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public hch As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public hci As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public hcj As Integer()

        Public hck As Integer
        Public hcl As Integer
        Public hcm As Integer

    End Structure

    ''' <summary>
    ''' 28 bytes: two Integers then five Singles from offset 8. ux, uy and tq also total 28 bytes
    ''' but are one Integer and six Singles, so equal size alone does not tell the layouts apart.
    ''' </summary>
    Private Structure zq

        Public lve As Integer
        Public lvf As Integer
        Public lvg As Single
        Public lvh As Single
        Public lvi As Single
        Public lvj As Single
        Public lvk As Single

    End Structure

    ''' <summary>
    ''' 140 bytes: three Integers (12), fourteen scalar Singles (56), then an inline block of 18
    ''' Singles (72) that starts at offset 68.
    ''' </summary>
    Private Structure lz

        Public hjr As Integer
        Public hjs As Integer
        Public hjt As Integer

        Public hju As Single
        Public hjv As Single
        Public hjw As Single
        Public hjx As Single
        Public hjy As Single
        Public hjz As Single
        Public hka As Single
        Public hkb As Single
        Public hkc As Single
        Public hkd As Single
        Public hke As Single
        Public hkf As Single
        Public hkg As Single
        Public hkh As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=18)>
        Public hki As Single()

    End Structure

    ''' <summary>
    ''' 136 bytes: two Integers, three Singles, 12 inline Singles at offset 20 and 17 inline
    ''' Integers at offset 68. aei and aej repeat this exact sequence of types and counts, so one
    ''' 136-byte buffer reads the same way into any of the three.
    ''' </summary>
    Private Structure aef

        Public oao As Integer
        Public oap As Integer

        Public oaq As Single
        Public oar As Single
        Public oas As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public oat As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public oau As Integer()

    End Structure

    ''' <summary>
    ''' 60 bytes: two Integers followed by thirteen Singles. With no arrays, every field is a plain
    ''' value and no array allocation is involved.
    ''' </summary>
    Private Structure adr

        Public nsq As Integer
        Public nsr As Integer
        Public nss As Single
        Public nst As Single
        Public nsu As Single
        Public nsv As Single
        Public nsw As Single
        Public nsx As Single
        Public nsy As Single
        Public nsz As Single
        Public nta As Single
        Public ntb As Single
        Public ntc As Single
        Public ntd As Single
        Public nte As Single

    End Structure

    ''' <summary>
    ''' 16 bytes of four Singles. ty stores 63 of these inline, so any change here changes the size
    ''' of ty by 63 times as much.
    ''' </summary>
    Private Structure tx

        Public jzn As Single
        Public jzo As Single
        Public jzp As Single
        Public jzq As Single

    End Structure

    ''' <summary>
    ''' 1024 bytes: an Integer, then 255 inline Integers from offset 4. The marshaler copies all 255
    ''' slots on every read, whatever the count field holds.
    ''' </summary>
    Private Structure abb

        Public mgv As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public mgw As Integer()

    End Structure

    ''' <summary>
    ''' 12 bytes: two Integers and one Single. aig has the same shape.
    ''' </summary>
    Private Structure afu

        Public oxd As Integer
        Public oxe As Integer
        Public oxf As Single

    End Structure

    ''' <summary>
    ''' 60 bytes: four Integers (16) then eleven Singles, the first at offset 16.
    ''' </summary>
    Private Structure rn

        Public jhb As Integer
        Public jhc As Integer
        Public jhd As Integer
        Public jhe As Integer

        Public jhf As Single
        Public jhg As Single
        Public jhh As Single
        Public jhi As Single
        Public jhj As Single
        Public jhk As Single
        Public jhl As Single
        Public jhm As Single
        Public jhn As Single
        Public jho As Single
        Public jhp As Single

    End Structure

    ''' <summary>
    ''' 64 bytes: six Integers (24) then ten Singles from offset 24.
    ''' </summary>
    Private Structure mq

        Public hrw As Integer
        Public hrx As Integer
        Public hry As Integer
        Public hrz As Integer
        Public hsa As Integer
        Public hsb As Integer

        Public hsc As Single
        Public hsd As Single
        Public hse As Single
        Public hsf As Single
        Public hsg As Single
        Public hsh As Single
        Public hsi As Single
        Public hsj As Single
        Public hsk As Single
        Public hsl As Single

    End Structure

    ''' <summary>
    ''' 1052 bytes. The 44-byte header holds two Integers, a three-Integer array, an Integer,
    ''' another three-Integer array and two Singles. It is followed by 63 tx records of 16 bytes
    ''' each (1008) starting at offset 44.
    ''' </summary>
    Private Structure ty

        Public jzr As Integer
        Public jzs As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public jzt As Integer()

        Public jzu As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public jzv As Integer()

        Public jzw As Single
        Public jzx As Single

        ''' <summary>
        ''' Element k covers bytes 44 + 16k to 59 + 16k. For example, element 62 spans 1036 to 1051,
        ''' the last byte of the record. Each element is marshaled field by field into a new tx.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)>
        Public jzy As tx()

    End Structure

    ''' <summary>
    ''' 24 bytes: Integer, Single, then four inline Singles at offset 8.
    ''' </summary>
    Private Structure tn

        Public jxx As Integer
        Public jxy As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public jxz As Single()

    End Structure

    ''' <summary>
    ''' 28 bytes: three Integers then four Singles from offset 12.
    ''' </summary>
    Private Structure ahk

        Public plk As Integer
        Public pll As Integer
        Public plm As Integer

        Public pln As Single
        Public plo As Single
        Public plp As Single
        Public plq As Single

    End Structure

    ''' <summary>
    ''' 260 bytes: one Integer, then 32 inline wh pairs of 8 bytes each from offset 4. wh is
    ''' declared further down. The order of type declarations does not matter in Visual Basic; only
    ''' the field order inside each structure does.
    ''' </summary>
    Private Structure wi

        Public kva As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public kvb As wh()

    End Structure

    ''' <summary>
    ''' 32 bytes: two Integers then six Singles.
    ''' </summary>
    Private Structure akc

        Public qvj As Integer
        Public qvk As Integer

        Public qvl As Single
        Public qvm As Single
        Public qvn As Single
        Public qvo As Single
        Public qvp As Single
        Public qvq As Single

    End Structure

    ''' <summary>
    ''' Also 32 bytes like akc, but laid out as one Integer and seven Singles. The second field is
    ''' an Integer in akc and a Single here, so the same four bytes would decode differently.
    ''' </summary>
    Private Structure agn

        Public pcn As Integer
        Public pco As Single
        Public pcp As Single
        Public pcq As Single
        Public pcr As Single
        Public pcs As Single
        Public pct As Single
        Public pcu As Single

    End Structure

    ''' <summary>
    ''' 812 bytes: three Integers, then 200 inline Integers from offset 12.
    ''' </summary>
    Private Structure rd

        Public jbp As Integer
        Public jbq As Integer
        Public jbr As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=200)>
        Public jbs As Integer()

    End Structure

    ''' <summary>
    ''' 56 bytes: three Integers, one Single at offset 12, then ten inline Singles from offset 16.
    ''' </summary>
    Private Structure ms

        Public hsr As Integer
        Public hss As Integer
        Public hst As Integer

        Public hsu As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)>
        Public hsv As Single()

    End Structure

    ''' <summary>
    ''' 40004 bytes: two Integers, then 9999 inline Integers. Each read allocates a 9999-element
    ''' array and copies about 40 KB, however many entries the native record actually fills.
    ''' </summary>
    Private Structure agw

        Public pfp As Integer
        Public pfq As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)>
        Public pfr As Integer()

    End Structure

    ''' <summary>
    ''' 12 bytes of three Integers, with no floating-point data.
    ''' </summary>
    Private Structure vt

        Public krt As Integer
        Public kru As Integer
        Public krv As Integer

    End Structure

    ''' <summary>
    ''' 8 bytes of two Integers. As the element type of wi.kvb, its size is multiplied by 32 there.
    ''' </summary>
    Private Structure wh

        Public kuy As Integer
        Public kuz As Integer

    End Structure

    ''' <summary>
    ''' 84 bytes: an Integer, five Singles, then three inline arrays of five Singles at offsets 24,
    ''' 44 and 64.
    ''' </summary>
    Private Structure ajs

        Public qrt As Integer

        Public qru As Single
        Public qrv As Single
        Public qrw As Single
        Public qrx As Single
        Public qry As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qrz As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qsa As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qsb As Single()

    End Structure

    ''' <summary>
    ''' 36 bytes: four Integers, then five Singles from offset 16.
    ''' </summary>
    Private Structure ys

        Public lne As Integer
        Public lnf As Integer

        Public lnh As Integer
        Public lni As Integer

        Public lnj As Single
        Public lnk As Single
        Public lnl As Single
        Public lnm As Single
        Public lnn As Single

    End Structure

    ''' <summary>
    ''' 88 bytes: four Integers, then eighteen Singles from offset 16.
    ''' </summary>
    Private Structure oq

        Public ieh As Integer
        Public iei As Integer
        Public iej As Integer
        Public iek As Integer

        Public iel As Single
        Public iem As Single
        Public ien As Single
        Public ieo As Single
        Public iep As Single
        Public ieq As Single
        Public ier As Single
        Public ies As Single
        Public iet As Single
        Public ieu As Single
        Public iev As Single
        Public iew As Single
        Public iex As Single
        Public iey As Single
        Public iez As Single
        Public ifa As Single
        Public ifb As Single
        Public ifc As Single
    End Structure

    ''' <summary>
    ''' Starts with two Integers and seven Singles (36 bytes), then four ait records inline, then
    ''' eleven inline arrays of five Singles (220 bytes). qby therefore starts at 36 plus four times
    ''' the marshaled size of ait, and each following array sits 20 bytes after the previous one.
    ''' </summary>
    Private Structure aiu

        Public qbo As Integer
        Public qbp As Integer

        Public qbq As Single
        Public qbr As Single
        Public qbs As Single
        Public qbt As Single
        Public qbu As Single
        Public qbv As Single
        Public qbw As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public qbx As ait()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qby As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qbz As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qca As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qcb As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qcc As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qcd As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qce As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qcf As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qcg As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qch As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public qci As Single()

    End Structure

    ''' <summary>
    ''' 448 bytes: two Integers, two Singles, eight inline Singles at offset 16, then 100 inline
    ''' Singles at offset 48.
    ''' </summary>
    Private Structure age

        Public pat As Integer
        Public pau As Integer

        Public pav As Single
        Public paw As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public pax As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)>
        Public pay As Single()

    End Structure

    ''' <summary>
    ''' 148 bytes: an Integer, then 36 inline Integers.
    ''' </summary>
    Private Structure ze

        Public lrc As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=36)>
        Public lrd As Integer()

    End Structure

    ''' <summary>
    ''' 428 bytes: three Integers, four Singles, then 100 inline Singles at offset 28. That block
    ''' therefore starts 20 bytes earlier than the 100-Single block in age.
    ''' </summary>
    Private Structure mi

        Public hpz As Integer
        Public hqa As Integer
        Public hqb As Integer

        Public hqc As Single
        Public hqd As Single
        Public hqe As Single
        Public hqf As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)>
        Public hqg As Single()

    End Structure

    ''' <summary>
    ''' 4 + 63 × 4 = 256 bytes: one Integer, then 63 inline Integers.
    ''' </summary>
    Private Structure aao

        Public mdr As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)>
        Public mds As Integer()

    End Structure

    ''' <summary>
    ''' 212 bytes: two Integers and one Single, then 20 inline Integers at offset 12 and 30 inline
    ''' Integers at offset 92.
    ''' </summary>
    Private Structure aen

        Public ocn As Integer
        Public oco As Integer

        Public ocp As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)>
        Public ocq As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)>
        Public ocr As Integer()

    End Structure

    ''' <summary>
    ''' 28 bytes: one Integer, then six Singles. uy and tq have the identical shape.
    ''' </summary>
    Private Structure ux

        Public klo As Integer

        Public klp As Single
        Public klq As Single
        Public klr As Single
        Public kls As Single
        Public klt As Single
        Public klu As Single

    End Structure

    ''' <summary>
    ''' 16 bytes of four Singles with no Integer field, the same shape as tx.
    ''' </summary>
    Private Structure tu

        Public jzb As Single
        Public jzc As Single
        Public jzd As Single
        Public jze As Single

    End Structure

    ''' <summary>
    ''' 68 bytes: three Integers, then fourteen Singles from offset 12.
    ''' </summary>
    Private Structure qa

        Public irm As Integer
        Public irn As Integer
        Public iro As Integer

        Public irp As Single
        Public irq As Single
        Public irr As Single
        Public irs As Single
        Public irt As Single
        Public iru As Single
        Public irv As Single
        Public irw As Single
        Public irx As Single
        Public iry As Single
        Public irz As Single
        Public isa As Single
        Public isb As Single
        Public isc As Single

    End Structure

    ''' <summary>
    ''' 40 bytes: two Integers, an inline Integer pair at offset 8, two Singles at 16 and 20, then
    ''' four inline Singles at offset 24.
    ''' </summary>
    Private Structure aff

        Public orv As Integer
        Public orw As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public osa As Integer()

        Public osb As Single
        Public osc As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public osd As Single()

    End Structure

    ''' <summary>
    ''' 12 bytes: two Integers and a Single.
    ''' </summary>
    Private Structure aig

        Public pww As Integer
        Public pwx As Integer

        Public pwy As Single

    End Structure

    ''' <summary>
    ''' 1028 bytes: two Integers, then 255 inline Singles from offset 8. Compared with abb, the
    ''' block starts four bytes later and holds Singles instead of Integers.
    ''' </summary>
    Private Structure xb

        Public kyk As Integer
        Public kyl As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public kym As Single()

    End Structure

    ''' <summary>
    ''' 20 bytes: four Integers, then one Single at offset 16.
    ''' </summary>
    Private Structure ym

        Public llw As Integer
        Public llx As Integer
        Public lly As Integer
        Public llz As Integer

        Public lma As Single

    End Structure

    ''' <summary>
    ''' 28 bytes, the same shape as ux.
    ''' </summary>
    Private Structure uy

        Public klv As Integer

        Public klw As Single
        Public klx As Single
        Public kly As Single
        Public klz As Single
        Public kma As Single
        Public kmb As Single

    End Structure

    ''' <summary>
    ''' 188 bytes. Two Integers and three Singles (20), ten inline Singles at offset 20, two scalar
    ''' Singles at 60 and 64, then thirty inline Singles at offset 68.
    ''' </summary>
    Private Structure aep

        Public ocx As Integer
        Public ocy As Integer

        Public ocz As Single
        Public oda As Single
        Public odb As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)>
        Public odc As Single()

        Public ode As Single
        Public odf As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)>
        Public odg As Single()

    End Structure

    ''' <summary>
    ''' 92 bytes: six Integers, then 17 inline Integers at offset 24.
    ''' </summary>
    Private Structure aap

        Public mdt As Integer
        Public mdu As Integer

        Public mdv As Integer
        Public mdw As Integer
        Public mdx As Integer
        Public mdy As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public mdz As Integer()

    End Structure

    ''' <summary>
    ''' 120 bytes: four Integers, then 26 Singles from offset 16, so the last one, joo, ends at byte
    ''' 119.
    ''' </summary>
    Private Structure sb

        Public jnl As Integer

        Public jnm As Integer
        Public jnn As Integer
        Public jno As Integer
        Public jnp As Single
        Public jnq As Single
        Public jnr As Single
        Public jns As Single
        Public jnt As Single
        Public jnu As Single
        Public jnv As Single
        Public jnw As Single
        Public jnx As Single
        Public jny As Single
        Public jnz As Single
        Public joa As Single
        Public job As Single
        Public joc As Single
        Public jod As Single
        Public joe As Single
        Public jof As Single
        Public jog As Single
        Public joh As Single
        Public joi As Single
        Public joj As Single
        Public jok As Single
        Public jol As Single
        Public jom As Single
        Public jon As Single
        Public joo As Single

    End Structure

    ''' <summary>
    ''' 1036 bytes: two Integers and one Single, then 256 inline Singles from offset 12. This block
    ''' is one element longer than the 255-Single block in xb.
    ''' </summary>
    Private Structure adz

        Public nwt As Integer
        Public nwu As Integer
        Public nwv As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
        Public nww As Single()

    End Structure

    ''' <summary>
    ''' 68 bytes: two Integers, then fifteen Singles.
    ''' </summary>
    Private Structure acr

        Public mwu As Integer
        Public mwv As Integer
        Public mww As Single
        Public mwx As Single
        Public mwy As Single
        Public mwz As Single
        Public mxa As Single
        Public mxb As Single
        Public mxc As Single
        Public mxd As Single
        Public mxe As Single
        Public mxf As Single
        Public mxg As Single
        Public mxh As Single
        Public mxi As Single
        Public mxj As Single
        Public mxk As Single

    End Structure

    ''' <summary>
    ''' 28 bytes: six Integers, then one Single at offset 24.
    ''' </summary>
    Private Structure aah

        Public maz As Integer
        Public mba As Integer
        Public mbb As Integer
        Public mbc As Integer
        Public mbd As Integer
        Public mbe As Integer
        Public mbf As Single

    End Structure

    ''' <summary>
    ''' 56 bytes: three Integers, then eleven Singles.
    ''' </summary>
    Private Structure qb

        Public isd As Integer
        Public ise As Integer
        Public isf As Integer

        Public isg As Single
        Public ish As Single
        Public isi As Single
        Public isj As Single
        Public isk As Single
        Public isl As Single
        Public ism As Single
        Public isn As Single
        Public iso As Single
        Public isp As Single
        Public isq As Single

    End Structure

    ''' <summary>
    ''' 16 bytes: two Integers, then two Singles. abh and zy have the same shape.
    ''' </summary>
    Private Structure afj

        Public ouq As Integer
        Public our As Integer

        Public ous As Single
        Public ouu As Single

    End Structure

    ''' <summary>
    ''' 4 bytes holding one Integer. As a structure it still goes through the marshaler like the
    ''' larger records.
    ''' </summary>
    Private Structure aae

        Public lzz As Integer

    End Structure

    ''' <summary>
    ''' 32 bytes: Integer, Single, then two inline triples of Singles at offsets 8 and 20. nh has
    ''' the same layout.
    ''' </summary>
    Private Structure nl

        Public hwp As Integer
        Public hwq As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hwr As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hws As Single()

    End Structure

    ''' <summary>
    ''' Same 136-byte layout as aef.
    ''' </summary>
    Private Structure aej

        Public obr As Integer
        Public obs As Integer

        Public obt As Single
        Public obu As Single
        Public obv As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public obw As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public obx As Integer()

    End Structure

    ''' <summary>
    ''' Same 136-byte layout as aef and aej.
    ''' </summary>
    Private Structure aei

        Public obk As Integer
        Public obl As Integer

        Public obm As Single
        Public obn As Single
        Public obo As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public obp As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public obq As Integer()

    End Structure

    ''' <summary>
    ''' 444 bytes: two Integers, 100 inline Integers from offset 8, then three inline triples of
    ''' Singles at offsets 408, 420 and 432.
    ''' </summary>
    Private Structure aat

        Public mfp As Integer
        Public mfq As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)>
        Public mfr As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public mfs As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public mft As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public mfu As Single()

    End Structure

    ''' <summary>
    ''' 52 bytes: one Integer, then twelve Singles.
    ''' </summary>
    Private Structure afw

        Public oye As Integer

        Public oyf As Single
        Public oyg As Single
        Public oyh As Single
        Public oyi As Single
        Public oyj As Single
        Public oyk As Single
        Public oyl As Single
        Public oym As Single
        Public oyn As Single
        Public oyo As Single
        Public oyp As Single
        Public oyq As Single

    End Structure

    ''' <summary>
    ''' 32 bytes, the same layout as nl.
    ''' </summary>
    Private Structure nh

        Public hwd As Integer
        Public hwe As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hwf As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hwg As Single()

    End Structure

    ''' <summary>
    ''' 284 bytes. After one Integer come 40 scalar Singles (offsets 4 to 163), then two inline
    ''' arrays of seven Singles at 164 and 192, five scalar Singles from 220, and eleven inline
    ''' Singles from 240.
    ''' </summary>
    Private Structure adg

        Public nmh As Integer

        Public nmi As Single
        Public nmj As Single
        Public nmk As Single
        Public nml As Single
        Public nmm As Single
        Public nmn As Single
        Public nmo As Single
        Public nmp As Single
        Public nmq As Single
        Public nmr As Single
        Public nms As Single
        Public nmt As Single
        Public nmu As Single
        Public nmv As Single
        Public nmw As Single
        Public nmx As Single
        Public nmy As Single
        Public nmz As Single
        Public nna As Single
        Public nnb As Single
        Public nnc As Single
        Public nnd As Single
        Public nne As Single
        Public nnf As Single
        Public nng As Single
        Public nnh As Single
        Public nni As Single
        Public nnj As Single
        Public nnk As Single
        Public nnl As Single
        Public nnm As Single
        Public nnn As Single
        Public nno As Single
        Public nnp As Single
        Public nnq As Single
        Public nnr As Single
        Public nns As Single
        Public nnt As Single
        Public nnu As Single
        Public nnv As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public nnw As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public nnx As Single()

        Public nny As Single
        Public nnz As Single
        Public noa As Single
        Public nob As Single
        Public noc As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=11)>
        Public nod As Single()

    End Structure

    ''' <summary>
    ''' 100 bytes: three Integers, a Single, four inline Integers at offset 16 and 17 inline
    ''' Integers at offset 32.
    ''' </summary>
    Private Structure ph

        Public ijc As Integer
        Public ijd As Integer
        Public ije As Integer
        Public ijf As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public ijg As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public ijh As Integer()

    End Structure

    ''' <summary>
    ''' Also 100 bytes, but eight scalar Integers fill the first 32 bytes before the 17-Integer
    ''' array, where ph has three Integers, a Single and a four-Integer array.
    ''' </summary>
    Private Structure zc

        Public lqr As Integer

        Public lqs As Integer
        Public lqt As Integer
        Public lqu As Integer
        Public lqv As Integer
        Public lqw As Integer
        Public lqx As Integer
        Public lqy As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public lqz As Integer()

    End Structure

    ''' <summary>
    ''' 36 bytes: two Integers, then seven Singles.
    ''' </summary>
    Private Structure akd

        Public qvr As Integer
        Public qvs As Integer

        Public qvt As Single
        Public qvu As Single
        Public qvv As Single
        Public qvw As Single
        Public qvx As Single
        Public qvy As Single
        Public qvz As Single

    End Structure

    ''' <summary>
    ''' 164 bytes. Three Integers (12), then inline Integer pairs at offsets 12, 20 and 28, two
    ''' Singles at 36 and 40, a Single pair at 44, eight Singles at 52, a Single pair at 84, one
    ''' Single at 92, and 17 inline Integers at 96.
    ''' </summary>
    Private Structure pj

        Public ijo As Integer
        Public ijp As Integer
        Public ijq As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public ijr As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public ijs As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public ijt As Integer()

        Public iju As Single
        Public ijv As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public ijw As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public ijx As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public ijy As Single()

        Public ijz As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public ika As Integer()

    End Structure

    ''' <summary>
    ''' 16 bytes: three Integers, then a Single. vn has the same shape.
    ''' </summary>
    Private Structure vz

        Public ksy As Integer
        Public ksz As Integer
        Public kta As Integer

        Public ktb As Single

    End Structure

    ''' <summary>
    ''' 28 bytes, the same shape as ux and uy.
    ''' </summary>
    Private Structure tq

        Public jyi As Integer

        Public jyj As Single
        Public jyk As Single
        Public jyl As Single
        Public jym As Single
        Public jyn As Single
        Public jyo As Single

    End Structure

    ''' <summary>
    ''' 180 bytes. Two Integers and eight Singles (40), five inline Single pairs at offsets 40, 48,
    ''' 56, 64 and 72, eight inline Singles at 80, and 17 inline Integers at 112.
    ''' </summary>
    Private Structure ajb

        Public qfb As Integer
        Public qfc As Integer

        Public qfd As Single
        Public qfe As Single
        Public qff As Single
        Public qfg As Single
        Public qfh As Single
        Public qfi As Single
        Public qfj As Single
        Public qfk As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public qfl As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public qfm As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public qfn As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public qfo As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public qfp As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public qfq As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public qfr As Integer()

    End Structure

    ''' <summary>
    ''' 24 bytes: two Integers, then four Singles.
    ''' </summary>
    Private Structure agi

        Public pbu As Integer
        Public pbv As Integer

        Public pbw As Single
        Public pbx As Single
        Public pby As Single
        Public pbz As Single

    End Structure

    ''' <summary>
    ''' 40008 bytes: three Integers, then 9999 inline Singles from offset 12. Like agw, every read
    ''' allocates and copies the full block.
    ''' </summary>
    Private Structure ws

        Public kxd As Integer
        Public kxe As Integer
        Public kxf As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)>
        Public kxg As Single()

    End Structure

    ''' <summary>
    ''' 304 bytes: eight Integers (32), two Singles, a Single pair at offset 40, and 64 inline
    ''' Singles at offset 48.
    ''' </summary>
    Private Structure tm

        Public jxl As Integer

        Public jxm As Integer
        Public jxn As Integer
        Public jxo As Integer
        Public jxp As Integer
        Public jxq As Integer
        Public jxr As Integer
        Public jxs As Integer

        Public jxt As Single
        Public jxu As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public jxv As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)>
        Public jxw As Single()

    End Structure

    ''' <summary>
    ''' 180 bytes: four Integers, 32 inline Integers at offset 16, three inline Singles at 144, and
    ''' six inline Singles at 156.
    ''' </summary>
    Private Structure lg

        Public het As Integer

        Public heu As Integer
        Public hev As Integer
        Public hew As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public hex As Integer()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hey As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public hez As Single()

    End Structure

    ''' <summary>
    ''' 320 bytes: three Integers, thirteen Singles (offsets 12 to 63), then 64 inline Singles at
    ''' offset 64.
    ''' </summary>
    Private Structure uk

        Public kgx As Integer
        Public kgy As Integer
        Public kgz As Integer

        Public kha As Single
        Public khb As Single
        Public khc As Single
        Public khd As Single
        Public khe As Single
        Public khf As Single
        Public khg As Single
        Public khh As Single
        Public khi As Single
        Public khj As Single
        Public khk As Single
        Public khl As Single
        Public khm As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)>
        Public khn As Single()

    End Structure

    ''' <summary>
    ''' 20 bytes: three Integers and two Singles. qj has the same shape.
    ''' </summary>
    Private Structure qw

        Public jaw As Integer
        Public jax As Integer
        Public jay As Integer

        Public jaz As Single
        Public jba As Single

    End Structure

    ''' <summary>
    ''' 48 bytes: five Integers, then seven Singles from offset 20.
    ''' </summary>
    Private Structure ajy

        Public qtl As Integer
        Public qtm As Integer
        Public qtn As Integer
        Public qto As Integer
        Public qtp As Integer

        Public qtq As Single
        Public qtr As Single
        Public qts As Single
        Public qtt As Single
        Public qtu As Single
        Public qtv As Single
        Public qtw As Single

    End Structure

    ''' <summary>
    ''' 16 bytes: two Integers, then two Singles, the same shape as afj and zy.
    ''' </summary>
    Private Structure abh

        Public miq As Integer
        Public mir As Integer

        Public mis As Single
        Public mit As Single

    End Structure

    ''' <summary>
    ''' 16 bytes, the same shape as vz.
    ''' </summary>
    Private Structure vn

        Public kqp As Integer
        Public kqq As Integer
        Public kqr As Integer

        Public kqs As Single

    End Structure

    ''' <summary>
    ''' 60 bytes: two Integers and a Single, then four inline triples of Singles at offsets 12, 24,
    ''' 36 and 48.
    ''' </summary>
    Private Structure np

        Public hxa As Integer
        Public hxb As Integer

        Public hxc As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hxd As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hxe As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hxf As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public hxg As Single()

    End Structure

    ''' <summary>
    ''' 200 bytes: two Integers, then 48 Singles in one unbroken run from offset 8. The blank line
    ''' inside the run adds no bytes.
    ''' </summary>
    Private Structure aid

        Public pso As Integer
        Public psp As Integer

        Public psq As Single
        Public psr As Single
        Public pss As Single
        Public pst As Single
        Public psu As Single
        Public psv As Single
        Public psw As Single
        Public psx As Single
        Public psy As Single
        Public psz As Single
        Public pta As Single
        Public ptb As Single
        Public ptc As Single
        Public ptd As Single
        Public pte As Single
        Public ptf As Single
        Public ptg As Single
        Public pth As Single
        Public pti As Single
        Public ptj As Single
        Public ptk As Single
        Public ptl As Single
        Public ptm As Single
        Public ptn As Single
        Public pto As Single
        Public ptp As Single
        Public ptq As Single
        Public ptr As Single
        Public ptt As Single
        Public ptu As Single
        Public ptv As Single
        Public ptw As Single
        Public ptx As Single
        Public pty As Single
        Public ptz As Single
        Public pua As Single

        Public pub As Single
        Public puc As Single
        Public pud As Single
        Public pue As Single
        Public puf As Single
        Public pug As Single
        Public puh As Single
        Public pui As Single
        Public puj As Single
        Public puk As Single
        Public pul As Single
        Public pum As Single

    End Structure

    ''' <summary>
    ''' 112 bytes. Three Integers and seven Singles from offset 12, then krl at offset 40 is an
    ''' Integer again, followed by 17 inline Integers at 44. Treating krl as a Single would misread
    ''' its bits.
    ''' </summary>
    Private Structure vr

        Public krb As Integer
        Public krc As Integer
        Public krd As Integer

        Public kre As Single
        Public krf As Single
        Public krg As Single
        Public krh As Single
        Public kri As Single
        Public krj As Single
        Public krk As Single
        Public krl As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public krm As Integer()

    End Structure

    ''' <summary>
    ''' 60 bytes: one Integer, then fourteen Singles. xy and xw share this shape.
    ''' </summary>
    Private Structure xv

        Public leh As Integer

        Public lei As Single
        Public lej As Single
        Public lek As Single
        Public lel As Single
        Public lem As Single
        Public leo As Single
        Public lep As Single
        Public leq As Single
        Public ler As Single
        Public les As Single
        Public leu As Single
        Public lev As Single
        Public lew As Single
        Public lex As Single

    End Structure

    ''' <summary>
    ''' 16 bytes: two Integers, then two Singles.
    ''' </summary>
    Private Structure zy

        Public lxw As Integer
        Public lxx As Integer

        Public lxy As Single
        Public lxz As Single

    End Structure

    ''' <summary>
    ''' 140 bytes: three Integers, then 32 Singles. This is the same total as lz, but with no inline
    ''' array.
    ''' </summary>
    Private Structure mc

        Public hkj As Integer
        Public hkk As Integer
        Public hkl As Integer

        Public hkm As Single
        Public hkn As Single
        Public hko As Single
        Public hkp As Single
        Public hkq As Single
        Public hkr As Single
        Public hks As Single
        Public hkt As Single
        Public hku As Single
        Public hkv As Single
        Public hkw As Single
        Public hkx As Single
        Public hky As Single
        Public hkz As Single
        Public hla As Single
        Public hlb As Single
        Public hlc As Single
        Public hld As Single
        Public hle As Single
        Public hlf As Single
        Public hlg As Single
        Public hlh As Single
        Public hli As Single
        Public hlj As Single
        Public hlk As Single
        Public hll As Single
        Public hlm As Single
        Public hln As Single
        Public hlo As Single
        Public hlp As Single
        Public hlq As Single
        Public hlr As Single

    End Structure

    ''' <summary>
    ''' 44 bytes: two Integers, then nine Singles.
    ''' </summary>
    Private Structure ahm

        Public plz As Integer
        Public pma As Integer

        Public pmb As Single
        Public pmc As Single
        Public pmd As Single
        Public pme As Single
        Public pmf As Single
        Public pmg As Single
        Public pmh As Single
        Public pmi As Single
        Public pmj As Single

    End Structure

    ''' <summary>
    ''' 60 bytes, the same shape as xv.
    ''' </summary>
    Private Structure xy

        Public lgc As Integer

        Public lgd As Single
        Public lge As Single
        Public lgf As Single
        Public lgg As Single
        Public lgh As Single
        Public lgi As Single
        Public lgj As Single
        Public lgk As Single
        Public lgl As Single
        Public lgm As Single
        Public lgn As Single
        Public lgo As Single
        Public lgp As Single
        Public lgq As Single

    End Structure

    ''' <summary>
    ''' 60 bytes, the same shape as xv and xy.
    ''' </summary>
    Private Structure xw

        Public ley As Integer

        Public lez As Single
        Public lfa As Single
        Public lfb As Single
        Public lfc As Single
        Public lfd As Single
        Public lfe As Single
        Public lff As Single
        Public lfg As Single
        Public lfh As Single
        Public lfi As Single
        Public lfj As Single
        Public lfk As Single
        Public lfl As Single
        Public lfm As Single

    End Structure

    ''' <summary>
    ''' 116 bytes: four Integers and a Single (20), twelve inline Singles at offset 20, then twelve
    ''' scalar Singles from offset 68.
    ''' </summary>
    Private Structure acg

        Public mqs As Integer
        Public mqt As Integer
        Public mqu As Integer
        Public mqv As Integer
        Public mqw As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public mqx As Single()

        Public mqy As Single
        Public mqz As Single
        Public mra As Single
        Public mrb As Single
        Public mrc As Single
        Public mrd As Single
        Public mre As Single
        Public mrf As Single
        Public mrg As Single
        Public mrh As Single
        Public mri As Single
        Public mrj As Single

    End Structure

    ''' <summary>
    ''' 40 bytes: three Integers and a Single, then two inline triples of Singles at offsets 16 and
    ''' 28.
    ''' </summary>
    Private Structure up

        Public kjg As Integer
        Public kjh As Integer
        Public kji As Integer

        Public kjj As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public kjk As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public kjl As Single()

    End Structure

    ''' <summary>
    ''' 20 bytes, the same shape as qw.
    ''' </summary>
    Private Structure qj

        Public iwr As Integer
        Public iws As Integer
        Public iwt As Integer

        Public iwu As Single
        Public iwv As Single

    End Structure

    ''' <summary>
    ''' The only structure here with Double fields. The two Integers fill offsets 0 to 7, so idw
    ''' falls on offset 8 with no padding under the default eight-byte packing, and the Double
    ''' triples follow at 16 and 40 for 64 bytes in total. One more Integer before idw would insert
    ''' four padding bytes.
    ''' </summary>
    Private Structure oo

        Public idu As Integer
        Public idv As Integer

        Public idw As Double

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public idy As Double()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public idz As Double()

    End Structure

    ''' <summary>
    ''' 184 bytes: ten Integers (40), three inline Singles at 40, nine at 52, four scalar Singles
    ''' from 88, three inline Singles at 104, and 17 inline Integers at 116.
    ''' </summary>
    Private Structure yb

        Public lgv As Integer
        Public lgw As Integer
        Public lgx As Integer
        Public lgy As Integer
        Public lgz As Integer
        Public lha As Integer
        Public lhb As Integer
        Public lhc As Integer
        Public lhd As Integer
        Public lhe As Integer

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public lhf As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public lhg As Single()

        Public lhh As Single
        Public lhi As Single
        Public lhj As Single
        Public lhk As Single

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public lhl As Single()

        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public lhm As Integer()

    End Structure

End Module
