' Declares the fixed-layout record types that binary database records are mapped onto, one
' Structure per record kind. Each is a flat run of 4-byte Integer and Single fields and inline
' fixed-length arrays marked ByValArray, and one record also holds 8-byte Doubles. VB structures
' default to sequential layout, so each field's byte offset follows from declaration order and the
' sizes before it, and the member order is the stored format. No methods live here, and every type
' is Private to the module, so only code inside the partial Import_Sofistik module can use them.
Option Explicit On
Imports System.Runtime.InteropServices

Partial Public Module Import_Sofistik
    ''' <summary>
    ''' 160 bytes: one Integer then 39 Singles, 40 four-byte fields with no padding because every
    ''' member is 4-byte aligned. oht is at offset 0 and ojg at 156. Inserting, removing or retyping
    ''' any field shifts every later offset.
    ''' </summary>
    Private Structure aew
        Public oht As Integer
        Public ohu As Single
        Public ohv As Single
        Public ohw As Single
        Public ohx As Single
        Public ohy As Single
        Public ohz As Single
        Public oia As Single
        Public oib As Single
        Public oic As Single
        Public oid As Single
        Public oie As Single
        Public oif As Single
        Public oig As Single
        Public oih As Single
        Public oii As Single
        Public oij As Single
        Public oik As Single
        Public oil As Single
        Public oim As Single
        Public oin As Single
        Public oio As Single
        Public oip As Single
        Public oiq As Single
        Public oir As Single
        Public ois As Single
        Public oit As Single
        Public oiu As Single
        Public oiv As Single
        Public oiw As Single
        Public oix As Single
        Public oiy As Single
        Public oiz As Single
        Public oja As Single
        Public ojb As Single
        Public ojc As Single
        Public ojd As Single
        Public oje As Single
        Public ojf As Single
        Public ojg As Single
    End Structure
    ''' <summary>
    ''' 36 bytes: two Integers, kyc as 2 inline Integers at offset 8, kyd as 3 inline Singles at 16,
    ''' and Singles at 28 and 32. Every ByValArray field is Nothing in a newly declared instance.
    ''' Before marshaling to unmanaged memory, allocate it with exactly SizeConst elements, because
    ''' the marshaler raises ArgumentException when an embedded array's length differs from the
    ''' declared one.
    ''' </summary>
    Private Structure wy
        Public kya As Integer
        Public kyb As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public kyc() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public kyd() As Single
        Public kye As Single
        Public kyf As Single
    End Structure
    ''' <summary>
    ''' 72 bytes: two Integers, then 16 Singles split into inline arrays of 3, 6 and 7 starting at
    ''' offsets 8, 20 and 44. The arrays sit back to back, so changing any SizeConst moves every
    ''' later array.
    ''' </summary>
    Private Structure aga
        Public ozy As Integer
        Public ozz As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public paa() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public pab() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public pac() As Single
    End Structure
    ''' <summary>
    ''' 84 bytes: six Integers at offsets 0 to 20, lvz as 3 inline Singles at 24, then twelve
    ''' Singles from lwa at 36 to lwl at 80.
    ''' </summary>
    Private Structure zt
        Public lvt As Integer
        Public lvu As Integer
        Public lvv As Integer
        Public lvw As Integer
        Public lvx As Integer
        Public lvy As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public lvz() As Single
        Public lwa As Single
        Public lwb As Single
        Public lwc As Single
        Public lwd As Single
        Public lwe As Single
        Public lwf As Single
        Public lwg As Single
        Public lwh As Single
        Public lwi As Single
        Public lwj As Single
        Public lwk As Single
        Public lwl As Single
    End Structure
    ''' <summary>
    ''' 100 bytes: five Integers, five Singles from offset 20, then five inline 3-Single arrays, qtb
    ''' to qtf, of 12 bytes each starting at 40. With only 4-byte members no padding enters, so 25
    ''' slots × 4 gives the size exactly.
    ''' </summary>
    Private Structure ajw
        Public qsr As Integer
        Public qss As Integer
        Public qst As Integer
        Public qsu As Integer
        Public qsv As Integer
        Public qsw As Single
        Public qsx As Single
        Public qsy As Single
        Public qsz As Single
        Public qta As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qtb() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qtc() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qtd() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qte() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qtf() As Single
    End Structure
    ''' <summary>
    ''' One Integer and four Singles fill the first 20 bytes. pxp then holds four aik elements
    ''' inline, followed by three Singles and fifteen 5-Single arrays, pxt through pyh. The 83
    ''' four-byte values give 332 bytes, but the total size and every offset after pxp also depend
    ''' on aik's own marshaled size and alignment.
    ''' </summary>
    Private Structure ail
        Public pxk As Integer
        Public pxl As Single
        Public pxm As Single
        Public pxn As Single
        Public pxo As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public pxp() As aik
        Public pxq As Single
        Public pxr As Single
        Public pxs As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pxt() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pxu() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pxv() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pxw() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pxx() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pxy() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pxz() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pya() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pyb() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pyc() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pyd() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pye() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pyf() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pyg() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public pyh() As Single
    End Structure
    ''' <summary>
    ''' 84 bytes: six Integers, twelve Singles from meg at offset 24 to mer at 68, and mes as 3
    ''' inline Singles at 72.
    ''' </summary>
    Private Structure aaq
        Public mea As Integer
        Public meb As Integer
        Public mec As Integer
        Public med As Integer
        Public mee As Integer
        Public mef As Integer
        Public meg As Single
        Public meh As Single
        Public mei As Single
        Public mej As Single
        Public mek As Single
        Public mel As Single
        Public mem As Single
        Public men As Single
        Public meo As Single
        Public mep As Single
        Public meq As Single
        Public mer As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public mes() As Single
    End Structure
    ''' <summary>
    ''' 88 bytes: six Integers at offsets 0 to 20 and sixteen Singles from msc at 24 to mss at 84.
    ''' The names skip msg, but only declaration order and type set the layout, never the names.
    ''' </summary>
    Private Structure acj
        Public mrt As Integer
        Public mru As Integer
        Public mrv As Integer
        Public mrw As Integer
        Public msa As Integer
        Public msb As Integer
        Public msc As Single
        Public msd As Single
        Public mse As Single
        Public msf As Single
        Public msh As Single
        Public msi As Single
        Public msj As Single
        Public msk As Single
        Public msl As Single
        Public msm As Single
        Public msn As Single
        Public mso As Single
        Public msp As Single
        Public msq As Single
        Public msr As Single
        Public mss As Single
    End Structure
    ''' <summary>
    ''' 52 bytes: one Integer then twelve Singles, klc at offset 4 through kln at 48.
    ''' </summary>
    Private Structure uw
        Public klb As Integer
        Public klc As Single
        Public kld As Single
        Public kle As Single
        Public klf As Single
        Public klg As Single
        Public klh As Single
        Public kli As Single
        Public klj As Single
        Public klk As Single
        Public kll As Single
        Public klm As Single
        Public kln As Single
    End Structure
    ''' <summary>
    ''' 96 bytes: six Integers, the Single mfn at 24, then mfo as 17 inline Integers from 28 to 92.
    ''' A trailing 17-Integer array also closes yz, oe, yd, ou, abu, os and td.
    ''' </summary>
    Private Structure aas
        Public mfh As Integer
        Public mfi As Integer
        Public mfj As Integer
        Public mfk As Integer
        Public mfl As Integer
        Public mfm As Integer
        Public mfn As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public mfo() As Integer
    End Structure
    ''' <summary>
    ''' 160 bytes: one Integer and 39 Singles, the same shape as aew and aev. The names jump from
    ''' ops to opu, yet the offsets stay consecutive: ops at 28 and opu at 32.
    ''' </summary>
    Private Structure afb
        Public opl As Integer
        Public opm As Single
        Public opn As Single
        Public opo As Single
        Public opp As Single
        Public opq As Single
        Public opr As Single
        Public ops As Single
        Public opu As Single
        Public opv As Single
        Public opw As Single
        Public opx As Single
        Public opy As Single
        Public opz As Single
        Public oqa As Single
        Public oqb As Single
        Public oqc As Single
        Public oqd As Single
        Public oqe As Single
        Public oqf As Single
        Public oqg As Single
        Public oqh As Single
        Public oqi As Single
        Public oqj As Single
        Public oqk As Single
        Public oql As Single
        Public oqm As Single
        Public oqn As Single
        Public oqo As Single
        Public oqp As Single
        Public oqq As Single
        Public oqr As Single
        Public oqs As Single
        Public oqt As Single
        Public oqu As Single
        Public oqv As Single
        Public oqw As Single
        Public oqx As Single
        Public oqy As Single
        Public oqz As Single
    End Structure
    ''' <summary>
    ''' 64 bytes: one Integer and fifteen Singles, ram at offset 4 to rba at 60.
    ''' </summary>
    Private Structure akr
        Public ral As Integer
        Public ram As Single
        Public ran As Single
        Public rao As Single
        Public rap As Single
        Public raq As Single
        Public rar As Single
        Public ras As Single
        Public rat As Single
        Public rau As Single
        Public rav As Single
        Public raw As Single
        Public rax As Single
        Public ray As Single
        Public raz As Single
        Public rba As Single
    End Structure
    ''' <summary>
    ''' 104 bytes: four Integers, then qps and qpt as 3 inline Singles each at 16 and 28. Four
    ''' Singles follow from 40 to 52, then qpy as 2 inline Singles at 56, then ten Singles from qpz
    ''' at 64 to qqi at 100.
    ''' </summary>
    Private Structure ajo
        Public qpo As Integer
        Public qpp As Integer
        Public qpq As Integer
        Public qpr As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qps() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qpt() As Single
        Public qpu As Single
        Public qpv As Single
        Public qpw As Single
        Public qpx As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qpy() As Single
        Public qpz As Single
        Public qqa As Single
        Public qqb As Single
        Public qqc As Single
        Public qqd As Single
        Public qqe As Single
        Public qqf As Single
        Public qqg As Single
        Public qqh As Single
        Public qqi As Single
    End Structure
    ''' <summary>
    ''' 412 bytes: three Integers, then izs as 100 inline Singles. izs(k) lies at byte 12 + 4k, so
    ''' izs(99) is at 408.
    ''' </summary>
    Private Structure qr
        Public izp As Integer
        Public izq As Integer
        Public izr As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)> Public izs() As Single
    End Structure
    ''' <summary>
    ''' 72 bytes: four Integers and fourteen Singles, jim at offset 16 to jiz at 68.
    ''' </summary>
    Private Structure rp
        Public jii As Integer
        Public jij As Integer
        Public jik As Integer
        Public jil As Integer
        Public jim As Single
        Public jin As Single
        Public jio As Single
        Public jip As Single
        Public jiq As Single
        Public jir As Single
        Public jis As Single
        Public jit As Single
        Public jiu As Single
        Public jiv As Single
        Public jiw As Single
        Public jix As Single
        Public jiy As Single
        Public jiz As Single
    End Structure
    ''' <summary>
    ''' 2000 bytes: two Integers, qmv as 199 inline Integers from offset 8, and qmw as 299 inline
    ''' Singles from 804 to the end. 2 + 199 + 299 gives exactly 500 four-byte slots, so changing
    ''' either SizeConst changes the record length.
    ''' </summary>
    Private Structure aji
        Public qmt As Integer
        Public qmu As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=199)> Public qmv() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=299)> Public qmw() As Single
    End Structure
    ''' <summary>
    ''' The first 44 bytes hold: two Integers, jyv as 3 Integers at offset 8, jyw at 20, jyx as 3
    ''' Integers at 24, and Singles at 36 and 40. jza then holds four sBIEg elements inline, so the
    ''' full size is 44 bytes plus four copies of the sBIEg layout and any padding its alignment
    ''' requires.
    ''' </summary>
    Private Structure ts
        Public jyt As Integer
        Public jyu As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public jyv() As Integer
        Public jyw As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public jyx() As Integer
        Public jyy As Single
        Public jyz As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public jza() As sBIEg
    End Structure
    ''' <summary>
    ''' 24 bytes: one Integer followed by five Singles at offsets 4 to 20.
    ''' </summary>
    Private Structure aio
        Public pyw As Integer
        Public pyx As Single
        Public pyy As Single
        Public pyz As Single
        Public pza As Single
        Public pzb As Single
    End Structure
    ''' <summary>
    ''' 100 bytes, all Integer data: eight Integers at offsets 0 to 28, then lpy as 17 inline
    ''' Integers from 32 to 96.
    ''' </summary>
    Private Structure yz
        Public lpq As Integer
        Public lpr As Integer
        Public lps As Integer
        Public lpt As Integer
        Public lpu As Integer
        Public lpv As Integer
        Public lpw As Integer
        Public lpx As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public lpy() As Integer
    End Structure
    ''' <summary>
    ''' 116 bytes: sixteen Integers, counting mhn as 4 inline at offset 8 and mhv as 2 inline at 52.
    ''' The Single mhx follows at 64, then mhy as 12 inline Singles from 68 to 112.
    ''' </summary>
    Private Structure abe
        Public mhl As Integer
        Public mhm As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public mhn() As Integer
        Public mho As Integer
        Public mhp As Integer
        Public mhq As Integer
        Public mhr As Integer
        Public mhs As Integer
        Public mht As Integer
        Public mhu As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mhv() As Integer
        Public mhw As Integer
        Public mhx As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public mhy() As Single
    End Structure
    ''' <summary>
    ''' 188 bytes, Integers and Singles interleaved: 16 Integers, with iay as 2 inline at 20 and ibc
    ''' as 6 inline at 40. Nine Singles, ibd to ibl, follow at 64 to 96, then ibm as 5 and ibn as 17
    ''' inline Integers from 100 and 120.
    ''' </summary>
    Private Structure oe
        Public iat As Integer
        Public iau As Integer
        Public iav As Integer
        Public iaw As Integer
        Public iax As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public iay() As Integer
        Public iaz As Integer
        Public iba As Integer
        Public ibb As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public ibc() As Integer
        Public ibd As Single
        Public ibe As Single
        Public ibf As Single
        Public ibg As Single
        Public ibh As Single
        Public ibi As Single
        Public ibj As Single
        Public ibk As Single
        Public ibl As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public ibm() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public ibn() As Integer
    End Structure
    ''' <summary>
    ''' 16 bytes of four Singles. Along with abx and abu, this is one of three records here that
    ''' open with a Single rather than an Integer.
    ''' </summary>
    Private Structure uh
        Public kfj As Single
        Public kfk As Single
        Public kfl As Single
        Public kfm As Single
    End Structure
    ''' <summary>
    ''' 524 bytes: an Integer, then two 65-Integer inline arrays. hee(k) lies at 4 + 4k and hef(k)
    ''' at 264 + 4k.
    ''' </summary>
    Private Structure ld
        Public hed As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=65)> Public hee() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=65)> Public hef() As Integer
    End Structure
    ''' <summary>
    ''' 88 bytes: one Integer and twenty-one Singles, myd at offset 4 to myx at 84.
    ''' </summary>
    Private Structure act
        Public myc As Integer
        Public myd As Single
        Public mye As Single
        Public myf As Single
        Public myg As Single
        Public myh As Single
        Public myi As Single
        Public myj As Single
        Public myk As Single
        Public myl As Single
        Public mym As Single
        Public myn As Single
        Public myo As Single
        Public myp As Single
        Public myq As Single
        Public myr As Single
        Public mys As Single
        Public myt As Single
        Public myu As Single
        Public myv As Single
        Public myw As Single
        Public myx As Single
    End Structure
    ''' <summary>
    ''' 148 bytes: one Integer and lrh as 36 inline Integers, the same shape as zf.
    ''' </summary>
    Private Structure zg
        Public lrg As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=36)> Public lrh() As Integer
    End Structure
    ''' <summary>
    ''' 40 bytes: three Integers and seven Singles, izw at offset 12 to jac at 36.
    ''' </summary>
    Private Structure qs
        Public izt As Integer
        Public izu As Integer
        Public izv As Integer
        Public izw As Single
        Public izx As Single
        Public izy As Single
        Public izz As Single
        Public jaa As Single
        Public jab As Single
        Public jac As Single
    End Structure
    ''' <summary>
    ''' 116 bytes: seven Integers, five Singles from 28 to 44, and ikn as 3 inline Singles at 48.
    ''' Six Singles follow from 60 to 80, then iku as 8 inline Singles from 84 to 112.
    ''' </summary>
    Private Structure pk
        Public ikb As Integer
        Public ikc As Integer
        Public ikd As Integer
        Public ike As Integer
        Public ikf As Integer
        Public ikg As Integer
        Public ikh As Integer
        Public iki As Single
        Public ikj As Single
        Public ikk As Single
        Public ikl As Single
        Public ikm As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public ikn() As Single
        Public iko As Single
        Public ikp As Single
        Public ikq As Single
        Public ikr As Single
        Public iks As Single
        Public ikt As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Public iku() As Single
    End Structure
    ''' <summary>
    ''' 160 bytes: one Integer and 39 Singles, ogg at offset 4 to ohs at 156, matching aew and afb
    ''' in shape.
    ''' </summary>
    Private Structure aev
        Public ogf As Integer
        Public ogg As Single
        Public ogh As Single
        Public ogi As Single
        Public ogj As Single
        Public ogk As Single
        Public ogl As Single
        Public ogm As Single
        Public ogn As Single
        Public ogo As Single
        Public ogp As Single
        Public ogq As Single
        Public ogr As Single
        Public ogs As Single
        Public ogt As Single
        Public ogu As Single
        Public ogv As Single
        Public ogw As Single
        Public ogx As Single
        Public ogy As Single
        Public ogz As Single
        Public oha As Single
        Public ohb As Single
        Public ohc As Single
        Public ohd As Single
        Public ohe As Single
        Public ohf As Single
        Public ohg As Single
        Public ohh As Single
        Public ohi As Single
        Public ohj As Single
        Public ohk As Single
        Public ohl As Single
        Public ohm As Single
        Public ohn As Single
        Public oho As Single
        Public ohp As Single
        Public ohq As Single
        Public ohr As Single
        Public ohs As Single
    End Structure
    ''' <summary>
    ''' 96 bytes: four Integers then twenty Singles, jeg at offset 16 to jez at 92.
    ''' </summary>
    Private Structure rh
        Public jec As Integer
        Public jed As Integer
        Public jee As Integer
        Public jef As Integer
        Public jeg As Single
        Public jeh As Single
        Public jei As Single
        Public jej As Single
        Public jek As Single
        Public jel As Single
        Public jem As Single
        Public jen As Single
        Public jeo As Single
        Public jep As Single
        Public jeq As Single
        Public jer As Single
        Public jes As Single
        Public jet As Single
        Public jeu As Single
        Public jev As Single
        Public jew As Single
        Public jex As Single
        Public jey As Single
        Public jez As Single
    End Structure
    ''' <summary>
    ''' 48 bytes: three Integers then nine Singles, jpo at offset 12 to jpw at 44.
    ''' </summary>
    Private Structure si
        Public jpl As Integer
        Public jpm As Integer
        Public jpn As Integer
        Public jpo As Single
        Public jpp As Single
        Public jpq As Single
        Public jpr As Single
        Public jps As Single
        Public jpt As Single
        Public jpu As Single
        Public jpv As Single
        Public jpw As Single
    End Structure
    ''' <summary>
    ''' 56 bytes: four Integers (ozj as 2 inline at offset 4, ozk at 12), ozl as 3 inline Singles at
    ''' 16, then seven Singles from 28 to 52.
    ''' </summary>
    Private Structure afy
        Public ozi As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public ozj() As Integer
        Public ozk As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public ozl() As Single
        Public ozm As Single
        Public ozn As Single
        Public ozo As Single
        Public ozp As Single
        Public ozq As Single
        Public ozr As Single
        Public ozs As Single
    End Structure
    ''' <summary>
    ''' 168 bytes: ten Integers, then lhx at 40, lhy as 3 inline Singles at 44, lhz at 56 and lia as
    ''' 3 inline Singles at 60. Seven Singles follow from lib at 72 to lii at 96, and lij closes the
    ''' record as 17 inline Integers from 100.
    ''' </summary>
    Private Structure yd
        Public lhn As Integer
        Public lho As Integer
        Public lhp As Integer
        Public lhq As Integer
        Public lhr As Integer
        Public lhs As Integer
        Public lht As Integer
        Public lhu As Integer
        Public lhv As Integer
        Public lhw As Integer
        Public lhx As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public lhy() As Single
        Public lhz As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public lia() As Single
        ''' <summary>
        ''' Brackets escape the reserved word Lib so it can name this field, and the marshaled
        ''' layout ignores field names.
        ''' </summary>
        Public [lib] As Single
        Public lid As Single
        Public lie As Single
        Public lif As Single
        Public lig As Single
        Public lih As Single
        Public lii As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public lij() As Integer
    End Structure
    ''' <summary>
    ''' 64 bytes: three Integers and thirteen Singles, iwe at offset 12 to iwq at 60.
    ''' </summary>
    Private Structure qh
        Public iwb As Integer
        Public iwc As Integer
        Public iwd As Integer
        Public iwe As Single
        Public iwf As Single
        Public iwg As Single
        Public iwh As Single
        Public iwi As Single
        Public iwj As Single
        Public iwk As Single
        Public iwl As Single
        Public iwm As Single
        Public iwn As Single
        Public iwo As Single
        Public iwp As Single
        Public iwq As Single
    End Structure
    ''' <summary>
    ''' 256 bytes: one Integer and lzm as 63 inline Integers, 64 four-byte slots in all.
    ''' </summary>
    Private Structure aac
        Public lzl As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)> Public lzm() As Integer
    End Structure
    ''' <summary>
    ''' 36 bytes: an Integer, two Singles, then hxk and hxl as 3 inline Singles each at offsets 12
    ''' and 24.
    ''' </summary>
    Private Structure nq
        Public hxh As Integer
        Public hxi As Single
        Public hxj As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public hxk() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public hxl() As Single
    End Structure
    ''' <summary>
    ''' 144 bytes: three Integers, igj as 16 inline Singles from offset 12 to 72, then igk as 17
    ''' inline Integers from 76.
    ''' </summary>
    Private Structure ou
        Public igg As Integer
        Public igh As Integer
        Public igi As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public igj() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public igk() As Integer
    End Structure
    ''' <summary>
    ''' 132 bytes with no Integer at all: a leading Single, then mnc as 32 inline Singles from
    ''' offset 4.
    ''' </summary>
    Private Structure abx
        Public mnb As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)> Public mnc() As Single
    End Structure
    ''' <summary>
    ''' 116 bytes: two Integers then twenty-seven Singles, nyk at offset 8 to nzk at 112.
    ''' </summary>
    Private Structure aed
        Public nyi As Integer
        Public nyj As Integer
        Public nyk As Single
        Public nyl As Single
        Public nym As Single
        Public nyn As Single
        Public nyo As Single
        Public nyp As Single
        Public nyq As Single
        Public nyr As Single
        Public nys As Single
        Public nyt As Single
        Public nyu As Single
        Public nyv As Single
        Public nyw As Single
        Public nyx As Single
        Public nyy As Single
        Public nyz As Single
        Public nza As Single
        Public nzb As Single
        Public nzc As Single
        Public nzd As Single
        Public nze As Single
        Public nzf As Single
        Public nzg As Single
        Public nzh As Single
        Public nzi As Single
        Public nzj As Single
        Public nzk As Single
    End Structure
    ''' <summary>
    ''' 524 bytes: three Integers, then izk as 128 inline Integers, with izk(k) at byte 12 + 4k.
    ''' </summary>
    Private Structure qo
        Public izh As Integer
        Public izi As Integer
        Public izj As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)> Public izk() As Integer
    End Structure
    ''' <summary>
    ''' 44 bytes: four Integers and seven Singles, jgp at offset 16 to jgv at 40.
    ''' </summary>
    Private Structure rl
        Public jgl As Integer
        Public jgm As Integer
        Public jgn As Integer
        Public jgo As Integer
        Public jgp As Single
        Public jgq As Single
        Public jgr As Single
        Public jgs As Single
        Public jgt As Single
        Public jgu As Single
        Public jgv As Single
    End Structure
    ''' <summary>
    ''' 40000 bytes: an Integer, then kxv as 9999 inline Integers, 10000 four-byte slots.
    ''' Unmarshaling an instance always copies all 40000 bytes and allocates a 9999-element array,
    ''' whatever value kxu holds.
    ''' </summary>
    Private Structure ww
        Public kxu As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)> Public kxv() As Integer
    End Structure
    ''' <summary>
    ''' 324 bytes in 81 slots: two Integers, twenty Singles from qki at 8 to qlb at 84, two 3-Single
    ''' arrays, qle at 112, then two more 3-Single arrays. Seven Singles, qlh to qln, follow from
    ''' 140 to 164, then seven inline Single arrays of 6, 6, 6, 6, 7, 2 and 6 elements starting at
    ''' 168.
    ''' </summary>
    Private Structure ajf
        Public qkg As Integer
        Public qkh As Integer
        Public qki As Single
        Public qkj As Single
        Public qkk As Single
        Public qkl As Single
        Public qkm As Single
        Public qkn As Single
        Public qko As Single
        Public qkp As Single
        Public qkq As Single
        Public qkr As Single
        Public qks As Single
        Public qkt As Single
        Public qku As Single
        Public qkv As Single
        Public qkw As Single
        Public qkx As Single
        Public qky As Single
        Public qkz As Single
        Public qla As Single
        Public qlb As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qlc() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qld() As Single
        Public qle As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qlf() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public qlg() As Single
        Public qlh As Single
        Public qli As Single
        Public qlj As Single
        Public qlk As Single
        Public qll As Single
        Public qlm As Single
        Public qln As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qlo() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qlp() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qlq() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qlr() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)> Public qls() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public qlt() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public qlu() As Single
    End Structure
    ''' <summary>
    ''' 28 bytes: one Integer and six Singles. The names skip hue, but the Singles still sit back to
    ''' back from offset 4 to 24.
    ''' </summary>
    Private Structure mw
        Public htz As Integer
        Public hua As Single
        Public hub As Single
        Public huc As Single
        Public hud As Single
        Public huf As Single
        Public hug As Single
    End Structure
    ''' <summary>
    ''' 68 bytes: two Integers and fifteen Singles, mwf at offset 8 to mwt at 64.
    ''' </summary>
    Private Structure acq
        Public mwd As Integer
        Public mwe As Integer
        Public mwf As Single
        Public mwg As Single
        Public mwh As Single
        Public mwi As Single
        Public mwj As Single
        Public mwk As Single
        Public mwl As Single
        Public mwm As Single
        Public mwn As Single
        Public mwo As Single
        Public mwp As Single
        Public mwq As Single
        Public mwr As Single
        Public mws As Single
        Public mwt As Single
    End Structure
    ''' <summary>
    ''' 4104 bytes: four Integers, then jha as 1022 inline Singles from offset 16, giving 4 + 1022 =
    ''' 1026 four-byte slots.
    ''' </summary>
    Private Structure rm
        Public jgw As Integer
        Public jgx As Integer
        Public jgy As Integer
        Public jgz As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1022)> Public jha() As Single
    End Structure
    ''' <summary>
    ''' 148 bytes: an Integer and lrf as 36 inline Integers, the same layout as zg.
    ''' </summary>
    Private Structure zf
        Public lre As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=36)> Public lrf() As Integer
    End Structure
    ''' <summary>
    ''' 268 bytes: two Integers, the Single nrz at 8, then nsa as 64 inline Singles from offset 12
    ''' to 264.
    ''' </summary>
    Private Structure adp
        Public nrx As Integer
        Public nry As Integer
        Public nrz As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Public nsa() As Single
    End Structure
    ''' <summary>
    ''' 84 bytes: four Singles at offsets 0 to 12, then mmw as 17 inline Integers from 16.
    ''' </summary>
    Private Structure abu
        Public mms As Single
        Public mmt As Single
        Public mmu As Single
        Public mmv As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public mmw() As Integer
    End Structure
    ''' <summary>
    ''' An Integer followed by kyj, 256 sORT elements inline. Its size is 4 bytes plus 256 copies of
    ''' the sORT layout and any padding sORT's alignment adds.
    ''' </summary>
    Private Structure xa
        Public kyi As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)> Public kyj() As sORT
    End Structure
    ''' <summary>
    ''' The only record here that declares Doubles. Four Integers fill 16 bytes, so icc starts on an
    ''' 8-byte boundary at offset 16 with no padding. Double arrays of 5, 5, 3, 3 and 2 follow, ici
    ''' sits at 168, and Integers at 176 and 180 make 184 bytes. Adding or removing one Integer
    ''' before icc would make the marshaler insert 4 padding bytes to keep the Doubles aligned.
    ''' </summary>
    Private Structure oh
        Public iby As Integer
        Public ibz As Integer
        Public ica As Integer
        Public icb As Integer
        Public icc As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public icd() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public ice() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public icf() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public icg() As Double
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public ich() As Double
        Public ici As Double
        Public icj As Integer
        Public ick As Integer
    End Structure
    ''' <summary>
    ''' 92 bytes: ten Integers, with kuj as 3 inline at offset 24 and kuk at 36, then thirteen
    ''' Singles from kul at 40 to kux at 88.
    ''' </summary>
    Private Structure wg
        Public kud As Integer
        Public kue As Integer
        Public kuf As Integer
        Public kug As Integer
        Public kuh As Integer
        Public kui As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public kuj() As Integer
        Public kuk As Integer
        Public kul As Single
        Public kum As Single
        Public kun As Single
        Public kuo As Single
        Public kup As Single
        Public kuq As Single
        Public kur As Single
        Public kus As Single
        Public kut As Single
        Public kuu As Single
        Public kuv As Single
        Public kuw As Single
        Public kux As Single
    End Structure
    ''' <summary>
    ''' 80 bytes: three Integers, then ifg as 17 inline Integers from offset 12.
    ''' </summary>
    Private Structure os
        Public ifd As Integer
        Public ife As Integer
        Public iff As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public ifg() As Integer
    End Structure
    ''' <summary>
    ''' 108 bytes, types interleaved: Integers mol, mom (2 inline at 4) and mon at 12. Singles
    ''' follow: moo at 16, mop (9 inline at 20) and moq (6 inline at 56). The Integer mor sits at
    ''' 80, then mos (2 Singles at 84) and four Singles from 92 to 104. Because mor lies between
    ''' Single runs, the span from 16 to 104 cannot be read as one Single array.
    ''' </summary>
    Private Structure aca
        Public mol As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mom() As Integer
        Public mon As Integer
        Public moo As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)> Public mop() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public moq() As Single
        Public mor As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mos() As Single
        Public mot As Single
        Public mou As Single
        Public mov As Single
        Public mow As Single
    End Structure
    ''' <summary>
    ''' 36 bytes: two Integers and seven Singles, kzi at offset 8 to kzo at 32.
    ''' </summary>
    Private Structure xh
        Public kzg As Integer
        Public kzh As Integer
        Public kzi As Single
        Public kzj As Single
        Public kzk As Single
        Public kzl As Single
        Public kzm As Single
        Public kzn As Single
        Public kzo As Single
    End Structure
    ''' <summary>
    ''' 428 bytes: three Integers, four Singles at offsets 12 to 24, and hpq as 100 inline Singles
    ''' from 28 to 424.
    ''' </summary>
    Private Structure mg
        Public hpj As Integer
        Public hpk As Integer
        Public hpl As Integer
        Public hpm As Single
        Public hpn As Single
        Public hpo As Single
        Public hpp As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)> Public hpq() As Single
    End Structure
    ''' <summary>
    ''' 12 bytes: three consecutive Integers at offsets 0, 4 and 8.
    ''' </summary>
    Private Structure wd
        Public kts As Integer
        Public ktt As Integer
        Public ktu As Integer
    End Structure
    ''' <summary>
    ''' 60 bytes: one Integer and fourteen Singles, lbx at offset 4 to lcl at 56. The names skip
    ''' lcc, which has no effect on offsets.
    ''' </summary>
    Private Structure xr
        Public lbw As Integer
        Public lbx As Single
        Public lby As Single
        Public lbz As Single
        Public lca As Single
        Public lcb As Single
        Public lcd As Single
        Public lce As Single
        Public lcf As Single
        Public lcg As Single
        Public lch As Single
        Public lci As Single
        Public lcj As Single
        Public lck As Single
        Public lcl As Single
    End Structure
    ''' <summary>
    ''' 8 bytes: one Integer at offset 0 and one Single at offset 4.
    ''' </summary>
    Private Structure agk
        Public pci As Integer
        Public pcj As Single
    End Structure
    ''' <summary>
    ''' 52 bytes: two Integers and eleven Singles, ppv at offset 8 to pqf at 48.
    ''' </summary>
    Private Structure ahx
        Public ppt As Integer
        Public ppu As Integer
        Public ppv As Single
        Public ppw As Single
        Public ppx As Single
        Public ppy As Single
        Public ppz As Single
        Public pqa As Single
        Public pqb As Single
        Public pqc As Single
        Public pqd As Single
        Public pqe As Single
        Public pqf As Single
    End Structure
    ''' <summary>
    ''' 72 bytes: four Integers, counting mnw as 2 inline at offset 8, then fourteen Singles from
    ''' mnx at 16 to mok at 68.
    ''' </summary>
    Private Structure abz
        Public mnu As Integer
        Public mnv As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public mnw() As Integer
        Public mnx As Single
        Public mny As Single
        Public mnz As Single
        Public moa As Single
        Public mob As Single
        Public moc As Single
        ''' <summary>
        ''' Brackets let the reserved word Mod serve as a field name. For the layout, only this
        ''' Single's place after moc matters.
        ''' </summary>
        Public [mod] As Single
        Public moe As Single
        Public mof As Single
        Public mog As Single
        Public moh As Single
        Public moi As Single
        Public moj As Single
        Public mok As Single
    End Structure
    ''' <summary>
    ''' 60 bytes: one Integer and fourteen Singles, lfo at offset 4 to lgb at 56, the same shape as
    ''' xr.
    ''' </summary>
    Private Structure xx
        Public lfn As Integer
        Public lfo As Single
        Public lfp As Single
        Public lfq As Single
        Public lfr As Single
        Public lfs As Single
        Public lft As Single
        Public lfu As Single
        Public lfv As Single
        Public lfw As Single
        Public lfx As Single
        Public lfy As Single
        Public lfz As Single
        Public lga As Single
        Public lgb As Single
    End Structure
    ''' <summary>
    ''' 40 bytes: six Integers at offsets 0 to 20, then four Singles at 24 to 36.
    ''' </summary>
    Private Structure aal
        Public mcs As Integer
        Public mct As Integer
        Public mcu As Integer
        Public mcv As Integer
        Public mcw As Integer
        Public mcx As Integer
        Public mcy As Single
        Public mcz As Single
        Public mda As Single
        Public mdb As Single
    End Structure
    ''' <summary>
    ''' 352 bytes: six Integers, jri as 6 inline Singles at offset 24, jrj as 12 inline Singles at
    ''' 48, and jrk as 64 inline Integers from 96 to 348.
    ''' </summary>
    Private Structure so
        Public jrc As Integer
        Public jrd As Integer
        Public jre As Integer
        Public jrf As Integer
        Public jrg As Integer
        Public jrh As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public jri() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)> Public jrj() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)> Public jrk() As Integer
    End Structure
    ''' <summary>
    ''' 188 bytes: six Integers (juw as 2 inline at 12, jux at 20), then sixteen Singles from juy at
    ''' 24 to jvn at 84. jvo as 8 and jvp as 17 inline Integers follow from 88 and 120. It matches
    ''' oe in size but not in field order.
    ''' </summary>
    Private Structure td
        Public jut As Integer
        Public juu As Integer
        Public juv As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public juw() As Integer
        Public jux As Integer
        Public juy As Single
        Public juz As Single
        Public jva As Single
        Public jvb As Single
        Public jvc As Single
        Public jvd As Single
        Public jve As Single
        Public jvf As Single
        Public jvg As Single
        Public jvh As Single
        Public jvi As Single
        Public jvj As Single
        Public jvk As Single
        Public jvl As Single
        Public jvm As Single
        Public jvn As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)> Public jvo() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public jvp() As Integer
    End Structure
End Module
