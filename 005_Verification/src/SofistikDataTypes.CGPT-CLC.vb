' Declares fixed-layout value records for the results database, with no methods: each Structure
' lays out 4-byte Integer and Single fields in declaration order, and fixed-count blocks are
' stored inline through MarshalAs ByValArray. Because every scalar is 4 bytes, Marshal.SizeOf
' equals four times the slot count, and no padding shifts any offset. A reader must supply exactly
' that many bytes. The records link only by nesting: CHIST holds CHIST_ITEM, CLC_LRES holds
' CLC_LRES_LC, and CLC_AREA, CLC_CURV, CLC_LINE and CLC_POIN hold their own point records. Several
' pairs share byte-identical layouts under different names. Copying a record copies its array
' references, so both copies share the same arrays.
Imports System.Runtime.InteropServices

Partial Public Module SofistikDataTypes

    ''' <summary>
    ''' Holds 73 four-byte slots, 292 bytes: nine Integers, the nine-Single m_T block, 26 scalar
    ''' Singles, the 12-Single m_DATA and the 17-Integer m_TITL. Any offset is four times the slots
    ''' before it, so m_BX sits at 4*(9+9) = 72 and m_CLX, the eighth Single after it, at 72+28 =
    ''' 100. Inserting or retyping one field shifts every later offset and breaks reading.
    ''' </summary>
    Public Structure CGPT_FOO
        Public m_ID As Integer ' ID          60(CGPT_FOO)
        Public m_POS As Integer ' POS         -1 Structure (+3) Gruppe (+4) Node
        Public m_TYPE As Integer ' TYP        -1 Abstractions (Oberbelastung) im Strukturmodell, 1 Abstractions  im FE-Knotenmodell
        Public m_IGP As Integer ' IGP        /                  / Strukturmdell
        Public m_IDR As Integer ' IDR         Referenz-GRUP Nummer
        Public m_IR1 As Integer ' IR1         Referenz-Node Nummer / Strukturmdell
        Public m_MNO As Integer ' MNO         Material Nummer / Strukturmdell
        Public m_MRF As Integer ' MRF         Material Nummer / Strukturmdell
        Public m_NRSP As Integer ' NRSP        0 Feder                  1 Dämpfer
        ''' <summary>
        ''' Nine Singles inline at offsets 36 to 71. After marshalling, the managed array has
        ''' exactly nine elements indexed 0 to 8, not 1 to 9. A record made with New holds Nothing
        ''' here, and indexing it then throws NullReferenceException.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public m_T() As Single ' T(9)              Matrix ; alle notwendigen  Felder sind zu spezifizieren / nicht Strukturmodell
        Public m_BX As Single ' BX            Zugfestigkeit / Strukturmodell
        Public m_BY As Single ' BY            Druckfestigkeit
        Public m_HI As Single ' HI            Höhe / Strukturmodell
        Public m_HA As Single ' HA            Anfangsschädigung
        Public m_EX As Single ' EX            E-Modul / Strukturmodell
        Public m_EY As Single ' EY            Qunamodul / Strukturmodell
        Public m_EZ As Single ' EZ                                        / Strukturmodell
        Public m_CLX As Single ' CLX           Achsabstand / Strukturmodell
        Public m_CLY As Single '  CLY           Achsabstand / Strukturmodell
        Public m_SXT As Single ' SXT           Decke OSA / Strukturmodell
        Public m_SYT As Single ' SYT                                    / Strukturmodell
        Public m_SXB As Single ' SXB                                    / Strukturmodell
        Public m_SYB As Single ' SYB          Sohle USA   / Strukturmodell
        Public m_COVT As Single ' COVT         Deckung OSA / Strukturmodell
        Public m_COVB As Single ' COVB         Deckung USA / Strukturmodell
        Public m_COVL As Single ' COVL                             / Strukturmodell
        Public m_RES1 As Single ' RES 1        BAUTEILE Version 175+
        Public m_RES2 As Single ' RES 2        BAUTEILE Version 175+
        Public m_RES3 As Single ' RES 3        BAUTEILE Version 175+
        Public m_RES4 As Single ' RES 4        BAUTEILE Version 175+
        Public m_SLHO As Single ' SLHO         Stellhöhe obere Lage
        Public m_SLHI As Single ' SLHI                      untere
        Public m_SLWX As Single ' SLWX   Stelliefe   in der oberen bzw. unteen Lage und übe der Höhe, Faltwerkquerschnitte
        Public m_SLWY As Single ' SLWY
        Public m_SLGU As Single ' SLGU          Faltwerkuntergurte
        Public m_SLGL As Single ' SLGL
        ''' <summary>
        ''' Twelve Singles at offsets 176 to 223, read in full on every marshal whatever the other
        ''' fields hold.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=12)>
        Public m_DATA() As Single ' DATA(12)         Hilfstextur mit OOSOFIS Ausgabe
        ''' <summary>
        ''' Seventeen Integers at offsets 224 to 291 close the record. These declarations do not
        ''' turn them into text; any string is built from their 68 bytes outside this record.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TITL() As Integer ' TITL(17) i*4        Titel
    End Structure

    ''' <summary>
    ''' Holds 41 slots, 164 bytes: five Integers at 0 to 19, four Singles at 20 to 35, then m_AS
    ''' from offset 36. m_N_AS is an ordinary field with no link to the array length, so all 32
    ''' Singles of m_AS are read whatever count it holds.
    ''' </summary>
    Public Structure CGPT_FRR
        Public m_ID As Integer            '    60(CGPT_FRR) i*4       ID                                   60
        Public m_TYPE As Integer     '    TYP 1 Positiver Biegemomentenverlauf, 2 Negativer Biegemomentenverlauf 3 Ausgleichsebene
        Public m_N_AS As Integer      '   number of reinforcements, N_AS=0,1,2,...,6
        Public m_IR1 As Integer     '        Referenz-Node Nummer
        Public m_IR2 As Integer      '    back reference
        Public m_XOFF As Single    '      X     Stellenwert auf Ebene / Strukturmodell
        Public m_YOFF As Single          ' Y Stellenwert auf Ebene
        Public m_RES1 As Single          ' reserve
        Public m_RES2 As Single          ' reserve
        ''' <summary>
        ''' Thirty-two Singles, 128 bytes, at offsets 36 to 163. A loop that uses only part of them
        ''' must take its bound from data such as m_N_AS, not from the array length, which is always
        ''' 32.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public m_AS() As Single   '     AS(32) reinforcement information
    End Structure
    ''' <summary>
    ''' Two Integers then four Singles, 24 bytes. Field names, types and order match CGPT_PUN
    ''' exactly, so the two share byte offsets (m_X at 8, m_T at 20). As distinct types they still
    ''' convert only field by field.
    ''' </summary>
    Public Structure CGPT_HAU
        Public m_ID As Integer     '  60(CGPT_HAU)     i*4     ID                                                     60
        Public m_NS As Integer    '      NS   i*4     Schwerpunktstrang = Lastlinie
        Public m_X As Single    '       X   r*4   Stellenwert auf Ebene, weitere informationen siehe GPT_HAU / Strukturmodell
        Public m_Y As Single    '       Y   r*4       order der Abstände
        Public m_A As Single    '       A   r*4 Verankerungslänge  / Strukturmodell
        Public m_T As Single   '       T   r*4  Teilstrangkraft   / Strukturmodell
    End Structure

    ''' <summary>
    ''' Two Integers then five Singles, 28 bytes. m_L is at offset 8 and m_PMAF, the last field, at
    ''' 24.
    ''' </summary>
    Public Structure CGPT_HPI
        Public m_ID As Integer   '      60(CGPT_HPI)     i*4      ID
        Public m_NQ As Integer   '      NQ               i*4     Querschnitt - Nummer
        Public m_L As Single   '      L                r*4     Länge
        Public m_MANT As Single    '     MANT ( ) r*4   Montagezeit
        Public m_ZMAN As Single '        ZMAN ( ) r*4   Zaeitraum der Umsetzung a]
        Public m_PMAN As Single    '     PMAN r*4 mittlerer plastischer dehungszuwachs zur Betrachtungszeit t aus Sicht der Herstellung
        Public m_PMAF As Single    '     PMAF r*4 mittlerer plastischer dehungszuwachs zur Betrachtungszeit t aus Sicht des Feldes
    End Structure

    ''' <summary>
    ''' Four Integers at 0 to 15 then five Singles at 16 to 35, 36 bytes in all.
    ''' </summary>
    Public Structure CGPT_KIN
        Public m_ID As Integer   '    60(CGPT_KIN)     i*4     ID
        Public m_KTL As Integer    '        KTL  i*4   Kinematik-Identifikation einer 1* hinter Textformatzeichen, falls einen Text von Strukturmodell ist, Name des Knotens, Muster 37.3
        Public m_KR1 As Integer    '        KR1  i*4   Referenz-Node Nummer / Strukturmod
        Public m_KR2 As Integer    '       KR2  i*4     back reference
        Public m_DX As Single    '       DX  r*4     x sagt ueber die Bewegungseinschränkungen in x-Richtung,   / Strukturmodel
        Public m_DY As Single    '       DY  r*4    die Werte sind größer alst 0.5 und weniger als 0 bzw.gleich 0
        Public m_DZ As Single    '       DZ  r*4    Relative Stellenwert beim Volumen/x,y,z=0<soe,soe=small order e / Strukturmodel
        Public m_DD As Single    '       DD  r*4   Drehung des Volumens /Strukturmdel
        Public m_FF As Single    '       FF  r*4     Ortsfaktor / Strukturmdell
    End Structure

    ''' <summary>
    ''' Same slot layout as CGPT_HAU, 24 bytes, with m_NS at offset 4 and the Singles m_X, m_Y, m_A,
    ''' m_T at 8, 12, 16 and 20.
    ''' </summary>
    Public Structure CGPT_PUN
        Public m_ID As Integer    '    60(CGPT_PUN)     i*4      ID                                60
        Public m_NS As Integer    '     NS                 i*4   Stützendnummer
        Public m_X As Single        '  X r*4      Stellenwert auf Ebene
        Public m_Y As Single        '  Y r*4       Stellenwert auf Ebene
        Public m_A As Single        '    A r*4       Seitenverhaltung
        Public m_T As Single        '    T r*4       Tatsklichnen Stützenlänge
    End Structure

    ''' <summary>
    ''' Four Integers then twelve Singles, 64 bytes. m_CLX and m_CLY here sit at offsets 56 and 60,
    ''' while the same names in CGPT_FOO sit at 100 and 104. Offsets cannot be reused across records
    ''' just because the names match.
    ''' </summary>
    Public Structure CGPT_SLP
        Public m_ID As Integer '  60 (CGPT_SLP) i*4   ID   60
        Public m_IR1 As Integer '  IR1        0 A/C/n Lage 1 B/D/o Lage
        Public m_IR2 As Integer '  IR2        i*4   1/0 verstärktes Netz oben / unten
        Public m_IR3 As Integer '  IR3          Referenz-Node Nummer
        Public m_HSWO As Single '  HSWO        r*4   Stellenwert auf Ebene / Strukturmodell
        Public m_HSWI As Single '  HSWI         r*4   Stellibeite in der oberen bzw. unteen Lage und übe der Höhe, Faltwerkquerschnitte
        Public m_WXWU As Single '  WXWU          r*4 Distanz zwischen den Schichten
        Public m_WYWU As Single '  WYWU         r*4
        Public m_WXWL As Single '  WXWL         r*4
        Public m_WYWL As Single '  WYWL        r*4
        Public m_WXGU As Single '  WXGU        r*4
        Public m_WYGU As Single '  WYGU        r*4
        Public m_WXGL As Single '  WXGL             r*4
        Public m_WYGL As Single '  WYGL        r*4
        Public m_CLX As Single '  CLX         r*4     Achsabstand / Xochsdistanz
        Public m_CLY As Single '  CLY          r*4    Achasdisstanz / Strukturmodell
    End Structure

    ''' <summary>
    ''' Four Integers then ten Singles, 56 bytes. The run m_CP to m_DIL starts at offset 16, and
    ''' m_DIL ends the record at offset 52.
    ''' </summary>
    Public Structure CGPT_SPC
        Public m_ID As Integer    '    60(CGPT_SPC)     i*4      ID                            60
        Public m_IRI As Integer    '       IRI  i*4            -1 Abstand in Strukturmodell, 1 Abstand im Fe-Knotenmodell (Bauteile 172)
        Public m_IPC As Integer    '       IPC  i*4  Materialnummer /Strukturmodell
        Public m_NWL As Integer    '       NWL  i*4   Wandlager   /Strukturmodell
        Public m_CP As Single    '      CP      r*4
        Public m_CQ As Single    '      CQ      r*4
        Public m_CM As Single    '      CM      r*4
        Public m_PRE As Single    '      PRE     r*4
        Public m_GAP As Single   '      GAP     r*4    Plattenlängsspalt  /Strukturmodell
        Public m_RISS As Single   '      RISS    r*4       /Strukturmodell
        Public m_FLIE As Single   '      FLIE    r*4         /Strukturmodell
        Public m_MUE As Single   '      MUE      r*4      änderung des Wassergehältnisch
        Public m_COH As Single    '    KOH       r*4        Kohaesionsüberganfsvaleräst
        Public m_DIL As Single   '       DIL     r*4
    End Structure

    ''' <summary>
    ''' Six Integers, the three-Single m_T, m_AREF and eleven Singles, 84 bytes. It repeats the
    ''' CGPT_SPC run m_CP to m_DIL in the same order, but here m_CP is at offset 40 (24 + 12 + 4)
    ''' instead of 16, and m_GAPQ is added at 80. A copy between the two records must go field by
    ''' field, never by raw bytes.
    ''' </summary>
    Public Structure CGPT_SPR
        Public m_ID As Integer '  60(CGPT_SPR)     i*4   ID                          60
        Public m_IRI As Integer ' IRI  i*4        -1 Federn in Strukturmodell
        Public m_NR As Integer  ' NR  i*4   Referenz-Node Nummer
        Public m_NG As Integer ' NG   i*4  Gruppenummer bei freien Federn
        Public m_IPC As Integer ' IPC  i*4  Materialnummer
        Public m_NWL As Integer '   NWL  i*4    Wandlager /Strukturmodell
        ''' <summary>
        ''' Three Singles at offsets 24 to 35, indexed 0 to 2 after marshalling.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_T() As Single ' T(3)      r*4   kdirektionsfederbeiwerte / Strukturmodell
        Public m_AREF As Single      ' AREF r*4  Bezugsfläche
        Public m_CP As Single  ' CP  r*4
        Public m_CQ As Single  '  CQ  r*4
        Public m_CM As Single  ' CM  r*4
        Public m_PRE As Single  ' PRE  r*4
        Public m_GAP As Single  ' GAP    r*4     Plattenlängsspalt /Strukturmodell
        Public m_RISS As Single  ' RISS     r*4  /Strukturmodell
        Public m_FLIE As Single  ' FLIE  r*4       /Strukturmodell
        Public m_MUE As Single  ' MUE    r*4    Änderung des Wassergehältnisch
        Public m_COH As Single '  COH    r*4      Kohäsionsüberganfsvaleräst
        Public m_DIL As Single '  DIL r*4
        Public m_GAPQ As Single ' GAPQ r*4 Querspalt
    End Structure

    ''' <summary>
    ''' Eight Integers (offsets 0 to 31), fourteen Singles (32 to 87) and the 17-Integer m_TEXT (88
    ''' to 155), 156 bytes. There is no separate ID slot, so the first four bytes are m_NG. The
    ''' layout is identical to CGRP_LC, so one set of offsets serves both.
    ''' </summary>
    Public Structure CGRP
        Public m_NG As Integer ' NG     i*4   Gruppennummer, Bereich = 0 - 9999999
        Public m_TYP As Integer ' TYP    i*4   Gruppentyp =  1 Eingabe mittels TYPE-Liste (A_TYPE)
        '2 Eingabe Knoten-Gruppe
        '3 Eingabe Stäbe-Gruppe
        '7  Eingabe mehrere TYPE-Listen (mit Auswertung)
        '0 wird in die Analyse HASE eingesetzt
        Public m_NUM As Integer 'NUM             i*4   Anzahl
        Public m_MIN As Integer 'MIN    i*4   Minimum        1
        Public m_MAX As Integer 'MAX    i*4   Maximum        '9999999
        Public m_MNR As Integer 'MNR            'nur für TYPE 2 - 6         -  Nummer der Knoten- oder Stabtype
        Public m_MBW As Integer 'MBW            'Wert in Sin bei der Folge von Strckträgerelement vorgeben 0, 1 = volle Wirkung (Knoten bleibt erhalten =0, Knoten wid gelöscht = 1)
        Public m_INF As Integer 'INF            'Sin-Hinweis 0 = F, l >0 = T / only a variant currently
        Public m_FAKS As Single 'FAKS    r*4   immer 1 (wird entwickelt)
        Public m_FAKA As Single 'FAKA   r*4   immer 1 (wird entwickelt)
        Public m_FAKT As Single 'FAKT
        Public m_VTOT As Single 'VTOT           'allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_MTOT As Single 'MTOT           'allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_RTOT As Single ' RTOT          'allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_ETOT As Single 'ETOT           ''allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_ECOM As Single 'ECOM
        Public m_EDEV As Single 'EDEV
        Public m_EKIN As Single 'EKIN
        Public m_EPOT As Single 'EPOT
        Public m_EDAM As Single 'EDAM
        Public m_H_GW As Single 'H_GW       'immer 0 (wird entwickelt)
        Public m_DUMMY As Single ' DUMMY     'immer 0 (wird entwickelt)
        ''' <summary>
        ''' Sixty-eight bytes of Integers at offset 88. This record does not turn them into a
        ''' string.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Integer 'TEXT(17) i*4 - 1* hinter Textformatzeichen - Texte

    End Structure

    ''' <summary>
    ''' Two Integers then four Singles, 24 bytes. The Singles m_QINP, m_QOUT, m_QNEW and m_ENER are
    ''' at offsets 8, 12, 16 and 20.
    ''' </summary>
    Public Structure CGRP_BIL
        Public m_ID As Integer ' ID i*4   10 (CGRP_BIL)
        Public m_NR As Integer ' NR i*4
        Public m_QINP As Single ' QINP  Basis
        Public m_QOUT As Single ' QOUT   r*4 Energiebelastung
        Public m_QNEW As Single ' QNEW    r*4
        Public m_ENER As Single ' ENER    r*4
    End Structure

    ''' <summary>
    ''' Field for field the same as CGRP: eight Integers, fourteen Singles and m_TEXT at 88, 156
    ''' bytes. Offset arithmetic written for one fits the other, yet they stay separate types, so a
    ''' CGRP cannot be assigned to a CGRP_LC variable.
    ''' </summary>
    Public Structure CGRP_LC
        Public m_NG As Integer 'NG                                 i*4             Gruppennummer, Bereich = 0 - 9999999
        Public m_TYP As Integer 'TYP                                i*4             Gruppentyp =  1 Eingabe mittels TYPE-Liste (A_TYPE)
        '2 Eingabe Knoten-Gruppe
        '3 Eingabe Stäbe-Gruppe
        '7  Eingabe mehrere TYPE-Listen (mit Auswertung)
        '0 wird in die Analyse HASE eingesetzt
        Public m_NUM As Integer 'NUM                   i*4             Anzahl
        Public m_MIN As Integer 'MIN                            i*4             Minimum        1
        Public m_MAX As Integer 'MAX                            i*4             Maximum        '9999999
        Public m_MNR As Integer 'MNR                            i*4             'nur für TYPE 2 - 6         -  Nummer der Knoten- oder Stabtype
        Public m_MBW As Integer 'MBW                            i*4             'Wert in Sin bei der Folge von Strckträgerelement vorgeben 0, 1 = volle Wirkung (Knoten bleibt erhalten =0, Knoten wid gelöscht = 1)
        Public m_INF As Integer 'INF                 'Sin-Hinweis 0 = F, l >0 = T / only a variant currently
        Public m_FAKS As Single 'FAKS     r*4             immer 1 (wird entwickelt)
        Public m_FAKA As Single 'FAKA     r*4             immer 1 (wird entwickelt)
        Public m_FAKT As Single 'FAKT                       'bruchmechanischer Faktor immer 1 (wird entwickelt)
        Public m_VTOT As Single 'VTOT                       'allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_MTOT As Single 'MTOT                       'allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_RTOT As Single ' RTOT                      'allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_ETOT As Single 'ETOT                       ''allgemeine Masse-Funktion der Energieaufschlüsselung Masse x r
        Public m_ECOM As Single 'ECOM
        Public m_EDEV As Single 'EDEV
        Public m_EKIN As Single 'EKIN
        Public m_EPOT As Single 'EPOT
        Public m_EDAM As Single 'EDAM
        Public m_H_GW As Single 'H_GW                  'immer 0 (wird entwickelt)
        Public m_DUMMY As Single 'DUMMY                'int(0) (wird entwickelt)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Integer 'TEXT(17) i*4 - 1* hinter Textformatzeichen             Texte
    End Structure

    ''' <summary>
    ''' Six Integers (offsets 0 to 23) then m_TEXT at 24 to 91, 92 bytes. m_IBC is the sixth
    ''' Integer, at offset 20.
    ''' </summary>
    Public Structure CGVO
        Public m_ID As Integer '  60(CGVO)  i*4   ID
        Public m_NOG As Integer '  NOG  i*4   Unterebene - Nummer
        Public m_NOM As Integer '  NOM  i*4   Hauptebene - Nummer
        Public m_NOR As Integer '  NOR  i*4   Wärmeebene - Nummer / Strukturmodell
        Public m_NOT As Integer '  NOT  i*4
        Public m_IBC As Integer
        ''' <summary>
        ''' Seventeen Integers at 24 to 91, held as numbers; nothing here turns them into text.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TEXT() As Integer '  TEXT(17)  i*4   Text
    End Structure

    ''' <summary>
    ''' Six Integers at 0 to 23, twelve Singles at 24 to 71 and m_TFAC at 72 to 83, 84 bytes. m_ITP
    ''' takes the first slot where many other records keep an ID.
    ''' </summary>
    Public Structure CGVO_SURF
        Public m_ITP As Integer '  0(CGVO_SURF)  i4
        Public m_NG As Integer '  NG  i*4   Knotengruppennummer
        Public m_NR As Integer '  NR  i*4   ursprüngliche Abstrahierung des Arbitraty Punktes
        '  int for end points of Profilrand entsprechend
        Public m_NREF As Integer '  NREF  i*4   Elementgruppe
        Public m_NARA As Integer '  NARA  i4   Arale Steuerung
        Public m_NARE As Integer '  NARE  i4   Arale Steuerung
        Public m_T As Single '  T  r*4   Dicke der Deckung
        '  Anm.  int (  0 = Fundament
        '  Anm.  int (  2 = kein Einfluss auf Flächenlast
        Public m_FAC As Single '  FAC  r*4   Koeffizient für Integration/ Strukturmodell
        Public m_FAC0 As Single '  FAC0  r*4   Faktor für
        Public m_PHI As Single '  PHI  r*4   Winkelgeschwindigkeit Variable der Integration
        Public m_PHI0 As Single '  PHI0  r*4   Winkelgeschwindigkeit Variable der Integration t/7 bzw. AP nullter Ordnung
        Public m_DPHI As Single '  DPHI  r** Schritt AREA/LP-GEN und LOADCASE/ Strukturmodel
        Public m_DX As Single '  DX  r*4   Schritt AREA/LP-GEN und LOADCASE/ Strukturmodell
        Public m_DY As Single '  DY  r*4   Schritt AREA/LP-GEN und LOADCASE/ Strukturmodell
        Public m_DZ As Single '  DZ  r*4   Schritt AREA/LP-GEN und LOADCASE/ Strukturmode
        Public m_XREF As Single '  XREF  r*4   x-Koordinate siehe AREAL-LP-GEN=>KREF
        Public m_YREF As Single '  YREF  r*4   y-Koordinate siehe AREAL-LP-GEN=>KREF
        Public m_ZREF As Single '  ZREF  r*4   z-Koordinate siehe AREAL-LP-GEN=>KREF
        ''' <summary>
        ''' Three Singles close the record; a record made with New holds Nothing here until assigned
        ''' or marshalled in.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TFAC() As Single '  TFAC(3)  r*4     nicht definiert
    End Structure

    ''' <summary>
    ''' Four Integers, 16 bytes, the smallest record in the file. Every field reads as a whole
    ''' number.
    ''' </summary>
    Public Structure CHASE_PIH
        Public m_ID As Integer '  50(CHASE_TARQ)  i*4   ID
        Public m_NPILE As Integer '  NPILE  i*4   Gruppennummer Biegelinien/Strukturmodell
        Public m_MPILE As Integer '  MPILE  i*4   Gruppennummer Geschwindigkeitslinien
        Public m_NHKNOT As Integer '  NHKNOT  i*4   Anzahl Aufteilung für das Herunterziehen der Horziontalkraft bzw. Verbesserung der Biegelinie (max 99)
    End Structure

    ''' <summary>
    ''' Holds 19 slots, 76 bytes, with no ID first: m_ENR is at 0, six Singles at 4 to 27, Integer
    ''' m_INR at 28 and m_BEZ at 32 to 47. Seven Singles follow, from m_PMAF at 48 to m_MNR at 72.
    ''' Here m_MNR is declared Single, so its four bytes are read as a float; changing its type
    ''' would not move any offset but would change the value read.
    ''' </summary>
    Public Structure CHASE_PIL
        Public m_ENR As Integer '  ENR  i*4   Elementnummer
        Public m_X As Single '  X  r*4   x
        Public m_Y As Single '  Y  r*4   y
        Public m_DF As Single '  DF - -  r*4   Durchmesser Füllung der Pfahlerstellung [m]
        Public m_Z As Single '  Z  r*4   Einspannlänge unterhalb der  Aushubsohle
        Public m_MANT As Single '  MANT  r*4   Montagezeit [d]
        Public m_PMAM As Single '  PMAM  r*4   mittlerer plastischer Dehnungszuwachs
        Public m_INR As Integer '  INR  i*4   Querschnittstyp - Nummer
        ''' <summary>
        ''' Four Integers at offsets 32 to 47 break the run of Singles. Removing or resizing this
        ''' block moves m_PMAF and every field after it.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_BEZ() As Integer '  BEZ(4)  i*4   Pfahltext
        Public m_PMAF As Single '  PMAF  r*4   mittlerer plastischer Dehnungszuwachs zur Betrachtungszeit t aus Sicht des Feldes
        Public m_ZMAN As Single '  ZMAN  r*4   Zeitraum der Umsetzung [d]
        Public m_CFAC As Single '  CFAC  r*4   Achslgewichtungsfaktor
        Public m_PLEN As Single '  PLEN  r*4   Pfahllänge
        Public m_PLSF As Single '  PLSF  r*4   Pfahllänge in m
        Public m_D0 As Single '  D0  r*4   vorabgelesene Pfahllänge
        Public m_MNR As Single '  MNR  r*4   Materialtyp
    End Structure

    ''' <summary>
    ''' A Single m_RID then 32 inline CHIST_ITEM records of 8 bytes each, 4 + 256 = 260 bytes.
    ''' Because m_RID is a Single, a check of this identifier must compare it as a floating-point
    ''' value.
    ''' </summary>
    Public Structure CHIST
        ''' <summary>
        ''' Declared Single, unlike the Integer ID of many other records. An Integer bit pattern in
        ''' these bytes would read as an unrelated float.
        ''' </summary>
        Public m_RID As Single '  -10.  r*4   ID
        ''' <summary>
        ''' Each element is marshalled in place: element k has m_NR at offset 4+8k and m_TYP at
        ''' 8+8k. For example, k = 2 gives m_NR at 20 and m_TYP at 24, and the last element, k = 31,
        ''' ends at byte 259.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public m_ITEM() As SofistikDataTypes.CHIST_ITEM '  ITEM(32)  CHIST_ITEM
    End Structure

    ''' <summary>
    ''' A Single m_RID then 33 Integers, 4 + 132 = 136 bytes.
    ''' </summary>
    Public Structure CHIST_HED
        Public m_RID As Single '  -10.  r*4   ID
        ''' <summary>
        ''' Thirty-three Integers, one more than the 32-slot arrays of CHIST and CHIST_VAL, at
        ''' offsets 4 to 135.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=33)>
        Public m_TITLE() As Integer '  TITLE(33)  i*4   Info-Text
    End Structure
    ''' <summary>
    ''' Two Integers, 8 bytes. In this file it appears only as the element type of CHIST.m_ITEM, so
    ''' changing its size changes CHIST's size by 32 times as much.
    ''' </summary>
    Public Structure CHIST_ITEM
        Public m_NR As Integer '  NR  i*4   Gruppenummer bei freien Federn
        Public m_TYP As Integer '  TYP  i*4   System-ID
    End Structure
    ''' <summary>
    ''' Four Singles at 0 to 15 then m_NAME at 16 to 83, 84 bytes. m_RID is again a Single rather
    ''' than an Integer.
    ''' </summary>
    Public Structure CHIST_PAR
        Public m_RID As Single '  -11.  r*4   ID
        Public m_VAL As Single '  VAL  r*4   Wert = Antwortwert
        Public m_MIN As Single '  MIN  r*4   Wert bei Minimum
        Public m_MAX As Single '  MAX  r*4   Wert bei Maximum
        ''' <summary>
        ''' Seventeen Integers holding the parameter name as raw numbers; no conversion happens
        ''' here.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_NAME() As Integer '  NAME(17)  i*4   Parameter-Bezeichnung
    End Structure
    ''' <summary>
    ''' The Single m_TT then 32 Singles, 132 bytes. The array has the same element count, 32, as
    ''' CHIST.m_ITEM; these declarations make no link between them.
    ''' </summary>
    Public Structure CHIST_VAL
        Public m_TT As Single '  TT  r*4   Zeit
        ''' <summary>
        ''' Thirty-two Singles at offsets 4 to 131, all read on every marshal.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public m_VB() As Single '  VB(32)  r*4   Beginn
    End Structure
    ''' <summary>
    ''' m_NR at 0, the two-Integer m_NODE at 4 and 8, m_NRQ at 12, then six Singles from m_DL at 16
    ''' to m_AREF at 36, 40 bytes.
    ''' </summary>
    Public Structure CHLNK
        Public m_NR As Integer '  NR  i*4   Referenz-Node Nummer / Strukturmodell
        ''' <summary>
        ''' Two Integers, indexed 0 and 1 after marshalling.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_NODE() As Integer '  NODE(2)  i*4   Knotennummer mit NOIN
        Public m_NRQ As Integer '  NRQ  i*4   Querschnitttyp
        Public m_DL As Single '  DL  r*4   Fiktive Gliedlänge
        Public m_A As Single '  A  r*4   Koeffizienten der Ersatzstabgleichzung
        Public m_B As Single '  B  r*4   "
        Public m_C As Single '  C  r*4   "
        Public m_EPS As Single '  EPS  r*4   pos bestimmungsgenauigkeit
        Public m_AREF As Single '  AREF  r*4   Bezugsfläche
    End Structure

    ''' <summary>
    ''' Four Integers, the Single m_XABS at 16 and m_TXT at 20 to 87, 88 bytes. CIL_CTRL1 has the
    ''' same shape, so a byte count alone cannot tell the two records apart.
    ''' </summary>
    Public Structure CIL_CTRL0
        Public m_ID As Integer '  -304.  i*4   ID
        Public m_KWERG As Integer '  KWERG  i*4   Querkraft(VZ)-Verlauf = 1
        Public m_NERG As Integer '  NERG  i*4   Normalkraft(N)-Verlauf = 1
        Public m_NREL As Integer '  NREL  i*4   Bezugslastfall ( ausgewählter)
        Public m_XABS As Single '  XABS  r*4   Absolute Einflusslinienabszisse
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT() As Integer '  TXT(17)  i*4   Maßstabstext
    End Structure

    ''' <summary>
    ''' Same shape as CIL_CTRL0: four Integers, the Single m_LPHI at 16 and m_TXT at 20, 88 bytes.
    ''' </summary>
    Public Structure CIL_CTRL1
        Public m_IDI As Integer '  -301.  i*4   ID
        Public m_IERG As Integer '  IERG  i*4   Schalter für die Grenzwertberechung
        Public m_LFMAX As Integer '  LFMAX  i*4   Lastfall(LF)-Bereich der Einflusslinie(NF0)
        Public m_LFMIN As Integer '  LFMIN  i*4   LF - Bereich Einflusslinie (>="NF0")
        Public m_LPHI As Single '  LPHI  r*4   Lastvergrößerungsfaktor
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT() As Integer '  TXT(17)  i*4   LF-Text
    End Structure
    ''' <summary>
    ''' m_IDI then fifteen Singles, 64 bytes. m_PPOS and m_PNEG sit at 24 and 28, so m_DPV falls at
    ''' 32.
    ''' </summary>
    Public Structure CIL_DATA
        Public m_IDI As Integer
        Public m_X As Single '  X  r*4   Koordinate des Festpunktes
        Public m_PV As Single '  PV  r*4   Größtwert
        Public m_MT As Single '  MT  r*4   Mindestwert
        Public m_PL As Single '  PL  r*4   negativer Größtwert der Normalkraft
        Public m_PT As Single '  PT  r*4   negativer Mindestwert der Normalkraft
        Public m_PPOS As Single '  PPOS  r*4   positiver Größtwert der Normakraft
        Public m_PNEG As Single '  PNEG  r*4   posistiver Mindestwert der Normalkraft
        Public m_DPV As Single '  DPV  r*4   Größtwert
        Public m_DMT As Single '  DMT  r*4   Mindestwert
        Public m_DPL As Single '  DPL  r*4   negativer Größtwert der Normalkraft
        Public m_DPT As Single '  DPT  r*4   negativer Mindestwert der Normalkraft
        Public m_DPPOS As Single '  DPPOS  r*4   positiver Größtwert der Normalkraft
        Public m_DPNEG As Single '  DPNEG  r*4   positiver Mindestwert der Normalkraft
        Public m_RRES As Single '  RRES  r*4   Restlichter Größtwert der Normalkraft
        Public m_LRES As Single '  LRES  r*4   gewährte Anzahl

    End Structure
    ''' <summary>
    ''' m_IDI then nine Singles, 40 bytes. Its first six fields share offsets 0 to 23 with CIL_DATA,
    ''' but lacking m_PPOS and m_PNEG puts m_DPV at 24 here instead of 32. A buffer read with the
    ''' wrong one of the two records gives shifted values from that point on.
    ''' </summary>
    Public Structure CIL_DATA0
        Public m_IDI As Integer
        Public m_X As Single '  X  r*4   Koordinate des Festpunktes
        Public m_PV As Single '  PV  r*4   Größtwert
        Public m_MT As Single '  MT  r*4   Mindestwert
        Public m_PL As Single '  PL  r*4   negativer Größtwert der Normalkraft
        Public m_PT As Single '  PT  r*4   negativer Mindestwert der Normalkraft
        Public m_DPV As Single '  DPV  r*4   Größtwert
        Public m_DMT As Single '  DMT  r*4   Mindestwert
        Public m_DPL As Single '  DPL  r*4   negativer Größtwert der Normalkraft
        Public m_DPT As Single '  DPT  r*4   negativer Mindestwert der Normalkraft
    End Structure
    ''' <summary>
    ''' Three Integers (0 to 11), seven Singles (12 to 39), the Integer m_CAT at 40 and m_TXT at 44
    ''' to 111, 112 bytes. CLC_ACT1 and CLC_CACT1 declare the same fields in the same order.
    ''' </summary>
    Public Structure CLC_ACT
        Public m_ID As Integer '                     103(CLC_ACT0)     i4
        Public m_ACTION As Integer 'ACTI                   xxx/1/2/3/4/5....       Aktionsnummer
        Public m_TYPE As Integer '   TYP          1/2/3/4/5....          Aktionstyp
        Public m_GAMU As Single '      GAMU        r*4     Sicherheitsfaktor als Günstig
        Public m_GAMF As Single '      GAMF        r*4     Sicherheitsfaktor als Ungünstig
        Public m_PSI0 As Single '      PSI0        r*4     Kombinationsbeiwert
        Public m_PSI1 As Single '      PSI1        r*4     Kombinationsbeiwert
        Public m_PSI2 As Single '      PSI2        r*4     Kombinationsbeiwert
        Public m_PS1S As Single '      PS1S        r*4     Kombinationsbeiwert
        Public m_GAMA As Single '      GAMA        r*4     Sicherheitsbeiwert als Günstig      (nur wenn GAMU) und in Verbindung mit den in SOFiLOAD
        ''' <summary>
        ''' Held as an Integer, so whatever category it stands for arrives as a number; these
        ''' declarations hold no mapping from it to a letter.
        ''' </summary>
        Public m_CAT As Integer '      CAT        i*4      Kategorie  {A, B, C, D, E = Verkehrslast}
        ''' <summary>
        ''' Seventeen Integers at offsets 44 to 111, the last field of the record.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT() As Integer '      TXT(17)    77. Aktionsbezeichnung (25 zulässige aussagefähige,   automatisch in die Eingabe  korrigiert)
    End Structure
    ''' <summary>
    ''' Four Integers then m_TXT at 16 to 83, 84 bytes. m_LFB is declared Integer and is read as
    ''' one. CLC_CACT0 has the same layout.
    ''' </summary>
    Public Structure CLC_ACT0
        Public m_ID As Integer '                     103(CLC_ACT0)     i4
        Public m_LFB As Integer ' LFB                 r*4         LF - Beziehung                      51
        Public m_EXTR As Integer ' EXTR     xxx/1/2/3/4/5...    Extremale Auswertung                52
        '                                       1= Hochpunkte in 2-D     1/2/3/4     {MAX, MIN, ABS, MINMAX} ,   Extremale Auswertung von mehreren Lastkombinationen (Einhüllende)
        '                                       2= Mittelpunkte in 2-D
        '                                       3= Tiefpunkte in 2-D
        '                                       4= Berechnen von beiden
        '                                       5= Nullpunkte bei BEAMX
        Public m_TYPE As Integer ' TYPE         2/3/4/5/6....       Aktionstyp                  53
        ''' <summary>
        ''' Seventeen Integers following the four header slots.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT() As Integer '  TXT(17)  r*4         Beschreibung Text           77
    End Structure

    ''' <summary>
    ''' Byte-for-byte the same declaration as CLC_ACT, 112 bytes with m_CAT at 40.
    ''' </summary>
    Public Structure CLC_ACT1
        Public m_ID As Integer '                     103(CLC_ACT0)     i4
        Public m_ACTION As Integer '  ACTI      xxx/1/2/3/4/5....  Aktionsnummer
        Public m_TYPE As Integer '  TYP      1/2/3/4/5....  Aktionstyp (wenn Zahl = 1 entsprechen GAMU und GAMF günstiagen und ungünstigengunsten )
        Public m_GAMU As Single '  GAMU  r*4   Sicherheitsfaktor als Günstig
        Public m_GAMF As Single '  GAMF  r*4   Sicherheitsfaktor als Ungünstig
        Public m_PSI0 As Single '  PSI0  r*4   Kombinationsbeiwert
        Public m_PSI1 As Single '  PSI1  r*4   Kombinationsbeiwert
        Public m_PSI2 As Single '  PSI2  r*4   Kombinationsbeiwert
        Public m_PS1S As Single '  PS1S  r*4   Kombinationsbeiwert
        Public m_GAMA As Single '  GAMA  r*4   Sicherheitsbeiwert als Günstig      (nur wenn GAMU) und in Verbindung mit den in SOFiLOAD
        Public m_CAT As Integer '  CAT  i*4   Kategorie  {A, B, C, D, E = Verkehrslast}
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT() As Integer '  TXT(17)  r*4   Beschreibung Text
    End Structure

    ''' <summary>
    ''' Three Integers and the Single m_FACT at offset 12, 16 bytes; the same as CLC_CACT2.
    ''' </summary>
    Public Structure CLC_ACT_L
        Public m_ID As Integer '  103(CLC_ACT_L)  i4
        Public m_LF As Integer '  LF  i4   LF - Nummer  51
        Public m_TYPE As Integer '  TYPE  i4   Funktionstyp  52
        Public m_FACT As Single '  FACT  r*4   Leerbereich  50
    End Structure

    ''' <summary>
    ''' Four Integers, 16 bytes, the same size as CLC_ACT_L. Their last slot differs in type,
    ''' though, so reading one record as the other turns a float's bits into an integer or the
    ''' reverse.
    ''' </summary>
    Public Structure CLC_ACT_R
        Public m_ID As Integer '  502(CLC_ACT_R)  i4
        Public m_RESP As Integer '  RESP  i4   Aktionsnummer bereich  51
        Public m_LFEIG As Integer '  LFEIG  i4   eigene LE Nummer bereich  52
        Public m_NEIG As Integer '  NEIG  i4   eigene LK Nummer bereich  53
    End Structure

    ''' <summary>
    ''' A 44-byte header (m_KREF 0, m_NREF 4, m_TREF 8 to 19, m_TYP 20, m_TXT 24 to 35, m_PRZ 36,
    ''' m_WIDTH 40) and 63 point records of 16 bytes, 44 + 1008 = 1052 bytes. CLC_CURV, CLC_LINE,
    ''' CLC_POIN and CLC_VOLU share this header.
    ''' </summary>
    Public Structure CLC_AREA
        Public m_KREF As Integer '  KREF  i4   Referenz - Koordinatensystem  1
        Public m_NREF As Integer '  NREF  i4   Referenz - Nummer (Hinterreferenz)  2
        ''' <summary>
        ''' Three Integers at offsets 8 to 19, held as numbers.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TREF() As Integer ' TREF(3)  r*4   Referenztext (rest im Ergänzungszug)
        Public m_TYP As Integer '  TYP  i4   Typ  4
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TXT() As Integer '  TXT(3)  r*4   Folgetext (rest im Ergänzungszug)
        Public m_PRZ As Single '  PRZ  r*4   Profilierungszahl  unbenutzt
        Public m_WIDTH As Single '  WIDTH  r*4   Profilierungsbreite  62
        ''' <summary>
        ''' Exactly 63 elements whatever m_PRZ or m_WIDTH hold. Element k starts at 44+16k, so
        ''' element 62 covers bytes 1036 to 1051.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)>
        Public m_LPT() As SofistikDataTypes.CLC_AREA_LPT
        'For einfache Linien (Flächen-Area) k*X1    62(CLC_LINE_LPT)  CLC_LINE_LPT  i4   Profilierung von einfachen Linien (LINE) LPT(64)     Typ 62 - kann alle 68 Liniendefinitionen enthalten
    End Structure

    ''' <summary>
    ''' Four Singles, 16 bytes. CLC_CURV_LPT, CLC_LINE_LPT and CLC_POIN_LPT declare the same fields,
    ''' but as distinct types they cannot be assigned to one another without copying field by field.
    ''' </summary>
    Public Structure CLC_AREA_LPT
        Public m_P As Single '  P  r*4   Folgezeile für Profilierung  253
        Public m_X As Single '  X  r*4   x-Wert  254
        Public m_Y As Single '  Y  r*4   y-Wert  255
        Public m_Z As Single '  Z  r*4   z-Wert  256
    End Structure

    ''' <summary>
    ''' Four Integers then m_TXT at 16, 84 bytes, as in CLC_ACT0.
    ''' </summary>
    Public Structure CLC_CACT0
        Public m_ID As Integer '  103(CLC_ACT0)  i4
        Public m_LFB As Integer '  LFB  r*4   LF - Beziehung  51
        Public m_EXTR As Integer '  EXTR  xxx/1/2/3/4/5...  Extremale Auswertung  52
        '-                                                                           1= Hochpunkte in 2-D
        '-                                                                          2= Mittelpunkte in 2-D
        Public m_TYPE As Integer '  TYPE  2/3/4/5/6....  Aktionstyp  53
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT() As Integer '  TXT(17)  r*4   Beschreibung Text  77
    End Structure

    ''' <summary>
    ''' The same fields and order as CLC_ACT and CLC_ACT1, 112 bytes.
    ''' </summary>
    Public Structure CLC_CACT1
        Public m_ID As Integer '  104(CLC_ACT1)  i4
        Public m_ACTION As Integer '  ACTI      xxx/1/2/3/4/5....  Aktionsnummer
        Public m_TYPE As Integer '  TYP      1/2/3/4/5....  Aktionstyp (wenn Zahl = 1 entsprechen GAMU und GAMF günstiagen und ungünstigengunsten )
        Public m_GAMU As Single '  GAMU  r*4   Sicherheitsfaktor als Günstig
        Public m_GAMF As Single '  GAMF  r*4   Sicherheitsfaktor als Ungünstig
        Public m_PSI0 As Single '  PSI0  r*4   Kombinationsbeiwert
        Public m_PSI1 As Single '  PSI1  r*4   Kombinationsbeiwert
        Public m_PSI2 As Single '  PSI2  r*4   Kombinationsbeiwert
        Public m_PS1S As Single '  PS1S  r*4   Kombinationsbeiwert
        Public m_GAMA As Single '  GAMA  r*4   Sicherheitsbeiwert als Günstig      (nur wenn GAMU) und in Verbindung mit den in SOFiLOAD
        Public m_CAT As Integer '  CAT  i*4   Kategorie  {A, B, C, D, E = Verkehrslast}
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TXT() As Integer '  TXT(17)  r*4   Beschreibung Text
    End Structure

    ''' <summary>
    ''' Three Integers and the Single m_FACT at 12, 16 bytes, as in CLC_ACT_L.
    ''' </summary>
    Public Structure CLC_CACT2
        Public m_ID As Integer '  105(CLC_ACT2)  i4
        Public m_LF As Integer '  LF  i4   LF - Nummer  51
        Public m_TYPE As Integer '  TYPE  1/2  Funktionstyp / 1... Faktor,  2...Überlagerung mit 1)  52
        Public m_FACT As Single '  FACT  r*4   Faktor  50
    End Structure

    ''' <summary>
    ''' Holds 183 slots, 732 bytes: four Integers, m_ISEL at 16, m_NREF at 32, m_SREF at 64, m_SUM
    ''' at 192 and m_CLIT at 220. CLC_COPY declares the same fields in the same order.
    ''' </summary>
    Public Structure CLC_COPI
        Public m_ID As Integer '                             68(CLC_COPI)  i4   Line
        Public m_LREF As Integer '  LREF  i4   Referenz - Linie  unbenutzt
        Public m_LSEL As Integer '  LSEL  i4   Auswahl der Profilierung  5..  alle Profilirungen wie bei LOAD-LINE

        ' be a temporary duplicate of CLC_COPY
        Public m_LITF As Integer '  LITF  i4   LoadLine fortlaufend
        ''' <summary>
        ''' Four Integers at offsets 16 to 31.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_ISEL() As Integer '  ISEL(4)  i4   Spezifiziert - Feld für Auswahl innerhalb der Profilierung
        'werden i.a. durch  LSEL gesetzt

        ' CLC_LINE_Liste (immer kompatibel) ; nur ergänzend wenn LINE nicht fortlaufn
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public m_NREF() As Integer '  NREF(8)  i4   Referenz - Nummer (Hinterreferenz)  2
        ''' <summary>
        ''' Thirty-two Singles at offsets 64 to 191, after the eight-Integer m_NREF. The two counts
        ''' differ, and these declarations set no pairing between them.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public m_SREF() As Single '  SREF(32)  r*4   Referenz - Liste von Abstand

        ' CLC_LINE_Quer (Konterntypen; fortlaufende LINE)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public m_SUM() As Single '  SUM  r*4   Gesamtlänge  unbenutzt
        ''' <summary>
        ''' One hundred twenty-eight Integers at offsets 220 to 731, 512 of the record's 732 bytes.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)>
        Public m_CLIT() As Integer '  CLIT(128)  i*4   Fortlaufender Kontext - Text

    End Structure

    ''' <summary>
    ''' Identical to CLC_COPI field by field, 732 bytes with m_CLIT at 220.
    ''' </summary>
    Public Structure CLC_COPY
        Public m_ID As Integer '                                  103(CLC_ACT0)  i4   Line
        Public m_LREF As Integer '  LREF  i4   Referenz - Linie  unbenutzt
        Public m_LSEL As Integer '  LSEL  i4   Auswahl der Profilierung  5..  alle Profilirungen wie bei LOAD-LINE
        Public m_LITF As Integer '  LITF  i4   LoadLine fortlaufend
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_ISEL() As Integer '  ISEL(4)  i4   Spezifiziert - Feld für Auswahl innerhalb der Profilierung
        'werden i.a. durch  LSEL gesetzt

        ' CLC_LINE_Liste (immer kompatibel) ; nur ergänzend wenn LINE nicht fortlaufn
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public m_NREF() As Integer '  NREF(8)  i4   Referenz - Nummer (Hinterreferenz)  2
        ''' <summary>
        ''' Thirty-two Singles at offsets 64 to 191.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=32)>
        Public m_SREF() As Single '  SREF(32)  r*4   Referenz - Liste von Abstand

        ' CLC_LINE_Quer (Konterntypen; fortlaufende LINE)
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public m_SUM() As Single '  SUM  r*4   Gesamtlänge  unbenutzt
        ''' <summary>
        ''' One hundred twenty-eight Integers closing the record at offsets 220 to 731.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=128)>
        Public m_CLIT() As Integer '  CLIT(128)  i*4   Fortlaufender Kontext - Text
    End Structure

    ''' <summary>
    ''' Has no ID slot: six Integer slots (m_KIND, m_ITYP, m_THEO, the two of m_IBA, m_PLC) take
    ''' offsets 0 to 23. Sixteen Singles from m_RPAR to m_GAM2 follow at 24 to 87, then m_NAME at 88
    ''' to 119 and m_RTEX at 120 to 187, 188 bytes in all.
    ''' </summary>
    Public Structure CLC_CTRL

        Public m_KIND As Integer '  KIND  i*4   Lastfalltyp
        Public m_ITYP As Integer '  ITYP  i*4   Lastfallanalyse
        Public m_THEO As Integer '  THEO  i*4   fehlt während der Eingabe
        ''' <summary>
        ''' Two Integers at offsets 12 and 16, so m_PLC lands at 20.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_IBA() As Integer '  IBA(2)  i*4   Fehlt währen der Eingabe
        Public m_PLC As Integer '  PLC  i*4   Spannungs-Dehnungsgesetz
        Public m_RPAR As Single '  RPAR  r*4   Relaxationsparameter
        Public m_PSI0 As Single '  PSI0  r*4   Kombinationsbeiwert
        Public m_PSI1 As Single '  PSI1  r*4   Kombinationsbeiwert
        Public m_PSI2 As Single '  PSI2  r*4   Kombinationsbeiwert
        Public m_FACT As Single '  FACT  r*4   Faktor
        Public m_FACX As Single '  FACX  r*4   Faktor global-x
        Public m_FACY As Single '  FACY  r*4   Faktor global-y
        Public m_FACZ As Single '  FACZ  r*4   Faktor global-z
        Public m_RX As Single '  RX  r*4   Relative x-verschiebung
        Public m_RY As Single '  RY  r*4   Relative y-verschiebung
        Public m_RZ As Single '  RZ  r*4   Relative z-verschiebung
        Public m_CRI1 As Single '  CRI1  r*4   Kriechbeiwert für Eigengewicht
        Public m_CRI2 As Single '  CRI2  r*4   Kriechbeiwert für Superimposed dead weight
        Public m_CRI3 As Single '  CRI3  r*4   Kriechbeiwert für Verkehr / Wind
        Public m_GAM1 As Single '  GAM1  r*4   Teilsicherheitsbeiwert
        Public m_GAM2 As Single '  GAM2  r*4   Teilsicherheitsbeiwert
        ''' <summary>
        ''' Eight Integers, 32 bytes, at offsets 88 to 119.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public m_NAME() As Integer '  NAME(8)  r*4   Kurzname des Lastfalls
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_RTEX() As Integer '  RTEX  r*4   Beschreibung Texts
    End Structure

    ''' <summary>
    ''' Same 44-byte header as CLC_AREA plus 63 CLC_CURV_LPT records, 1052 bytes.
    ''' </summary>
    Public Structure CLC_CURV
        Public m_KREF As Integer '  KREF  i4   Referenz - Koordinatensystem  1
        Public m_NREF As Integer '  NREF  i4   Referenz - Nummer (Hinterreferenz)  2
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TREF() As Integer '  TREF(3)  r*4   Referenztext (rest im Ergänzungszug)
        Public m_TYP As Integer '  TYP  i4   Typ  4
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TXT() As Integer '  TXT(3)  r*4   Folgetext (rest im Ergänzungszug)
        Public m_PRZ As Single '  PRZ  r*4   Profilierungszahl  unbenutzt
        Public m_WIDTH As Single '  WIDTH  r*4   Profilierungsbreite  62
        ''' <summary>
        ''' Sixty-three elements, element k at 44+16k.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)>
        Public m_LPT() As SofistikDataTypes.CLC_CURV_LPT
        'For einfache Linien (Flächen-Area) k*X1    62(CLC_LINE_LPT)  CLC_LINE_LPT  i4   Profilierung von einfachen Linien (LINE) LPT(64)     Typ 62 - kann alle 68 Liniendefinitionen enthalten
    End Structure
    ''' <summary>
    ''' Four Singles, 16 bytes, matching the other point records field for field.
    ''' </summary>
    Public Structure CLC_CURV_LPT
        Public m_P As Single '  P  r*4   Folgezeile für Profilierung  253
        Public m_X As Single '  X  r*4   x-Wert  254
        Public m_Y As Single '  Y  r*4   y-Wert  255
        Public m_Z As Single '  Z  r*4   z-Wert  256
    End Structure
    ''' <summary>
    ''' The Integer m_ID then seven Singles, 32 bytes.
    ''' </summary>
    Public Structure CLC_DAMP
        Public m_ID As Integer '  CLC_DAMP  i4
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public m_D() As Single '  D(7)  r*4   Bezogene Dämpfung
    End Structure
    ''' <summary>
    ''' Four Integers, the four-Integer m_NAME at 16 to 31 and 99 Singles at 32 to 427, 428 bytes.
    ''' </summary>
    Public Structure CLC_EVAL
        Public m_ID As Integer '501(CLC_EVAL)  i4
        Public m_LREF As Integer '  LREF  i4   Referenz-LF. -Nummer, sonst gleich bei Modalanalysen LREF=IDEIG  51
        Public m_LTYP As Integer '  LTYP  i4   Lastfalltyp  52
        Public m_LEIG As Integer '  LEIG  i4   Eigenlasten  53
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_NAME() As Integer '  NAME(4)  i4   Oberflächen-Erobjektname  54
        ''' <summary>
        ''' Ninety-nine Singles, 396 bytes, all read on every marshal.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=99)>
        Public m_VAL() As Single '  VAL(99)  r*4   Wert von antwortenderen spezifischen Auswertungen
        '      Werden auf do bestimmungsbereichs oberen Rand ausgerichtet (erzeugen int (oder r*4)  ID - Code)
    End Structure

    'da - Hinblick auf die Extremauswertungen wird die Suchfunktion erweitert
    Public Structure CLC_FINA
        ''' <summary>
        ''' Opens an 11-slot, 44-byte record: the Integer m_ID, five Singles at 4 to 23, the Integer
        ''' m_TYP at 24, then four Singles at 28 to 43. CLC_FINM has the same layout. Because m_TYP
        ''' sits between Singles, treating the record as one float array would misread offset 24.
        ''' </summary>
        Public m_ID As Integer '  110(CLC_FINA)  i4
        Public m_T As Single '  T  r*4   Element t1  unbenutzt
        Public m_F As Single '  F  r*4   Elementfunktion f1(t)  fortlaufend in 300, ..., 300, rest in 99, ....
        Public m_T1 As Single '  T1  r*4   velliegendes Zeitintervall  resp. 100, ....
        Public m_TMIN As Single '  TMIN  r*4   lokalisierte min.  unbenutzt
        Public m_TMAX As Single '  TMAX  r*4   lokalisierte max.  unbenutzt
        Public m_TYP As Integer '  TYP  i*4   Intervallart bzw. Typ  optional, unbenutzt
        Public m_F2 As Single '  F2  r*4   oberes Continue: cycle  unbenutzt
        Public m_T2 As Single '  T2  r*4   oberes Continue: cycle  unbenutzt
        Public m_F3 As Single '  F3  r*4   oberes Continue: cycle  unbenutzt
        Public m_T3 As Single '  T3  r*4   oberes Continue: cycle  unbenutzt
    End Structure

    ''' <summary>
    ''' Same layout as CLC_FINA, 44 bytes, with the Integer m_TYP at 24.
    ''' </summary>
    Public Structure CLC_FINM
        Public m_ID As Integer '  111(CLC_FINM)  i4
        Public m_T As Single '  T  r*4   Element t1  unbenutzt
        Public m_F As Single '  F  r*4   Elementfunktion f1(t)  fortlaufend in 300, ..., 300, rest in 99, ....
        Public m_T1 As Single '  T1  r*4   velliegendes Zeitintervall  resp. 100, ....
        Public m_TMIN As Single '  TMIN  r*4   lokalisierte min.  unbenutzt
        Public m_TMAX As Single '  TMAX  r*4   lokalisierte max.  unbenutzt
        Public m_TYP As Integer '  TYP  i*4   Intervallart bzw. Typ  optional, unbenutzt
        Public m_F2 As Single '  F2  r*4   oberes Continue: cycle  unbenutzt
        Public m_T2 As Single '  T2  r*4   oberes Continue: cycle  unbenutzt
        Public m_F3 As Single '  F3  r*4   oberes Continue: cycle  unbenutzt
        Public m_T3 As Single '  T3  r*4   oberes Continue: cycle  unbenutzt
    End Structure
    ''' <summary>
    ''' The Integer m_ID, the Single m_TT and seven Singles, 36 bytes; the same shape as CLC_FVAL.
    ''' </summary>
    Public Structure CLC_FMODC
        Public m_ID As Integer        '501 (CLC_HMODQ) i*4
        Public m_TT As Single '  TT  r*4   Element t1  unbenutzt
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public m_F() As Single '  F(7)  r*4   Elementfunktion f1(t)  fortlaufend in 300, ..., 300
    End Structure
    ''' <summary>
    ''' m_ID, m_TT and two Singles at 8 and 12, 16 bytes.
    ''' </summary>
    Public Structure CLC_FREF
        Public m_ID As Integer '  300(CLC_FREF)  i4   ID
        Public m_TT As Single '  TT  r*4   Zeit t0  unbenutzt
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_F() As Single '  F(2)  r*4   Element f(t0) an Zeit t0  unbenutzt
    End Structure
    ''' <summary>
    ''' m_ID then twelve Singles at 4 to 51, 52 bytes; the same as CLC_FSINM. No function is
    ''' evaluated from these values here; the record only carries them.
    ''' </summary>
    Public Structure CLC_FSIN
        Public m_ID As Integer '  310(CLC_FSIN)  i4
        Public m_T As Single '  T  r*4   Zeit t0  unbenutzt
        Public m_F1 As Single '  F1  r*4   Sinusfunktionsberechnung  ohne Überlagerung
        Public m_PHI1 As Single '  PHI1  r*4   Sinusfunktionsberechnung  30.0  A1*TT^2+B1*TT+c1
        Public m_TMIN As Single '  TMIN  r*4   Sinustintervall  TT^2+b2*TT + C2
        Public m_TMAX As Single '  TMAX  r*4   Sinustintervall  A2*SIN(b2*TT+c2)
        Public m_S As Single '  S  r*4   Skalenfaktor
        Public m_F2 As Single '  F2  r*4   Sinusfunktionsberechnung  32.0  A3*COS(b3*TT+C3) +a4
        Public m_PHI2 As Single '  PHI2  r*4   Sinusfunktionsberechnung  33.0  A1*TT^2+B1*TT+C1
        Public m_F3 As Single '  F3  r*4     Kombination von ....
        Public m_PHI3 As Single '  PHI3  r*4     TT*T^2 + B4*TT+C4
        Public m_F4 As Single '  F4  r*4   Skalenfaktor
        Public m_PHI4 As Single '  PHI4  r*4   Sinusfunktionsberechnung        Faktor * (F1+F2+F3+F4)
    End Structure
    ''' <summary>
    ''' Same layout as CLC_FSIN, 52 bytes.
    ''' </summary>
    Public Structure CLC_FSINM
        Public m_ID As Integer '  311(CLC_FSINM)  i4
        Public m_T As Single '  T  r*4   Zeit t0  unbenutzt
        Public m_F1 As Single '  F1  r*4   Sinusfunktionsberechnung  ohne Überlagerung
        Public m_PHI1 As Single '  PHI1  r*4   Sinusfunktionsberechnung  30.0  A1*TT^2+B1*TT+c1
        Public m_TMIN As Single '  TMIN  r*4   Sinustintervall  TT^2+b2*TT + C2
        Public m_TMAX As Single '  TMAX  r*4   Sinustintervall  A2*SIN(b2*TT+c2)
        Public m_S As Single '  S  r*4   Skalenfaktor
        Public m_F2 As Single '  F2  r*4   Sinusfunktionsberechnung  32.0  A3*COS(b3*TT+C3) +a4
        Public m_PHI2 As Single '  PHI2  r*4   Sinusfunktionsberechnung  33.0  A1*TT^2+B1*TT+C1
        Public m_F3 As Single '  F3  r*4     Kombination von ....
        Public m_PHI3 As Single '  PHI3  r*4     TT*T^2 + B4*TT+C4
        Public m_F4 As Single '  F4  r*4   Skalenfaktor
        Public m_PHI4 As Single '  PHI4  r*4   Sinusfunktionsberechnung        Faktor * (F1+F2+F3+F4)
    End Structure

    ''' <summary>
    ''' m_ID then six Singles at 4 to 27, 28 bytes; the same as CLC_FSTPM.
    ''' </summary>
    Public Structure CLC_FSTP
        Public m_ID As Integer '  301(CLC_FSTP)  i4
        Public m_T As Single '  T  r*4   Zeit t0  unbenutzt
        Public m_F As Single '  F  r*4   Sprungfunktionsberechnung
        Public m_TC As Single '  TC  r*4   Sprungzeit  1C
        Public m_TMIN As Single '  TMIN  r*4   Sprungtintervall  20.0
        Public m_TMAX As Single '  TMAX  r*4   Sprungtintervall
        Public m_S As Single '  S  r*4   Skalenfaktor
    End Structure
    ''' <summary>
    ''' Same layout as CLC_FSTP, 28 bytes.
    ''' </summary>
    Public Structure CLC_FSTPM
        Public m_ID As Integer '  302  i4
        Public m_T As Single '  T  r*4   Zeit t0  unbenutzt
        Public m_F As Single '  F  r*4   Sprungfunktionsberechnung
        Public m_TC As Single '  TC  r*4   Sprungzeit  1C
        Public m_TMIN As Single '  TMIN  r*4   Sprungtintervall  20.0
        Public m_TMAX As Single '  TMAX  r*4   Sprungtintervall
        Public m_S As Single '  S  r*4   Skalenfaktor
    End Structure

    ''' <summary>
    ''' m_ID, m_TT and seven Singles at 8 to 35, 36 bytes, as in CLC_FMODC.
    ''' </summary>
    Public Structure CLC_FVAL
        Public m_ID As Integer '  1MM  CLC_HVALQ  16.  i*4
        Public m_TT As Single '  TT  r*4  16.0  Zeit t0  unbenutzt
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=7)>
        Public m_F() As Single '  F(7)  r*4    voll überlagert
    End Structure
    ''' <summary>
    ''' Six Integers at 0 to 23 then m_TITLE at 24 to 91, 92 bytes.
    ''' </summary>
    Public Structure CLC_HIST
        Public m_ID As Integer '  501(CLC_HIST)  i*4
        Public m_IDT As Integer '  IDT  i*4   Zeit - Nummer  resp. nachfolg. unbenutzt nach ID beschriebene Funktion
        Public m_IDF As Integer '  IDF  i4   Funktionsnummer
        Public m_NFUN As Integer '  NFUN  i4   Funktionsart
        Public m_NVAL As Integer '  NVAL  i4   Antwort - Ergebnisschreiben
        Public m_TYPE As Integer '  TYPE  i4   Funktions - Art  ohne Überlagerung, ti = 200 x A0
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TITLE() As Integer '  TITLE(17)  i4     Überlagerung mit 1)
    End Structure
    ''' <summary>
    ''' Same header as CLC_AREA plus 63 CLC_LINE_LPT records, 1052 bytes. Element k of m_LPT starts
    ''' at 44+16k.
    ''' </summary>
    Public Structure CLC_LINE
        Public m_KREF As Integer '  KREF  i4   Referenz - Koordinatensystem  1
        Public m_NREF As Integer '  NREF  i4   Referenz - Nummer (Hinterreferenz)  2
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TREF() As Integer '  TREF(3)  r*4   Referenztext (rest im Ergänzungszug)
        Public m_TYP As Integer '  TYP  i4   Typ  4
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TXT() As Integer '  TXT(3)  r*4   Folgetext (rest im Ergänzungszug)
        Public m_PRZ As Single '  PRZ  r*4   Profilierungszahl  unbenutzt
        Public m_WIDTH As Single '  WIDTH  r*4   Profilierungsbreite  62
        ''' <summary>
        ''' Exactly 63 elements; the array length does not depend on any header field.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=63)>
        Public m_LPT() As SofistikDataTypes.CLC_LINE_LPT
        'For einfache Linien (Flächen-Area) k*X1    62(CLC_LINE_LPT)  CLC_LINE_LPT  i4   Profilierung von einfachen Linien (LINE) LPT(64)     Typ 62 - kann alle 68 Liniendefinitionen enthalten
    End Structure
    ''' <summary>
    ''' Four Singles, 16 bytes.
    ''' </summary>
    Public Structure CLC_LINE_LPT
        Public m_P As Single '  P  r*4   Folgezeile für Profilierung  253
        Public m_X As Single '  X  r*4   x-Wert  254
        Public m_Y As Single '  Y  r*4   y-Wert  255
        Public m_Z As Single '  Z  r*4   z-Wert  256
    End Structure

    ''' <summary>
    ''' m_ID, m_X and four Singles at 8 to 23, 24 bytes.
    ''' </summary>
    Public Structure CLC_LPO1
        Public m_ID As Integer '  501(CLC_LPO1)  i*4
        Public m_X As Single '  X  r*4   Veterabstand  unbenutzt
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_PVAL() As Single '  PVAL(4)  r*4   Funktionswert  Auswerteserget
    End Structure
    ''' <summary>
    ''' m_ID, m_XA, m_XE and four Singles at 12 to 27, 28 bytes.
    ''' </summary>
    Public Structure CLC_LPO2
        Public m_ID As Integer '  502(CLC_LPO2)  i4
        Public m_XA As Single '  XA  r*4   x-Wert Anfang  unbenutzt
        Public m_XE As Single '  XE  r*4   x-Wert Ende  unbenutzt, abhängig von der 1. Sekunde der Anzahlabfrage
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_PVAL() As Single '  PVAL(4)  r*4   Funktionswert  unbenutzt
    End Structure
    ''' <summary>
    ''' m_ID, m_XA, m_XE and eight Singles at 12 to 43, 44 bytes. Its first 28 bytes follow the
    ''' CLC_LPO2 layout, with m_PVAL elements 0 to 3 at the same offsets.
    ''' </summary>
    Public Structure CLC_LPO3
        Public m_ID As Integer '  5*m_ID1  CLC_LPO3  16.  i4
        Public m_XA As Single '  XA  r*4  16.0  x-Wert Anfang  unbenutzt
        Public m_XE As Single '  XE  r*4  16.0  x-Wert Ende  unbenutzt abhängig von der 1. des vorabgelesenen Anzahlabfrage
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=8)>
        Public m_PVAL() As Single '  PVAL(8)  r*4  16.0  Funktionswert  C - W 1
    End Structure
    ''' <summary>
    ''' Eight Integers at 0 to 31, m_XABS at 32, m_YEX at 36, m_PSC at 40 to 47 and m_XPOS at 48 to
    ''' 303, 304 bytes.
    ''' </summary>
    Public Structure CLC_LPOS
        Public m_ID As Integer '  i4   Lasten- Punktposition bei Zeitbezug
        Public m_CASE As Integer '  CASE  i4   Prüffall  4.1 DayK + PzIe
        Public m_REF As Integer '  REF  i4   Referenz - Koordinatensystem  5.1 Referenz
        Public m_SUB As Integer '  SUB  i4   Unterkoordinatensystem  6.1 Referenz
        Public m_KW As Integer '  KW  i4   Kinematik - Identifikation  7.1 Referenz
        Public m_IPOS As Integer '  IPOS  i*4  Komplexer Beziehungs - Text  8.1 Referenz
        Public m_NREL As Integer '  NREL  i4   Bezugslastfall  9.1 Referenz
        Public m_LFTG As Integer '  Lfttag  i4   Indikator für gesetzte Lasten  1.2 Referenz
        Public m_XABS As Single '  XABS  r*4   Absolutpunkt  unbekannt
        Public m_YEX As Single '  YEX  r*4   Lage der Position  unbekannt
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_PSC() As Single '  PSC  r*4   Lastpunktskahte  unbekannt
        ''' <summary>
        ''' Sixty-four Singles, 256 bytes, read in full regardless of other fields.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=64)>
        Public m_XPOS() As Single '  XPOS  r*4   unbekannt
    End Structure
    ''' <summary>
    ''' m_ID then six Singles at 4 to 27, 28 bytes.
    ''' </summary>
    Public Structure CLC_LPOX
        Public m_ID As Integer '  4   21(CLC_LPOX)  i4
        Public m_XA As Single '  XA  r*4      x-Wert Anfang16.0  unbenutzt
        Public m_XE As Single '  XE  r*4     x-Wert Ende16.0  unbenutzt
        Public m_YL As Single '  YL  r*4  16.0  Punktebereich von links  unbenutzt
        Public m_YR As Single '  YR  r*4  16.0  Punktebereich von rechts  unbenutzt
        Public m_PHI As Single '  PHI  r*4  16.0  Funktionswert bei gesamtüberlagerung
        Public m_V As Single '  V  r*4  16.0  10 x Anteil  unbekannt
    End Structure
    ''' <summary>
    ''' A 20-byte header (four Integers and the Single m_XABS) followed by 255 CLC_LRES_LC records
    ''' of 8 bytes, 20 + 2040 = 2060 bytes. Element k has m_N at 20+8k and m_F at 24+8k, so element
    ''' 254 covers bytes 2052 to 2059.
    ''' </summary>
    Public Structure CLC_LRES
        Public m_ID As Integer '  3  i4   Funktionswert bei gesamt
        Public m_KW As Integer '  KW  i4   Kinematik - Identifikation  tkla, tklb, tklc, ...
        Public m_IPOS As Integer '  IPOS  i*4   Komplexer Beziehungs - Text  tktxt
        Public m_NREL As Integer '  NREL  i*4   LF - Nummer  tk0, tk1, tk2, ..., 128 Blocks zur de-mit auslese
        Public m_XABS As Single '  XABS  r*4   Absolutpunkt  tx0, tx1, tx2, ..., 128 Blocks zur de-mit auslese

        'LC = 1...
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=255)>
        Public m_LC() As SofistikDataTypes.CLC_LRES_LC

    End Structure
    ''' <summary>
    ''' The Integer m_N then the Single m_F, 8 bytes. Used only inside CLC_LRES, it sets that
    ''' record's size at 255 times its own.
    ''' </summary>
    Public Structure CLC_LRES_LC
        Public m_N As Integer '  N  i*4     tn0, tn1, tn2, ..., 128 Blocks zur de - fresulation in xdls, tfacte 1
        Public m_F As Single '  F  r*4     tf0, tf1, tf2, ..., 128 Blocks zur de - fresulation in xdls, tfacte 1 bzw. RXn (nach CLC_LC)

    End Structure
    ''' <summary>
    ''' Three Integers then twelve Singles at 12 to 59, 60 bytes.
    ''' </summary>
    Public Structure CLC_MBODY
        Public m_ID As Integer '  4   114  i4
        Public m_NR As Integer '  NR  i4   zu Begin 1
        Public m_NREF As Integer '  NREF  i4   Referenz - Nummer  Starrkörper-Bezug  2
        Public m_AX As Single '  AX  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsfaktor in x
        Public m_AY As Single '  AY  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsfaktor in y
        Public m_AZ As Single '  AZ  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsfaktor in z
        Public m_AXX As Single '  AXX  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsgeschwindigkeit in x
        Public m_AYY As Single '  AYY  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsgeschwindigkeit in y
        Public m_AZZ As Single '  AZZ  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsgeschwindigkeit in z
        Public m_ARX As Single '  ARX  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsbeschleunigung in x
        Public m_ARY As Single '  ARY  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsbeschleunigung in y
        Public m_ARZ As Single '  ARZ  r*4   Beschleunigung  Hilfsrechnungen Zentralverschiebungsbeschleunigung in z
        Public m_EX As Single '  EX  r*4   Beschleunigung  Abstände von nicht definierten Zentraum
        Public m_EY As Single '  EY  r*4   Beschleunigung  Abstände von nicht definierten Zentraum
        Public m_EZ As Single '  EZ  r*4   Beschleunigung  Abstände von nicht definierten Zentraum
    End Structure
    ''' <summary>
    ''' Same 44-byte header as CLC_AREA, but only four point records follow, 44 + 64 = 108 bytes.
    ''' </summary>
    Public Structure CLC_POIN
        Public m_KREF As Integer '  KREF  i4   Referenz - Koordinatensystem  1
        Public m_NREF As Integer '  NREF  i4   Referenz - Nummer (Hinterreferenz)  2
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TREF() As Integer '  TREF(3)  r*4   Referenztext (rest im Ergänzungszug)
        Public m_TYP As Integer '  TYP  i4   Typ  4
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TXT() As Integer '  TXT(3)  r*4   Folgetext (rest im Ergänzungszug)
        Public m_PRZ As Single '  PRZ  r*4   Profilierungszahl  unbenutzt
        Public m_WIDTH As Single '  WIDTH  r*4   Profilierungsbreite  62
        ''' <summary>
        ''' Four elements instead of the 63 in CLC_AREA, CLC_CURV and CLC_LINE; element k starts at
        ''' 44+16k.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=4)>
        Public m_LPT() As SofistikDataTypes.CLC_POIN_LPT
        'For einfache Linien (Flächen-Area) k*X1    62(CLC_LINE_LPT)  CLC_LINE_LPT  i4   Profilierung von einfachen Linien (LINE) LPT(64)     Typ 62 - kann alle 68 Liniendefinitionen enthalten
    End Structure
    ''' <summary>
    ''' Four Singles, 16 bytes.
    ''' </summary>
    Public Structure CLC_POIN_LPT
        Public m_P As Single '  P  r*4   Folgezeile für Profilierung  253
        Public m_X As Single '  X  r*4   x-Wert  254
        Public m_Y As Single '  Y  r*4   y-Wert  255
        Public m_Z As Single '  Z  r*4   z-Wert  256
    End Structure
    ''' <summary>
    ''' m_TYP at 0, ten Singles at 4 to 43, m_ZONE (three Integers) at 44 to 55, m_AG, m_AH, m_AV at
    ''' 56 to 67 and m_TITLE at 68, 136 bytes. A record made with New holds 0 in every numeric
    ''' field; the figures in the trailing notes are not applied by this declaration.
    ''' </summary>
    Public Structure CLC_RESP
        Public m_TYP As Integer '  TYP  i4   Verfahrens - Typ   0/1/2/3  0...auto, 1... EC8
        Public m_D As Single '  D  r*4   Faktor a-site Grundwert = 0.2  0.2
        Public m_SA As Single '  SA  r*4   EC8 - Beiwert     1
        Public m_SB As Single '  SB  r*4   Beiwert Grundstoff Intervall     1.35
        Public m_SMIN As Single '  SMIN  r*4   Beiwert-Intervall-Minimum     0.5
        Public m_TB As Single '  TB  r*4   Beiwert Grundzeit-Stufi  0.1
        Public m_TC As Single '  TC  r*4   Beiwert-Kuppenzeit  0.6
        Public m_TD As Single '  TD  r*4   Beiwert-Verlaufszeit  2.
        Public m_TE As Single '  TE  r*4   Beiwert-Seiträume  0.1
        Public m_K1 As Single '  K1  r*4   Antwortbeiwert  1
        Public m_K2 As Single '  K2  r*4   Antwortbeiwert  1
        ''' <summary>
        ''' Three Integers at offsets 44 to 55; in CLC_RESW the same bytes are Singles of m_RES.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_ZONE() As Integer '  ZONE(3)  i4   Nummer der Gesetzgebung - Klassen
        Public m_AG As Single '  AG  r*4   Vorerwartete Grundbeschleunigung - Faktor  0.
        Public m_AH As Single '  AH  r*4   Beschleunigung - Ankündig.  0.
        Public m_AV As Single '  AV  r*4   Vertikalbeschleunigung - Faktor  0.
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TITLE() As Integer '  TITLE(17)  r*4   Titel Text
    End Structure
    ''' <summary>
    ''' m_TYP at 0, seven Singles at 4 to 31, m_RES at 32 to 67 and m_TITLE at 68, 136 bytes. That
    ''' matches CLC_RESP in size and in m_TITLE's offset, but bytes 32 to 67 differ in meaning and
    ''' in type.
    ''' </summary>
    Public Structure CLC_RESW
        Public m_TYP As Integer '  TYP  i4   Typlassung - Faktor1/2/...     bildquellen-tyble 1
        Public m_SINT As Single '  SINT  r*4   Zeit im Intervall     - c ^ b
        Public m_A1 As Single '  A1  r*4   Zeit im Intervall     - h
        Public m_A2 As Single '  A2  r*4   Zeit im Intervall 2_2     - h
        Public m_A3 As Single '  A3  r*4   Zeit im Intervall 2_3     - h
        Public m_B As Single '  B  r*4   Antwortbeiwert     - h
        Public m_C As Single '  C  r*4   Antwortbeiwert     - h
        Public m_D As Single '  D  r*4   Vertikalbeiwert     - h
        ''' <summary>
        ''' Nine Singles at offsets 32 to 67.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9)>
        Public m_RES() As Single '  RES(9)  r*4   Firmenergebnisse  0..0.  falls vi=1 siehe resp
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=17)>
        Public m_TITLE() As Integer '  TITLE(17)  r*4   Titel Text     hanahunterlassung von Bezeichnung
    End Structure

    ''' <summary>
    ''' Three Integers then 9999 Singles, 40008 bytes. m_NR does not limit marshalling: every read
    ''' or write covers all 9999 floats, so the buffer must hold the full 40008 bytes even when
    ''' fewer values are meaningful.
    ''' </summary>
    Public Structure CLC_SELF
        Public m_KWH As Integer '  KWH  i4   LF - Analysenbezeichnung  17
        Public m_NR As Integer '  NR  i4   Anzahl der Ergebnisse  1
        Public m_TYP As Integer '  TYP  i4   Kennzeichnung  118
        ''' <summary>
        ''' Nine thousand nine hundred ninety-nine Singles at offsets 12 to 40007, far larger than
        ''' any other record here.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=9999)>
        Public m_PVAL() As Single '  PVAL(9999)  r*4   5.  Sollwert  -53, -52, ..., = XPOINT, ACTION,

    End Structure
    ''' <summary>
    ''' Three Integers, 28 Singles, 124 bytes. The last eight Singles, m_FRB to m_DAWH, occupy
    ''' offsets 92 to 123, the same offsets CLC_TRAL uses for its fields of those names.
    ''' </summary>
    Public Structure CLC_TRAI
        Public m_ID As Integer
        Public m_IDEN As Integer '  IDEN  i4   Identifikation  9, 58, 59
        Public m_BPAT As Integer '  BPAT  i4   Belastungsbild  P1, P2, ..., P9
        Public m_P1 As Single '  P1  r*4   Parameter  J0, S0, T0
        Public m_P2 As Single '  P2  r*4   Parameter  J0, S0, T0
        Public m_P3 As Single '  P3  r*4   Parameter  J0, S0, T0
        Public m_P4 As Single '  P4  r*4   Parameter  J0, S0, T0
        Public m_P5 As Single '  P5  r*4   Parameter  J0, S0, T0
        Public m_P6 As Single '  P6  r*4   Parameter  J0, S0, T0
        Public m_P7 As Single '  P7  r*4   Parameter  J0, S0, T0
        Public m_P8 As Single '  P8  r*4   Parameter  J0, S0, T0
        Public m_P9 As Single '  P9  r*4   Parameter  PFRS, L, YLZ, QRS, RHO, B, PT0, G0, C0, s0
        Public m_TOTFAC As Single '  TOTFAC  r*4   Kombinationsfaktor des Lastfalls Total Factor
        Public m_PHIB As Single '  PHIB  r*4   Winkelanteil des Biegepfostens
        Public m_PHIBF As Single '  PHIBF  r*4   Winkelanteil des Biegepfostens Feld
        Public m_PHIS As Single '  PHIS  r*4   Winkelanteil der Spannschraube
        Public m_PHISF As Single '  PHISF  r*4   Winkelanteil der Spannschraube Feld

        Public m_WIDTH As Single '  WIDTH  r*4     Profilierung von einfachen Fixlinien
        Public m_YEX As Single '  YEX  r*4   y-Variable  Schwerpunkt-Linienkoordinate der Krafteinleitung Zentrizitätsabstand der Kraft in der Fahrbahntage y-Richtung
        Public m_XCOL As Single '  XCOL  r*4   x-Wert  Schwerpunkt-Linienkoordinate der Krafteinleitung xoff
        Public m_V As Single '  V  r*4   Wert der Streckenrelief - Variation  v~(Z-Richtung)
        Public m_FACF As Single '  FACF  r*4   Faktor Flächen
        Public m_FAVF As Single '  FAVF  r*4   Raumwinkelpositur
        Public m_FRB As Single '  FRB  r*4   reserve für B

        Public m_DAB As Single '  DAB  r*4   Druckabhängiger-Baustempelbelastung  Druckfeld an der Lastaufbringungsstelle
        Public m_PZBO As Single '  PZBO  x  Zugkraft im Deckenhorizontal
        Public m_FRBO As Single '  FRBO
        Public m_DABO As Single '  DABO
        Public m_PZWH As Single '  PZWH  r*4   horizontaler Zugkraftanteil des Schnittstückes
        Public m_FRWH As Single '  FRWH  r*4   horizontaler Reibungsanteil
        Public m_DAWH As Single '  DAWH  r*4   Druckfelder der horizontalen Schnittkraft  Verteilungstext    ANKLEID

    End Structure
    ''' <summary>
    ''' Three Integers, fifteen Singles at 12 to 71, m_YEXVAR, m_WWHEEL and m_LWHEEL at 72 to 83,
    ''' m_DUMMY at 84 to 91, then eight Singles, 124 bytes. Its size and its trailing m_FRB to
    ''' m_DAWH offsets match CLC_TRAI.
    ''' </summary>
    Public Structure CLC_TRAL

        Public m_ID As Integer '  59  CLC_TRAL  1  49
        Public m_TYPE As Integer '  TYPE  1 5  i4   Identifikation  LF - Gruppe zur Bewegung im Z-Kabel  HPT, BKE, BES
        Public m_BPAT As Integer '  BPAT  117  i4   Belastungsbild  1 0 Link
        Public m_PZ As Single '  PZ  r*4   Fahrzeuggetriefe  vertikal Weg
        Public m_YMIN As Single '  YMIN  r*4   von  Verkehrsflächenraum
        Public m_YMAX As Single '  YMAX  r*4   bis  Verkehrsflächenraum
        Public m_PX As Single '  PX  r*4   Radlast links  vertikale Radlast
        Public m_PW As Single '  PW  r*4   Radlast rechts  vertikale Radlast
        Public m_ZW As Single '  ZW  r*4   Radlastabstand
        Public m_PV As Single '  PV  r*4   Fahrzeuggetriefe  vertikale Beschleunigung
        Public m_ZPV As Single '  ZPV  r*4   Reisebewegung  Zwillingsbissnote
        Public m_FACFAV As Single '  FACFAV  r*4   Faktor Flächen  Faktor Raumlast
        Public m_A As Single '  A  r*4   Fahrzeuggetriefe  Radbreite bzw. Kettenbreite
        Public m_L As Single '  L  r*4   Fahrzeuggetriefe  Kettenlänge
        Public m_LMAX As Single '  LMAX  r*4   max.  Lastverteilungsbreite
        Public m_LDEL As Single '  LDEL  r*4   beweglich  Lastverteilungslänge variabel
        Public m_HW As Single '  HW  r*4   Ersatzdickeabstand  Ersatzdickeabstand der Verkehrsflächen
        Public m_WIDTH As Single '  WIDTH  r*4     Profilierung von einfachen Fixlinien

        Public m_YEXVAR As Single ' Schwerpunkt-Linienkoordinate zur Krafteinleitung
        Public m_WWHEEL As Single '  m_WWHEEL  Lkz
        Public m_LWHEEL As Single '  m_Lwheel  Faktor Boden
        ''' <summary>
        ''' Two Singles at offsets 84 and 88. They keep m_FRB at 92, so removing them would shift
        ''' every later field by 8 bytes.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=2)>
        Public m_DUMMY() As Single
        Public m_FRB As Single '  FRB  r*4   Reservefeld für B
        Public m_DAB As Single '  DAB  r*4   Druckabhängiger-Baustempelbelastung  Druckfeld
        Public m_PZBO As Single '  PZBO  r*4   Zugkräfte am oberen Ende des Langsarms  Höhe für Anschlußabereich
        Public m_FRBO As Single '  FRBO    X - Met Anteil aus Teil von Dachreinigung X - Met bezogen am Aeren Querschnittspunkt (bzw. m ** 3)
        Public m_DABO As Single '  DABO    Druckpunkt am Höhefeld / Hier /- Anteil aus Dachreinigung
        Public m_PZWH As Single '  PZWH  r*4   Zugkräfte der Synthetischen Schichtung (in Einheits - Verkehrsfluß)
        Public m_FRWH As Single '  FRWH  r*4   Reichungsanteil der Synthetischen Schichtung (in Einheits - Verkehrsfluß)
        Public m_DAWH As Single '  DAWH  r*4   Druckfassung zu Schichtung
    End Structure

    ''' <summary>
    ''' The shared 44-byte header, then six groups of four Singles (a P value and three coordinates)
    ''' at 44 to 139, 140 bytes. Group n starts at 44+16n, so m_P3 sits at 92 and m_DZ5 at 136.
    ''' Unlike its header siblings, it carries no point array.
    ''' </summary>
    Public Structure CLC_VOLU
        Public m_KREF As Integer '  KREF  i4   Referenz - Koordinatensystem  1
        Public m_NREF As Integer '  NREF  i4   Referenz - Nummer (Hinterreferenz)  2
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TREF() As Integer '  TREF(3)  r*4   Referenztext (rest im Ergänzungszug)
        Public m_TYP As Integer '  TYP  i4   Typ  4
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_TXT() As Integer '  TXT(3)  r*4   Folgetext (rest im Ergänzungszug)
        Public m_PRZ As Single '  PRZ  r*4   Profilierungszahl  unbenutzt
        Public m_WIDTH As Single '  WIDTH  r*4   Profilierungsbreite  62
        Public m_P0 As Single '  P0  r*4   Ebenentyp der 1. Volumenseite  22.0 Standard herausrücken
        Public m_X As Single '  X  r*4   x - Wert  23.0
        Public m_Y As Single '  Y  r*4   y - Wert  24.0
        Public m_Z As Single '  Z  r*4   z - Wert  25.0
        Public m_P1 As Single '  P1  r*4   Ebenentyp der 2. Volumenseite  27.0 Standard herausrücken
        Public m_DX1 As Single '  DX1  r*4   x - Wert  28.0
        Public m_DY1 As Single '  DY1  r*4   y - Wert  29.0
        Public m_DZ1 As Single '  DZ1  r*4   z - Wert  30.0
        Public m_P2 As Single '  P2  r*4   Ebenentyp der 3. Volumenseite  Volumenseite  32.0 Standard herausrücken
        Public m_DX2 As Single '  DX2  r*4   x - Wert  33.0
        Public m_DY2 As Single '  DY2  r*4   y - Wert  34.0
        Public m_DZ2 As Single '  DZ2  r*4   z - Wert  35.0
        Public m_P3 As Single '  P3  r*4   Ebenentyp der 4. Volumenseite  44.0 Standard herausrücken
        Public m_DX3 As Single '  DX3  r*4   x - Wert  45.0
        Public m_DY3 As Single '  DY3  r*4   y - Wert  46.0
        Public m_DZ3 As Single '  DZ3  r*4   z - Wert  47.0
        Public m_P4 As Single '  P4  r*4   Ebenentyp der 5. Volumenseite  52.0 Standard herausrücken
        Public m_DX4 As Single '  DX4  r*4   x - Wert  53.0
        Public m_DY4 As Single '  DY4  r*4   y - Wert  54.0
        Public m_DZ4 As Single '  DZ4  r*4   z - Wert  55.0
        Public m_P5 As Single '  P5  r*4   Ebenentyp der 6. Volumenseite  17.0 Standard herausrücken
        Public m_DX5 As Single '  DX5  r*4   x - Wert  57.0
        Public m_DY5 As Single '  DY5  r*4   y - Wert  58.0
        Public m_DZ5 As Single '  DZ5  r*4   z - Wert  59.0
    End Structure

    ''' <summary>
    ''' Three Integers, four Singles, m_DIR at 28 to 39, four more Singles at 40 to 55 and m_PAR at
    ''' 56 to 115, 116 bytes.
    ''' </summary>
    Public Structure CLC_WAVE
        Public m_ID As Integer '  CLC_WAVE
        Public m_TYP As Integer '  TYP  i4   Generierungsfunktion  2
        Public m_NF As Integer '  NF  i4   Anzahl der Richtungen  0
        Public m_H As Single '  H  r*4   Höhe  0..0
        Public m_T As Single '  T  r*4   Periode  0..0
        Public m_D As Single '  D  r*4   Wasseräate  0..0
        Public m_SWL As Single '  SWL  r*4   Lage der Stehwasserlinie  0..0
        ''' <summary>
        ''' Three Singles, indexed 0 to 2 after marshalling.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_DIR() As Single '  DIR(3)  r*4   Komponentenrichtung  0..0
        Public m_UC As Single '  UC  r*4   vertikaler Currentgeschwindigkeit  0..0
        Public m_ALF As Single '  ALFA  r*4   Freie Verschiebung  0..0
        Public m_RHO As Single '  RHO  r*4   Schwimmfähigkeit  0..0
        Public m_L As Single '  L  r*4   Temperatureinwirkungen  0..0
        ''' <summary>
        ''' Fifteen Singles at offsets 56 to 115 close the record.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=15)>
        Public m_PAR() As Single '  PAR(15)  r*4   q und x - j - drängelung  0..0
    End Structure

    ''' <summary>
    ''' Two Integers then eleven Singles, 52 bytes. m_IPRO is declared Single at offset 8 and is
    ''' read as a float.
    ''' </summary>
    Public Structure CLC_WHIS0
        Public m_ID As Integer
        Public m_LCW As Integer '  LCW  i*4   Hierarchie  5
        Public m_IPRO As Single '  IPR0  r*4   Ordnungsnummer im Stadtelement  ... obere Grenze
        Public m_WXMI As Single '  WXMI  r*4   Mindestpositionen und
        Public m_WXMA As Single '  WXMA  r*4
        Public m_WYMI As Single '  WYMI  r*4
        Public m_WYMA As Single '  WYMA  r*4
        Public m_WZMI As Single '  WZMI  r*4
        Public m_WZMA As Single '  WZMA  r*4   ... Höchstpositionen in x, y, z  ... Winkel
        Public m_ALFA As Single '  ALFA  r*4
        Public m_BETA As Single '  BETA  r*4
        Public m_GAMM As Single '  GAMM  r*4
        Public m_DELT As Single '  DELT  r*4   Art
    End Structure

    ''' <summary>
    ''' Three Integers, the Single m_H at 12, m_XYZ at 16 to 27 and m_V at 28 to 39, 40 bytes.
    ''' </summary>
    Public Structure CLC_WHISD
        'Alternativ zu .m_H! im Namen der Struktur CLC_WHIS0 die Vorsegbe(*)  L C W  en
        Public m_ID As Integer
        Public m_IND As Integer '  IND  i*4   Indikator  = 0
        Public m_NR As Integer '  NR  i*4   Ordnungsnummer in dem Stadtelement
        Public m_H As Single '   r*4   Dimension in dem Steuerskript  = 0... Höhe
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_XYZ() As Single '  XYZ(3)  r*4   Winkel A,b,g   B {8170}  Modius (x - Laden)  = 0... Zwil A,b,g
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=3)>
        Public m_V() As Single '  V(3)  r*4   Farkte v, v, v  Geschwindigkeit
    End Structure
    ''' <summary>
    ''' Three Integers then two Singles at 12 and 16, 20 bytes.
    ''' </summary>
    Public Structure CLC_WHIST
        Public m_ID As Integer
        Public m_IND As Integer '  IND  i*4   Indikator  = 0
        Public m_NR As Integer '  NR  i*4
        Public m_T As Single '  T  r*4
        Public m_DT As Single  '  DT  r*4   Stadname erster derselben Reihe
    End Structure

End Module
