' Declares a set of private Int32 code constants and a family of fixed-size records whose fields
' are laid out one after another in declaration order, so native code can fill or read them as one
' contiguous block of bytes. Every field is either a 4-byte Int32 or Single, or a fixed-length
' inline array of them marked ByValArray, so no padding appears and each field's offset is the sum
' of the sizes before it. Several records share leading fields or repeat another record's shape,
' but each is a distinct type, and offsets differ once their field lists diverge. The module has
' no methods and holds no state. Private constants in a Partial Module stay visible to the other
' parts of the same module.
Imports System.Runtime.InteropServices
Partial Public Module SofistikDataTypes
#Region "Enumerations/Variables"
#Region "MCN/MORE32"
    '----------------------------MORE32-Enumerations----------------------------
    Private Const evg As Int32 = &HFFFFFFFF
    ''' <summary>
    ''' VB reads these hex literals as 32-bit two's-complement Int32 values, so evg above is -1, evh
    ''' is -2, evi is -3 and evj is -4. A comparison against evh therefore matches -2, not
    ''' 4294967294.
    ''' </summary>
    Private Const evh As Int32 = &HFFFFFFFE
    Private Const evi As Int32 = &HFFFFFFFD
    Private Const evj As Int32 = &HFFFFFFFC
    ''' <summary>
    ''' evk to evn restart at zero and count 0, 1, 2, 3 with no gaps.
    ''' </summary>
    Private Const evk As Int32 = 0
    Private Const evl As Int32 = 1
    Private Const evm As Int32 = 2
    Private Const evn As Int32 = 3
    ''' <summary>
    ''' evo to evv are each a single distinct bit (1, 2, 4 up to 128), so they can be combined with
    ''' Or and tested with And without clashing. For example, evp Or evr gives 10, and (10 And evr)
    ''' &lt;&gt; 0 is True while (10 And evq) = 0.
    ''' </summary>
    Private Const evo As Int32 = 1
    Private Const evp As Int32 = 2
    Private Const evq As Int32 = 4
    Private Const evr As Int32 = 8
    Private Const evs As Int32 = 16
    Private Const evt As Int32 = 32
    Private Const evu As Int32 = 64
    Private Const evv As Int32 = 128
    ''' <summary>
    ''' From here the values are three-digit whole numbers in blocks of 7xx, 8xx and 9xx rather than
    ''' single bits, so combining two with Or can produce a third code. For example, 701 Or 702
    ''' gives 703, which equals evy. The 7xx block skips 710, 714, 718 and 720, so those values
    ''' match no constant here.
    ''' </summary>
    Private Const evw As Int32 = 701
    Private Const evx As Int32 = 702
    Private Const evy As Int32 = 703
    Private Const evz As Int32 = 704
    Private Const ewa As Int32 = 705
    Private Const ewb As Int32 = 706
    Private Const ewc As Int32 = 707
    Private Const ewd As Int32 = 708
    Private Const ewe As Int32 = 709
    Private Const ewf As Int32 = 711
    Private Const ewg As Int32 = 712
    Private Const ewh As Int32 = 713
    Private Const ewi As Int32 = 715
    Private Const ewj As Int32 = 716
    Private Const ewk As Int32 = 717
    Private Const ewl As Int32 = 719
    Private Const ewm As Int32 = 721
    Private Const ewn As Int32 = 722
    Private Const ewo As Int32 = 723
    Private Const ewp As Int32 = 724
    ''' <summary>
    ''' The 8xx block runs 801 to 806 and then 809 to 814; 807 and 808 have no constant.
    ''' </summary>
    Private Const ewq As Int32 = 801
    Private Const ewr As Int32 = 802
    Private Const ews As Int32 = 803
    Private Const ewt As Int32 = 804
    Private Const ewu As Int32 = 805
    Private Const ewv As Int32 = 806
    Private Const eww As Int32 = 809
    Private Const ewx As Int32 = 810
    Private Const ewy As Int32 = 811
    Private Const ewz As Int32 = 812
    Private Const exa As Int32 = 813
    Private Const exb As Int32 = 814
    ''' <summary>
    ''' The 9xx block starts at 901 and is not contiguous: it jumps from 912 to 925, from 934 to
    ''' 937, and so on. ezf at 999 stands apart from the rest of the block.
    ''' </summary>
    Private Const exc As Int32 = 901
    Private Const exd As Int32 = 902
    Private Const exe As Int32 = 903
    Private Const exf As Int32 = 904
    Private Const exg As Int32 = 905
    Private Const exh As Int32 = 906
    Private Const exi As Int32 = 907
    Private Const exj As Int32 = 908
    Private Const exk As Int32 = 909
    Private Const exl As Int32 = 910
    Private Const exm As Int32 = 911
    Private Const exn As Int32 = 912
    Private Const exo As Int32 = 925
    Private Const exp As Int32 = 926
    Private Const exq As Int32 = 927
    Private Const exr As Int32 = 930
    Private Const exs As Int32 = 931
    Private Const ext As Int32 = 932
    Private Const exu As Int32 = 933
    Private Const exv As Int32 = 934
    Private Const exw As Int32 = 937
    Private Const exx As Int32 = 938
    Private Const exy As Int32 = 941
    Private Const exz As Int32 = 942
    Private Const eya As Int32 = 943
    Private Const eyb As Int32 = 944
    Private Const eyc As Int32 = 946
    Private Const eyd As Int32 = 947
    Private Const eye As Int32 = 948
    Private Const eyf As Int32 = 949
    Private Const eyg As Int32 = 950
    Private Const eyh As Int32 = 951
    Private Const eyi As Int32 = 952
    Private Const eyj As Int32 = 953
    Private Const eyk As Int32 = 954
    Private Const eyl As Int32 = 955
    Private Const eym As Int32 = 956
    Private Const eyn As Int32 = 957
    Private Const eyo As Int32 = 958
    Private Const eyp As Int32 = 959
    Private Const eyq As Int32 = 960
    Private Const eyr As Int32 = 961
    Private Const eys As Int32 = 962
    Private Const eyt As Int32 = 963
    Private Const eyu As Int32 = 964
    Private Const eyv As Int32 = 965
    Private Const eyw As Int32 = 966
    Private Const eyx As Int32 = 967
    Private Const eyy As Int32 = 968
    Private Const eyz As Int32 = 973
    Private Const eza As Int32 = 974
    Private Const ezb As Int32 = 975
    Private Const ezc As Int32 = 976
    Private Const ezd As Int32 = 977
    Private Const eze As Int32 = 978
    Private Const ezf As Int32 = 999
    ''' <summary>
    ''' ezg onward restarts at 0 and reuses small values already taken by evk to evn and by the bit
    ''' flags. For example, ezh and evl and evo all equal 1, so an Int32 on its own cannot show
    ''' which group it belongs to; only the field or call it came from decides.
    ''' </summary>
    Private Const ezg As Int32 = 0
    Private Const ezh As Int32 = 1
    Private Const ezi As Int32 = 2
    Private Const ezj As Int32 = 3
    Private Const ezk As Int32 = 4
    Private Const ezl As Int32 = 5
    Private Const ezm As Int32 = 6
    Private Const ezn As Int32 = 7
    Private Const ezo As Int32 = 8
    Private Const ezp As Int32 = 10
    Private Const ezq As Int32 = 11
    Private Const ezr As Int32 = 14
    Private Const ezs As Int32 = 15
    Private Const ezt As Int32 = 16
    Private Const ezu As Int32 = 17
    Private Const ezv As Int32 = 18
    Private Const ezw As Int32 = 19
    Private Const ezx As Int32 = 20
    ''' <summary>
    ''' ezy holds the same -1 bit pattern as evg, written as &amp;HFFFFFFFF.
    ''' </summary>
    Private Const ezy As Int32 = &HFFFFFFFF
    ''' <summary>
    ''' ezz to fag count 0 to 7, then the group jumps to 16, 17 and 18 with nothing in between.
    ''' </summary>
    Private Const ezz As Int32 = 0
    Private Const faa As Int32 = 1
    Private Const fab As Int32 = 2
    Private Const fac As Int32 = 3
    Private Const fad As Int32 = 4
    Private Const fae As Int32 = 5
    Private Const faf As Int32 = 6
    Private Const fag As Int32 = 7
    Private Const fah As Int32 = 16
    Private Const fai As Int32 = 17
    Private Const faj As Int32 = 18
    ''' <summary>
    ''' fak and fal are 0 and 1, followed by a sparse run of 10, 11, 12, 15 and 19.
    ''' </summary>
    Private Const fak As Int32 = 0
    Private Const fal As Int32 = 1
    Private Const fam As Int32 = 10
    Private Const fan As Int32 = 11
    Private Const fao As Int32 = 12
    Private Const fap As Int32 = 15
    Private Const faq As Int32 = 19
    ''' <summary>
    ''' far to fbl start at 1 and thin out: 1 to 9 is contiguous, then 11, 15, 16, 20 to 22, 24, 25,
    ''' 90, 91, 181 and 182.
    ''' </summary>
    Private Const far As Int32 = 1
    Private Const fas As Int32 = 2
    Private Const fat As Int32 = 3
    Private Const fau As Int32 = 4
    Private Const fav As Int32 = 5
    Private Const faw As Int32 = 6
    Private Const fax As Int32 = 7
    Private Const fay As Int32 = 8
    Private Const faz As Int32 = 9
    Private Const fba As Int32 = 11
    Private Const fbb As Int32 = 15
    Private Const fbc As Int32 = 16
    Private Const fbd As Int32 = 20
    Private Const fbe As Int32 = 21
    Private Const fbf As Int32 = 22
    Private Const fbg As Int32 = 24
    Private Const fbh As Int32 = 25
    Private Const fbi As Int32 = 90
    Private Const fbj As Int32 = 91
    Private Const fbk As Int32 = 181
    Private Const fbl As Int32 = 182
    ''' <summary>
    ''' fbm to fbs count 0 to 6, and fbt skips to 9.
    ''' </summary>
    Private Const fbm As Int32 = 0
    Private Const fbn As Int32 = 1
    Private Const fbo As Int32 = 2
    Private Const fbp As Int32 = 3
    Private Const fbq As Int32 = 4
    Private Const fbr As Int32 = 5
    Private Const fbs As Int32 = 6
    Private Const fbt As Int32 = 9
    ''' <summary>
    ''' fbu to fcb are single bits from 128 up to 16384, and fcc adds 32, which sits below them.
    ''' Because none overlap, fbu Or fcc gives 160, and And with either one recovers it.
    ''' </summary>
    Private Const fbu As Int32 = 128
    Private Const fbv As Int32 = 256
    Private Const fbw As Int32 = 512
    Private Const fbx As Int32 = 1024
    Private Const fby As Int32 = 2048
    Private Const fbz As Int32 = 4096
    Private Const fca As Int32 = 8192
    Private Const fcb As Int32 = 16384
    Private Const fcc As Int32 = 32
    ''' <summary>
    ''' fcd to fck fill 0 to 7, which uses only the low three bits, while fcl, fcm and fcn are
    ''' single bits far above. A code from each set can therefore share one Int32 and both stay
    ''' recoverable: fcg Or fcl is 259, 259 And 7 gives back 3, and 259 And 256 gives back 256.
    ''' </summary>
    Private Const fcd As Int32 = 0
    Private Const fce As Int32 = 1
    Private Const fcf As Int32 = 2
    Private Const fcg As Int32 = 3
    Private Const fch As Int32 = 4
    Private Const fci As Int32 = 5
    Private Const fcj As Int32 = 6
    Private Const fck As Int32 = 7
    Private Const fcl As Int32 = 256
    Private Const fcm As Int32 = 8192
    Private Const fcn As Int32 = 32768
    ''' <summary>
    ''' fco to fcs count 0 to 4 within the low three bits, and fct, fcu, fcv and fcw are the
    ''' separate single bits 8, 64, 128 and 256. For example, fcs Or fct is 12, and 12 And 7 returns
    ''' 4.
    ''' </summary>
    Private Const fco As Int32 = 0
    Private Const fcp As Int32 = 1
    Private Const fcq As Int32 = 2
    Private Const fcr As Int32 = 3
    Private Const fcs As Int32 = 4
    Private Const fct As Int32 = 8
    Private Const fcu As Int32 = 64
    Private Const fcv As Int32 = 128
    Private Const fcw As Int32 = 256
    ''' <summary>
    ''' fcx to fdl run 0 to 12 and then 15 and 16. The next group, fdm to fdp, is 100 to 103, and
    ''' fdq is 199. fdr is 70 and falls between those ranges.
    ''' </summary>
    Private Const fcx As Int32 = 0
    Private Const fcy As Int32 = 1
    Private Const fcz As Int32 = 2
    Private Const fda As Int32 = 3
    Private Const fdb As Int32 = 4
    Private Const fdc As Int32 = 5
    Private Const fdd As Int32 = 6
    Private Const fde As Int32 = 7
    Private Const fdf As Int32 = 8
    Private Const fdg As Int32 = 9
    Private Const fdh As Int32 = 10
    Private Const fdi As Int32 = 11
    Private Const fdj As Int32 = 12
    Private Const fdk As Int32 = 15
    Private Const fdl As Int32 = 16
    Private Const fdm As Int32 = 100
    Private Const fdn As Int32 = 101
    Private Const fdo As Int32 = 102
    Private Const fdp As Int32 = 103
    Private Const fdq As Int32 = 199
    Private Const fdr As Int32 = 70
    ''' <summary>
    ''' fds to fdw are the consecutive values 0 to 4.
    ''' </summary>
    Private Const fds As Int32 = 0
    Private Const fdt As Int32 = 1
    Private Const fdu As Int32 = 2
    Private Const fdv As Int32 = 3
    Private Const fdw As Int32 = 4
    ''' <summary>
    ''' fdx is -1, the same value as evg and ezy.
    ''' </summary>
    Private Const fdx As Int32 = &HFFFFFFFF
    ''' <summary>
    ''' fdy to fed count 0 to 5, fee skips 6 to reach 7, and fef and feg are the single bits 8192
    ''' and 32768.
    ''' </summary>
    Private Const fdy As Int32 = 0
    Private Const fdz As Int32 = 1
    Private Const fea As Int32 = 2
    Private Const feb As Int32 = 3
    Private Const fec As Int32 = 4
    Private Const fed As Int32 = 5
    Private Const fee As Int32 = 7
    Private Const fef As Int32 = 8192
    Private Const feg As Int32 = 32768
    ''' <summary>
    ''' feh to feq are the consecutive values 1 to 10.
    ''' </summary>
    Private Const feh As Int32 = 1
    Private Const fei As Int32 = 2
    Private Const fej As Int32 = 3
    Private Const fek As Int32 = 4
    Private Const fel As Int32 = 5
    Private Const fem As Int32 = 6
    Private Const fen As Int32 = 7
    Private Const feo As Int32 = 8
    Private Const fep As Int32 = 9
    Private Const feq As Int32 = 10
    ''' <summary>
    ''' Each pair here is a value and its negation: fes equals -fer (2 and -2) and feu equals -fet
    ''' (3 and -3). Math.Abs maps each pair to the same number, so only the sign separates them.
    ''' </summary>
    Private Const fer As Int32 = 2
    Private Const fes As Int32 = &HFFFFFFFE
    Private Const fet As Int32 = 3
    Private Const feu As Int32 = &HFFFFFFFD
    ''' <summary>
    ''' fev is 16384, and few and fex hold the same value, 32768. An equality test on 32768 matches
    ''' both names equally.
    ''' </summary>
    Private Const fev As Int32 = 16384
    Private Const few As Int32 = 32768
    Private Const fex As Int32 = 32768
    ''' <summary>
    ''' Three short groups restart at 1: fey to ffa are 1 to 3, ffb to ffe are 1 to 4, and fff to
    ''' ffh are 1 to 3. The last group then continues with ffi to ffo at 11 to 17.
    ''' </summary>
    Private Const fey As Int32 = 1
    Private Const fez As Int32 = 2
    Private Const ffa As Int32 = 3
    Private Const ffb As Int32 = 1
    Private Const ffc As Int32 = 2
    Private Const ffd As Int32 = 3
    Private Const ffe As Int32 = 4
    Private Const fff As Int32 = 1
    Private Const ffg As Int32 = 2
    Private Const ffh As Int32 = 3
    Private Const ffi As Int32 = 11
    Private Const ffj As Int32 = 12
    Private Const ffk As Int32 = 13
    Private Const ffl As Int32 = 14
    Private Const ffm As Int32 = 15
    Private Const ffn As Int32 = 16
    Private Const ffo As Int32 = 17
    ''' <summary>
    ''' ffp to fft are 0 to 4, and ffu jumps to 27.
    ''' </summary>
    Private Const ffp As Int32 = 0
    Private Const ffq As Int32 = 1
    Private Const ffr As Int32 = 2
    Private Const ffs As Int32 = 3
    Private Const fft As Int32 = 4
    Private Const ffu As Int32 = 27
    '----------------------------CACT_Element-Structure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CACT_RULE
        ''' <summary>
        ''' CACT_RULE is 280 bytes: eight scalar Int32 words (32), m_LFM (8), the nine embedded
        ''' sub-records (108) and m_TXT (132). All fields are 4 bytes wide, so a field's offset is
        ''' simply its word index times 4. CharSet.Ansi changes nothing here, because the record
        ''' contains no String or Char field.
        ''' </summary>
        Public m_NUM As Int32
        Public m_ACT As Int32
        ''' <summary>
        ''' ByValArray places exactly SizeConst elements inline inside the record instead of a
        ''' pointer. A newly declared structure leaves these array fields as Nothing until code
        ''' allocates them.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_LFM() As Int32
        Public m_KWERG As Int32
        Public m_FROM As Int32
        Public m_TO As Int32
        Public m_INC As Int32
        Public m_TID As Int32
        Public m_COMB As Int32
        ''' <summary>
        ''' The nine CACT_RULE_SCOM records sit inline at byte offset 40 (8 + 8 + 24). At 12 bytes
        ''' each they fill bytes 40 to 147.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public m_SCOM() As CACT_RULE_SCOM
        ''' <summary>
        ''' m_TXT carries its text as 33 raw Int32 words (132 bytes, starting at offset 148), not as
        ''' a String. Any conversion to characters is left to code that reads these words.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=33)>
        Public m_TXT() As Int32
    End Structure
    '----------------------------CACT_Rule-Substructure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CACT_RULE_SCOM
        ''' <summary>
        ''' Each entry is 12 bytes: an Int32, then a 4-byte Single for m_FAK at offset 4, then an
        ''' Int32 at offset 8.
        ''' </summary>
        Public m_IND As Int32
        Public m_FAK As Single
        Public m_BEZ As Int32
    End Structure
    '----------------------------CACT_Task-Structure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CACT_TASK
        ''' <summary>
        ''' CACT_TASK is 804 bytes. Its leading m_IVERS shifts m_NUM to offset 4, and it adds m_KSAV
        ''' and m_X, so it cannot be read in place of a CACT_RULE even though many field names
        ''' match. The total is 12 + 8 + 24 + 4 + 4 + 108 + 132 + 512.
        ''' </summary>
        Public m_IVERS As Int32
        Public m_NUM As Int32
        Public m_ACT As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_LFM() As Int32
        Public m_KSAV As Int32
        Public m_KWERG As Int32
        Public m_FROM As Int32
        Public m_TO As Int32
        Public m_INC As Int32
        Public m_TID As Int32
        Public m_X As Single
        Public m_COMB As Int32
        ''' <summary>
        ''' CACT_TASK_SCOM has the same 12-byte shape as CACT_RULE_SCOM, but the two are separate
        ''' types. Moving entries between a rule and a task means copying field by field.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public m_SCOM() As CACT_TASK_SCOM
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=33)>
        Public m_TXT() As Int32
        ''' <summary>
        ''' m_UFORM is 128 Int32 words, or 512 bytes, which is the larger part of the 804-byte
        ''' record.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)>
        Public m_UFORM() As Int32
    End Structure
    '----------------------------CACT_Task-Substructure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CACT_TASK_SCOM
        ''' <summary>
        ''' The layout matches CACT_RULE_SCOM: Int32, Single, Int32, for 12 bytes.
        ''' </summary>
        Public m_IND As Int32
        Public m_FAK As Single
        Public m_BEZ As Int32
    End Structure
    '----------------------------CANI_CTRL-Structure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CANI_CTRL
        ''' <summary>
        ''' CANI_CTRL is 44 bytes. Its first six fields match CANI_SELE in order and type, so its
        ''' first 24 bytes have the same layout. m_STYLE follows at offset 24.
        ''' </summary>
        Public m_SELE As Int32
        Public m_IGRP As Int32
        Public m_NSEL As Int32
        Public m_ETYP As Int32
        Public m_FROM As Int32
        Public m_TO As Int32
        Public m_STYLE As Int32
        ''' <summary>
        ''' The four Singles of m_RGBA occupy bytes 28 to 43.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_RGBA() As Single
    End Structure
    '----------------------------CANI_SELE-Structure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CANI_SELE
        ''' <summary>
        ''' CANI_SELE is 24 bytes, made of six Int32 fields.
        ''' </summary>
        Public m_SELE As Int32
        Public m_IGRP As Int32
        Public m_NSEL As Int32
        Public m_ETYP As Int32
        Public m_FROM As Int32
        Public m_TO As Int32
    End Structure
    '----------------------------CANI_SRES-Structure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CANI_SRES
        ''' <summary>
        ''' CANI_SRES is 32 bytes. It keeps the six-word head shape of CANI_SELE, with m_ID101 and
        ''' m_ISEL in the first and third slots, then adds m_FREE at offset 24 and the Single m_X at
        ''' offset 28.
        ''' </summary>
        Public m_ID101 As Int32
        Public m_IGRP As Int32
        Public m_ISEL As Int32
        Public m_ETYP As Int32
        Public m_FROM As Int32
        Public m_TO As Int32
        Public m_FREE As Int32
        Public m_X As Single
    End Structure
    '----------------------------CAREA-Structure-----------------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAREA
        ''' <summary>
        ''' CAREA is 240 bytes. Nine Int32 fields come first (36 bytes), then m_T at 36, m_PAR at
        ''' 84, m_BOX at 148 and m_TEXT at 172.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_NG As Int32
        Public m_GID1 As Int32
        Public m_GID2 As Int32
        Public m_MGRI As Int32
        Public m_NGRI As Int32
        Public m_MSPL As Int32
        Public m_NSPL As Int32
        Public m_SFLG As Int32
        ''' <summary>
        ''' The 12 Singles of m_T take 48 bytes, so m_PAR starts at offset 36 + 48 = 84.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public m_T() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=16)>
        Public m_PAR() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public m_BOX() As Single
        ''' <summary>
        ''' This 17-word, 68-byte Int32 text block recurs in CAXIS, CAXIS_ITB, CAXIS_ITS, CAXIS_PLC
        ''' and CAXIS_PSM, where it is named m_TEXTL.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Int32
    End Structure
    '----------------------------CAREA-Substructures-----------------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAREA_CPI
        ''' <summary>
        ''' CAREA_CPI is 280 bytes: six Int32 fields (24), m_SP (48), m_UV (16), m_CXYZ (48), m_TINC
        ''' (96) and m_TWIST (48).
        ''' </summary>
        Public m_ID As Int32
        Public m_IT As Int32
        Public m_IU0 As Int32
        Public m_IU1 As Int32
        Public m_IV0 As Int32
        Public m_IV1 As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public m_SP() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_UV() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public m_CXYZ() As Single
        ''' <summary>
        ''' m_TINC holds 24 Singles, twice the 12 held by m_SP, m_CXYZ and m_TWIST, for 96 bytes.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=24)>
        Public m_TINC() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public m_TWIST() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAREA_CPT
        ''' <summary>
        ''' CAREA_CPT is exactly 40000 bytes: 4 for m_ID plus 9999 × 4 for m_XPAR. The marshaler
        ''' copies the full fixed count on every transfer, however many of the values are used.
        ''' </summary>
        Public m_ID As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)>
        Public m_XPAR() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAREA_NKN
        ''' <summary>
        ''' CAREA_NKN is 1032 bytes (8 + 256 × 4) and has the same field layout as CAXIS_NKN.
        ''' </summary>
        Public m_ILN As Int32
        Public m_DEG As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
        Public m_S() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAREA_PTS
        ''' <summary>
        ''' CAREA_PTS is 36 bytes: four Int32 fields followed by five Singles starting at offset 16.
        ''' </summary>
        Public m_ID As Int32
        Public m_IT As Int32
        Public m_M As Int32
        Public m_N As Int32
        Public m_W As Single
        Public m_X As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_T As Single
    End Structure
    '----------------------------CAXIS-Structure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS
        ''' <summary>
        ''' CAXIS is 92 bytes: six Int32 fields (24 bytes) followed by the 68-byte text block at
        ''' offset 24.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_ID1 As Int32
        Public m_ID2 As Int32
        Public m_ID3 As Int32
        Public m_ID4 As Int32
        Public m_ID5 As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Int32
    End Structure
    '----------------------------CAXIS-Substructures of CAXIS-Structure----------------------------
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_ARC
        ''' <summary>
        ''' CAXIS_ARC is 60 bytes: two Int32 fields and m_R (12 bytes), then four 3-element Single
        ''' arrays of 12 bytes each.
        ''' </summary>
        Public m_ILN As Int32
        Public m_IDF As Int32
        Public m_R As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZA() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZE() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_ATB
        ''' <summary>
        ''' CAXIS_ATB is 96 bytes: 16 of scalars, then m_L (20), m_R (20), m_XYZ (12), m_DIR (12),
        ''' m_D (8), and m_TAU and m_TXT (4 each).
        ''' </summary>
        Public m_ID0 As Int32
        Public m_ID1 As Int32
        Public m_ID2 As Int32
        Public m_S As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_L() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_R() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_D() As Single
        Public m_TAU As Single
        Public m_TXT As Int32
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_CPT
        ''' <summary>
        ''' CAXIS_CPT is 32 bytes. It has the same shape as CAXIS_PT: one Int32, one Single and two
        ''' 3-element Single arrays.
        ''' </summary>
        Public m_ILN As Int32
        Public m_W As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_GEO
        ''' <summary>
        ''' CAXIS_GEO is 92 bytes and holds two mirrored 36-byte blocks (S, XYZ, DXYZ, RG, RA). The
        ''' first block starts at offset 16 and the second at offset 52, and m_XAT ends the record
        ''' at offset 88.
        ''' </summary>
        Public m_ILN As Int32
        Public m_GPG As Single
        Public m_GPA As Single
        Public m_DD As Single
        Public m_S1 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ1() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DXYZ1() As Single
        Public m_RG1 As Single
        Public m_RA1 As Single
        Public m_S2 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ2() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DXYZ2() As Single
        Public m_RG2 As Single
        Public m_RA2 As Single
        Public m_XAT As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_ITB
        ''' <summary>
        ''' CAXIS_ITB is 156 bytes. It shares CAXIS_PLC's first fields through m_NOS (bytes 0 to
        ''' 27), but m_SEGT sits at offset 28 here and at 36 in CAXIS_PLC, so the two records cannot
        ''' stand in for each other.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_IDS As Int32
        Public m_TYP As Int32
        Public m_NPT As Int32
        Public m_GRP As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_NOS() As Int32
        Public m_SEGT As Int32
        Public m_S As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_ALF As Single
        Public m_ALFX As Single
        Public m_ALFY As Single
        Public m_ALFZ As Single
        Public m_INCR As Single
        Public m_INCL As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_SRULE() As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Int32
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_ITM
        ''' <summary>
        ''' CAXIS_ITM is 520 bytes: two Int32 fields followed by 128 Singles.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_IDS As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)>
        Public m_MAP() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_ITS
        ''' <summary>
        ''' CAXIS_ITS is 128 bytes. m_Y and m_Z are Singles at offsets 20 and 24, while m_Y_V and
        ''' m_Z_V are Int32 arrays at offsets 28 and 44.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_IDS As Int32
        Public m_IREF As Int32
        Public m_NPT As Int32
        Public m_GRP As Int32
        Public m_Y As Single
        Public m_Z As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_Y_V() As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_Z_V() As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Int32
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_NKN
        ''' <summary>
        ''' CAXIS_NKN is 1032 bytes, laid out like CAREA_NKN.
        ''' </summary>
        Public m_ILN As Int32
        Public m_DEG As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=256)>
        Public m_S() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_OBB
        ''' <summary>
        ''' CAXIS_OBB is 72 bytes: 12 of scalars, m_TA with 9 Singles (36), then m_XYZ and m_XI at
        ''' 12 bytes each.
        ''' </summary>
        Public m_ILN As Int32
        Public m_S1 As Single
        Public m_S2 As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public m_TA() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XI() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_OPT
        ''' <summary>
        ''' CAXIS_OPT is 12 bytes and holds only three Int32 fields.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_A_FILTER As Int32
        Public m_T_FILTER As Int32
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_PLC
        ''' <summary>
        ''' CAXIS_PLC is 188 bytes. After m_NOS it inserts m_IB0, m_IDP and, after m_SEGT, the
        ''' 24-byte m_RES, which pushes the Single block to offset 64.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_IDS As Int32
        Public m_TYP As Int32
        Public m_NPT As Int32
        Public m_GRP As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_NOS() As Int32
        Public m_IB0 As Int32
        Public m_IDP As Int32
        Public m_SEGT As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public m_RES() As Int32
        Public m_S As Single
        Public m_Y As Single
        Public m_Z As Single
        Public m_ALF As Single
        Public m_ALFX As Single
        Public m_ALFY As Single
        Public m_ALFZ As Single
        Public m_INCR As Single
        Public m_INCL As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_SRULE() As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Int32
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_PRP
        ''' <summary>
        ''' CAXIS_PRP is 144 bytes. m_NAME stores 4 Int32 words (16 bytes), and the two 10-word rule
        ''' arrays take 40 bytes each.
        ''' </summary>
        Public m_ID0 As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_NAME() As Int32
        Public m_TYP As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_S_VAL() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_SRULE() As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)>
        Public m_VRULE() As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=10)>
        Public m_DVRULE() As Int32
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_PSM
        ''' <summary>
        ''' CAXIS_PSM is 156 bytes: seven Int32 fields (28), m_IBA (12), m_NRSV (4), m_DUMMY (20),
        ''' two Singles (8), m_FRSP and m_ZSP (8 each), and m_TEXTL (68).
        ''' </summary>
        Public m_ID0 As Int32
        Public m_IDT As Int32
        Public m_TYPE As Int32
        Public m_NSP As Int32
        Public m_ID5 As Int32
        Public m_JACK As Int32
        Public m_LIRE As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_IBA() As Int32
        Public m_NRSV As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_DUMMY() As Int32
        Public m_FAK As Single
        Public m_LITZ As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_FRSP() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_ZSP() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXTL() As Int32
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_PSP
        ''' <summary>
        ''' CAXIS_PSP is 36 bytes: six Int32 fields followed by three Singles at offset 24.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_TYP As Int32
        Public m_ID2 As Int32
        Public m_ID3 As Int32
        Public m_ID4 As Int32
        Public m_ID5 As Int32
        Public m_S As Single
        Public m_ZT As Single
        Public m_DZT As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_PT
        ''' <summary>
        ''' CAXIS_PT is 32 bytes, with m_XYZ at offset 8 and m_DIR at offset 20.
        ''' </summary>
        Public m_ILN As Int32
        Public m_S As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_REF
        ''' <summary>
        ''' CAXIS_REF is 16 bytes: two Int32 fields followed by two Singles.
        ''' </summary>
        Public m_IGM As Int32
        Public m_IGS As Int32
        Public m_SMIN As Single
        Public m_SMAX As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_SPT
        ''' <summary>
        ''' CAXIS_SPT is 36 bytes. It is CAXIS_PT with m_L inserted at offset 8, which moves m_XYZ
        ''' to 12 and m_DIR to 24.
        ''' </summary>
        Public m_ILN As Int32
        Public m_S As Single
        Public m_L As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_TRL
        ''' <summary>
        ''' CAXIS_TRL is 88 bytes: four Int32 fields followed by 18 Singles from offset 16.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_NRA As Int32
        Public m_NRS As Int32
        Public m_BTYP As Int32
        Public m_SA As Single
        Public m_SE As Single
        Public m_YCA As Single
        Public m_YCE As Single
        Public m_YRA As Single
        Public m_YRE As Single
        Public m_YLA As Single
        Public m_YLE As Single
        Public m_L As Single
        Public m_HSA As Single
        Public m_HSE As Single
        Public m_INCA As Single
        Public m_INCE As Single
        Public m_HEFF As Single
        Public m_BEFF As Single
        Public m_DEFF As Single
        Public m_INCD As Single
        Public m_ASL As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_VIZ
        ''' <summary>
        ''' CAXIS_VIZ is 780 bytes: three Int32 fields (12) plus 192 Singles (768).
        ''' </summary>
        Public m_ILN As Int32
        Public m_COLOR As Int32
        Public m_THICK As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=192)>
        Public m_PTS() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CAXIS_VTB
        ''' <summary>
        ''' CAXIS_VTB is 36 bytes: three Int32 fields followed by six Singles.
        ''' </summary>
        Public m_ID0 As Int32
        Public m_ID1 As Int32
        Public m_ID2 As Int32
        Public m_S As Single
        Public m_H As Single
        Public m_R As Single
        Public m_X As Single
        Public m_L1 As Single
        Public m_L2 As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM
        ''' <summary>
        ''' CBEAM is 108 bytes. m_T occupies offsets 20 to 55, m_EX 56 to 79, m_NREF sits at 80,
        ''' m_SPAR at 84, and the last four Singles run from 92 to 107.
        ''' </summary>
        Public m_NR As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_NODE() As Int32
        Public m_NP As Int32
        Public m_DL As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public m_T() As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)>
        Public m_EX() As Single
        Public m_NREF As Int32
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_SPAR() As Single
        Public m_BETY As Single
        Public m_BETZ As Single
        Public m_LDFY As Single
        Public m_LDFZ As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_CL
        ''' <summary>
        ''' CBEAM_CL is 32 bytes. Its six fields match the first six of CBEAM_DL in order and type.
        ''' </summary>
        Public m_NR As Int32
        Public m_TYP As Int32
        Public m_X As Single
        Public m_L As Single
        Public m_PA As Single
        Public m_PE As Single
        Public m_DPA As Single
        Public m_DPE As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_CRC
        ''' <summary>
        ''' CBEAM_CRC is 52 bytes: three Int32 fields followed by ten Singles.
        ''' </summary>
        Public m_ID As Int32
        Public m_MNR As Int32
        Public m_EXP As Int32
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
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_CRF
        ''' <summary>
        ''' CBEAM_CRF is 60 bytes. After m_X, twelve Singles follow as two groups of six, first the
        ''' SD fields and then the SR fields.
        ''' </summary>
        Public m_NR As Int32
        Public m_ID As Int32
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
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_CRP
        ''' <summary>
        ''' CBEAM_CRP is 60 bytes: two Int32 fields, m_X, then four groups of three Singles.
        ''' </summary>
        Public m_NR As Int32
        Public m_MNR As Int32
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
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_CRT
        ''' <summary>
        ''' CBEAM_CRT is 44 bytes: 24 of scalars followed by five Singles in m_DZFAK.
        ''' </summary>
        Public m_NR As Int32
        Public m_NRS As Int32
        Public m_X As Single
        Public m_DZZ As Single
        Public m_DZR As Single
        Public m_DZ As Single
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)>
        Public m_DZFAK() As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_DE0
        ''' <summary>
        ''' CBEAM_DE0 is 160 bytes: m_NR followed by 39 Singles. Its field list matches CBEAM_DES
        ''' one for one, but the two are distinct types, so converting between them means copying
        ''' fields. m_SCCOMB and m_CLASS are Singles like the rest.
        ''' </summary>
        Public m_NR As Int32
        Public m_X As Single
        Public m_NI As Single
        Public m_MYI As Single
        Public m_MZI As Single
        Public m_SCF As Single
        Public m_E0 As Single
        Public m_EY As Single
        Public m_EZ As Single
        Public m_E1 As Single
        Public m_E2 As Single
        Public m_HL As Single
        Public m_HVM As Single
        Public m_HX As Single
        Public m_EDCMIN As Single
        Public m_EDCMAX As Single
        Public m_FCHK As Single
        Public m_TCF As Single
        Public m_SCN As Single
        Public m_SCVY As Single
        Public m_SCVZ As Single
        Public m_SCMT As Single
        Public m_SCMY As Single
        Public m_SCMZ As Single
        Public m_SCMB As Single
        Public m_SCT2 As Single
        Public m_SCCOMB As Single
        Public m_SCBN As Single
        Public m_CSIGC As Single
        Public m_CSIGT As Single
        Public m_CTAU As Single
        Public m_CSGV As Single
        Public m_CSGR As Single
        Public m_CAS As Single
        Public m_CASL As Single
        Public m_CCW As Single
        Public m_CSGD As Single
        Public m_CTAU0 As Single
        Public m_C2T As Single
        Public m_CLASS As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_DES
        ''' <summary>
        ''' CBEAM_DES has the same 160-byte layout as CBEAM_DE0.
        ''' </summary>
        Public m_NR As Int32
        Public m_X As Single
        Public m_NI As Single
        Public m_MYI As Single
        Public m_MZI As Single
        Public m_SCF As Single
        Public m_E0 As Single
        Public m_EY As Single
        Public m_EZ As Single
        Public m_E1 As Single
        Public m_E2 As Single
        Public m_HL As Single
        Public m_HVM As Single
        Public m_HX As Single
        Public m_EDCMIN As Single
        Public m_EDCMAX As Single
        Public m_FCHK As Single
        Public m_TCF As Single
        Public m_SCN As Single
        Public m_SCVY As Single
        Public m_SCVZ As Single
        Public m_SCMT As Single
        Public m_SCMY As Single
        Public m_SCMZ As Single
        Public m_SCMB As Single
        Public m_SCT2 As Single
        Public m_SCCOMB As Single
        Public m_SCBN As Single
        Public m_CSIGC As Single
        Public m_CSIGT As Single
        Public m_CTAU As Single
        Public m_CSGV As Single
        Public m_CSGR As Single
        Public m_CAS As Single
        Public m_CASL As Single
        Public m_CCW As Single
        Public m_CSGD As Single
        Public m_CTAU0 As Single
        Public m_C2T As Single
        Public m_CLASS As Single
    End Structure
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_DL
        ''' <summary>
        ''' CBEAM_DL is 56 bytes. It extends the 32-byte CBEAM_CL shape with eight more Singles from
        ''' offset 32.
        ''' </summary>
        Public m_NR As Int32
        Public m_TYP As Int32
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
    <StructLayout(LayoutKind.Sequential, charset:=CharSet.Ansi)>
    Public Structure CBEAM_FOC
        ''' <summary>
        ''' CBEAM_FOC is 88 bytes: m_ID followed by 21 Singles, starting with m_X at offset 4 and
        ''' ending with m_PTZ at offset 84.
        ''' </summary>
        Public m_ID As Int32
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
#End Region
#End Region
End Module
