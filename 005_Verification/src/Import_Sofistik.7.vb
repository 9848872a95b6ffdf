' Declares private value types that mirror fixed-size binary records field for field, so a block
' of bytes can be mapped onto one structure in a single step. Visual Basic structures default to
' sequential layout, and Integer and Single each take 4 bytes. A field's byte offset is therefore
' 4 times the number of 4-byte values before it, and arrays marked MarshalAs ByValArray sit inline
' with exactly SizeConst elements. Only field order, type and array length define a layout; names
' play no part. Renaming is harmless, but inserting, removing, reordering or retyping a field
' shifts or corrupts every later value.
Partial Public Module Import_Sofistik

#Region "Structs"
	''' <summary>
	''' Takes 136 bytes: one Integer, seven Singles from offset 4, a 9-Single block from offset
	''' 32 and a 17-Integer block from offset 68.
	''' </summary>
	Private Structure vc
#Disable Warning IDE1006 ' Benennungsstile
		Dim kmy As Integer ' MAT object class
		Dim kmz As Single ' concrete compressive strength
		Dim kna As Single ' density of concrete
		Dim knb As Single ' coefficient of thermal expansion
		Dim knc As Single ' modulus of elasticity
		Dim knd As Single
		Dim kne As Single
		Dim knf As Single
		''' <summary>
		''' The interop marshaler uses SizeConst only when it converts the record. Reading
		''' creates a new array of exactly 9 elements. In a structure declared with Dim alone,
		''' the managed field stays Nothing until it is filled.
		''' </summary>
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim kng() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=17)>
		Dim knh() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Starts with one Integer followed by 15 aig records laid inline, so its size is 4 plus 15
	''' times the size of aig.
	''' </summary>
	Private Structure aih
#Disable Warning IDE1006 ' Benennungsstile
		Dim pwz As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=15)>
		Dim pxa() As Import_Sofistik.aig
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 20 bytes: four Integers at offsets 0 to 12, then one Single at 16. afs and ace
	''' have exactly the same shape.
	''' </summary>
	Private Structure zr
#Disable Warning IDE1006 ' Benennungsstile
		Dim lvl As Integer
		Dim lvm As Integer
		Dim lvn As Integer
		Dim lvo As Integer
		Dim lvp As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 32 bytes: an Integer, a Single, then two 3-Single arrays at offsets 8 and 20. RAGR1
	''' has an identical layout.
	''' </summary>
	Private Structure nj
#Disable Warning IDE1006 ' Benennungsstile
		Dim hwh As Integer
		Dim hwi As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim hwj() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim hwk() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SPColParam"
	''' <summary>
	''' Takes 1032 bytes: two Integers, then 256 Singles starting at offset 8.
	''' </summary>
	Private Structure ng
#Disable Warning IDE1006 ' Benennungsstile
		Dim hwa As Integer
		Dim hwb As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=256)>
		Dim hwc() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 160 bytes: one Integer, then 39 Singles declared one by one. The n-th Single sits
	''' at offset 4n, so the last one, omi, is at 156. SBaseSoilLayer and STEXT share this shape.
	''' </summary>
	Private Structure aey
#Disable Warning IDE1006 ' Benennungsstile
		Dim okv As Integer
		Dim okw As Single
		Dim okx As Single
		Dim oky As Single
		Dim okz As Single
		Dim ola As Single
		Dim olb As Single
		Dim olc As Single
		Dim old As Single
		Dim ole As Single
		Dim olf As Single
		Dim olg As Single
		Dim olh As Single
		Dim oli As Single
		Dim olj As Single
		Dim olk As Single
		Dim oll As Single
		Dim olm As Single
		Dim oln As Single
		Dim olo As Single
		Dim olp As Single
		Dim olq As Single
		Dim olr As Single
		Dim ols As Single
		Dim olt As Single
		Dim olu As Single
		Dim olv As Single
		Dim olw As Single
		Dim olx As Single
		Dim oly As Single
		Dim olz As Single
		Dim oma As Single
		Dim omb As Single
		Dim omc As Single
		Dim omd As Single
		Dim ome As Single
		Dim omf As Single
		Dim omg As Single
		Dim omh As Single
		Dim omi As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "CONCRETE"
	''' <summary>
	''' Takes 156 bytes: ten scalar Integers fill offsets 0 to 36, twelve Singles start at 40
	''' and seventeen Integers start at 88.
	''' </summary>
	Private Structure abm
#Disable Warning IDE1006 ' Benennungsstile
		Dim mju As Integer
		Dim mjv As Integer
		Dim mjw As Integer
		Dim mjx As Integer
		Dim mjy As Integer
		Dim mjz As Integer
		Dim mka As Integer
		Dim mkb As Integer
		Dim mkc As Integer
		Dim mkd As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=12)>
		Dim mke() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=17)>
		Dim mkf() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "REINFORCEMENT"
	''' <summary>
	''' Takes 32 bytes: one Integer followed by seven Singles.
	''' </summary>
	Private Structure us
#Disable Warning IDE1006 ' Benennungsstile
		Dim kkg As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=7)>
		Dim kkh() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "REINFORCEMENT"
	''' <summary>
	''' Takes 128 bytes, all Integer: one scalar plus 31 in the inline array.
	''' </summary>
	Private Structure qx
#Disable Warning IDE1006 ' Benennungsstile
		Dim jbb As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=31)>
		Dim jbc() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "LOAD"

	''' <summary>
	''' Takes 72 bytes: two Integers, then Single arrays of 3, 6 and 7 elements at offsets 8, 20
	''' and 44.
	''' </summary>
	Private Structure afz
#Disable Warning IDE1006 ' Benennungsstile
		Dim ozt As Integer
		Dim ozu As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim ozv() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=6)>
		Dim ozw() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=7)>
		Dim ozx() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 40 bytes: four Integers at 0 to 12, then six Singles at 16 to 36.
	''' </summary>
	Private Structure sk
#Disable Warning IDE1006 ' Benennungsstile
		Dim jqo As Integer
		Dim jqp As Integer
		Dim jqq As Integer
		Dim jqr As Integer
		Dim jqs As Single
		Dim jqt As Single
		Dim jqu As Single
		Dim jqv As Single
		Dim jqw As Single
		Dim jqx As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 140 bytes: three Integers, then 32 Singles from offset 12.
	''' </summary>
	Private Structure mo
#Disable Warning IDE1006 ' Benennungsstile
		Dim hrg As Integer
		Dim hrh As Integer
		Dim hri As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=32)>
		Dim hrj() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "SBaseSoilSpring"
	''' <summary>
	''' Takes 116 bytes: two Integers, then 27 Singles. SLINT has the same shape.
	''' </summary>
	Private Structure SBaseSoilSpring
#Disable Warning IDE1006 ' Benennungsstile
		Dim nxf As Integer ' object class
		Dim nxg As Integer
		Dim nxh As Single
		Dim nxi As Single
		Dim nxj As Single
		Dim nxk As Single
		Dim nxl As Single
		Dim nxm As Single
		Dim nxn As Single
		Dim nxo As Single
		Dim nxp As Single
		Dim nxq As Single
		Dim nxr As Single
		Dim nxs As Single
		Dim nxt As Single
		Dim nxu As Single
		Dim nxv As Single
		Dim nxw As Single
		Dim nxx As Single
		Dim nxy As Single
		Dim nxz As Single
		Dim nya As Single
		Dim nyb As Single
		Dim nyc As Single
		Dim nyd As Single
		Dim nye As Single
		Dim nyf As Single
		Dim nyg As Single
		Dim nyh As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "SBaseSoilLayer"
	''' <summary>
	''' Takes 160 bytes: one Integer, then 39 Singles. This is the same layout as aey and STEXT,
	''' although the three are kept as separate types.
	''' </summary>
	Private Structure SBaseSoilLayer
#Disable Warning IDE1006 ' Benennungsstile
		Dim oer As Integer ' object class
		Dim oes As Single
		Dim oet As Single
		Dim oeu As Single
		Dim oev As Single
		Dim oew As Single
		Dim oex As Single
		Dim oey As Single
		Dim oez As Single
		Dim ofa As Single
		Dim ofb As Single
		Dim ofc As Single
		Dim ofd As Single
		Dim ofe As Single
		Dim off As Single
		Dim ofg As Single
		Dim ofh As Single
		Dim ofi As Single
		Dim ofj As Single
		Dim ofk As Single
		Dim ofl As Single
		Dim ofm As Single
		Dim ofn As Single
		Dim ofo As Single
		Dim ofp As Single
		Dim ofq As Single
		Dim ofr As Single
		Dim ofs As Single
		Dim oft As Single
		Dim ofu As Single
		Dim ofv As Single
		Dim ofw As Single
		Dim ofx As Single
		Dim ofy As Single
		Dim ofz As Single
		Dim oga As Single
		Dim ogb As Single
		Dim ogc As Single
		Dim ogd As Single
		Dim oge As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "SBaseSoilLoad"
	''' <summary>
	''' Takes 32 bytes: one Integer, then seven Singles. xg and agj share this layout.
	''' </summary>
	Private Structure SBaseSoilLoad
#Disable Warning IDE1006 ' Benennungsstile
		Dim ovz As Integer ' object class
		Dim owa As Single
		Dim owb As Single
		Dim owc As Single
		Dim owd As Single
		Dim owe As Single
		Dim owf As Single
		Dim owg As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "RPNT1"
	''' <summary>
	''' Takes 12 bytes and consists of three Integers only.
	''' </summary>
	Private Structure RPNT1
#Disable Warning IDE1006 ' Benennungsstile
		Dim hfk As Integer ' class
		Dim hfl As Integer ' category
		Dim hfm As Integer ' type
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "RAGR1"
	''' <summary>
	''' Its layout is identical to nj: 32 bytes made of an Integer, a Single and two 3-Single
	''' arrays.
	''' </summary>
	Private Structure RAGR1
#Disable Warning IDE1006 ' Benennungsstile
		Dim hwl As Integer
		Dim hwm As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim hwn() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim hwo() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "RROLL2"
	''' <summary>
	''' Takes 16 bytes: two Integers, then two Singles.
	''' </summary>
	Private Structure RROLL2
#Disable Warning IDE1006 ' Benennungsstile
		Dim hve As Integer
		Dim hvf As Integer
		Dim hvg As Single
		Dim hvh As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SPColBase"
	''' <summary>
	''' Takes 140 bytes: three Integers and fourteen scalar Singles fill offsets 0 to 64, and
	''' the 18-Single array starts at 68.
	''' </summary>
	Private Structure SPColBase
#Disable Warning IDE1006 ' Benennungsstile
		Dim hhp As Integer
		Dim hhq As Integer
		Dim hhr As Integer
		Dim hhs As Single
		Dim hht As Single
		Dim hhu As Single
		Dim hhv As Single
		Dim hhw As Single
		Dim hhx As Single
		Dim hhy As Single
		Dim hhz As Single
		Dim hia As Single
		Dim hib As Single
		Dim hic As Single
		Dim hid As Single
		Dim hie As Single
		Dim hif As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=18)>
		Dim hig() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SStrand"
	''' <summary>
	''' Takes 28 bytes: one Integer, then six Singles. ow has the same size but a different mix
	''' of types, so the two cannot be swapped.
	''' </summary>
	Private Structure aiv
#Disable Warning IDE1006 ' Benennungsstile
		Dim qcj As Integer
		Dim qck As Single
		Dim qcl As Single
		Dim qcm As Single
		Dim qcn As Single
		Dim qco As Single
		Dim qcp As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 20 bytes, with the same shape as zr and ace: four Integers, then a Single.
	''' </summary>
	Private Structure afs
#Disable Warning IDE1006 ' Benennungsstile
		Dim owv As Integer
		Dim oww As Integer
		Dim owx As Integer
		Dim owy As Integer
		Dim owz As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 44 bytes: four Integers, then seven Singles.
	''' </summary>
	Private Structure pm
#Disable Warning IDE1006 ' Benennungsstile
		Dim ili As Integer
		Dim ilj As Integer
		Dim ilk As Integer
		Dim ill As Integer
		Dim ilm As Single
		Dim iln As Single
		Dim ilo As Single
		Dim ilp As Single
		Dim ilq As Single
		Dim ilr As Single
		Dim ils As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 732 bytes. Four Integers come first, then Integer arrays at 16 and 32, Single
	''' arrays of 32 and 7 elements at 64 and 192, and 128 Integers from 220.
	''' </summary>
	Private Structure tg
#Disable Warning IDE1006 ' Benennungsstile
		Dim jvw As Integer
		Dim jvx As Integer
		Dim jvy As Integer
		Dim jvz As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=4)>
		Dim jwa() As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=8)>
		Dim jwb() As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=32)>
		Dim jwc() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=7)>
		Dim jwd() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=128)>
		Dim jwe() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "CPTTEndPeak"
	''' <summary>
	''' Takes 52 bytes: three Integers, then ten Singles from offset 12.
	''' </summary>
	Private Structure CPTTEndPeak
#Disable Warning IDE1006 ' Benennungsstile
		Dim hqh As Integer
		Dim hqi As Integer
		Dim hqj As Integer
		Dim hqk As Single
		Dim hql As Single
		Dim hqm As Single
		Dim hqn As Single
		Dim hqo As Single
		Dim hqp As Single
		Dim hqq As Single
		Dim hqr As Single
		Dim hqs As Single
		Dim hqt As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

	''' <summary>
	''' Takes 28 bytes: three Integers, then four Singles from offset 12.
	''' </summary>
	Private Structure ow
#Disable Warning IDE1006 ' Benennungsstile
		Dim igq As Integer
		Dim igr As Integer
		Dim igs As Integer
		Dim igt As Single
		Dim igu As Single
		Dim igv As Single
		Dim igw As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 264 bytes, all Integer: two scalars, then 64 array elements from offset 8.
	''' </summary>
	Private Structure ln
#Disable Warning IDE1006 ' Benennungsstile
		Dim hgg As Integer
		Dim hgh As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=64)>
		Dim hgi() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 32 bytes: two Integers, then six Singles. STPOI has an identical layout.
	''' </summary>
	Private Structure xj
#Disable Warning IDE1006 ' Benennungsstile
		Dim kzp As Integer
		Dim kzq As Integer
		Dim kzr As Single
		Dim kzs As Single
		Dim kzt As Single
		Dim kzu As Single
		Dim kzv As Single
		Dim kzw As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 68 bytes: four Integers, then thirteen Singles from offset 16.
	''' </summary>
	Private Structure rs
#Disable Warning IDE1006 ' Benennungsstile
		Dim jkj As Integer
		Dim jkk As Integer
		Dim jkl As Integer
		Dim jkm As Integer
		Dim jkn As Single
		Dim jko As Single
		Dim jkp As Single
		Dim jkq As Single
		Dim jkr As Single
		Dim jks As Single
		Dim jkt As Single
		Dim jku As Single
		Dim jkv As Single
		Dim jkw As Single
		Dim jkx As Single
		Dim jky As Single
		Dim jkz As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 4108 bytes: three scalar Integers, a 4-Integer array at 12, then 1020 Singles from
	''' offset 28. This makes it the second largest record here.
	''' </summary>
	Private Structure lq
#Disable Warning IDE1006 ' Benennungsstile
		Dim hgp As Integer
		Dim hgq As Integer
		Dim hgr As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=4)>
		Dim hgs() As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=1020)>
		Dim hgt() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 24 bytes: two Integers, then four Singles.
	''' </summary>
	Private Structure zk
#Disable Warning IDE1006 ' Benennungsstile
		Dim lry As Integer
		Dim lrz As Integer
		Dim lsa As Single
		Dim lsb As Single
		Dim lsc As Single
		Dim lsd As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Holds five Integers, an 8-Integer array at 20 and a Single at 52. 31 su records follow
	''' from offset 56, so the total size is 56 plus 31 times the size of su.
	''' </summary>
	Private Structure sv
#Disable Warning IDE1006 ' Benennungsstile
		Dim jsr As Integer
		Dim jss As Integer
		Dim jst As Integer
		Dim jsu As Integer
		Dim jsv As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=8)>
		Dim jsw() As Integer
		Dim jsx As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=31)>
		Dim jsy() As Import_Sofistik.su
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Opens with one Integer and six Singles (28 bytes), followed by 8 aka records. Fifteen
	''' 9-Single arrays follow and add 540 bytes, so every offset after qut depends on the size
	''' of aka.
	''' </summary>
	Private Structure akb
#Disable Warning IDE1006 ' Benennungsstile
		Dim qum As Integer
		Dim qun As Single
		Dim quo As Single
		Dim qup As Single
		Dim quq As Single
		Dim qur As Single
		Dim qus As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=8)>
		Dim qut() As Import_Sofistik.aka
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim quu() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim quv() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim quw() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qux() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim quy() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim quz() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qva() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qvb() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qvc() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qvd() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qve() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qvf() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qvg() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qvh() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim qvi() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#Region "Modifier"
	''' <summary>
	''' Takes 44 bytes. Integers sit at offsets 0 and 24 (kmi) and all other fields are Single.
	''' Reading kmi as a Single would scramble its value. va has exactly this shape.
	''' </summary>
	Private Structure uz
#Disable Warning IDE1006 ' Benennungsstile
		Dim kmc As Integer
		Dim kmd As Single
		Dim kme As Single
		Dim kmf As Single
		Dim kmg As Single
		Dim kmh As Single
		''' <summary>
		''' This second Integer breaks the run of Singles; its position and type must stay as
		''' they are for the following four Singles to land at 28 to 40.
		''' </summary>
		Dim kmi As Integer
		Dim kmj As Single
		Dim kmk As Single
		Dim kml As Single
		Dim kmm As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "STEXT"
	''' <summary>
	''' Takes 160 bytes: one Integer, then 39 Singles, the same shape as aey and SBaseSoilLayer.
	''' </summary>
	Private Structure STEXT
#Disable Warning IDE1006 ' Benennungsstile
		Dim onx As Integer
		Dim ony As Single
		Dim onz As Single
		Dim ooa As Single
		Dim oob As Single
		Dim ooc As Single
		Dim ood As Single
		Dim ooe As Single
		Dim oof As Single
		Dim oog As Single
		Dim ooh As Single
		Dim ooi As Single
		Dim ooj As Single
		Dim ook As Single
		Dim ool As Single
		Dim oom As Single
		Dim oon As Single
		Dim ooo As Single
		Dim oop As Single
		Dim ooq As Single
		Dim oor As Single
		Dim oos As Single
		Dim oot As Single
		Dim oou As Single
		Dim oov As Single
		Dim oow As Single
		Dim oox As Single
		Dim ooy As Single
		Dim ooz As Single
		Dim opa As Single
		Dim opb As Single
		Dim opc As Single
		Dim opd As Single
		Dim ope As Single
		Dim opf As Single
		Dim opg As Single
		Dim oph As Single
		Dim opi As Single
		Dim opj As Single
		Dim opk As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SLinePDirectLoad"
	''' <summary>
	''' Takes 44 bytes: seven Integers, then four Singles from offset 28.
	''' </summary>
	Private Structure SLinePDirectLoad
#Disable Warning IDE1006 ' Benennungsstile
		Dim kwn As Integer
		Dim kwo As Integer
		Dim kwp As Integer
		Dim kwq As Integer
		Dim kwr As Integer
		Dim kws As Integer
		Dim kwt As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=4)>
		Dim kwu() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "Verbindungsstab"
	''' <summary>
	''' Takes 412 bytes: three Integers, then 100 Singles from offset 12.
	''' </summary>
	Private Structure qp
#Disable Warning IDE1006 ' Benennungsstile
		Dim izl As Integer
		Dim izm As Integer
		Dim izn As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=100)>
		Dim izo() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure
#End Region

#Region "SFaceLineLoad or SLineSurfaceLoad (shared structure for both objects)"
	''' <summary>
	''' Takes 48 bytes: three Integers, then nine Singles from offset 12.
	''' </summary>
	Private Structure sh
#Disable Warning IDE1006 ' Benennungsstile
		Dim joz As Integer
		Dim jpa As Integer
		Dim jpb As Integer
		Dim jpc As Single
		Dim jpd As Single
		Dim jpe As Single
		Dim jpf As Single
		Dim jpg As Single
		Dim jph As Single
		Dim jpi As Single
		Dim jpj As Single
		Dim jpk As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "RREINL1"
	''' <summary>
	''' Takes 136 bytes. Unlike most records here it starts with a Single rather than an
	''' Integer, with 33 Integers following from offset 4.
	''' </summary>
	Private Structure RREINL1
#Disable Warning IDE1006 ' Benennungsstile
		Dim mmq As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=33)>
		Dim mmr() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "Sink"
	''' <summary>
	''' Takes 1036 bytes: two Integers and a Single fill offsets 0 to 8, then 256 Singles start
	''' at 12.
	''' </summary>
	Private Structure aea
#Disable Warning IDE1006 ' Benennungsstile
		Dim nwx As Integer
		Dim nwy As Integer

		Dim nwz As Single

		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=256)>
		Public nxa() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "strrec"
	''' <summary>
	''' Takes exactly 1024 bytes, all Integer: three scalars plus 253 array elements make 256
	''' values.
	''' </summary>
	Private Structure strrec
#Disable Warning IDE1006 ' Benennungsstile
		Dim mdn As Integer
		Dim mdo As Integer
		Dim mdp As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=253)>
		Public mdq() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SOFileC"
	''' <summary>
	''' Takes 40156 bytes, by far the largest record. Six Integers and twelve Singles fill
	''' offsets 0 to 68, and arrays of 16 and 6 Singles start at 72 and 136. The 9999-Single
	''' array starts at 160.
	''' </summary>
	Private Structure SOFileC
#Disable Warning IDE1006 ' Benennungsstile
		Dim mbx As Integer ' object class
		Dim mby As Integer
		Dim mbz As Integer
		Dim mca As Integer
		Dim mcb As Integer
		Dim mcc As Integer
		Dim mcd As Single
		Dim mce As Single
		Dim mcf As Single
		Dim mcg As Single
		Dim mch As Single
		Dim mci As Single
		Dim mcj As Single
		Dim mck As Single
		Dim mcl As Single
		Dim mcm As Single
		Dim mcn As Single
		Dim mco As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=16)>
		Dim mcp() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=6)>
		Dim mcq() As Single
		''' <summary>
		''' With 9999 elements, every marshaled read or write of this record moves the full
		''' 39996-byte block, so any source buffer must supply all 40156 bytes.
		''' </summary>
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9999)>
		Dim mcr() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "FEDGE2"
	''' <summary>
	''' Takes 88 bytes: four Integers, a Single at 16, then 17 Integers from offset 20.
	''' </summary>
	Private Structure FEDGE2
#Disable Warning IDE1006 ' Benennungsstile
		Dim qzp As Integer
		Dim qzq As Integer
		Dim qzr As Integer
		Dim qzs As Integer
		Dim qzt As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=17)>
		Dim qzu() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "STPOI"
	''' <summary>
	''' Its layout is identical to xj: 32 bytes made of two Integers and six Singles.
	''' </summary>
	Private Structure STPOI
#Disable Warning IDE1006 ' Benennungsstile
		Dim lbo As Integer
		Dim lbp As Integer
		Dim lbq As Single
		Dim lbr As Single
		Dim lbs As Single
		Dim lbt As Single
		Dim lbu As Single
		Dim lbv As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "STDL"
	''' <summary>
	''' Takes 100 bytes and holds only Integers: eight scalars plus 17 array elements.
	''' </summary>
	Private Structure STDL
#Disable Warning IDE1006 ' Benennungsstile
		Dim lpz As Integer ' Class
		Dim lqa As Integer
		Dim lqb As Integer
		Dim lqc As Integer
		Dim lqd As Integer
		Dim lqe As Integer
		Dim lqf As Integer
		Dim lqg As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=17)>
		Dim lqh() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "QUAD"
	''' <summary>
	''' Takes 88 bytes, like FEDGE2, but with a different order: six Integers, then sixteen Singles
	''' from offset 24.
	''' </summary>
	Private Structure acl
#Disable Warning IDE1006 ' Benennungsstile
		Dim mtp As Integer ' class
		Dim mtq As Integer
		Dim mtr As Integer
		Dim mts As Integer
		Dim mtt As Integer
		Dim mtu As Integer
		Dim mtv As Single
		Dim mtw As Single
		Dim mtx As Single
		Dim mty As Single
		Dim mtz As Single
		Dim mua As Single
		Dim mub As Single
		Dim muc As Single
		Dim mud As Single
		Dim mue As Single
		Dim muf As Single
		Dim mug As Single
		Dim muh As Single
		Dim mui As Single
		Dim muj As Single
		Dim muk As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

	''' <summary>
	''' Takes 28 bytes: one Integer, then two 3-Single arrays at offsets 4 and 16.
	''' </summary>
	Private Structure agb
#Disable Warning IDE1006 ' Benennungsstile
		Dim pad As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim pae() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim paf() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 52 bytes, all Integer. It begins with a 4-element array instead of a scalar, and
	''' qso and qsp sit at 16 and 20, followed by 7 elements from 24.
	''' </summary>
	Private Structure ajv
#Disable Warning IDE1006 ' Benennungsstile
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=4)>
		Dim qsn() As Integer
		Dim qso As Integer
		Dim qsp As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=7)>
		Dim qsq() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 148 bytes, all Integer: one scalar plus 36 array elements.
	''' </summary>
	Private Structure uc
#Disable Warning IDE1006 ' Benennungsstile
		Dim kbq As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=36)>
		Dim kbr() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 100 bytes: three Integers, five Singles from 12, then 17 Integers from offset 32.
	''' </summary>
	Private Structure akn
#Disable Warning IDE1006 ' Benennungsstile
		Dim qzg As Integer
		Dim qzh As Integer
		Dim qzi As Integer
		Dim qzj As Single
		Dim qzk As Single
		Dim qzl As Single
		Dim qzm As Single
		Dim qzn As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=17)>
		Dim qzo() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 36 bytes. Integers fill offsets 0 to 12, Singles fill 16 to 24, and Integers
	''' resume at 28 and 32.
	''' </summary>
	Private Structure ahc
#Disable Warning IDE1006 ' Benennungsstile
		Dim pit As Integer
		Dim piu As Integer
		Dim piv As Integer
		Dim piw As Integer
		Dim pix As Single
		Dim piy As Single
		Dim piz As Single
		Dim pja As Integer
		Dim pjb As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 20 bytes, with the same shape as zr and afs.
	''' </summary>
	Private Structure ace
#Disable Warning IDE1006 ' Benennungsstile
		Dim mpv As Integer
		Dim mpw As Integer
		Dim mpx As Integer
		Dim mpy As Integer
		Dim mpz As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 32 bytes: one Integer, then seven Singles, like SBaseSoilLoad and agj.
	''' </summary>
	Private Structure xg
#Disable Warning IDE1006 ' Benennungsstile
		Dim kyy As Integer
		Dim kyz As Single
		Dim kza As Single
		Dim kzb As Single
		Dim kzc As Single
		Dim kzd As Single
		Dim kze As Single
		Dim kzf As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 72 bytes: four Integers, then fourteen Singles from offset 16.
	''' </summary>
	Private Structure rq
#Disable Warning IDE1006 ' Benennungsstile
		Dim jja As Integer
		Dim jjb As Integer
		Dim jjc As Integer
		Dim jjd As Integer
		Dim jje As Single
		Dim jjf As Single
		Dim jjg As Single
		Dim jjh As Single
		Dim jji As Single
		Dim jjj As Single
		Dim jjk As Single
		Dim jjl As Single
		Dim jjm As Single
		Dim jjn As Single
		Dim jjo As Single
		Dim jjp As Single
		Dim jjq As Single
		Dim jjr As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#Region "SBITMINT_2"
	''' <summary>
	''' Takes 60 bytes: two Integers, then thirteen Singles from offset 8.
	''' </summary>
	Private Structure SBITMINT_2
#Disable Warning IDE1006 ' Benennungsstile
		Dim nqy As Integer
		Dim nqz As Integer
		Dim nra As Single
		Dim nrb As Single
		Dim nrd As Single
		Dim nre As Single
		Dim nrf As Single
		Dim nrg As Single
		Dim nrh As Single
		Dim nri As Single
		Dim nrj As Single
		Dim nrk As Single
		Dim nrl As Single
		Dim nrm As Single
		Dim nrn As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

	''' <summary>
	''' Takes 156 bytes: one Integer, then 38 Singles.
	''' </summary>
	Private Structure acx
#Disable Warning IDE1006 ' Benennungsstile
		Dim nbm As Integer ' object class
		Dim nbn As Single
		Dim nbo As Single
		Dim nbp As Single
		Dim nbq As Single
		Dim nbr As Single
		Dim nbs As Single
		Dim nbt As Single
		Dim nbu As Single
		Dim nbv As Single
		Dim nbw As Single
		Dim nbx As Single
		Dim nby As Single
		Dim nbz As Single
		Dim nca As Single
		Dim ncb As Single
		Dim ncc As Single
		Dim ncd As Single
		Dim nce As Single
		Dim ncg As Single
		Dim nch As Single
		Dim nci As Single
		Dim ncj As Single
		Dim nck As Single
		Dim ncl As Single
		Dim ncm As Single
		Dim ncn As Single
		Dim nco As Single
		Dim ncp As Single
		Dim ncq As Single
		Dim ncr As Single
		Dim ncs As Single
		Dim nct As Single
		Dim ncu As Single
		Dim ncv As Single
		Dim ncw As Single
		Dim ncx As Single
		Dim ncy As Single
		Dim ncz As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 36 bytes: four Integers, then five Singles; the blank line has no effect on
	''' layout.
	''' </summary>
	Private Structure zu
#Disable Warning IDE1006 ' Benennungsstile
		Dim lwm As Integer ' class
		Dim lwn As Integer
		Dim lwo As Integer
		Dim lwp As Integer

		Dim lwq As Single
		Dim lwr As Single
		Dim lws As Single
		Dim lwt As Single
		Dim lwu As Single

#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 96 bytes: four Integers, then twenty Singles from offset 16.
	''' </summary>
	Private Structure ri
#Disable Warning IDE1006 ' Benennungsstile
		Dim jfa As Integer ' object class
		Dim jfb As Integer
		Dim jfc As Integer
		Dim jfd As Integer

		Dim jfe As Single
		Dim jff As Single
		Dim jfg As Single
		Dim jfh As Single
		Dim jfi As Single
		Dim jfj As Single
		Dim jfk As Single
		Dim jfl As Single
		Dim jfm As Single
		Dim jfn As Single
		Dim jfo As Single
		Dim jfp As Single
		Dim jfq As Single
		Dim jfr As Single
		Dim jfs As Single
		Dim jft As Single
		Dim jfu As Single
		Dim jfv As Single
		Dim jfw As Single
		Dim jfx As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#Region "Layer definition"
	''' <summary>
	''' Takes 80 bytes: three Integers, then seventeen Singles from offset 12.
	''' </summary>
	Private Structure qc
#Disable Warning IDE1006 ' Benennungsstile
		Dim isr As Integer
		Dim iss As Integer
		Dim ist As Integer
		Dim isu As Single
		Dim isv As Single
		Dim isw As Single
		Dim isx As Single
		Dim isy As Single
		Dim isz As Single
		Dim ita As Single
		Dim itb As Single
		Dim itc As Single
		Dim itd As Single
		Dim ite As Single
		Dim itf As Single
		Dim itg As Single
		Dim ith As Single
		Dim iti As Single
		Dim itj As Single
		Dim itk As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SFABE"
	''' <summary>
	''' Takes 76 bytes: six Integers, then thirteen Singles from offset 24.
	''' </summary>
	Private Structure SFABE
#Disable Warning IDE1006 ' Benennungsstile
		Dim lyo As Integer
		Dim lyp As Integer
		Dim lyq As Integer
		Dim lyr As Integer
		Dim lys As Integer
		Dim lyt As Integer
		Dim lyu As Single
		Dim lyv As Single
		Dim lyw As Single
		Dim lyx As Single
		Dim lyy As Single
		Dim lyz As Single
		Dim lza As Single
		Dim lzb As Single
		Dim lzc As Single
		Dim lzd As Single
		Dim lze As Single
		Dim lzf As Single
		Dim lzg As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

	''' <summary>
	''' Takes 44 bytes: two Integers, then nine Singles.
	''' </summary>
	Private Structure adb
#Disable Warning IDE1006 ' Benennungsstile
		Dim nhq As Integer
		Dim nhr As Integer
		Dim nhs As Single
		Dim nht As Single
		Dim nhu As Single
		Dim nhv As Single
		Dim nhw As Single
		Dim nhx As Single
		Dim nhy As Single
		Dim nhz As Single
		Dim nia As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 32 bytes: one Integer, then seven Singles, the same as SBaseSoilLoad and xg.
	''' </summary>
	Private Structure agj
#Disable Warning IDE1006 ' Benennungsstile
		Dim pca As Integer
		Dim pcb As Single
		Dim pcc As Single
		Dim pcd As Single
		Dim pce As Single
		Dim pcf As Single
		Dim pcg As Single
		Dim pch As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Holds three Integers, a 2-Integer array at 12, six Integers at 20 to 40, a Single at 44,
	''' an Integer at 48, then 9 vf records from 52. After them come 33 and 128 Integers, adding
	''' 644 bytes.
	''' </summary>
	Private Structure vg
#Disable Warning IDE1006 ' Benennungsstile
		Dim koe As Integer
		Dim kof As Integer
		Dim kog As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=2)>
		Dim koh() As Integer
		Dim koi As Integer
		Dim koj As Integer
		Dim kok As Integer
		Dim kol As Integer
		Dim kom As Integer
		Dim kon As Integer
		Dim koo As Single
		Dim kop As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim koq() As Import_Sofistik.vf
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=33)>
		Dim kor() As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=128)>
		Dim kos() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#Region "SLINT"
	''' <summary>
	''' Takes 116 bytes: two Integers, then 27 Singles, the same shape as SBaseSoilSpring.
	''' </summary>
	Private Structure SLINT
#Disable Warning IDE1006 ' Benennungsstile
		Dim nzl As Integer
		Dim nzm As Integer
		Dim nzn As Single
		Dim nzo As Single
		Dim nzp As Single
		Dim nzq As Single
		Dim nzr As Single
		Dim nzs As Single
		Dim nzt As Single
		Dim nzu As Single
		Dim nzv As Single
		Dim nzw As Single
		Dim nzx As Single
		Dim nzy As Single
		Dim nzz As Single
		Dim oaa As Single
		Dim oab As Single
		Dim oac As Single
		Dim oad As Single
		Dim oae As Single
		Dim oaf As Single
		Dim oag As Single
		Dim oah As Single
		Dim oai As Single
		Dim oaj As Single
		Dim oak As Single
		Dim oal As Single
		Dim oam As Single
		Dim oan As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

	''' <summary>
	''' Takes 308 bytes. Four Integers come first, then 20 Singles from 16, three Integers at 96
	''' to 104 and 50 Singles from offset 108.
	''' </summary>
	Private Structure abn
#Disable Warning IDE1006 ' Benennungsstile
		Dim mkg As Integer
		Dim mkh As Integer
		Dim mki As Integer
		Dim mkj As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=20)>
		Dim mkk() As Single
		Dim mkl As Integer
		Dim mkm As Integer
		Dim mkn As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=50)>
		Dim mko() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#Region "LINE"
	''' <summary>
	''' Takes 108 bytes, with scalars and small arrays interleaved. moy is at 4, moz at 12, mpa
	''' at 16, mpb at 20 and mpc at 56. mpd is at 80, mpe at 84, and four Singles follow from
	''' 92.
	''' </summary>
	Private Structure acb
#Disable Warning IDE1006 ' Benennungsstile
		Dim mox As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=2)>
		Dim moy() As Integer
		Dim moz As Integer
		Dim mpa As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim mpb() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=6)>
		Dim mpc() As Single
		Dim mpd As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=2)>
		Dim mpe() As Single
		Dim mpf As Single
		Dim mpg As Single
		Dim mph As Single
		Dim mpi As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SHookDW"
	''' <summary>
	''' Takes 140 bytes: three Integers, then nineteen Singles. The 10-Single array starts at 88
	''' and three more Singles fill 128 to 136.
	''' </summary>
	Private Structure SHookDW
#Disable Warning IDE1006 ' Benennungsstile
		Dim hoj As Integer
		Dim hok As Integer
		Dim hol As Integer
		Dim hom As Single
		Dim hon As Single
		Dim hoo As Single
		Dim hop As Single
		Dim hoq As Single
		Dim hor As Single
		Dim hos As Single
		Dim hot As Single
		Dim hou As Single
		Dim hov As Single
		Dim how As Single
		Dim hox As Single
		Dim hoy As Single
		Dim hoz As Single
		Dim hpa As Single
		Dim hpb As Single
		Dim hpc As Single
		Dim hpd As Single
		Dim hpe As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=10)>
		Dim hpf() As Single
		Dim hpg As Single
		Dim hph As Single
		Dim hpi As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SIRRIT"
	''' <summary>
	''' Takes 284 bytes: one Integer and forty Singles come first. Two 7-Single arrays follow at
	''' 164 and 192, then five Singles at 220 to 236 and an 11-Single array from 240.
	''' </summary>
	Private Structure SIRRIT
#Disable Warning IDE1006 ' Benennungsstile
		Dim nim As Integer
		Dim nio As Single
		Dim nip As Single
		Dim niq As Single
		Dim nir As Single
		Dim nis As Single
		Dim nit As Single
		Dim niu As Single
		Dim niv As Single
		Dim niw As Single
		Dim nix As Single
		Dim niy As Single
		Dim niz As Single
		Dim nja As Single
		Dim njb As Single
		Dim njc As Single
		Dim njd As Single
		Dim nje As Single
		Dim njf As Single
		Dim njg As Single
		Dim njh As Single
		Dim nji As Single
		Dim njj As Single
		Dim njk As Single
		Dim njl As Single
		Dim njm As Single
		Dim njn As Single
		Dim njo As Single
		Dim njp As Single
		Dim njq As Single
		Dim njr As Single
		Dim njs As Single
		Dim njt As Single
		Dim nju As Single
		Dim njv As Single
		Dim njw As Single
		Dim njx As Single
		Dim njy As Single
		Dim njz As Single
		Dim nka As Single
		Dim nkb As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=7)>
		Dim nkc() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=7)>
		Dim nkd() As Single
		Dim nke As Single
		Dim nkf As Single
		Dim nkg As Single
		Dim nkh As Single
		Dim nki As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=11)>
		Dim nkj() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "PROF2"
	''' <summary>
	''' Starts with a Single rather than an Integer, followed by 32 abv records from offset 4.
	''' </summary>
	Private Structure PROF2
#Disable Warning IDE1006 ' Benennungsstile
		Dim mmz As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=32)>
		Dim mna() As Import_Sofistik.abv
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "SSPRING_NODAL"
	''' <summary>
	''' Takes 112 bytes: six Integers and two Singles fill offsets 0 to 28. A 3-Single array
	''' follows at 32, then 17 Integers from 44.
	''' </summary>
	Private Structure SSPRING_NODAL
#Disable Warning IDE1006 ' Benennungsstile
		Dim pbk As Integer
		Dim pbl As Integer
		Dim pbm As Integer
		Dim pbn As Integer
		Dim pbo As Integer
		Dim pbp As Integer
		Dim pbq As Single
		Dim pbr As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=3)>
		Dim pbs() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=17)>
		Dim pbt() As Integer
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

	''' <summary>
	''' Takes 200 bytes: two Integers, then 48 Singles.
	''' </summary>
	Private Structure aie
#Disable Warning IDE1006 ' Benennungsstile
		Dim pun As Integer
		Dim puo As Integer
		Dim pup As Single
		Dim puq As Single
		Dim pur As Single
		Dim pus As Single
		Dim put As Single
		Dim puu As Single
		Dim puv As Single
		Dim puw As Single
		Dim pux As Single
		Dim puy As Single
		Dim puz As Single
		Dim pva As Single
		Dim pvb As Single
		Dim pvc As Single
		Dim pvd As Single
		Dim pve As Single
		Dim pvf As Single
		Dim pvg As Single
		Dim pvh As Single
		Dim pvi As Single
		Dim pvj As Single
		Dim pvk As Single
		Dim pvl As Single
		Dim pvm As Single
		Dim pvn As Single
		Dim pvo As Single
		Dim pvp As Single
		Dim pvq As Single
		Dim pvr As Single
		Dim pvs As Single
		Dim pvt As Single
		Dim pvu As Single
		Dim pvv As Single
		Dim pvw As Single
		Dim pvx As Single
		Dim pvy As Single
		Dim pvz As Single
		Dim pwa As Single
		Dim pwb As Single
		Dim pwc As Single
		Dim pwd As Single
		Dim pwe As Single
		Dim pwf As Single
		Dim pwg As Single
		Dim pwh As Single
		Dim pwi As Single
		Dim pwj As Single
		Dim pwk As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Its layout is identical to uz: 44 bytes with Integers at offsets 0 and 24 and Singles
	''' everywhere else.
	''' </summary>
	Private Structure va
#Disable Warning IDE1006 ' Benennungsstile
		Dim kmn As Integer
		Dim kmo As Single
		Dim kmp As Single
		Dim kmq As Single
		Dim kmr As Single
		Dim kms As Single
		Dim kmt As Integer
		Dim kmu As Single
		Dim kmv As Single
		Dim kmw As Single
		Dim kmx As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

	''' <summary>
	''' Takes 44 bytes: one Integer, then ten Singles. It has the same size as uz and va, but
	''' its offset 24 holds a Single.
	''' </summary>
	Private Structure ahu
#Disable Warning IDE1006 ' Benennungsstile
		Dim pog As Integer
		Dim poh As Single
		Dim poi As Single
		Dim poj As Single
		Dim pok As Single
		Dim pom As Single
		Dim pon As Single
		Dim poo As Single
		Dim pop As Single
		Dim poq As Single
		Dim por As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#Region "SWELLM"
	''' <summary>
	''' Takes 852 bytes: three Integers, then Single arrays of 12, 9 and 189 elements at offsets
	''' 12, 60 and 96.
	''' </summary>
	Private Structure SWELLM
#Disable Warning IDE1006 ' Benennungsstile
		Dim mgn As Integer
		Dim mgo As Integer
		Dim mgp As Integer
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=12)>
		Dim mgq() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=9)>
		Dim mgr() As Single
		<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=189)>
		Dim mgs() As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

#Region "TOFigure"
	''' <summary>
	''' Takes 56 bytes: two Integers, then twelve Singles from offset 8.
	''' </summary>
	Private Structure TOFigure
#Disable Warning IDE1006 ' Benennungsstile
		Dim mut As Integer ' class
		Dim muu As Integer
		Dim muv As Single
		Dim muw As Single
		Dim mux As Single
		Dim muy As Single
		Dim muz As Single
		Dim mva As Single
		Dim mvb As Single
		Dim mvc As Single
		Dim mvd As Single
		Dim mve As Single
		Dim mvf As Single
		Dim mvg As Single
#Enable Warning IDE1006 ' Benennungsstile
	End Structure

#End Region

End Module
