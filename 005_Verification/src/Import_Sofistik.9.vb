' Defines the fixed binary layouts of the records exchanged with the external finite-element
' program, one private structure per record kind. Visual Basic structures use sequential layout by
' default, so interop marshalling reads the fields in declaration order. Integer and Single each
' take 4 bytes and Double takes 8, aligned to their size. An array marked ByValArray is laid
' inline with exactly SizeConst elements instead of as a pointer, which is why some records run to
' thousands of bytes. Because the structures are Private, only code in this module can marshal
' them.
Imports System.Runtime.InteropServices

Partial Public Module Import_Sofistik

    ''' <summary>
    ''' One Integer and 39 Singles make 40 four-byte fields, 160 bytes when marshalled.
    ''' </summary>
    Private Structure CdbRecord01
        Public Int1 As Integer
        ''' <summary>
        ''' Real fields are Single, about 7 significant digits, so widening them to Double keeps the
        ''' rounding they already carry.
        ''' </summary>
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8, Real9, Real10 As Single
        Public Real11, Real12, Real13, Real14, Real15, Real16, Real17, Real18, Real19, Real20 As Single
        Public Real21, Real22, Real23, Real24, Real25, Real26, Real27, Real28, Real29, Real30 As Single
        Public Real31, Real32, Real33, Real34, Real35, Real36, Real37, Real38, Real39 As Single
    End Structure

    ''' <summary>
    ''' 2 Integers and 4 Singles, 24 bytes.
    ''' </summary>
    Private Structure CdbRecord02
        Public Int1, Int2 As Integer
        Public Real1, Real2, Real3, Real4 As Single
    End Structure

    ''' <summary>
    ''' 1 Integer and 4 Singles, 20 bytes.
    ''' </summary>
    Private Structure CdbRecord03
        Public Int1 As Integer
        Public Real1, Real2, Real3, Real4 As Single
    End Structure

    ''' <summary>
    ''' 4 Integers plus 9999 inline Integers make 10003 times 4 = 40012 bytes; all 9999 slots are
    ''' part of the record however many are in use.
    ''' </summary>
    Private Structure CdbRecord04
        Public Int1, Int2, Int3, Int4 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)> Public IntArray1() As Integer
    End Structure

    ''' <summary>
    ''' 1 plus 9999 Integers, 10000 times 4 = 40000 bytes.
    ''' </summary>
    Private Structure CdbRecord05
        Public Int1 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)> Public IntArray1() As Integer
    End Structure

    ''' <summary>
    ''' Four Integers fill offsets 0 to 15, so the first Double starts at 16, already 8-aligned with
    ''' no padding; 16 + 5 times 8 = 56 bytes.
    ''' </summary>
    Private Structure CdbRecord06
        Public Int1, Int2, Int3, Int4 As Integer
        Public Dbl1, Dbl2, Dbl3, Dbl4, Dbl5 As Double
    End Structure

    ''' <summary>
    ''' 16 + 7 times 8 = 72 bytes, with no padding for the same reason as CdbRecord06.
    ''' </summary>
    Private Structure CdbRecord07
        Public Int1, Int2, Int3, Int4 As Integer
        Public Dbl1, Dbl2, Dbl3, Dbl4, Dbl5, Dbl6, Dbl7 As Double
    End Structure

    ''' <summary>
    ''' 14 four-byte fields, 56 bytes.
    ''' </summary>
    Private Structure CdbRecord08
        Public Int1, Int2 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8, Real9, Real10, Real11, Real12 As Single
    End Structure

    ''' <summary>
    ''' 18 four-byte fields, 72 bytes.
    ''' </summary>
    Private Structure CdbRecord09
        Public Int1, Int2 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
        Public Real9, Real10, Real11, Real12, Real13, Real14, Real15, Real16 As Single
    End Structure

    ''' <summary>
    ''' 20 bytes.
    ''' </summary>
    Private Structure CdbRecord10
        Public Int1, Int2 As Integer
        Public Real1, Real2, Real3 As Single
    End Structure

    ''' <summary>
    ''' 3 + 3 + 6 + 6 = 18 values, 72 bytes; each array holds exactly 6 Singles inline.
    ''' </summary>
    Private Structure CdbRecord11
        Public Int1, Int2, Int3 As Integer
        Public Real1, Real2, Real3 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public RealArray1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public RealArray2() As Single
    End Structure

    ''' <summary>
    ''' Integers and Singles interleave as 1 + 2 + 1 + 3 + 5 + 1 = 13 four-byte values, 52 bytes, in
    ''' this exact order.
    ''' </summary>
    Private Structure CdbRecord12
        Public Int1 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public IntArray1() As Integer
        Public Int2 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray1() As Single
        Public Real1, Real2, Real3, Real4, Real5 As Single
        Public Int3 As Integer
    End Structure

    ''' <summary>
    ''' 3 + 8 + 5 + 3 times 16 = 64 values, 256 bytes.
    ''' </summary>
    Private Structure CdbRecord13
        Public Int1, Int2, Int3 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public RealArray1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public IntArray1() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public IntArray2() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)> Public IntArray3() As Integer
    End Structure

    ''' <summary>
    ''' 6 Singles, 24 bytes.
    ''' </summary>
    Private Structure CdbRecord14
        Public Real1, Real2, Real3, Real4, Real5, Real6 As Single
    End Structure

    ''' <summary>
    ''' 3 Integers, 12 bytes.
    ''' </summary>
    Private Structure CdbRecord15
        Public Int1, Int2, Int3 As Integer
    End Structure

    ''' <summary>
    ''' 9 Integers and 2 Singles take 44 bytes, followed by 63 inline tz items, so the total is 44
    ''' plus 63 times the marshalled size of tz, plus any padding its alignment needs.
    ''' </summary>
    Private Structure CdbRecord16
        Public Int1, Int2 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public IntArray1() As Integer
        Public Int3 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public IntArray2() As Integer
        Public Real1, Real2 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)> Public Items() As tz
    End Structure

    ''' <summary>
    ''' 1 + 2 + 1 + 6 = 10 values, 40 bytes.
    ''' </summary>
    Private Structure CdbRecord17
        Public Int1 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public IntArray1() As Integer
        Public Int2 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6 As Single
    End Structure

    ''' <summary>
    ''' 2 + 3 + 10 + 2 + 30 = 47 values, 188 bytes.
    ''' </summary>
    Private Structure CdbRecord18
        Public Int1, Int2 As Integer
        Public Real1, Real2, Real3 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)> Public RealArray1() As Single
        Public Real4, Real5 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=30)> Public RealArray2() As Single
    End Structure

    ''' <summary>
    ''' 35 values, 140 bytes.
    ''' </summary>
    Private Structure CdbRecord19
        Public Int1, Int2, Int3 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
        Public Real9, Real10, Real11, Real12, Real13, Real14, Real15, Real16 As Single
        Public Real17, Real18, Real19, Real20, Real21, Real22, Real23, Real24 As Single
        Public Real25, Real26, Real27, Real28, Real29, Real30, Real31, Real32 As Single
    End Structure

    ''' <summary>
    ''' 1 + 12 + 6 = 19 values, 76 bytes.
    ''' </summary>
    Private Structure CdbRecord20
        Public Int1 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8, Real9, Real10, Real11, Real12 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public RealArray1() As Single
    End Structure

    ''' <summary>
    ''' 2 + 256 = 258 values, 1032 bytes.
    ''' </summary>
    Private Structure CdbRecord21
        Public Int1, Int2 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)> Public RealArray1() As Single
    End Structure

    ''' <summary>
    ''' 5 Integers, 20 bytes.
    ''' </summary>
    Private Structure CdbRecord22
        Public Int1, Int2, Int3, Int4, Int5 As Integer
    End Structure

    ''' <summary>
    ''' 14 Integers take 56 bytes, followed by 20 inline kv items whose marshalled size sets the
    ''' rest of the record.
    ''' </summary>
    Private Structure CdbRecord23
        Public Int1, Int2, Int3, Int4, Int5 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public IntArray1() As Integer
        Public Int6, Int7, Int8, Int9, Int10, Int11, Int12 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=20)> Public Items() As kv
    End Structure

    ''' <summary>
    ''' 6 + 4 times 3 = 18 values, 72 bytes.
    ''' </summary>
    Private Structure CdbRecord24
        Public Int1, Int2, Int3, Int4, Int5, Int6 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray2() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray3() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray4() As Single
    End Structure

    ''' <summary>
    ''' 3 + 192 = 195 values, 780 bytes.
    ''' </summary>
    Private Structure CdbRecord25
        Public Int1, Int2, Int3 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=192)> Public RealArray1() As Single
    End Structure

    ''' <summary>
    ''' 9 values, 36 bytes.
    ''' </summary>
    Private Structure CdbRecord26
        Public Int1 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
    End Structure

    ''' <summary>
    ''' 5 values, 20 bytes.
    ''' </summary>
    Private Structure CdbRecord27
        Public Int1, Int2 As Integer
        Public Real1, Real2, Real3 As Single
    End Structure

    ''' <summary>
    ''' 4 Integers, Single arrays of 2, 2, 3, 3, 3 and 2, then 8 Singles, 15 inline, 4 more and 17
    ''' Integers: 63 values, 252 bytes. Its fields match CdbRecord36 one for one, so both marshal
    ''' the same bytes the same way.
    ''' </summary>
    Private Structure CdbRecord28
        Public Int1, Int2, Int3, Int4 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public RealArray1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public RealArray2() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray3() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray4() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray5() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public RealArray6() As Single
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=15)> Public RealArray7() As Single
        Public Real9, Real10, Real11, Real12 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public IntArray1() As Integer
    End Structure

    ''' <summary>
    ''' 9 values, 36 bytes.
    ''' </summary>
    Private Structure CdbRecord29
        Public Int1, Int2, Int3, Int4 As Integer
        Public Real1, Real2, Real3, Real4, Real5 As Single
    End Structure

    ''' <summary>
    ''' 6 values, 24 bytes.
    ''' </summary>
    Private Structure CdbRecord30
        Public Int1, Int2 As Integer
        Public Real1, Real2, Real3, Real4 As Single
    End Structure

    ''' <summary>
    ''' 6 + 4 + 5 + 2 + 4 = 21 values, 84 bytes.
    ''' </summary>
    Private Structure CdbRecord31
        Public Int1, Int2, Int3, Int4, Int5, Int6 As Integer
        Public Real1, Real2, Real3, Real4 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public RealArray1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public RealArray2() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public RealArray3() As Single
    End Structure

    ''' <summary>
    ''' 20 values, 80 bytes.
    ''' </summary>
    Private Structure CdbRecord32
        Public Int1, Int2, Int3, Int4 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
        Public Real9, Real10, Real11, Real12, Real13, Real14, Real15, Real16 As Single
    End Structure

    ''' <summary>
    ''' 10 values, 40 bytes.
    ''' </summary>
    Private Structure CdbRecord33
        Public Int1 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8, Real9 As Single
    End Structure

    ''' <summary>
    ''' 8 values, 32 bytes.
    ''' </summary>
    Private Structure CdbRecord34
        Public Int1, Int2, Int3 As Integer
        Public Real1, Real2, Real3, Real4, Real5 As Single
    End Structure

    ''' <summary>
    ''' 6 Integers, 24 bytes.
    ''' </summary>
    Private Structure CdbRecord35
        Public Int1, Int2, Int3, Int4, Int5, Int6 As Integer
    End Structure

    ''' <summary>
    ''' Same layout as CdbRecord28, 252 bytes.
    ''' </summary>
    Private Structure CdbRecord36
        Public Int1, Int2, Int3, Int4 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public RealArray1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public RealArray2() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray3() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray4() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)> Public RealArray5() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)> Public RealArray6() As Single
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=15)> Public RealArray7() As Single
        Public Real9, Real10, Real11, Real12 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)> Public IntArray1() As Integer
    End Structure

    ''' <summary>
    ''' 16 values, 64 bytes.
    ''' </summary>
    Private Structure CdbRecord37
        Public Int1 As Integer
        Public Real1, Real2, Real3, Real4, Real5, Real6, Real7, Real8 As Single
        Public Real9, Real10, Real11, Real12, Real13, Real14, Real15 As Single
    End Structure

    ''' <summary>
    ''' 4 + 4 + 1020 = 1028 values, 4112 bytes.
    ''' </summary>
    Private Structure CdbRecord38
        Public Int1, Int2, Int3, Int4 As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)> Public IntArray1() As Integer
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=1020)> Public RealArray1() As Single
    End Structure

End Module
