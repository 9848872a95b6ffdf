' Declares private value types whose fields mirror binary records field for field, so a block of
' bytes can be marshalled straight into one of them and its values used by other code in this
' module. No structure carries a StructLayout attribute, so each keeps Visual Basic's default
' sequential layout and the declaration order of its fields is the byte order of the record. Apart
' from the Doubles in pf and ol and the arrays of embedded structures, every field is a 4-byte
' Integer or Single, so no padding falls between fields. Runs of values are arrays marked
' ByValArray with a SizeConst, which makes the marshaller store that many elements inline rather
' than a pointer. The structures hold only fields and share no state; ais, ui and ahs embed arrays
' of other structures, whose sizes then set their total length.
Partial Public Module Import_Sofistik


#Region "Imports"

    ''' <summary>
    ''' Four 4-byte fields give a marshalled size of 16 bytes: three Integers at offsets 0, 4 and 8,
    ''' then the Single at 12. Adding, removing or reordering a field shifts the bytes that every
    ''' later field receives, so the declaration must stay in step with the record it maps.
    ''' </summary>
    Private Structure aau
        ''' <summary>
        ''' Fields declared with Dim inside a Structure are Public, so any code in the module
        ''' holding a value can read them, while the type itself stays Private to the module's
        ''' partial parts.
        ''' </summary>
        Dim mfv As Integer
        Dim mfw As Integer
        Dim mfx As Integer
        Dim mfy As Single
    End Structure

    ''' <summary>
    ''' Three Integers followed by 28 Singles, 31 fields of 4 bytes, so 124 bytes with the Single
    ''' data starting at offset 12.
    ''' </summary>
    Private Structure qg
        Dim iuw As Integer
        Dim iux As Integer
        Dim iuy As Integer
        Dim iuz As Single
        Dim iva As Single
        Dim ivb As Single
        Dim ivc As Single
        Dim ivd As Single
        Dim ive As Single
        Dim ivf As Single
        Dim ivg As Single
        Dim ivh As Single
        Dim ivi As Single
        Dim ivj As Single
        Dim ivk As Single
        Dim ivl As Single
        Dim ivm As Single
        Dim ivn As Single
        Dim ivo As Single
        Dim ivp As Single
        Dim ivq As Single
        Dim ivr As Single
        Dim ivs As Single
        Dim ivt As Single
        Dim ivu As Single
        Dim ivv As Single
        Dim ivw As Single
        Dim ivx As Single
        Dim ivy As Single
        Dim ivz As Single
        Dim iwa As Single
    End Structure

    ''' <summary>
    ''' One Integer, nine Singles, two 2-Single arrays, three Singles and a 4-Single array make 21
    ''' values, 84 bytes; traced offsets are qre 40, qrf 48, qrg 56 and qrj 68 to 84.
    ''' </summary>
    Private Structure ajq
        Dim qqu As Integer
        Dim qqv As Single
        Dim qqw As Single
        Dim qqx As Single
        Dim qqy As Single
        Dim qqz As Single
        Dim qra As Single
        Dim qrb As Single
        Dim qrc As Single
        Dim qrd As Single
        ''' <summary>
        ''' SizeConst:=2 places the two Singles inline in the record; in a value declared with Dim
        ''' and not filled by marshalling, this array field is Nothing until an array is assigned.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim qre() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim qrf() As Single
        Dim qrg As Single
        Dim qrh As Single
        Dim qri As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Dim qrj() As Single
    End Structure

    ''' <summary>
    ''' Six Integers and seven Singles take 52 bytes, then a 17-Integer array runs from 52 to 120.
    ''' The same trailing 17-Integer block ends zx, yq, lo, vm, ur, aby, sw and ot too.
    ''' </summary>
    Private Structure aar
        Dim met As Integer
        Dim meu As Integer
        Dim mev As Integer
        Dim mew As Integer
        Dim mex As Integer
        Dim mey As Integer
        Dim mez As Single
        Dim mfa As Single
        Dim mfb As Single
        Dim mfc As Single
        Dim mfd As Single
        Dim mfe As Single
        Dim mff As Single
        ''' <summary>
        ''' The array is a reference inside a value type, so assigning an aar to another variable
        ''' copies the scalars but not these 17 elements; both copies then share one array and a
        ''' write through either is seen by both.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim mfg() As Integer
    End Structure

    ''' <summary>
    ''' An Integer, a 2-Integer array and another Integer fill bytes 0 to 16, then six Singles run
    ''' to 40 bytes.
    ''' </summary>
    Private Structure ags
        Dim pdx As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim pdy() As Integer
        Dim pdz As Integer
        Dim pea As Single
        Dim peb As Single
        Dim pec As Single
        Dim ped As Single
        Dim pee As Single
        Dim pef As Single
    End Structure

    ''' <summary>
    ''' lxl, the two lxm entries, lxn, lxo and lxp fill bytes 0 to 24, sixteen Singles run from 24
    ''' to 88, and the 17-Integer lxv ends the 156-byte record.
    ''' </summary>
    Private Structure zx
        Dim lxl As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim lxm() As Integer
        Dim lxn As Integer
        Dim lxo As Integer
        Dim lxp As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim lxq() As Single
        Dim lxr As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim lxs() As Single
        Dim lxt As Single
        Dim lxu As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim lxv() As Integer
    End Structure

    ''' <summary>
    ''' Six Integers and one trailing Single, 28 bytes.
    ''' </summary>
    Private Structure aai
        Dim mbg As Integer
        Dim mbh As Integer
        Dim mbi As Integer
        Dim mbj As Integer
        Dim mbk As Integer
        Dim mbl As Integer
        Dim mbm As Single
    End Structure

    ''' <summary>
    ''' The first nine scalar fields take 36 bytes; the four inline air elements come next, so the
    ''' offsets of the fourteen 5-Single arrays after them depend on the marshalled size and
    ''' alignment of air. Those fourteen arrays add 70 Singles, 280 bytes.
    ''' </summary>
    Private Structure ais
        Dim qak As Integer
        Dim qal As Integer
        Dim qam As Single
        Dim qan As Single
        Dim qao As Single
        Dim qap As Single
        Dim qaq As Single
        Dim qar As Single
        Dim qas As Single
        ''' <summary>
        ''' With SizeConst:=4 the four structure elements are marshalled back to back inline, so the
        ''' element type's own layout becomes part of this record's layout.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Dim qat() As Import_Sofistik.air
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qau() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qav() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qaw() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qax() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qay() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qaz() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qba() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qbb() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qbc() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qbd() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qbe() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qbf() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qbg() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim qbh() As Single
    End Structure

    ''' <summary>
    ''' Four Integers, two Singles and a 12-Single array starting at offset 24, 72 bytes.
    ''' </summary>
    Private Structure abr
        Dim mmi As Integer
        Dim mmj As Integer
        Dim mmk As Integer
        Dim mml As Integer
        Dim mmm As Single
        Dim mmn As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=12)> Dim mmp() As Single
    End Structure

    ''' <summary>
    ''' Two Integers then eleven Singles, 52 bytes.
    ''' </summary>
    Private Structure un
        Dim kio As Integer
        Dim kip As Integer
        Dim kiq As Single
        Dim kir As Single
        Dim kis As Single
        Dim kit As Single
        Dim kiu As Single
        Dim kiv As Single
        Dim kiw As Single
        Dim kix As Single
        Dim kiy As Single
        Dim kiz As Single
        Dim kja As Single
    End Structure

    ''' <summary>
    ''' Two Integers then five Singles, 28 bytes; aai has the same size but six Integers and one
    ''' Single, so bytes meant for one would be misread through the other.
    ''' </summary>
    Private Structure ain
        Dim pyp As Integer
        Dim pyq As Integer
        Dim pyr As Single
        Dim pys As Single
        Dim pyt As Single
        Dim pyu As Single
        Dim pyv As Single
    End Structure

    ''' <summary>
    ''' Two Integers, three Singles, a 10-Single array at 20, two Singles and a 30-Single array at
    ''' 68, 188 bytes in all.
    ''' </summary>
    Private Structure aes
        Dim odz As Integer
        Dim oea As Integer
        Dim oeb As Single
        Dim oec As Single
        Dim oed As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim oee() As Single
        Dim oef As Single
        Dim oeg As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=30)> Dim oeh() As Single
    End Structure
    ''' <summary>
    ''' One Integer then 63 more in lxk make 64 Integers or 256 bytes; the total only stays 256
    ''' while SizeConst stays 63.
    ''' </summary>
    Private Structure zw
        Dim lxj As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=63)> Dim lxk() As Integer
    End Structure

    ''' <summary>
    ''' One Integer and eight Singles, 36 bytes.
    ''' </summary>
    Private Structure ajr
        Dim qrk As Integer
        Dim qrl As Single
        Dim qrm As Single
        Dim qrn As Single
        Dim qro As Single
        Dim qrp As Single
        Dim qrq As Single
        Dim qrr As Single
        Dim qrs As Single
    End Structure

    ''' <summary>
    ''' Four Integers then four Singles, 32 bytes.
    ''' </summary>
    Private Structure abl
        Dim mjm As Integer
        Dim mjn As Integer
        Dim mjo As Integer
        Dim mjp As Integer
        Dim mjq As Single
        Dim mjr As Single
        Dim mjs As Single
        Dim mjt As Single
    End Structure

    ''' <summary>
    ''' Five Integers and four Singles (36 bytes) precede a 32-Single array, 164 bytes.
    ''' </summary>
    Private Structure zo
        Dim lud As Integer
        Dim lue As Integer
        Dim luf As Integer
        Dim lug As Integer
        Dim luh As Integer
        Dim lui As Single
        Dim luj As Single
        Dim luk As Single
        Dim lul As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=32)> Dim lum() As Single
    End Structure

    ''' <summary>
    ''' Two Integers and six Singles, 32 bytes; abl and wr are also 32 bytes but split Integers and
    ''' Singles differently.
    ''' </summary>
    Private Structure xo
        Dim lbg As Integer
        Dim lbh As Integer
        Dim lbi As Single
        Dim lbj As Single
        Dim lbk As Single
        Dim lbl As Single
        Dim lbm As Single
        Dim lbn As Single
    End Structure
    ''' <summary>
    ''' Types alternate: ibr, ibs and ibt fill bytes 0 to 24, ibu's five Singles 24 to 44, then ibv,
    ''' ibw and ibx hold 25 Integers up to 144. Integer and Single are both 4 bytes, so declaring
    ''' one as the other keeps every offset but reinterprets the bits.
    ''' </summary>
    Private Structure og
        Dim ibr As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Dim ibs() As Integer
        Dim ibt As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim ibu() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim ibv() As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim ibw() As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim ibx() As Integer
    End Structure

    ''' <summary>
    ''' Seven Integers and one Single, 32 bytes.
    ''' </summary>
    Private Structure wr
        Dim kwv As Integer
        Dim kww As Integer
        Dim kwx As Integer
        Dim kwy As Integer
        Dim kwz As Integer
        Dim kxa As Integer
        Dim kxb As Integer
        Dim kxc As Single
    End Structure

    ''' <summary>
    ''' Ten Integers (40 bytes), then 21 Singles spread over scalars and arrays of 5, 3, 3 and 7,
    ''' then the 17-Integer lmx at 124, 192 bytes in total.
    ''' </summary>
    Private Structure yq
        Dim lmg As Integer
        Dim lmh As Integer
        Dim lmi As Integer
        Dim lmj As Integer
        Dim lmk As Integer
        Dim lml As Integer
        Dim lmm As Integer
        Dim lmn As Integer
        Dim lmo As Integer
        Dim lmp As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=5)> Dim lmq() As Single
        Dim lmr As Single
        Dim lms As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim lmt() As Single
        Dim lmu As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim lmv() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=7)> Dim lmw() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim lmx() As Integer
    End Structure

    ''' <summary>
    ''' Three Integers and fourteen Singles, 68 bytes.
    ''' </summary>
    Private Structure ps
        Dim ior As Integer
        Dim ios As Integer
        Dim iot As Integer
        Dim iou As Single
        Dim iov As Single
        Dim iow As Single
        Dim iox As Single
        Dim ioy As Single
        Dim ioz As Single
        Dim ipa As Single
        Dim ipb As Single
        Dim ipc As Single
        Dim ipd As Single
        Dim ipe As Single
        Dim ipf As Single
        Dim ipg As Single
        Dim iph As Single
    End Structure
    ''' <summary>
    ''' One Integer and fourteen Singles, 60 bytes, the same size as tj and nm.
    ''' </summary>
    Private Structure xs
        Dim lcm As Integer
        Dim lcn As Single
        Dim lco As Single
        Dim lcp As Single
        Dim lcq As Single
        Dim lct As Single
        Dim lcu As Single
        Dim lcv As Single
        Dim lcw As Single
        Dim lcx As Single
        Dim lcy As Single
        Dim lcz As Single
        Dim lda As Single
        Dim ldb As Single
        Dim ldc As Single
    End Structure
    ''' <summary>
    ''' The record opens with a 4-Integer array at offset 0, then hgk at 16, the Single hgl at 20,
    ''' hgm and hgn, and the 17-Integer hgo from 32 to 100.
    ''' </summary>
    Private Structure lo
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Dim hgj() As Integer
        Dim hgk As Integer
        Dim hgl As Single
        Dim hgm As Integer
        Dim hgn As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim hgo() As Integer
    End Structure

    ''' <summary>
    ''' Eleven Integers and three Singles (56 bytes) followed by a 16-Integer array, 120 bytes; the
    ''' trailing block has 16 elements here, not the 17 of aar.
    ''' </summary>
    Private Structure yx
        Dim loq As Integer
        Dim lor As Integer
        Dim los As Integer
        Dim lot As Integer
        Dim lou As Integer
        Dim lov As Integer
        Dim low As Integer
        Dim lox As Integer
        Dim loy As Integer
        Dim loz As Integer
        Dim lpa As Integer
        Dim lpb As Single
        Dim lpc As Single
        Dim lpd As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=16)> Dim lpe() As Integer
    End Structure
    ''' <summary>
    ''' Integers only, in groups of 1, 8, 1, 12 and 6, 28 values or 112 bytes.
    ''' </summary>
    Private Structure ajx
        Dim qtg As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Dim qth() As Integer
        Dim qti As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=12)> Dim qtj() As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=6)> Dim qtk() As Integer
    End Structure
    ''' <summary>
    ''' Four Integers, the Single jlv at 16, a 2-Integer array at 20, then seven Singles from 28, 56
    ''' bytes; rv declares the same sequence of types and counts.
    ''' </summary>
    Private Structure ru
        Dim jlr As Integer
        Dim jls As Integer
        Dim jlt As Integer
        Dim jlu As Integer
        Dim jlv As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim jlw() As Integer
        Dim jlx As Single
        Dim jly As Single
        Dim jlz As Single
        Dim jma As Single
        Dim jmb As Single
        Dim jmc As Single
        Dim jmd As Single
    End Structure

    ''' <summary>
    ''' Six Integers, 24 bytes, with no floating-point data.
    ''' </summary>
    Private Structure aju
        Dim qsh As Integer
        Dim qsi As Integer
        Dim qsj As Integer
        Dim qsk As Integer
        Dim qsl As Integer
        Dim qsm As Integer
    End Structure

    ''' <summary>
    ''' Four Integers and eight Singles, 48 bytes.
    ''' </summary>
    Private Structure wb
        Dim kte As Integer
        Dim ktf As Integer
        Dim ktg As Integer
        Dim kth As Integer
        Dim kti As Single
        Dim ktj As Single
        Dim ktk As Single
        Dim ktl As Single
        Dim ktm As Single
        Dim ktn As Single
        Dim kto As Single
        Dim ktp As Single
    End Structure
    ''' <summary>
    ''' Three Integers and seven Singles fill 40 bytes, then the Integer kqn sits at 40 and the
    ''' 17-Integer kqo runs from 44 to 112.
    ''' </summary>
    Private Structure vm
        Dim kqd As Integer
        Dim kqe As Integer
        Dim kqf As Integer
        Dim kqg As Single
        Dim kqh As Single
        Dim kqi As Single
        Dim kqj As Single
        Dim kqk As Single
        Dim kql As Single
        Dim kqm As Single
        Dim kqn As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim kqo() As Integer
    End Structure
    ''' <summary>
    ''' Two Integers and a Single, 12 bytes.
    ''' </summary>
    Private Structure aft
        Dim oxa As Integer
        Dim oxb As Integer
        Dim oxc As Single
    End Structure
    ''' <summary>
    ''' Two Integers then 256 Doubles. The first Double needs 8-byte alignment under default
    ''' packing, and the Integers end exactly at offset 8, so there is no padding: 8 + 256 × 8 =
    ''' 2056 bytes. A third Integer before iix would push the array to offset 16 and the size to
    ''' 2064.
    ''' </summary>
    Private Structure pf
        Dim iiv As Integer
        Dim iiw As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=256)> Dim iix() As Double
    End Structure
    ''' <summary>
    ''' Six Integers and a 17-Integer array, 23 Integers or 92 bytes.
    ''' </summary>
    Private Structure ur
        Dim kjz As Integer
        Dim kka As Integer
        Dim kkb As Integer
        Dim kkc As Integer
        Dim kkd As Integer
        Dim kke As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim kkf() As Integer
    End Structure
    ''' <summary>
    ''' Three Integers, one Single and a 40-Single array, 176 bytes.
    ''' </summary>
    Private Structure pn
        Dim ilt As Integer
        Dim ilu As Integer
        Dim ilv As Integer
        Dim ilw As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=40)> Dim ilx() As Single
    End Structure
    ''' <summary>
    ''' One Integer and a 32-Integer array, 132 bytes.
    ''' </summary>
    Private Structure lu
        Dim hhd As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=32)> Dim hhe() As Integer
    End Structure

    ''' <summary>
    ''' Four Integers, mqe at 16, a 12-Single array at 20, then twelve scalar Singles from 68 to
    ''' 116.
    ''' </summary>
    Private Structure acf
        Dim mqa As Integer
        Dim mqb As Integer
        Dim mqc As Integer
        Dim mqd As Integer
        Dim mqe As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=12)> Dim mqf() As Single
        Dim mqg As Single
        Dim mqh As Single
        Dim mqi As Single
        Dim mqj As Single
        Dim mqk As Single
        Dim mql As Single
        Dim mqm As Single
        Dim mqn As Single
        Dim mqo As Single
        Dim mqp As Single
        Dim mqq As Single
        Dim mqr As Single
    End Structure
    ''' <summary>
    ''' Three Integers, four Singles, a 3-Single array at 28, four Singles, and a 15-Single array at
    ''' 56, 116 bytes, the same total as acf with a different shape.
    ''' </summary>
    Private Structure uq
        Dim kjm As Integer
        Dim kjn As Integer
        Dim kjo As Integer
        Dim kjp As Single
        Dim kjq As Single
        Dim kjr As Single
        Dim kjs As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim kjt() As Single
        Dim kju As Single
        Dim kjv As Single
        Dim kjw As Single
        Dim kjx As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=15)> Dim kjy() As Single
    End Structure
    ''' <summary>
    ''' Six Integers (24 bytes), then 17 Singles as scalars and arrays of 2, 2, 3 and 3, then the
    ''' 17-Integer mnt at 92, 160 bytes.
    ''' </summary>
    Private Structure aby
        Dim mnd As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim mne() As Integer
        Dim mnf As Integer
        Dim mng As Integer
        Dim mnh As Integer
        Dim mni As Single
        Dim mnj As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim mnk() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim mnl() As Single
        Dim mnm As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim mnn() As Single
        Dim mno As Single
        Dim mnp As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim mnq() As Single
        Dim mnr As Single
        Dim mns As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim mnt() As Integer
    End Structure

    ''' <summary>
    ''' Eight Integers, fourteen Singles and a 17-Integer block starting at 88, 156 bytes.
    ''' </summary>
    Private Structure sw
        Dim jsz As Integer
        Dim jta As Integer
        Dim jtb As Integer
        Dim jtc As Integer
        Dim jtd As Integer
        Dim jte As Integer
        Dim jtf As Integer
        Dim jtg As Integer
        Dim jth As Single
        Dim jti As Single
        Dim jtj As Single
        Dim jtk As Single
        Dim jtl As Single
        Dim jtm As Single
        Dim jtn As Single
        Dim jto As Single
        Dim jtp As Single
        Dim jtq As Single
        Dim jtr As Single
        Dim jts As Single
        Dim jtt As Single
        Dim jtu As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim jtv() As Integer
    End Structure

    ''' <summary>
    ''' Three Integers and six Singles, 36 bytes.
    ''' </summary>
    Private Structure nw
        Dim hyh As Integer
        Dim hyi As Integer
        Dim hyj As Integer
        Dim hyk As Single
        Dim hyl As Single
        Dim hym As Single
        Dim hyn As Single
        Dim hyo As Single
        Dim hyp As Single
    End Structure
    ''' <summary>
    ''' Two Integers and a Single, then a 256-Single array starting at 12, 1036 bytes.
    ''' </summary>
    Private Structure aeb
        Dim nxb As Integer
        Dim nxc As Integer
        Dim nxd As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=256)> Dim nxe() As Single
    End Structure

    ''' <summary>
    ''' Three Integers, eighteen Singles, a 2-Single array at 84, then eight Singles, 124 bytes.
    ''' </summary>
    Private Structure ue
        Dim kcx As Integer
        Dim kcy As Integer
        Dim kcz As Integer
        Dim kda As Single
        Dim kdb As Single
        Dim kdc As Single
        Dim kdd As Single
        Dim kde As Single
        Dim kdf As Single
        Dim kdg As Single
        Dim kdh As Single
        Dim kdi As Single
        Dim kdj As Single
        Dim kdk As Single
        Dim kdl As Single
        Dim kdm As Single
        Dim kdn As Single
        Dim kdo As Single
        Dim kdp As Single
        Dim kdq As Single
        Dim kdr As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim kds() As Single
        Dim kdt As Single
        Dim kdu As Single
        Dim kdv As Single
        Dim kdw As Single
        Dim kdx As Single
        Dim kdy As Single
        Dim kdz As Single
        Dim kea As Single
    End Structure

    ''' <summary>
    ''' Four Integers and five Singles, 36 bytes.
    ''' </summary>
    Private Structure rg
        Dim jdt As Integer
        Dim jdu As Integer
        Dim jdv As Integer
        Dim jdw As Integer
        Dim jdx As Single
        Dim jdy As Single
        Dim jdz As Single
        Dim jea As Single
        Dim jeb As Single
    End Structure
    ''' <summary>
    ''' One Integer followed by 9999 Singles, 4 + 39996 = 40000 bytes; each value filled by
    ''' marshalling allocates its own 9999-element array, about 40 KB per value kept alive.
    ''' </summary>
    Private Structure oy
        Dim ihk As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9999)> Dim ihl() As Single
    End Structure
    ''' <summary>
    ''' One Integer and nine Singles, 40 bytes.
    ''' </summary>
    Private Structure akq
        Dim rab As Integer
        Dim rac As Single
        Dim rad As Single
        Dim rae As Single
        Dim raf As Single
        Dim rag As Single
        Dim rah As Single
        Dim rai As Single
        Dim raj As Single
        Dim rak As Single
    End Structure
    ''' <summary>
    ''' One Integer and twelve Singles, 52 bytes.
    ''' </summary>
    Private Structure mu
        Dim hsw As Integer
        Dim hsx As Single
        Dim hsy As Single
        Dim hsz As Single
        Dim hta As Single
        Dim htb As Single
        Dim htc As Single
        Dim htd As Single
        Dim hte As Single
        Dim htf As Single
        Dim htg As Single
        Dim hth As Single
        Dim hti As Single
    End Structure

    ''' <summary>
    ''' Two Integers, a Single and a 9-Single array at 12, 48 bytes.
    ''' </summary>
    Private Structure agx
        Dim pfs As Integer
        Dim pft As Integer
        Dim pfu As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Dim pfv() As Single
    End Structure

    ''' <summary>
    ''' Three Integers and a 4-Single array at 12, 28 bytes.
    ''' </summary>
    Private Structure abi
        Dim miu As Integer
        Dim miv As Integer
        Dim miw As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=4)> Dim mix() As Single
    End Structure

    ''' <summary>
    ''' One Integer and thirteen Singles fill 56 bytes, then three 10-Single arrays start at 56, 96
    ''' and 136, ending at 176.
    ''' </summary>
    Private Structure afx
        Dim oyr As Integer
        Dim oys As Single
        Dim oyt As Single
        Dim oyu As Single
        Dim oyv As Single
        Dim oyw As Single
        Dim oyx As Single
        Dim oyy As Single
        Dim oyz As Single
        Dim oza As Single
        Dim ozb As Single
        Dim ozc As Single
        Dim ozd As Single
        Dim oze As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim ozf() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim ozg() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim ozh() As Single
    End Structure

    ''' <summary>
    ''' One Integer and 255 Singles make exactly 256 four-byte values, 1024 bytes.
    ''' </summary>
    Private Structure agq
        Dim pdm As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=255)> Dim pdn() As Single
    End Structure

    ''' <summary>
    ''' Three Integers and five Singles, 32 bytes.
    ''' </summary>
    Private Structure ahl
        Dim plr As Integer
        Dim pls As Integer
        Dim plt As Integer
        Dim plu As Single
        Dim plv As Single
        Dim plw As Single
        Dim plx As Single
        Dim ply As Single
    End Structure

    ''' <summary>
    ''' Two Integers and seven Singles, 36 bytes.
    ''' </summary>
    Private Structure ahq
        Dim pno As Integer
        Dim pnp As Integer
        Dim pnq As Single
        Dim pnr As Single
        Dim pns As Single
        Dim pnt As Single
        Dim pnu As Single
        Dim pnv As Single
        Dim pnw As Single
    End Structure

    ''' <summary>
    ''' An Integer and three Singles fill the first 16 bytes; the nine uh elements after them set
    ''' the rest of the size, so the record length cannot be worked out from these scalar fields
    ''' alone.
    ''' </summary>
    Private Structure ui
        Dim kfn As Integer
        Dim kfo As Single
        Dim kfp As Single
        Dim kfq As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=9)> Dim kfr() As Import_Sofistik.uh
    End Structure
    ''' <summary>
    ''' Three Integers and twelve Singles, 60 bytes.
    ''' </summary>
    Private Structure tj
        Dim jwo As Integer
        Dim jwp As Integer
        Dim jwq As Integer
        Dim jwr As Single
        Dim jws As Single
        Dim jwt As Single
        Dim jwu As Single
        Dim jwv As Single
        Dim jww As Single
        Dim jwx As Single
        Dim jwy As Single
        Dim jwz As Single
        Dim jxa As Single
        Dim jxb As Single
        Dim jxc As Single
    End Structure

    ''' <summary>
    ''' Two Integers, 8 bytes.
    ''' </summary>
    Private Structure abv
        Dim mmx As Integer
        Dim mmy As Integer
    End Structure

    ''' <summary>
    ''' idr is a Double at offset 8, already 8-byte aligned after the two Integers, so the record is
    ''' 8 + 8 + 24 + 24 = 64 bytes with no padding; ids and idt hold three Doubles each, unlike the
    ''' 3-Single arrays elsewhere.
    ''' </summary>
    Private Structure ol
        Dim idp As Integer
        Dim idq As Integer
        Dim idr As Double
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim ids() As Double
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim idt() As Double
    End Structure
    ''' <summary>
    ''' An Integer and a Single, 8 bytes, the same size as abv but with the second value read as a
    ''' Single.
    ''' </summary>
    Private Structure tk
        Dim jxd As Integer
        Dim jxe As Single
    End Structure

    ''' <summary>
    ''' Two Integers then 256 Singles, 1032 bytes; pf holds the same count as Doubles, so its array
    ''' takes twice the bytes.
    ''' </summary>
    Private Structure pc
        Dim iig As Integer
        Dim iih As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=256)> Dim iii() As Single
    End Structure

    ''' <summary>
    ''' Two Integers, a Single and four 3-Single arrays starting at 12, 24, 36 and 48, 60 bytes.
    ''' </summary>
    Private Structure nm
        Dim hwt As Integer
        Dim hwu As Integer
        Dim hwv As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim hww() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim hwx() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim hwy() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim hwz() As Single
    End Structure

    ''' <summary>
    ''' One Integer and 21 Singles, 88 bytes.
    ''' </summary>
    Private Structure acv
        Dim mzu As Integer
        Dim mzv As Single
        Dim mzw As Single
        Dim mzx As Single
        Dim mzy As Single
        Dim mzz As Single
        Dim naa As Single
        Dim nab As Single
        Dim nac As Single
        Dim nad As Single
        Dim nae As Single
        Dim naf As Single
        Dim nag As Single
        Dim nah As Single
        Dim nai As Single
        Dim naj As Single
        Dim nak As Single
        Dim nal As Single
        Dim nam As Single
        Dim nan As Single
        Dim nao As Single
        Dim nap As Single
    End Structure
    ''' <summary>
    ''' Twelve bytes of scalars precede 63 inline ahr elements, so the total size depends on how ahr
    ''' marshals.
    ''' </summary>
    Private Structure ahs
        Dim poa As Integer
        Dim pob As Integer
        Dim poc As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=63)> Dim pod() As Import_Sofistik.ahr
    End Structure
    ''' <summary>
    ''' One Integer and seven Singles, 32 bytes.
    ''' </summary>
    Private Structure xe
        Dim kyq As Integer
        Dim kyr As Single
        Dim kys As Single
        Dim kyt As Single
        Dim kyu As Single
        Dim kyv As Single
        Dim kyw As Single
        Dim kyx As Single
    End Structure
    ''' <summary>
    ''' Three Integers, 12 bytes.
    ''' </summary>
    Private Structure ky
        Dim hdl As Integer
        Dim hdm As Integer
        Dim hdn As Integer
    End Structure
    ''' <summary>
    ''' Four Integers and a Single, 20 bytes.
    ''' </summary>
    Private Structure yo
        Dim lmb As Integer
        Dim lmc As Integer
        Dim lmd As Integer
        Dim lme As Integer
        Dim lmf As Single
    End Structure
    ''' <summary>
    ''' Six Integers and 21 Singles, 108 bytes.
    ''' </summary>
    Private Structure afg
        Dim ose As Integer
        Dim osf As Integer
        Dim osg As Integer
        Dim osh As Integer
        Dim osi As Integer
        Dim osj As Integer
        Dim osk As Single
        Dim osl As Single
        Dim osm As Single
        Dim osn As Single
        Dim oso As Single
        Dim osp As Single
        Dim osq As Single
        Dim osr As Single
        Dim oss As Single
        Dim ost As Single
        Dim osu As Single
        Dim osv As Single
        Dim osw As Single
        Dim osx As Single
        Dim osy As Single
        Dim osz As Single
        Dim ota As Single
        Dim otb As Single
        Dim otc As Single
        Dim otd As Single
        Dim ote As Single
    End Structure

    ''' <summary>
    ''' An Integer and two 2-Single arrays at 4 and 12, 20 bytes; yo and wo are also 20 bytes with
    ''' other shapes.
    ''' </summary>
    Private Structure aaw
        Dim mgc As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim mgd() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim mge() As Single
    End Structure
    ''' <summary>
    ''' Three Integers and 22 Singles, 100 bytes.
    ''' </summary>
    Private Structure pu
        Dim ipi As Integer
        Dim ipj As Integer
        Dim ipk As Integer
        Dim ipl As Single
        Dim ipm As Single
        Dim ipn As Single
        Dim ipo As Single
        Dim ipp As Single
        Dim ipq As Single
        Dim ipr As Single
        Dim ips As Single
        Dim ipt As Single
        Dim ipu As Single
        Dim ipv As Single
        Dim ipw As Single
        Dim ipx As Single
        Dim ipy As Single
        Dim ipz As Single
        Dim iqa As Single
        Dim iqb As Single
        Dim iqc As Single
        Dim iqd As Single
        Dim iqe As Single
        Dim iqf As Single
        Dim iqg As Single
    End Structure
    ''' <summary>
    ''' Same types, counts and order as ru, 56 bytes with the 2-Integer jmj at offset 20; being
    ''' separate types, a value of one cannot be assigned to the other without copying field by
    ''' field.
    ''' </summary>
    Private Structure rv
        Dim jme As Integer
        Dim jmf As Integer
        Dim jmg As Integer
        Dim jmh As Integer
        Dim jmi As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim jmj() As Integer
        Dim jmk As Single
        Dim jml As Single
        Dim jmm As Single
        Dim jmn As Single
        Dim jmo As Single
        Dim jmp As Single
        Dim jmq As Single
    End Structure
    ''' <summary>
    ''' ovl, a 2-Integer array and ovn take 16 bytes, a 3-Single array and five Singles follow up to
    ''' 48, and the Integer ovu closes the 52-byte record.
    ''' </summary>
    Private Structure afo
        Dim ovl As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim ovm() As Integer
        Dim ovn As Integer
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim ovo() As Single
        Dim ovp As Single
        Dim ovq As Single
        Dim ovr As Single
        Dim ovs As Single
        Dim ovt As Single
        Dim ovu As Integer
    End Structure
    ''' <summary>
    ''' An Integer, four Singles, two 3-Single arrays, three Singles, two more 3-Single arrays and
    ''' two Singles: 22 values, 88 bytes.
    ''' </summary>
    Private Structure zz
        Dim lya As Integer
        Dim lyb As Single
        Dim lyc As Single
        Dim lyd As Single
        Dim lye As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim lyf() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim lyg() As Single
        Dim lyh As Single
        Dim lyi As Single
        Dim lyj As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim lyk() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim lyl() As Single
        Dim lym As Single
        Dim lyn As Single
    End Structure
    ''' <summary>
    ''' Three Integers, then thirty Singles as scalars and arrays of 2, 2 and 8, then the 17-Integer
    ''' igf at 132, 200 bytes.
    ''' </summary>
    Private Structure ot
        Dim ifh As Integer
        Dim ifi As Integer
        Dim ifj As Integer
        Dim ifk As Single
        Dim ifl As Single
        Dim ifm As Single
        Dim ifn As Single
        Dim ifo As Single
        Dim ifp As Single
        Dim ifq As Single
        Dim ifr As Single
        Dim ifs As Single
        Dim ift As Single
        Dim ifu As Single
        Dim ifv As Single
        Dim ifw As Single
        Dim ifx As Single
        Dim ify As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim ifz() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=2)> Dim iga() As Single
        Dim igb As Single
        Dim igc As Single
        Dim igd As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=8)> Dim ige() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=17)> Dim igf() As Integer
    End Structure
    ''' <summary>
    ''' Five Integers and seven Singles (48 bytes) precede a 32-Single array, 176 bytes.
    ''' </summary>
    Private Structure aho
        Dim pmv As Integer
        Dim pmw As Integer
        Dim pmx As Integer
        Dim pmy As Integer
        Dim pmz As Integer
        Dim pna As Single
        Dim pnb As Single
        Dim pnc As Single
        Dim pnd As Single
        Dim pne As Single
        Dim pnf As Single
        Dim png As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=32)> Dim pnh() As Single
    End Structure
    ''' <summary>
    ''' An Integer followed by eight Singles in all, 36 bytes.
    ''' </summary>
    Private Structure ut
        Dim kki As Integer
        Dim kkj As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=7)> Dim kkk() As Single '.NET takes float 4 bytes
    End Structure
    ''' <summary>
    ''' Seven Integers, thirteen Singles and a 3-Single array fill 92 bytes, then a 16-Integer array
    ''' runs to 156.
    ''' </summary>
    Private Structure yj
        Dim lku As Integer
        Dim lkv As Integer
        Dim lkw As Integer
        Dim lkx As Integer
        Dim lky As Integer
        Dim lkz As Integer
        Dim lla As Integer
        Dim llb As Single
        Dim llc As Single
        Dim lld As Single
        Dim lle As Single
        Dim llf As Single
        Dim llg As Single
        Dim llh As Single
        Dim lli As Single
        Dim llj As Single
        Dim llk As Single
        Dim lll As Single
        Dim llm As Single
        Dim lln As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=3)> Dim llo() As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=16)> Dim llp() As Integer
    End Structure
    ''' <summary>
    ''' Three Integers, fourteen Singles and an 18-Single array starting at 68, 140 bytes.
    ''' </summary>
    Private Structure ly
        Dim hiz As Integer
        Dim hja As Integer
        Dim hjb As Integer
        Dim hjc As Single
        Dim hjd As Single
        Dim hje As Single
        Dim hjf As Single
        Dim hjg As Single
        Dim hjh As Single
        Dim hji As Single
        Dim hjj As Single
        Dim hjk As Single
        Dim hjl As Single
        Dim hjm As Single
        Dim hjn As Single
        Dim hjo As Single
        Dim hjp As Single
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=18)> Dim hjq() As Single
    End Structure
    ''' <summary>
    ''' Three Integers and seventeen Singles, 80 bytes.
    ''' </summary>
    Private Structure uf
        Dim keb As Integer
        Dim kec As Integer
        Dim ked As Integer
        Dim kee As Single
        Dim kef As Single
        Dim keg As Single
        Dim keh As Single
        Dim kei As Single
        Dim kej As Single
        Dim kek As Single
        Dim kem As Single
        Dim ken As Single
        Dim keo As Single
        Dim kep As Single
        Dim keq As Single
        Dim ker As Single
        Dim kes As Single
        Dim ket As Single
        Dim keu As Single
        Dim kev As Single
    End Structure
    ''' <summary>
    ''' One Integer and four Singles, 20 bytes.
    ''' </summary>
    Private Structure wo
        Dim kwa As Integer
        Dim kwb As Single
        Dim kwc As Single
        Dim kwd As Single
        Dim kwe As Single
    End Structure

#End Region


End Module
