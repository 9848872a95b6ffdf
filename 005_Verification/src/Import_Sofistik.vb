' Gives the rest of the partial module named integer constants, fixed binary layouts of native
' records and Declare bindings into one native library. Each layout is a VB structure, which the
' runtime lays out sequentially, with every ByValArray field expanded inline, so the structure
' maps field by field onto a block of native memory. Several bindings share one exported entry and
' differ only in the structure type passed by reference, so a single native routine fills
' whichever layout the calling code supplies. Because the module is partial, its Private members
' are visible to code in the module's other parts. The library is loaded lazily, on the first call
' through any binding.
Imports System.Runtime.InteropServices
Imports System.Security.Permissions

Partial Public Module Import_Sofistik
    ''' <summary>
    ''' Small signed values from -4 to 3. Values repeat across groups: -1, 0 and small positives
    ''' appear in several. A bare number therefore cannot show which group it came from, so compare
    ''' it against the constant of the group the calling code means.
    ''' </summary>
    Private Const gop As Integer = -1
    Private Const goq As Integer = -2
    Private Const gor As Integer = -3
    Private Const gos As Integer = -4
    Private Const got As Integer = 0
    Private Const gou As Integer = 1
    Private Const gov As Integer = 2
    Private Const gow As Integer = 3
    ''' <summary>
    ''' Single-bit values from 1 to 128, each a distinct power of two. Any subset can be combined
    ''' with Or into one byte-wide mask and tested with And without bits colliding. For example, 2
    ''' Or 8 gives 10, and 10 And 8 is non-zero while 10 And 4 is zero.
    ''' </summary>
    Private Const gox As Integer = 1
    Private Const goy As Integer = 2
    Private Const goz As Integer = 4
    Private Const gpa As Integer = 8
    Private Const gpb As Integer = 16
    Private Const gpc As Integer = 32
    Private Const gpd As Integer = 64
    Private Const gpe As Integer = 128
    ''' <summary>
    ''' Values in the 700 range with gaps: 710, 714, 718 and 720 have no name. The values are
    ''' compared as exact integers, so a number that falls into a gap matches none of these
    ''' constants.
    ''' </summary>
    Private Const gpf As Integer = 701
    Private Const gpg As Integer = 702
    Private Const gph As Integer = 703
    Private Const gpi As Integer = 704
    Private Const gpj As Integer = 705
    Private Const gpk As Integer = 706
    Private Const gpl As Integer = 707
    Private Const gpm As Integer = 708
    Private Const gpn As Integer = 709
    Private Const gpo As Integer = 711
    Private Const gpp As Integer = 712
    Private Const gpq As Integer = 713
    Private Const gpr As Integer = 715
    Private Const gps As Integer = 716
    Private Const gpt As Integer = 717
    Private Const gpu As Integer = 719
    Private Const gpv As Integer = 721
    Private Const gpw As Integer = 722
    Private Const gpx As Integer = 723
    Private Const gpy As Integer = 724
    ''' <summary>
    ''' Values in the 800 range, again not contiguous: 807 and 808 have no name.
    ''' </summary>
    Private Const gpz As Integer = 801
    Private Const gqa As Integer = 802
    Private Const gqb As Integer = 803
    Private Const gqc As Integer = 804
    Private Const gqd As Integer = 805
    Private Const gqe As Integer = 806
    Private Const gqf As Integer = 809
    Private Const gqg As Integer = 810
    Private Const gqh As Integer = 811
    Private Const gqi As Integer = 812
    Private Const gqj As Integer = 813
    Private Const gqk As Integer = 814
    ''' <summary>
    ''' Values from 901 to 978 in broken runs, then 999 on its own. Code that tests ranges rather
    ''' than exact values would take in the unnamed numbers between them.
    ''' </summary>
    Private Const gql As Integer = 901
    Private Const gqm As Integer = 902
    Private Const gqn As Integer = 903
    Private Const gqo As Integer = 904
    Private Const gqp As Integer = 905
    Private Const gqq As Integer = 906
    Private Const gqr As Integer = 907
    Private Const gqs As Integer = 908
    Private Const gqt As Integer = 909
    Private Const gqu As Integer = 910
    Private Const gqv As Integer = 911
    Private Const gqw As Integer = 912
    Private Const gqx As Integer = 925
    Private Const gqy As Integer = 926
    Private Const gqz As Integer = 927
    Private Const gra As Integer = 930
    Private Const grb As Integer = 931
    Private Const grc As Integer = 932
    Private Const grd As Integer = 933
    Private Const gre As Integer = 934
    Private Const grf As Integer = 937
    Private Const grg As Integer = 938
    Private Const grh As Integer = 941
    Private Const gri As Integer = 942
    Private Const grj As Integer = 943
    Private Const grk As Integer = 944
    Private Const grl As Integer = 946
    Private Const grm As Integer = 947
    Private Const grn As Integer = 948
    Private Const gro As Integer = 949
    Private Const grq As Integer = 950
    Private Const grr As Integer = 951
    Private Const grs As Integer = 952
    Private Const grt As Integer = 953
    Private Const gru As Integer = 954
    Private Const grv As Integer = 955
    Private Const grw As Integer = 956
    Private Const grx As Integer = 957
    Private Const gry As Integer = 958
    Private Const grz As Integer = 959
    Private Const gsa As Integer = 960
    Private Const gsb As Integer = 961
    Private Const gsc As Integer = 962
    Private Const gsd As Integer = 963
    Private Const gse As Integer = 964
    Private Const gsf As Integer = 965
    Private Const gsg As Integer = 966
    Private Const gsh As Integer = 967
    Private Const gsi As Integer = 968
    Private Const gsj As Integer = 973
    Private Const gsk As Integer = 974
    Private Const gsl As Integer = 975
    Private Const gsm As Integer = 976
    Private Const gsn As Integer = 977
    Private Const gso As Integer = 978
    Private Const gsp As Integer = 999
    ''' <summary>
    ''' Small non-negative values from 0 to 20. Numbers 9, 12 and 13 are skipped, so these constants
    ''' cannot be used as a dense array index.
    ''' </summary>
    Private Const gsq As Integer = 0
    Private Const gsr As Integer = 1
    Private Const gss As Integer = 2
    Private Const gst As Integer = 3
    Private Const gsu As Integer = 4
    Private Const gsv As Integer = 5
    Private Const gsw As Integer = 6
    Private Const gsx As Integer = 7
    Private Const gsy As Integer = 8
    Private Const gsz As Integer = 10
    Private Const gta As Integer = 11
    Private Const gtb As Integer = 14
    Private Const gtc As Integer = 15
    Private Const gtd As Integer = 16
    Private Const gte As Integer = 17
    Private Const gtf As Integer = 18
    Private Const gtg As Integer = 19
    Private Const gth As Integer = 20
    ''' <summary>
    ''' Another run that starts at -1 and overlaps numerically with the first signed group. Equal
    ''' values with different names are interchangeable to the compiler, so only the chosen name
    ''' keeps the meaning apart.
    ''' </summary>
    Private Const gti As Integer = -1
    Private Const gtj As Integer = 0
    Private Const gtk As Integer = 1
    Private Const gtl As Integer = 2
    Private Const gtm As Integer = 3
    Private Const gtn As Integer = 4
    Private Const gto As Integer = 5
    Private Const gtp As Integer = 6
    Private Const gtq As Integer = 7
    Private Const gtr As Integer = 16
    Private Const gts As Integer = 17
    Private Const gtt As Integer = 18
    ''' <summary>
    ''' Sparse values 0, 1, 10, 11, 12, 15 and 19.
    ''' </summary>
    Private Const gtu As Integer = 0
    Private Const gtv As Integer = 1
    Private Const gtw As Integer = 10
    Private Const gtx As Integer = 11
    Private Const gty As Integer = 12
    Private Const gtz As Integer = 15
    Private Const gua As Integer = 19
    ''' <summary>
    ''' Runs from 1 to 25 with gaps, followed by the adjacent pairs 90/91 and 181/182.
    ''' </summary>
    Private Const gub As Integer = 1
    Private Const guc As Integer = 2
    Private Const gud As Integer = 3
    Private Const gue As Integer = 4
    Private Const guf As Integer = 5
    Private Const gug As Integer = 6
    Private Const guh As Integer = 7
    Private Const gui As Integer = 8
    Private Const guj As Integer = 9
    Private Const guk As Integer = 11
    Private Const gul As Integer = 15
    Private Const gum As Integer = 16
    Private Const gun As Integer = 20
    Private Const guo As Integer = 21
    Private Const gup As Integer = 22
    Private Const guq As Integer = 24
    Private Const gur As Integer = 25
    Private Const gus As Integer = 90
    Private Const gut As Integer = 91
    Private Const guu As Integer = 181
    Private Const guv As Integer = 182
    Private Const guw As Integer = 0
    Private Const gux As Integer = 1
    Private Const guy As Integer = 2
    Private Const guz As Integer = 3
    Private Const gva As Integer = 4
    Private Const gvb As Integer = 5
    Private Const gvc As Integer = 6
    Private Const gvd As Integer = 9
    ''' <summary>
    ''' Powers of two from 2^7 (128) up to 2^14 (16384), each one bit, so they combine with Or. For
    ''' example, 256 Or 4096 gives 4352, and each bit can be tested back out with And. The 32 that
    ''' follows is also a single bit and does not overlap any of them.
    ''' </summary>
    Private Const gve As Integer = 128
    Private Const gvf As Integer = 256
    Private Const gvg As Integer = 512
    Private Const gvh As Integer = 1024
    Private Const gvi As Integer = 2048
    Private Const gvj As Integer = 4096
    Private Const gvk As Integer = 8192
    Private Const gvl As Integer = 16384
    Private Const gvm As Integer = 32
    Private Const gvn As Integer = 0
    Private Const gvo As Integer = 1
    Private Const gvp As Integer = 2
    Private Const gvq As Integer = 3
    Private Const gvr As Integer = 4
    Private Const gvs As Integer = 5
    Private Const gvt As Integer = 6
    Private Const gvu As Integer = 7
    ''' <summary>
    ''' 256, 8192 and 32768 are the single bits 2^8, 2^13 and 2^15. 32768 exceeds the range of a
    ''' 16-bit signed short but fits the Integer type used for every constant here.
    ''' </summary>
    Private Const gvv As Integer = 256
    Private Const gvw As Integer = 8192
    Private Const gvx As Integer = 32768
    Private Const gvy As Integer = 0
    Private Const gvz As Integer = 1
    Private Const gwa As Integer = 2
    Private Const gwb As Integer = 3
    Private Const gwc As Integer = 4
    ''' <summary>
    ''' 8, 64, 128 and 256 are again single bits, distinct from one another, so they can be combined
    ''' with Or.
    ''' </summary>
    Private Const gwd As Integer = 8
    Private Const gwe As Integer = 64
    Private Const gwf As Integer = 128
    Private Const gwg As Integer = 256
    Private Const gwh As Integer = 0
    Private Const gwi As Integer = 1
    Private Const gwj As Integer = 2
    Private Const gwk As Integer = 3
    Private Const gwl As Integer = 4
    Private Const gwm As Integer = 5
    Private Const gwn As Integer = 6
    Private Const gwo As Integer = 7
    Private Const gwp As Integer = 8
    Private Const gwq As Integer = 9
    Private Const gwr As Integer = 10
    Private Const gws As Integer = 11
    Private Const gwt As Integer = 12
    Private Const gwu As Integer = 15
    Private Const gwv As Integer = 16
    ''' <summary>
    ''' 100 to 103 are followed by 199 and then by 70, which breaks the ascending order. Code must
    ''' not rely on these values being sorted or contiguous.
    ''' </summary>
    Private Const gww As Integer = 100
    Private Const gwx As Integer = 101
    Private Const gwy As Integer = 102
    Private Const gwz As Integer = 103
    Private Const gxa As Integer = 199
    Private Const gxb As Integer = 70
    Private Const gxc As Integer = 0
    Private Const gxd As Integer = 1
    Private Const gxe As Integer = 2
    Private Const gxf As Integer = 3
    Private Const gxg As Integer = 4
    Private Const gxh As Integer = -1
    Private Const gxi As Integer = 0
    Private Const gxj As Integer = 1
    Private Const gxk As Integer = 2
    Private Const gxl As Integer = 3
    Private Const gxm As Integer = 4
    Private Const gxn As Integer = 5
    Private Const gxo As Integer = 7
    ''' <summary>
    ''' 8192 and 32768 repeat values already held by gvw and gvx, so equal numbers can come from
    ''' different names.
    ''' </summary>
    Private Const gxp As Integer = 8192
    Private Const gxq As Integer = 32768
    Private Const gxr As Integer = 1
    Private Const gxs As Integer = 2
    Private Const gxt As Integer = 3
    Private Const gxu As Integer = 4
    Private Const gxv As Integer = 5
    Private Const gxw As Integer = 6
    Private Const gxx As Integer = 7
    Private Const gxy As Integer = 8
    Private Const gxz As Integer = 9
    Private Const gya As Integer = 10
    ''' <summary>
    ''' Paired values of opposite sign: 2 and -2, 3 and -3. The magnitudes match, so only a sign
    ''' test tells the members of a pair apart.
    ''' </summary>
    Private Const gyb As Integer = 2
    Private Const gyc As Integer = -2
    Private Const gyd As Integer = 3
    Private Const gye As Integer = -3
    ''' <summary>
    ''' gyg and gyh both hold 32768. A Select Case that lists both as separate cases runs only the
    ''' first matching one.
    ''' </summary>
    Private Const gyf As Integer = 16384
    Private Const gyg As Integer = 32768
    Private Const gyh As Integer = 32768
    Private Const gyi As Integer = 1
    Private Const gyj As Integer = 2
    Private Const gyk As Integer = 3
    Private Const gyl As Integer = 1
    Private Const gym As Integer = 2
    Private Const gyn As Integer = 3
    Private Const gyo As Integer = 4
    Private Const gyp As Integer = 1
    Private Const gyq As Integer = 2
    Private Const gyr As Integer = 3
    Private Const gys As Integer = 11
    Private Const gyt As Integer = 12
    Private Const gyu As Integer = 13
    Private Const gyv As Integer = 14
    Private Const gyw As Integer = 15
    Private Const gyx As Integer = 16
    Private Const gyy As Integer = 17
    Private Const gyz As Integer = 0
    Private Const gza As Integer = 1
    Private Const gzb As Integer = 2
    Private Const gzc As Integer = 3
    Private Const gzd As Integer = 4
    ''' <summary>
    ''' 27 stands apart from the 0 to 4 run just above it.
    ''' </summary>
    Private Const gze As Integer = 27
    ''' <summary>
    ''' Native block of 404 bytes: one Single followed by 100 inline Singles, 4 + 100 × 4.
    ''' </summary>
    Private Structure aht
        Dim poe As Single
        ''' <summary>
        ''' SizeConst fixes the inline element count at 100, so this field spans exactly 400 bytes
        ''' of the native block whatever the managed array's declaration suggests.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=100)>
        Dim pof() As Single
    End Structure
    ''' <summary>
    ''' 116 bytes: three Integers, seven Singles, two Integers, then 17 inline Integers, 29
    ''' four-byte fields in all. Sequential layout places each field at the next offset, so
    ''' reordering, removing or inserting a field shifts every later offset and misreads the native
    ''' data.
    ''' </summary>
    Private Structure sr
        Dim jsb As Integer
        Dim jsc As Integer
        Dim jsd As Integer
        Dim jse As Single
        Dim jsf As Single
        Dim jsg As Single
        Dim jsh As Single
        Dim jsi As Single
        Dim jsj As Single
        Dim jsk As Single
        Dim jsl As Integer
        Dim jsm As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Dim jsn() As Integer
    End Structure
    ''' <summary>
    ''' 12 bytes: one Integer and two Singles.
    ''' </summary>
    Private Structure su
        Dim jso As Integer
        Dim jsp As Single
        Dim jsq As Single
    End Structure
    ''' <summary>
    ''' 224 bytes: an Integer and eight Singles (36), 32 inline Singles (128), then three blocks of
    ''' 5 Singles (60).
    ''' </summary>
    Private Structure ahv
        Dim pot As Integer
        Dim pou As Single
        Dim pov As Single
        Dim pow As Single
        Dim pox As Single
        Dim poy As Single
        Dim poz As Single
        Dim ppa As Single
        Dim ppb As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Dim ppc() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Dim ppd() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Dim ppe() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Dim ppf() As Single
    End Structure
    ''' <summary>
    ''' 68 bytes: two Integers followed by fifteen Singles.
    ''' </summary>
    Private Structure acs
        Dim mxl As Integer
        Dim mxm As Integer
        Dim mxn As Single
        Dim mxo As Single
        Dim mxp As Single
        Dim mxq As Single
        Dim mxr As Single
        Dim mxs As Single
        Dim mxt As Single
        Dim mxu As Single
        Dim mxv As Single
        Dim mxw As Single
        Dim mxx As Single
        Dim mxy As Single
        Dim mxz As Single
        Dim mya As Single
        Dim myb As Single
    End Structure
    ''' <summary>
    ''' 32 bytes made only of eight Integers, with no floating-point fields.
    ''' </summary>
    Private Structure agv
        Dim pfh As Integer
        Dim pfi As Integer
        Dim pfj As Integer
        Dim pfk As Integer
        Dim pfl As Integer
        Dim pfm As Integer
        Dim pfn As Integer
        Dim pfo As Integer
    End Structure
    ''' <summary>
    ''' 156 bytes. Eight Integers, including an inline pair, are followed by nine Singles, then
    ''' inline arrays of 5 and 17 Integers: (8 + 9 + 5 + 17) × 4.
    ''' </summary>
    Private Structure nz
        Dim hyq As Integer
        Dim hyr As Integer
        Dim hys As Integer
        Dim hyt As Integer
        Dim hyu As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Dim hyv() As Integer
        Dim hyw As Integer
        Dim hyx As Single
        Dim hyy As Single
        Dim hyz As Single
        Dim hza As Single
        Dim hzb As Single
        Dim hzc As Single
        Dim hzd As Single
        Dim hze As Single
        Dim hzf As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Dim hzg() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Dim hzh() As Integer
    End Structure
    Private Structure pw
        Dim iqz As Integer
        Dim ira As Integer
        Dim irb As Integer
        Dim irc As Single
        Dim ird As Single
        Dim ire As Single
        Dim irf As Single
        Dim irg As Single
        Dim irh As Single
        Dim iri As Single
        Dim irj As Single
        Dim irk As Single
        Dim irl As Single
    End Structure
    ''' <summary>
    ''' 40 bytes: two Integers, an inline pair of Integers, two Singles and four inline Singles.
    ''' </summary>
    Private Structure afe
        Dim orp As Integer
        Dim orq As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Dim orr() As Integer
        Dim ors As Single
        Dim ort As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Dim oru() As Single
    End Structure
    ''' <summary>
    ''' 16 bytes of four Integers.
    ''' </summary>
    Private Structure akl
        Dim qym As Integer
        Dim qyn As Integer
        Dim qyo As Integer
        Dim qyp As Integer
    End Structure
    ''' <summary>
    ''' 140 bytes. The first nine Integers include two inline triples, and 26 Singles follow them.
    ''' </summary>
    Private Structure ub
        Dim kal As Integer
        Dim kam As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Dim kan() As Integer
        Dim kao As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Dim kap() As Integer
        Dim kaq As Single
        Dim kar As Single
        Dim kas As Single
        Dim kat As Single
        Dim kau As Single
        Dim kav As Single
        Dim kaw As Single
        Dim kax As Single
        Dim kay As Single
        Dim kaz As Single
        Dim kba As Single
        Dim kbb As Single
        Dim kbc As Single
        Dim kbd As Single
        Dim kbe As Single
        Dim kbf As Single
        Dim kbg As Single
        Dim kbh As Single
        Dim kbi As Single
        Dim kbj As Single
        Dim kbk As Single
        Dim kbl As Single
        Dim kbm As Single
        Dim kbn As Single
        Dim kbo As Single
        Dim kbp As Single
    End Structure
    ''' <summary>
    ''' 104 bytes. The Integer jdo sits at byte offset 84, after 16 bytes of Integers and 68 bytes
    ''' of Singles. It interrupts the run of Singles, so that slot must not be read as a Single.
    ''' </summary>
    Private Structure rf
        Dim jct As Integer
        Dim jcu As Integer
        Dim jcv As Integer
        Dim jcw As Integer
        Dim jcx As Single
        Dim jcy As Single
        Dim jcz As Single
        Dim jda As Single
        Dim jdb As Single
        Dim jdc As Single
        Dim jdd As Single
        Dim jde As Single
        Dim jdf As Single
        Dim jdg As Single
        Dim jdh As Single
        Dim jdi As Single
        Dim jdj As Single
        Dim jdk As Single
        Dim jdl As Single
        Dim jdm As Single
        Dim jdn As Single
        Dim jdo As Integer
        Dim jdp As Single
        Dim jdq As Single
        Dim jdr As Single
        Dim jds As Single
    End Structure
    Private Structure pp
        Dim imp As Integer
        Dim imq As Integer
        Dim imr As Integer
        Dim ims As Single
        Dim imt As Single
        Dim imu As Single
        Dim imv As Single
        Dim imw As Single
        Dim imx As Single
        Dim imy As Single
        Dim imz As Single
        Dim ina As Single
        Dim inb As Single
        Dim inc As Single
        Dim ine As Single
        Dim inf As Single
        Dim ing As Single
    End Structure
    ''' <summary>
    ''' 116 bytes. Four Integers, counting the inline pair, come first, then 3 + 18 + 3 Singles. The
    ''' closing Integer oyd sits at offset 112.
    ''' </summary>
    Private Structure afv
        Dim oxg As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Dim oxh() As Integer
        Dim oxi As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Dim oxj() As Single
        Dim oxk As Single
        Dim oxl As Single
        Dim oxm As Single
        Dim oxn As Single
        Dim oxo As Single
        Dim oxp As Single
        Dim oxq As Single
        Dim oxr As Single
        Dim oxs As Single
        Dim oxt As Single
        Dim oxu As Single
        Dim oxv As Single
        Dim oxw As Single
        Dim oxx As Single
        Dim oxy As Single
        Dim oxz As Single
        Dim oya As Single
        Dim oyb As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Dim oyc() As Single
        Dim oyd As Integer
    End Structure
    ''' <summary>
    ''' 16 bytes: one Integer and three Singles.
    ''' </summary>
    Private Structure afc
        Dim ora As Integer
        Dim orb As Single
        Dim orc As Single
        Dim ord As Single
    End Structure
    ''' <summary>
    ''' 12 bytes: one Integer and two Singles.
    ''' </summary>
    Private Structure afk
        Dim ouv As Integer
        Dim ouw As Single
        Dim oux As Single
    End Structure
    ''' <summary>
    ''' 28 bytes: one Integer and six Singles.
    ''' </summary>
    Private Structure mx
        Dim huh As Integer
        Dim hui As Single
        Dim huj As Single
        Dim huk As Single
        Dim hul As Single
        Dim hum As Single
        Dim hun As Single
    End Structure
    ''' <summary>
    ''' 32 bytes: three Integers and five Singles.
    ''' </summary>
    Private Structure ahh
        Dim pkr As Integer
        Dim pks As Integer
        Dim pkt As Integer
        Dim pku As Single
        Dim pkv As Single
        Dim pkw As Single
        Dim pkx As Single
        Dim pky As Single
    End Structure
    ''' <summary>
    ''' 776 bytes: two Integers and 192 inline Singles, 194 × 4.
    ''' </summary>
    Private Structure yl
        Dim llt As Integer
        Dim llu As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=192)>
        Dim llv() As Single
    End Structure
    Private Structure adq
        Dim nsb As Integer
        Dim nsc As Integer
        Dim nsd As Single
        Dim nse As Single
        Dim nsf As Single
        Dim nsg As Single
        Dim nsh As Single
        Dim nsi As Single
        Dim nsj As Single
        Dim nsk As Single
        Dim nsl As Single
        Dim nsm As Single
        Dim nsn As Single
        Dim nso As Single
        Dim nsp As Single
    End Structure
    Private Structure pe
        Dim iis As Integer
        Dim iit As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
        Dim iiu() As Double
    End Structure
    ''' <summary>
    ''' 156 bytes: one Integer and then 38 Singles in a single run.
    ''' </summary>
    Private Structure ada
        Dim ngd As Integer
        Dim nge As Single
        Dim ngf As Single
        Dim ngg As Single
        Dim ngh As Single
        Dim ngi As Single
        Dim ngj As Single
        Dim ngk As Single
        Dim ngl As Single
        Dim ngm As Single
        Dim ngn As Single
        Dim ngo As Single
        Dim ngp As Single
        Dim ngq As Single
        Dim ngr As Single
        Dim ngs As Single
        Dim ngt As Single
        Dim ngu As Single
        Dim ngv As Single
        Dim ngw As Single
        Dim ngx As Single
        Dim ngy As Single
        Dim ngz As Single
        Dim nha As Single
        Dim nhb As Single
        Dim nhc As Single
        Dim nhd As Single
        Dim nhe As Single
        Dim nhf As Single
        Dim nhg As Single
        Dim nhh As Single
        Dim nhi As Single
        Dim nhj As Single
        Dim nhk As Single
        Dim nhl As Single
        Dim nhm As Single
        Dim nhn As Single
        Dim nho As Single
        Dim nhp As Single
    End Structure
    Private Structure adu
        Dim nuc As Integer
        Dim nud As Integer
        Dim nue As Single
        Dim nuf As Single
        Dim nug As Single
        Dim nuh As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Dim nui() As Single
    End Structure
    ''' <summary>
    ''' 100 bytes: eight Integers followed by 17 inline Integers.
    ''' </summary>
    Private Structure zb
        Dim lqi As Integer
        Dim lqj As Integer
        Dim lqk As Integer
        Dim lql As Integer
        Dim lqm As Integer
        Dim lqn As Integer
        Dim lqo As Integer
        Dim lqp As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Dim lqq() As Integer
    End Structure
    ''' <summary>
    ''' 32 bytes: two Integers and six Singles.
    ''' </summary>
    Private Structure acp
        Dim mvv As Integer
        Dim mvw As Integer
        Dim mvx As Single
        Dim mvy As Single
        Dim mvz As Single
        Dim mwa As Single
        Dim mwb As Single
        Dim mwc As Single
    End Structure
    ''' <summary>
    ''' 88 bytes: four Integers, one Single, then 17 inline Integers.
    ''' </summary>
    Private Structure akp
        Dim qzv As Integer
        Dim qzw As Integer
        Dim qzx As Integer
        Dim qzy As Integer
        Dim qzz As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Dim raa() As Integer
    End Structure
    ''' <summary>
    ''' 48 bytes of Integers only: three scalars, three inline pairs and three more scalars.
    ''' </summary>
    Private Structure kq
        Dim hbv As Integer
        Dim hbw As Integer
        Dim hbx As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Dim hby() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Dim hbz() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Dim hca() As Integer
        Dim hcb As Integer
        Dim hcc As Integer
        Dim hcd As Integer
    End Structure
    ''' <summary>
    ''' Two Integers followed by 15 inline elements of another structure. The marshaller expands
    ''' each element in place, so the total is 8 bytes plus 15 times that element's own size, and
    ''' any change to the element type resizes this structure.
    ''' </summary>
    Private Structure zs
        Dim lvq As Integer
        Dim lvr As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=15)>
        Dim lvs() As zr
    End Structure
    Private Structure afm
        Dim ovd As Integer
        Dim ove As Integer
        Dim ovf As Single
        Dim ovg As Single
    End Structure
    ''' <summary>
    ''' 104 bytes. Eleven Integers, with an inline pair and an inline four, are followed by twelve
    ''' Singles and an inline triple of Singles.
    ''' </summary>
    Private Structure yg
        Dim lje As Integer
        Dim ljf As Integer
        Dim ljg As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Dim ljh() As Integer
        Dim lji As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Dim ljj() As Integer
        Dim ljk As Integer
        Dim ljl As Single
        Dim ljm As Single
        Dim ljn As Single
        Dim ljo As Single
        Dim ljp As Single
        Dim ljq As Single
        Dim ljr As Single
        Dim ljs As Single
        Dim ljt As Single
        Dim lju As Single
        Dim ljv As Single
        Dim ljw As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Dim ljx() As Single
    End Structure
    Private Structure ady
        Dim nwb As Integer
        Dim nwc As Integer
        Dim nwd As Single
        Dim nwe As Single
        Dim nwf As Single
        Dim nwg As Single
        Dim nwh As Single
        Dim nwi As Single
        Dim nwj As Single
        Dim nwk As Single
        Dim nwl As Single
        Dim nwm As Single
        Dim nwn As Single
        Dim nwo As Single
        Dim nwp As Single
        Dim nwq As Single
        Dim nwr As Single
        Dim nws As Single
    End Structure
    Private Structure adh
        Dim noe As Integer
        Dim nof As Integer
        Dim nog As Integer
        Dim noh As Single
        Dim noi As Single
        Dim noj As Single
        Dim nok As Single
        Dim nol As Single
        Dim nom As Single
        Dim non As Single
        Dim noo As Single
        Dim nop As Single
        Dim noq As Single
    End Structure
    ''' <summary>
    ''' 8 bytes made of two Integers.
    ''' </summary>
    Private Structure wv
        Dim kxs As Integer
        Dim kxt As Integer
    End Structure
    Private Structure adk
        Dim npu As Integer
        Dim npv As Integer
        Dim npw As Single
        Dim npx As Single
        Dim npy As Single
        Dim npz As Single
        Dim nqa As Single
        Dim nqb As Single
        Dim nqc As Single
        Dim nqd As Single
        Dim nqe As Single
        Dim nqf As Single
        Dim nqg As Single
        Dim nqh As Single
        Dim nqi As Single
    End Structure
    ''' <summary>
    ''' 48 bytes: two Integers and ten Singles.
    ''' </summary>
    Private Structure xl
        Dim laj As Integer
        Dim lak As Integer
        Dim lal As Single
        Dim lan As Single
        Dim lao As Single
        Dim lap As Single
        Dim laq As Single
        Dim lar As Single
        Dim las As Single
        Dim lau As Single
        Dim lav As Single
        Dim lax As Single
    End Structure
    ''' <summary>
    ''' 20 bytes: three Integers and two Singles.
    ''' </summary>
    Private Structure ahj
        Dim plf As Integer
        Dim plg As Integer
        Dim plh As Integer
        Dim pli As Single
        Dim plj As Single
    End Structure
    Private Structure adx
        Dim nvj As Integer
        Dim nvk As Integer
        Dim nvl As Single
        Dim nvm As Single
        Dim nvn As Single
        Dim nvo As Single
        Dim nvp As Single
        Dim nvq As Single
        Dim nvr As Single
        Dim nvs As Single
        Dim nvt As Single
        Dim nvu As Single
        Dim nvv As Single
        Dim nvw As Single
        Dim nvx As Single
        Dim nvy As Single
        Dim nvz As Single
        Dim nwa As Single
    End Structure
    ''' <summary>
    ''' 324 bytes: one Integer and two parallel inline arrays of 40 Singles each. Index i in the
    ''' first array lines up with index i in the second only by position.
    ''' </summary>
    Private Structure aic
        Dim psl As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=40)>
        Dim psm() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=40)>
        Dim psn() As Single
    End Structure
    ''' <summary>
    ''' 216 bytes: six Integers, 14 inline Singles, one Single, 16 inline Singles, then 17 inline
    ''' Integers.
    ''' </summary>
    Private Structure agd
        Dim paj As Integer
        Dim pak As Integer
        Dim pal As Integer
        Dim pam As Integer
        Dim pan As Integer
        Dim pao As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=14)>
        Dim pap() As Single
        Dim paq As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)>
        Dim par() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Dim pas() As Integer
    End Structure
    ''' <summary>
    ''' 24 bytes: three Integers and three Singles.
    ''' </summary>
    Private Structure qd
        Dim itl As Integer
        Dim itm As Integer
        Dim itn As Integer
        Dim ito As Single
        Dim itp As Single
        Dim itq As Single
    End Structure
    ''' <summary>
    ''' 8232 bytes: nine Integers, counting the inline six, then one Single and 2048 inline Singles.
    ''' The arrays make the structure non-blittable, so each call that passes it by reference copies
    ''' the whole block to native memory and back.
    ''' </summary>
    Private Structure agg
        Dim pbe As Integer
        Dim pbf As Integer
        Dim pbg As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Dim pbh() As Integer
        Dim pbi As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2048)>
        Dim pbj() As Single
    End Structure
    ''' <summary>
    ''' 212 bytes: two Integers, one Single, then inline arrays of 20 and 30 Integers.
    ''' </summary>
    Private Structure aek
        Dim oby As Integer
        Dim obz As Integer
        Dim oca As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)>
        Dim ocb() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)>
        Dim occ() As Integer
    End Structure
    ''' <summary>
    ''' 40 bytes: three Integers, three inline Singles and four inline Integers.
    ''' </summary>
    Private Structure li
        Dim hfc As Integer
        Dim hfd As Integer
        Dim hfe As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Dim hff() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Dim hfg() As Integer
    End Structure
    Private Structure adv
        Dim nuj As Integer
        Dim nuk As Integer
        Dim nul As Single
        Dim nun As Single
        Dim nuo As Single
        Dim nup As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Dim nuq() As Single
    End Structure
    Private Structure po
        Dim ily As Integer
        Dim ilz As Integer
        Dim ima As Integer
        Dim imb As Single
        Dim imc As Single
        Dim imd As Single
        Dim ime As Single
        Dim imf As Single
        Dim img As Single
        Dim imh As Single
        Dim imi As Single
        Dim imj As Single
        Dim imk As Single
        Dim iml As Single
        Dim imm As Single
        Dim imn As Single
        Dim imo As Single
    End Structure
    Private Structure ok
        Dim idm As Integer
        Dim idn As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
        Dim ido() As Double
    End Structure
    ''' <summary>
    ''' 136 bytes. One Integer and ten Singles come first, then an inline triple of Integers, three
    ''' Singles and 17 inline Integers.
    ''' </summary>
    Private Structure vd
        Dim kni As Integer
        Dim knj As Single
        Dim knk As Single
        Dim knl As Single
        Dim knm As Single
        Dim knn As Single
        Dim kno As Single
        Dim knp As Single
        Dim knq As Single
        Dim knr As Single
        Dim kns As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Dim knt() As Integer
        Dim knu As Single
        Dim knv As Single
        Dim knw As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Dim knx() As Integer
    End Structure
    Private Structure afn
        Dim ovh As Integer
        Dim ovi As Integer
        Dim ovj As Single
        Dim ovk As Single
    End Structure
    ''' <summary>
    ''' 128 bytes: one Integer, four Singles, then three inline arrays of 9 Singles each, (1 + 4 +
    ''' 27) × 4.
    ''' </summary>
    Private Structure akk
        Dim qye As Integer
        Dim qyf As Single
        Dim qyg As Single
        Dim qyh As Single
        Dim qyi As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Dim qyj() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Dim qyk() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Dim qyl() As Single
    End Structure
    ''' <summary>
    ''' Module-level string shared by every part of the partial module. It holds Nothing until some
    ''' code assigns it.
    ''' </summary>
    Private gzf As String
    ''' <summary>
    ''' Declare passes strings as ANSI by default. A ByRef String is marshalled so the native side
    ''' can write into it and the change is copied back into the variable. p1 goes by value, since
    ''' VB parameters default to ByVal. The DLL is found by the Windows search path on first call,
    ''' and a missing file or export raises DllNotFoundException or EntryPointNotFoundException
    ''' then.
    ''' </summary>
    Private Declare Function sof_cdb_init Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_init" (ByRef p0 As String, p1 As Integer) As Integer
    ''' <summary>
    ''' Takes an Integer by value and returns an Integer. The return value is the only result the
    ''' caller receives.
    ''' </summary>
    Private Declare Function sof_cdb_status Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_status" (p0 As Integer) As Integer
    ''' <summary>
    ''' Same by-value Integer in, Integer out shape as the binding above. Nothing is passed by
    ''' reference, so no argument is changed by the call.
    ''' </summary>
    Private Declare Function sof_cdb_close Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_close" (p0 As Integer) As Integer
    Private Declare Function sof_cdb_flush Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_flush" (p0 As Integer) As Integer
    ''' <summary>
    ''' This is one of several bindings to the single export VB_sof_cdb_get, and the bindings differ
    ''' only in the structure type of p3. Callers can therefore read into a typed layout without
    ''' pointer handling. p3 and p4 are ByRef, so the native routine can fill the structure and
    ''' change the Integer, and both are copied back after the call returns.
    ''' </summary>
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.sFEDER, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.lt, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.qg, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.ql, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.aca, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.ace, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.xu, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.acx, ByRef p4 As Integer, p5 As Integer) As Integer
    ''' <summary>
    ''' Public, unlike every other binding here, so code outside this module can call it. Index goes
    ''' by value, while kwh and kwl are ByRef Integers the native side writes. As a Sub it has no
    ''' return value to check.
    ''' </summary>
    Public Declare Sub sof_cdb_kenq Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_kenq" (Index As Integer, ByRef kwh As Integer, ByRef kwl As Integer, req As Integer)
    ''' <summary>
    ''' The remaining get bindings follow the same pattern. The binding enforces no size, so the
    ''' structure passed must match the layout the native routine writes for the requested entry.
    ''' </summary>
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.td, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.ts, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.tv, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.ua, ByRef p4 As Integer, p5 As Integer) As Integer
    Private Declare Function sof_cdb_get Lib "sof_cdb_w-2022.dll" Alias "VB_sof_cdb_get" (p0 As Integer, p1 As Integer, p2 As Integer, ByRef p3 As Import_Sofistik.te, ByRef p4 As Integer, p5 As Integer) As Integer

End Module
