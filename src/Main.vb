Option Strict Off
Option Explicit On

Module Main

    Private Const OFN_EXPLORER As Integer = &H80000 ' new look commdlg

    Public Enum SpeciesType
        unknown = 0
        natural_shortleaf
        natural_longleaf
        natural_loblolly
        planted_longleaf
        planted_slash
        planted_loblolly
    End Enum

    Public Const MAX_PATH As Short = 260
    ''' <summary>
    ''' InputFormats is filled for indexes 1 to 8; index 0 is not filled.
    ''' </summary>
    Public Const NumberOfInputFormats As Short = 8

    Public Species As SpeciesType
    Public DataPath As String

    ''' <summary>
    ''' The first index is species 1 to 6, the second crown class 1 to 3, and the third the
    ''' coefficient number; index 0 is never filled. BI and BO hold the taper coefficients inside
    ''' and outside bark. BIB holds the intercept and slope from outside to inside bark dbh. EI and
    ''' EO hold the exponents used below breast height.
    ''' </summary>
    Public BI(6, 3, 4), BIB(6, 3, 2), BO(6, 3, 4), EI(6, 3), EO(6, 3) As Double

    Public InputFile As String


    Public CrIndex As Short
    Public CrownRatio As Double


    Public OutputFile As String

    Public InputFormats(NumberOfInputFormats) As String

    ''' <summary>
    ''' These are per-species limits for crown ratio, dbh and total height, indexed 1 to 6 like the
    ''' coefficient tables.
    ''' </summary>
    Public MinCR(6), MaxCR(6), MinD(6), MaxD(6), MinH(6), MaxH(6) As Double


    Public ErrorMsg As String, HelpFilePath As String
    Public InteractiveLoaded As Boolean, BatchLoaded As Boolean

    Public MerchDBH As Double, MerchInside As Boolean, MerchStumpHt As Double, MerchTop As Double
    Public SawDBH As Double, SawInside As Boolean, SawStumpHt As Double, SawTop As Double
    Public StumpHt As Double, SurfaceOB As Double, dbhval As Double, fc As Double, hPrinter As Integer
    Public hblcval As Double, merib As Double, merob As Double, mout As Double, saw As Double
    Public sawib As Double, sawob As Double, sout As Double, speciesval As Short, tothtval As Double
    Public totib As Double, totob As Double, voldoy As Double, volint As Double, volscr As Double

    ''' <summary>
    ''' This must run before any volume routine, because the coefficient tables start as all zeros.
    ''' </summary>
    Public Sub dataload()

        '****BI COEFFICIENT LOAD SEGMENT*****
        '******BEGIN*******
        'DATA FROM REGIONAL COLLEGES
        'Import to define BI:  BI(species,CR,coefficient #)
        'species#: 1=natural shortleaf; 2=natural longleaf; 3= natural loblolly;
        '4=planted longleaf; 5= planted slash; 6=planted loblolly
        'CR#: 1=low crown ratio, 2=medium crown ratio, 3=high crown ratio

        '1=natural shortleaf, low CR
        BI(1, 1, 1) = 18.297372
        BI(1, 1, 2) = 2.098279
        BI(1, 1, 3) = -0.037939
        BI(1, 1, 4) = -17.687369

        '1=natural shortleaf, medium CR
        BI(1, 2, 1) = 14.70039
        BI(1, 2, 2) = 0.972042
        BI(1, 2, 3) = 0.010068
        BI(1, 2, 4) = -11.923614


        '1=natural shortleaf, high CR
        BI(1, 3, 1) = 4.785174
        BI(1, 3, 2) = 0.561087
        BI(1, 3, 3) = 0.015193
        BI(1, 3, 4) = -4.637389

        '2=longleaf, low CR
        BI(2, 1, 1) = 19.473495
        BI(2, 1, 2) = 2.066904
        BI(2, 1, 3) = -0.038933
        BI(2, 1, 4) = -17.73812

        '2=longleaf, medium CR
        BI(2, 2, 1) = 13.933809
        BI(2, 2, 2) = 1.593209
        BI(2, 2, 3) = -0.020028
        BI(2, 2, 4) = -12.575889

        '2=longleaf, high CR
        BI(2, 3, 1) = -1.878825
        BI(2, 3, 2) = 1.954822
        BI(2, 3, 3) = -0.023757
        BI(2, 3, 4) = -3.780569

        '3=natural loblolly, low CR
        BI(3, 1, 1) = 17.666249
        BI(3, 1, 2) = 0.92930508
        BI(3, 1, 3) = 0.014465915
        BI(3, 1, 4) = -13.442992

        '3=natural loblolly, medium CR
        BI(3, 2, 1) = 8.3953668
        BI(3, 2, 2) = 1.1307317
        BI(3, 2, 3) = 0.0028621711
        BI(3, 2, 4) = -7.4386362

        '3=natural loblolly, high CR
        BI(3, 3, 1) = 2.358115
        BI(3, 3, 2) = 0.57307647
        BI(3, 3, 3) = -0.0029317391
        BI(3, 3, 4) = 0.049170176

        '4=planted longleaf, low CR
        BI(4, 1, 1) = 14.09179
        BI(4, 1, 2) = 1.187514
        BI(4, 1, 3) = -0.003004
        BI(4, 1, 4) = -11.6559

        '4=planted longleaf, medium CR
        BI(4, 2, 1) = 6.309718
        BI(4, 2, 2) = 2.217892
        BI(4, 2, 3) = -0.088708
        BI(4, 2, 4) = -7.66751

        '4=planted longleaf, high CR
        BI(4, 3, 1) = -1.018126
        BI(4, 3, 2) = 1.17819
        BI(4, 3, 3) = -0.032456
        BI(4, 3, 4) = 0.285117

        '5=planted slash, low CR
        BI(5, 1, 1) = 10.991
        BI(5, 1, 2) = 0.52464
        BI(5, 1, 3) = 0.0225
        BI(5, 1, 4) = -6.6307

        '5=planted slash, medium CR
        BI(5, 2, 1) = 2.7391
        BI(5, 2, 2) = 1.4954
        BI(5, 2, 3) = -0.036476
        BI(5, 2, 4) = -2.8739

        '5=planted slash, high CR
        BI(5, 3, 1) = 0.77472
        BI(5, 3, 2) = 1.6109
        BI(5, 3, 3) = -0.05357
        BI(5, 3, 4) = -1.8016

        '6=planted loblolly, low CR
        BI(6, 1, 1) = 16.5261
        BI(6, 1, 2) = -0.150774
        BI(6, 1, 3) = 0.089512
        BI(6, 1, 4) = -9.85254

        '6=planted loblolly, medium CR
        BI(6, 2, 1) = 9.5731
        BI(6, 2, 2) = 1.153531
        BI(6, 2, 3) = -0.012421
        BI(6, 2, 4) = -7.88853

        '6=planted loblolly, high CR
        BI(6, 3, 1) = 6.2789
        BI(6, 3, 2) = -0.567733
        BI(6, 3, 3) = 0.07735
        BI(6, 3, 4) = -1.69543
        '******BI segment is complete*******

        '****BO COEFFICIENT LOAD SEGMENT*****
        '******BEGIN*******
        'FROM REGIONAL COLLEGES
        'Import to define BO:  BO(species,CR,coefficient #)
        'species#: 1=natural shortleaf; 2=natural longleaf; 3= natural loblolly;
        '4=planted longleaf; 5= planted slash; 6=planted loblolly
        'CR#: 1=low crown ratio, 2=medium crown ratio, 3=high crown ratio

        '1=natural shortleaf, low CR
        BO(1, 1, 1) = 26.121975
        BO(1, 1, 2) = 2.125482
        BO(1, 1, 3) = -0.036193
        BO(1, 1, 4) = -24.833451

        '1=natural shortleaf, medium CR
        BO(1, 2, 1) = 23.827254
        BO(1, 2, 2) = 1.086404
        BO(1, 2, 3) = 0.003605599
        BO(1, 2, 4) = -20.498408

        '1=natural shortleaf, high CR
        BO(1, 3, 1) = 10.673538
        BO(1, 3, 2) = 0.652082
        BO(1, 3, 3) = 0.009807755
        BO(1, 3, 4) = -9.902342

        '2=longleaf, low CR
        BO(2, 1, 1) = 25.385423
        BO(2, 1, 2) = 2.279039
        BO(2, 1, 3) = -0.044477
        BO(2, 1, 4) = -23.637118

        '2=longleaf, medium CR
        BO(2, 2, 1) = 19.513315
        BO(2, 2, 2) = 1.772916
        BO(2, 2, 3) = -0.026344
        BO(2, 2, 4) = -18.120387

        '2=longleaf, high CR
        BO(2, 3, 1) = 4.995668
        BO(2, 3, 2) = 2.091531
        BO(2, 3, 3) = -0.027642
        BO(2, 3, 4) = -10.48475

        '3=natural loblolly, low CR
        BO(3, 1, 1) = 25.604584
        BO(3, 1, 2) = 0.68307117
        BO(3, 1, 3) = 0.027352389
        BO(3, 1, 4) = -18.623573

        '3=natural loblolly, medium CR
        BO(3, 2, 1) = 15.537912
        BO(3, 2, 2) = 1.1772815
        BO(3, 2, 3) = -0.00007935846
        BO(3, 2, 4) = -13.035594

        '3=natural loblolly, high CR
        BO(3, 3, 1) = 8.4789772
        BO(3, 3, 2) = 0.94404685
        BO(3, 3, 3) = -0.019009977
        BO(3, 3, 4) = -5.6503509

        '4=planted longleaf, low CR
        BO(4, 1, 1) = 17.005064
        BO(4, 1, 2) = 1.21563
        BO(4, 1, 3) = -0.008585
        BO(4, 1, 4) = -14.12347

        '4=planted longleaf, medium CR
        BO(4, 2, 1) = 12.71449
        BO(4, 2, 2) = 2.024789
        BO(4, 2, 3) = -0.072514
        BO(4, 2, 4) = -12.48435

        '4=planted longleaf, high CR
        BO(4, 3, 1) = 7.064397
        BO(4, 3, 2) = 1.082622
        BO(4, 3, 3) = -0.029041
        BO(4, 3, 4) = -5.70778

        '5=planted slash, low CR
        BO(5, 1, 1) = 19.685
        BO(5, 1, 2) = 0.52031
        BO(5, 1, 3) = 0.015268
        BO(5, 1, 4) = -13.065

        '5=planted slash, medium CR
        BO(5, 2, 1) = 9.1427
        BO(5, 2, 2) = 1.6344
        BO(5, 2, 3) = -0.041715
        BO(5, 2, 4) = -8.5887

        '5=planted slash, high CR
        BO(5, 3, 1) = 6.0627
        BO(5, 3, 2) = 1.9193
        BO(5, 3, 3) = -0.068244
        BO(5, 3, 4) = -7.1815

        '6=planted loblolly, low CR
        BO(6, 1, 1) = 21.9012
        BO(6, 1, 2) = 0.130381
        BO(6, 1, 3) = 0.059713
        BO(6, 1, 4) = -15.3134

        '6=planted loblolly, medium CR
        BO(6, 2, 1) = 14.118
        BO(6, 2, 2) = 1.164817
        BO(6, 2, 3) = -0.015343
        BO(6, 2, 4) = -12.3506

        '6=planted loblolly, high CR
        BO(6, 3, 1) = 9.6108
        BO(6, 3, 2) = -0.556774
        BO(6, 3, 3) = 0.062742
        BO(6, 3, 4) = -4.2391
        '******BO segment is complete*******

        '****BIB COEFFICIENT LOAD SEGMENT*****
        '******BEGIN*******
        'FROM REGIONAL COLLEGES
        'Import to define BIB:  BIB(species,CR,coefficient #)
        'species#: 1=natural shortleaf; 2=natural longleaf; 3= natural loblolly;
        '4=planted longleaf; 5= planted slash; 6=planted loblolly
        'CR#: 1=low crown ratio, 2=medium crown ratio, 3=high crown ratio

        '1=natural shortleaf, low CR
        BIB(1, 1, 1) = -0.266197
        BIB(1, 1, 2) = 0.917099

        '1=natural shortleaf, medium CR
        BIB(1, 2, 1) = -0.36689
        BIB(1, 2, 2) = 0.920615

        '1=natural shortleaf, high CR
        BIB(1, 3, 1) = -0.446614
        BIB(1, 3, 2) = 0.913068

        '2=longleaf, low CR
        BIB(2, 1, 1) = -0.372776
        BIB(2, 1, 2) = 0.936758

        '2=longleaf, medium CR
        BIB(2, 2, 1) = -0.406013
        BIB(2, 2, 2) = 0.930204

        '2=longleaf, high CR
        BIB(2, 3, 1) = -0.534799
        BIB(2, 3, 2) = 0.935277

        '3=natural loblolly, low CR
        BIB(3, 1, 1) = -0.30588
        BIB(3, 1, 2) = 0.9304

        '3=natural loblolly, medium CR
        BIB(3, 2, 1) = -0.42009
        BIB(3, 2, 2) = 0.93006

        '3=natural loblolly, high CR
        BIB(3, 3, 1) = -0.4507
        BIB(3, 3, 2) = 0.91255

        '4=planted longleaf, low CR
        BIB(4, 1, 1) = -0.39314
        BIB(4, 1, 2) = 0.93769

        '4=planted longleaf, medium CR
        BIB(4, 2, 1) = -0.30241
        BIB(4, 2, 2) = 0.91705

        '4=planted longleaf, high CR
        BIB(4, 3, 1) = -0.5958
        BIB(4, 3, 2) = 0.91514

        '5=planted slash, low CR
        BIB(5, 1, 1) = -0.48148
        BIB(5, 1, 2) = 0.89263

        '5=planted slash, medium CR
        BIB(5, 2, 1) = -0.48148
        BIB(5, 2, 2) = 0.89263

        '5=planted slash, high CR
        BIB(5, 3, 1) = -0.48148
        BIB(5, 3, 2) = 0.89263

        '6=planted loblolly, low CR
        BIB(6, 1, 1) = -0.46206
        BIB(6, 1, 2) = 0.93157

        '6=planted loblolly, medium CR
        BIB(6, 2, 1) = -0.46206
        BIB(6, 2, 2) = 0.93157

        '6=planted loblolly, high CR
        BIB(6, 3, 1) = -0.46206
        BIB(6, 3, 2) = 0.93157
        '******BIB segment is complete*******


        '****EI COEFFICIENT LOAD SEGMENT*****
        '******BEGIN*******
        'FROM REGIONAL COLLEGES
        'Import to define EI:  EI(species,CR)
        'species#: 1=natural shortleaf; 2=natural longleaf; 3= natural loblolly;
        '4=planted longleaf; 5= planted slash; 6=planted loblolly
        'CR#: 1=low crown ratio, 2=medium crown ratio, 3=high crown ratio

        EI(1, 1) = -0.10235764
        EI(1, 2) = -0.11729834
        EI(1, 3) = -0.13250021
        EI(2, 1) = -0.12195134
        EI(2, 2) = -0.10905991
        EI(2, 3) = -0.11164159
        EI(3, 1) = -0.081015
        EI(3, 2) = -0.094589
        EI(3, 3) = -0.10447
        EI(4, 1) = -0.084656
        EI(4, 2) = -0.082441
        EI(4, 3) = -0.093852
        EI(5, 1) = -0.10943
        EI(5, 2) = -0.10943
        EI(5, 3) = -0.10943
        EI(6, 1) = -0.10287
        EI(6, 2) = -0.10378
        EI(6, 3) = -.1037

        '****EO COEFFICIENT LOAD SEGMENT*****
        '******BEGIN*******
        'FROM REGIONAL COLLEGES
        'Import to define EO:  EO(species,CR)
        'species#: 1=natural shortleaf; 2=natural longleaf; 3= natural loblolly;
        '4=planted longleaf; 5= planted slash; 6=planted loblolly
        'CR#: 1=low crown ratio, 2=medium crown ratio, 3=high crown ratio

        EO(1, 1) = -0.10947908
        EO(1, 2) = -0.11831301
        EO(1, 3) = -0.13508351
        EO(2, 1) = -0.13253541
        EO(2, 2) = -0.11988464
        EO(2, 3) = -0.11799179
        EO(3, 1) = -0.10247
        EO(3, 2) = -0.10813
        EO(3, 3) = -0.11693
        EO(4, 1) = -0.086751
        EO(4, 2) = -0.091896
        EO(4, 3) = -0.102462
        EO(5, 1) = -0.13532
        EO(5, 2) = -0.13532
        EO(5, 3) = -0.13532
        EO(6, 1) = -0.10105
        EO(6, 2) = -0.11065
        EO(6, 3) = -0.12297


        '****MinCR,MaxCR COEFFICIENT LOAD SEGMENT*****
        '******BEGIN*******

        ' Columns by species
        MinCR(1) = 0.13
        MaxCR(1) = 0.93
        MinCR(2) = 0.16
        MaxCR(2) = 0.86
        MinCR(3) = 0.14
        MaxCR(3) = 0.89
        MinCR(4) = 0.14
        MaxCR(4) = 0.89
        MinCR(5) = 0.14
        MaxCR(5) = 0.89
        MinCR(6) = 0.14
        MaxCR(6) = 0.89

        MinD(1) = 1 : MaxD(1) = 34
        MinD(2) = 1 : MaxD(2) = 26
        MinD(3) = 1 : MaxD(3) = 23
        MinD(4) = 1 : MaxD(4) = 21
        MinD(5) = 1 : MaxD(5) = 23
        MinD(6) = 1 : MaxD(6) = 23

        MinH(1) = 9 : MaxH(1) = 119
        MinH(2) = 8 : MaxH(2) = 107
        MinH(3) = 5 : MaxH(3) = 105
        MinH(4) = 12 : MaxH(4) = 90
        MinH(5) = 8 : MaxH(5) = 105
        MinH(6) = 8 : MaxH(6) = 105

        InputFormats(1) = "delimited:  treeID, dbh, hblc, totht, species, planted"
        InputFormats(2) = "delimited:  treeID, dbh, totht, hblc, species, planted"
        InputFormats(3) = "delimited:  treeID, totht, hblc, dbh, species, planted"
        InputFormats(4) = "delimited:  treeID, species, planted, dbh, hblc, totht"
        InputFormats(5) = "delimited:  treeID, species, planted, dbh, totht, hblc"
        InputFormats(6) = "delimited:  treeID, species, planted, totht, hblc, dbh"
        InputFormats(7) = "delimited:  treeID, species, planted, hblc, totht, dbh"
        InputFormats(8) = "fixed column format:  specify columns below"

    End Sub

    Public Sub FCLASS(ByRef SP As Short, ByRef CR As Short, ByRef dbh As Double, ByRef hgt As Double, ByRef fc As Double)

        'Calculation of the form class per Emanuel, Shiver, and Burkhart Southern Journal
        'of Applied Forestry 9(3): 136-141, 1985n. (NBPP 1)

        'Break height (17.6 feet) at which top diameter of tree is taken
        Const BRKHT As Double = 17.6

        Dim D17 As Double, [CLASS] As Double

        ' At or below the 17.6 ft break height there is no diameter to compare, so form class is
        ' 0. Past this test, hgt - 4.5 is positive.
        If hgt <= BRKHT Then
            fc = 0.0#
            Exit Sub
        End If

        'Calculate D17, inside bark diameter at breast height
        D17 = BIB(SP, CR, 1) + BIB(SP, CR, 2) * dbh

        'Calculate CLASS, inside bark diameter at break height
        [CLASS] = D17 * (hgt - BRKHT) / (hgt - 4.5) + _
                BI(SP, CR, 1) * (hgt - BRKHT) * (BRKHT - 4.5) / (hgt ^ 2) + _
                BI(SP, CR, 2) * D17 * (hgt - BRKHT) * (BRKHT - 4.5) / (hgt ^ 2) + _
                BI(SP, CR, 3) * (D17 ^ 2) * (hgt - BRKHT) * (BRKHT - 4.5) / (hgt ^ 2) + _
                BI(SP, CR, 4) * (hgt - BRKHT) * (BRKHT - 4.5) * (2 * hgt - BRKHT - 4.5) / (hgt ^ 3)

        ' Form class is the inside bark diameter at 17.6 ft as a percentage of outside bark dbh; 8
        ' in at 17.6 ft on a 10 in tree gives 80. The CLASS expression above is the CALCD inside
        ' bark taper with H = 17.6 and d = D17.
        fc = 100 * ([CLASS] / dbh)

    End Sub

    Public Function Doyle(ByRef d As Double, ByRef h As Double) As Double

        ' Example: d 12 in and h 16 ft give 8^2 * 16 / 16 = 64 board feet.
        Doyle = (d - 4) ^ 2 * h / 16

    End Function

    Public Function Scrib(ByRef d As Double, ByRef h As Double) As Double

        ' Example: d 12 and h 16 give 0.79*144 - 24 - 4 = 85.76 board feet.
        Scrib = (0.79 * d ^ 2 - 2 * d - 4) * h / 16

    End Function

    Public Function Vint(ByRef d As Double, ByRef h As Double) As Double

        ' Example: d 12 and h 4 give about 20.95 board feet for one 4 ft section.
        Vint = 0.049762 * h * d * d + 0.00622 * h * h * d - 0.185476 * h * d + _
               0.000259 * h * h * h - 0.011592 * h * h + 0.042222 * h

    End Function

    Public Sub BOARD(ByRef RULE As Short, ByRef SP As Short, ByRef dbh As Double, ByRef CR As Short, ByRef stmpht As Double, ByRef MERHT As Double, ByRef totht As Double, ByRef VOL As Double, ByRef HSAW As Double)

        'Board foot volume from stump height to MERHT by log rule:
        '3 = Scribner, 4 = Doyle (logs up to 16 ft), 5 = International 1/4-inch (4 ft sections)
        'HSAW returns the height of the last saw cut

        Const BMTOPMAX As Double = 16
        Const BMTOPMIN As Double = 4
        Const SAWKERF As Double = 0.3

        Dim dih As Double
        Dim dib As Double
        Dim I As Integer
        Dim LOG As Double
        Dim NOLOGS As Integer

        HSAW = 0.0#
        VOL = 0.0#

        ' Log scaling uses inside bark diameter, converted from dbh by the BIB line.
        dib = BIB(SP, CR, 1) + BIB(SP, CR, 2) * dbh

        HSAW = stmpht

        If RULE = 3 Or RULE = 4 Then

            ' Logs of even length, 16 ft at most
            Do
                LOG = Min(BMTOPMAX, MERHT - HSAW)
                NOLOGS = Int(LOG / 2)
                NOLOGS = NOLOGS * 2
                LOG = NOLOGS
                If MERHT - HSAW - LOG < SAWKERF Then
                    NOLOGS = NOLOGS - 2
                End If
                If NOLOGS >= 2 Then
                    LOG = NOLOGS
                    HSAW = HSAW + LOG + SAWKERF

                    ' Each log is scaled by its inside bark diameter at the cut on its small end,
                    ' kerf included.
                    CALCD(True, HSAW, dib, totht, CR, SP, dih)

                    If RULE = 3 Then
                        VOL = VOL + Scrib(dih, LOG)
                    Else
                        VOL = VOL + Doyle(dih, LOG)
                    End If
                End If
            Loop While NOLOGS >= 2

        ElseIf RULE = 5 Then

            ' 4 ft sections, a saw kerf after every fourth section
            LOG = BMTOPMIN
            I = 1

            ' Sections are 4 ft long. A kerf is added after every fourth section, and also when
            ' less than 6 ft would remain above this cut. After each section the next length is
            ' shortened by 2 ft until it fits at or below MERHT. The loop ends when not even a 2 ft
            ' section fits, so the last Vint call may use a 2 ft section.
            Do
                If I Mod 4 = 0 Then
                    HSAW = HSAW + LOG + SAWKERF
                ElseIf MERHT - (HSAW + SAWKERF) < BMTOPMIN + 2 Then
                    HSAW = HSAW + LOG + SAWKERF
                Else
                    HSAW = HSAW + LOG
                End If

                CALCD(True, HSAW, dib, totht, CR, SP, dih)

                VOL = VOL + Vint(dih, LOG)

                I = I + 1
                LOG = BMTOPMIN
                Do
                    If HSAW + LOG + SAWKERF > MERHT Then LOG = LOG - 2
                Loop Until LOG < 2 Or HSAW + LOG + SAWKERF <= MERHT
            Loop Until LOG < 2

        End If

    End Sub


    Public Sub CALCD(ByRef inside As Boolean, ByRef H As Double, ByRef d As Double, ByRef totht As Double, ByRef CR As Short, ByRef SP As Short, ByRef DH As Double)

        'Calculates inside or outside bark diameter at height H given
        'inside or outside bark diameter at DBH (4.5 ft)
        Const DBH As Double = 4.5
        Dim BK() As Double = New Double(4) {}
        Dim EK As Double
        Dim J As Integer

        If inside Then
            For J = 1 To 4
                BK(J) = BI(SP, CR, J)
            Next J
            EK = EI(SP, CR)
        Else
            For J = 1 To 4
                BK(J) = BO(SP, CR, J)
            Next J
            EK = EO(SP, CR)
        End If

        ' Below breast height the diameter follows d * (H/4.5)^EK. Every EI and EO entry is
        ' negative, so the diameter widens toward the ground, and H = 0 would raise 0 to a
        ' negative power. That is why callers start just above the ground, at 0.001 ft and 0.01
        ' ft. Example: d 10, EK -0.1, H 1 gives 10 * 4.5^0.1, about 11.6.
        If H <= DBH Then
            DH = d * (H / DBH) ^ EK
            Exit Sub
        End If

        ' Above breast height this taper gives exactly d at H = 4.5 and 0 at H = totht, so the two
        ' pieces meet at breast height.
        DH = d * (totht - H) / (totht - DBH) + _
             BK(1) * (totht - H) * (H - DBH) / totht ^ 2 + _
             BK(2) * d * (totht - H) * (H - DBH) / totht ^ 2 + _
             BK(3) * d ^ 2 * (totht - H) * (H - DBH) / totht ^ 2 + _
             BK(4) * (totht - H) * (H - DBH) * (2 * totht - H - DBH) / totht ^ 3

    End Sub

    Public Sub CUVOL(ByVal dbh As Double, ByVal totht As Double, ByVal SP As Short, ByVal CR As Short, ByVal inside As Boolean, ByVal stmpht As Double, ByVal MERHT As Double, ByRef VOL As Double)

        Dim DBHIB As Double

        VOL = 0.0#
        ' Cubic foot volume along the bole by integrating
        ' from stump height (stmpht) to merchantable height (MERHT).
        ' For inside bark volume INTEG needs the inside bark
        ' diameter at breast height (DBHIB).

        'OUTSIDE BARK
        If Not inside Then
            INTEG(inside, CR, SP, stmpht, MERHT, totht, dbh, VOL)
            Exit Sub
        End If


        'INSIDE BARK
        DBHIB = BIB(SP, CR, 1) + BIB(SP, CR, 2) * dbh

        INTEG(inside, CR, SP, stmpht, MERHT, totht, DBHIB, VOL)

    End Sub

    Public Sub INTEG(ByRef inside As Boolean, ByRef CR As Short, ByRef SP As Short, ByRef stmpht As Double, ByRef MERHT As Double, ByRef totht As Double, ByRef d As Double, ByRef VOL As Double)

        ' All tables are copied, but only the (SP, CR) entries are read below. SP must be 1 to 6
        ' and CR 1 to 3.
        Dim BK(6, 3, 4) As Double
        Dim EK(6, 3) As Double
        Dim C, B, A, A3, HTU As Double
        Dim N, M, K As Integer


        If inside Then
            For N = 1 To 6
                For M = 1 To 3
                    For K = 1 To 4
                        BK(N, M, K) = BI(N, M, K)
                    Next K
                    EK(N, M) = EI(N, M)
                Next M
            Next N
        Else
            For N = 1 To 6
                For M = 1 To 3
                    For K = 1 To 4
                        BK(N, M, K) = BO(N, M, K)
                    Next K
                    EK(N, M) = EO(N, M)
                Next M
            Next N
        End If

        'Part of the bole below breast height
        If stmpht < 4.5 Then

            If MERHT < 4.5 Then
                HTU = MERHT
            Else
                HTU = 4.5
            End If

            ' Cross-section area in square feet is pi * D^2 / 576 with D in inches (4 * 144 =
            ' 576). Integrating D^2 = d^2 * (h/4.5)^(2EK) gives this closed form. With EK near
            ' -0.1 the exponent 2EK + 1 stays positive, so the denominator is never zero.
            VOL = 3.14159 * 4.5 ^ (-2 * EK(SP, CR)) * d ^ 2 * _
                  (HTU ^ (2 * EK(SP, CR) + 1) - stmpht ^ (2 * EK(SP, CR) + 1)) / _
                  (576 * (2 * EK(SP, CR) + 1))

        End If

        'Part of the bole above breast height
        If MERHT > 4.5 Then
            If stmpht > 4.5 Then
                HTU = stmpht
            Else
                HTU = 4.5
            End If

            ' C, B, A and A3 rewrite the CALCD taper above breast height as the cubic D = C + B*H
            ' + A*H^2 + A3*H^3 for the chosen species and crown class.
            C = (d * totht / (totht - 4.5)) - _
                (4.5 * BK(SP, CR, 1) + 9 * BK(SP, CR, 4) + _
                 4.5 * BK(SP, CR, 2) * d + 4.5 * BK(SP, CR, 3) * d ^ 2) / _
                 totht + (20.25 * BK(SP, CR, 4)) / totht ^ 2

            B = -d / (totht - 4.5) + (BK(SP, CR, 1) + 2 * BK(SP, CR, 4) + _
                BK(SP, CR, 2) * d + BK(SP, CR, 3) * d ^ 2) / totht + _
                (4.5 * BK(SP, CR, 1) + 9 * BK(SP, CR, 4) + 4.5 * BK(SP, CR, 2) * _
                d + 4.5 * BK(SP, CR, 3) * d ^ 2) / totht ^ 2 - _
                (20.25 * BK(SP, CR, 4)) / totht ^ 3

            A = -(BK(SP, CR, 1) + 3 * BK(SP, CR, 4) + BK(SP, CR, 2) * d + _
                  BK(SP, CR, 3) * d ^ 2) / totht ^ 2

            A3 = BK(SP, CR, 4) / totht ^ 3

            ' This is the term-by-term integral of the squared cubic from HTU to MERHT, times
            ' pi/576 to give cubic feet. The lower limit is the higher of stump height and 4.5.
            VOL = VOL + 3.14159 / 576 * _
                  (C ^ 2 * (MERHT - HTU) + C * B * _
                  (MERHT ^ 2 - HTU ^ 2) + _
                  (B ^ 2 + 2 * C * A) * _
                  (MERHT ^ 3 - HTU ^ 3) / 3 + (C * A3 + _
                  B * A) * (MERHT ^ 4 - HTU ^ 4) / 2 + _
                  (A ^ 2 + 2 * B * A3) * (MERHT ^ 5 - HTU ^ 5) / 5 + _
                  A * A3 * (MERHT ^ 6 - HTU ^ 6) / 3 + _
                  A3 ^ 2 * (MERHT ^ 7 - HTU ^ 7) / 7)

        End If


    End Sub

    Public Sub MERCH(ByRef dbh As Double, ByRef SP As Short, ByRef CR As Short, ByRef TOPDIA As Double, ByRef MERHT As Double, ByRef totht As Double, ByRef inside As Boolean)

        Dim DISC, HO, DH, HDH, RMTHT As Double

        'Height to the merchantable top diameter TOPDIA.
        'With no top diameter the merchantable height is totht.
        MERHT = 0

        '***Merchantable topdia equal to zero
        If (System.Math.Abs(TOPDIA)) <= 0.00005 Then
            MERHT = totht
            Exit Sub
        End If

        '***************************************************
        '******************* INSIDE BARK *******************

        If inside Then

            HO = BIB(SP, CR, 1) + BIB(SP, CR, 2) * dbh
            ' RMTHT is the inside bark diameter 0.01 ft above the ground, the widest the model
            ' gives. A top diameter at least that large is reached at no height, so MERHT is 0.
            RMTHT = HO * (0.01 / 4.5) ^ EI(SP, CR)

            If TOPDIA >= RMTHT Then
                MERHT = 0
                Exit Sub
            End If

            If HO = TOPDIA Then
                MERHT = 4.5
                Exit Sub
            End If

            MERHT = totht / 2

            ' Bisection. HDH holds the lowest trial height so far whose diameter is below TOPDIA,
            ' starting at totht where the diameter is 0. Each pass moves by half the gap to HDH:
            ' down when the diameter is too small, up when it is too large. It stops once the step
            ' is under 0.005 ft, and relies on diameter shrinking with height.
            HDH = totht

            Do

                'Inside bark diameter at the trial height
                CALCD(inside, MERHT, HO, totht, CR, SP, DH)

                DISC = Math.Abs(HDH - MERHT) / 2

                If DH < TOPDIA Then
                    HDH = MERHT
                    MERHT = MERHT - DISC
                ElseIf DH > TOPDIA Then
                    MERHT = MERHT + DISC
                End If

            Loop Until DISC < 0.005

        Else
            ' ***************************************************
            ' ******************* OUTSIDE BARK ******************
            ' ***************************************************

            RMTHT = dbh * (0.01 / 4.5) ^ EO(SP, CR)

            If TOPDIA >= RMTHT Then
                MERHT = 0
                Exit Sub
            End If

            If dbh = TOPDIA Then
                MERHT = 4.5
                Exit Sub
            End If

            MERHT = totht / 2
            HDH = totht

            Do

                'Outside bark diameter at the trial height
                CALCD(inside, MERHT, dbh, totht, CR, SP, DH)

                DISC = Math.Abs(HDH - MERHT) / 2

                If DH < TOPDIA Then
                    HDH = MERHT
                    MERHT = MERHT - DISC
                ElseIf DH > TOPDIA Then
                    MERHT = MERHT + DISC
                End If

            Loop Until DISC < 0.005

        End If

    End Sub

    Public Function realin(ByRef numstring As String, ByRef low As Double, ByRef high As Double, ByRef X As Double, ByVal name As String) As Boolean

        Dim lostr As String, histr As String

        realin = False
        lostr = Str(low)
        histr = Str(high)

        Try
            ' Val reads only the leading numeric part and returns 0 for text with no number. Such
            ' text is therefore rejected only when 0 is out of range. The function returns True
            ' when the value is rejected. Messages accumulate in ErrorMsg until the caller clears
            ' it.
            X = Val(numstring)
            If X < low Or X > high Then Throw New Exception("The number is out of range")
        Catch
            ErrorMsg = ErrorMsg & "The value for " & name & " of " & numstring & _
                       " is not a valid real number between " & lostr & " and " & histr & "." & vbCr
            realin = True
        End Try

    End Function

    Public Function intin(ByRef numstring As String, ByRef low As Short, ByRef high As Short, ByRef X As Short, ByVal name As String) As Boolean

        Dim histr As String

        intin = False

        ' Any conversion error, such as a value too large for Short, jumps to L1 and is reported
        ' as invalid. Int rounds down, so "12.9" reads as 12 and "-2.5" as -3. A return of True
        ' means the value was rejected.
        On Error GoTo L1

        Dim lostr As String = Str(low)
        histr = Str(high)
        X = Int(Val(numstring))

        If X >= low Then
            If X <= high Then
                Exit Function
            End If
        End If
L1:
        ErrorMsg = ErrorMsg & "The value for " & name & " of " & numstring & _
                   " is not a valid integer between " & lostr & " and " & histr & "." & vbCr

        intin = True
    End Function

    Public Function longin(ByRef numstring As String, ByRef low As Integer, ByRef high As Integer, ByRef X As Integer, ByVal name As String) As Boolean

        Dim histr As String

        longin = False

        ' This works the same way as intin, but over the Integer range.
        On Error GoTo L1

        Dim lostr As String = Str(low)
        histr = Str(high)
        X = Int(Val(numstring))

        If X >= low Then
            If X <= high Then
                Exit Function
            End If
        End If
L1:
        ErrorMsg = ErrorMsg & "The value for " & name & " of " & numstring & _
                   " is not a valid integer between " & lostr & " and " & histr & "." & vbCr

        longin = True
    End Function


    Public Function Min(ByRef num1 As Double, ByRef num2 As Double) As Double
        If num1 < num2 Then
            Min = num1
        Else
            Min = num2
        End If
    End Function

    Public Function myform(ByRef number As Double, ByRef theformat As String) As String
        Dim tlen As Int16 = Len(theformat)
        myform = number.ToString(theformat)
        ' The result is right-aligned to the width of the format string, and a longer result keeps
        ' only its rightmost characters. Example: 3.14159 with "##0.00" gives "  3.14".
        myform = Right("                       " & myform, tlen)
    End Function

    Public Sub GetDataFiles()
        Dim OpenDialog1 As New OpenFileDialog()
        Dim SaveDialog1 As New SaveFileDialog()
        InputFile = ""
        OutputFile = ""


        OpenDialog1.Filter = "Data file|*.dat|All files|*.*"
        OpenDialog1.CheckFileExists = True
        OpenDialog1.Title = "Calculate volume for the trees in"

        If OpenDialog1.ShowDialog() = DialogResult.OK Then
            InputFile = OpenDialog1.FileName
            If Not FileExist(InputFile) Then
                MsgBox("Your input file does not exist. ", MsgBoxStyle.Critical)
                Mode.Show()
            Else
                OutputFile = InputFile            ' Set up default
                ' Mid overwrites up to four characters from the last dot without lengthening the
                ' string, so "trees.dat" becomes "trees.txt".
                Dim i As Integer = InStrRev(OutputFile, ".")
                If i > 0 Then
                    Mid(OutputFile, i, 4) = ".txt"
                Else
                    OutputFile = OutputFile & ".txt"
                End If
                SaveDialog1.Title = "Save calculated volumes in"
                SaveDialog1.Filter = "Output file|*.txt|All files|*.*"
                SaveDialog1.DefaultExt = ".txt"
                SaveDialog1.FileName = OutputFile
                If SaveDialog1.ShowDialog() = DialogResult.OK Then
                    OutputFile = SaveDialog1.FileName
                Else
                    MsgBox("You cannot use batch mode without an output file. ", MsgBoxStyle.Critical)
                    OutputFile = ""
                    Mode.Show()
                End If
            End If
        Else
            MsgBox("You cannot use batch mode without a data file. ", MsgBoxStyle.Critical)
            InputFile = ""
            Mode.Show()
        End If

        ' Format selection opens only when both files were chosen; otherwise Mode has already been
        ' shown again above. DoEvents lets the wait form paint before FileFormat loads.
        If Len(InputFile) <> 0 And Len(OutputFile) <> 0 Then
            Delay.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Delay.Show()
            System.Windows.Forms.Application.DoEvents()
            ' Mode and Return to file hide the batch screen rather than closing it, so showing it again
            ' raises no Load.
            If FileFormat.Created And Not BatchLoaded Then FileFormat.FileFormat_Load(Delay, New System.EventArgs())
            FileFormat.Show()
            Delay.Visible = False
        End If

    End Sub

    Public Sub DoVolume()

        ' Volumes, form class and bark surface area of the current tree.
        ' COEFFICIENTS FOR INSIDE AND OUTSIDE BARK DIAMETER
        ' ALL DEPEND ON SPECIES AND CROWN RATIO CLASS.

        'Minimum sawlog length
        Const DHMIN As Double = 8.0
        Const SAWKERF As Double = 0.3

        Dim pflag As Boolean

        ' Every result is cleared first, so a tree below MerchDBH or SawDBH reports 0 for those
        ' volumes rather than the previous tree's values.
        totib = 0.0#
        totob = 0.0#
        merib = 0.0#
        merob = 0.0#
        sawib = 0.0#
        sawob = 0.0#
        voldoy = 0.0#
        volscr = 0.0#
        volint = 0.0#
        mout = 0.0#
        sout = 0.0#
        saw = 0.0#

        'Crown ratio class
        CrownRatio = (tothtval - hblcval) / tothtval
        If CrownRatio <= 0.355 Then
            CrIndex = 1
        Else
            If CrownRatio > 0.355 And CrownRatio <= 0.505 Then
                CrIndex = 2
            Else
                CrIndex = 3
            End If
        End If

        'Total volume
        StumpHt = 0.001
        pflag = True
        CUVOL(dbhval, tothtval, Species, CrIndex, pflag, StumpHt, tothtval, totib)
        pflag = False
        CUVOL(dbhval, tothtval, Species, CrIndex, pflag, StumpHt, tothtval, totob)

        'Merchantable volume
        If dbhval >= MerchDBH Then
            MERCH(dbhval, Species, CrIndex, MerchTop, mout, tothtval, MerchInside)
            ' A tree that also qualifies as sawtimber uses the sawtimber stump height for its
            ' merchantable volume too.
            If dbhval >= SawDBH Then StumpHt = SawStumpHt Else StumpHt = MerchStumpHt
            pflag = True
            CUVOL(dbhval, tothtval, Species, CrIndex, pflag, StumpHt, mout, merib)
            pflag = False
            CUVOL(dbhval, tothtval, Species, CrIndex, pflag, StumpHt, mout, merob)

        End If

        'Sawtimber volume
        If dbhval >= SawDBH Then
            MERCH(dbhval, Species, CrIndex, SawTop, sout, tothtval, SawInside)
            ' A sawlog needs room for an 8 ft log plus one kerf above the stump. For example,
            ' SawStumpHt 1 requires sout of at least 9.3 ft. BOARD's RULE 5 adds its first section
            ' without checking that it fits, so this test is what keeps that section below sout.
            If sout >= (DHMIN + Main.SawStumpHt + SAWKERF) Then
                Main.StumpHt = Main.SawStumpHt
                BOARD(3, Species, dbhval, CrIndex, Main.StumpHt, sout, tothtval, volscr, Main.saw)
                BOARD(4, Species, dbhval, CrIndex, Main.StumpHt, sout, tothtval, voldoy, Main.saw)
                BOARD(5, Species, dbhval, CrIndex, Main.StumpHt, sout, tothtval, volint, Main.saw)

                ' All three BOARD calls above write Main.saw. The height used here is therefore
                ' the last cut found by the International 1/4-inch rule (RULE 5), which runs last.
                ' Reordering those calls changes the sawtimber cubic volumes.
                CUVOL(dbhval, tothtval, Species, CrIndex, True, Main.StumpHt, Main.saw, sawib)
                CUVOL(dbhval, tothtval, Species, CrIndex, False, Main.StumpHt, Main.saw, sawob)

            End If

        End If

        ' Form class and surface area are computed for every tree, whatever its size.
        FCLASS(Species, CrIndex, dbhval, tothtval, fc)
        SurfaceArea(Species, CrIndex, dbhval, tothtval, SurfaceOB)


    End Sub

    Public Function FileExist(ByVal fname As String) As Boolean
        Dim i As Short
        ' A file counts as existing only if it can be opened for reading. The file number is
        ' closed on both paths.
        Try
            i = FreeFile()
            FileExist = True
            FileOpen(i, fname, OpenMode.Input)
            FileClose(i)
        Catch
            FileClose(i)
            FileExist = False
        End Try
    End Function

    Public Sub SurfaceArea(ByRef SP As Short, ByRef CR As Short, ByRef dbh As Double, ByRef totht As Double, ByRef surface As Double)

        Dim DTH As Double            'diameter at small end
        Dim DBOT As Double           'diameter at large end
        Dim DH1, DH2, h_lo, h_hi, h_del, l_sect, piece_surface As Double


        h_lo = 0.01            ' Start just above the ground
        h_del = 0.5            ' length of frustum segment
        surface = 0.0#


        ' Outside bark surface is summed from 0.01 ft upward over 0.5 ft frustums. Diameters are
        ' converted from inches to feet.
        CALCD(False, h_lo, dbh, totht, CR, SP, DH1)
        DBOT = DH1 / 12
        h_hi = h_lo + h_del

        While h_hi < totht
            CALCD(False, h_hi, dbh, totht, CR, SP, DH2)
            DTH = DH2 / 12

            ' This is the slant length of the frustum. Its lateral area is pi times the sum of the
            ' two radii times that length, written as (pi*D1 + pi*D2)/2.
            l_sect = Math.Sqrt(h_del ^ 2 + (((DBOT - DTH) / 2) ^ 2))
            piece_surface = l_sect * (3.141592654 * DBOT + 3.141592654 * DTH) / 2

            surface = surface + piece_surface

            DBOT = DTH
            h_lo = h_hi
            h_hi = h_hi + h_del
        End While

        ' After the loop h_lo is below totht and h_hi = h_lo + 0.5, so this test holds whenever
        ' totht is above 0.01. The top piece is a cone from h_lo to totht. Example: totht 10 ends
        ' the frustums at 9.51 and adds a 0.49 ft cone.
        If (h_hi - totht) < h_del Then
            l_sect = Math.Sqrt((totht - h_lo) ^ 2 + ((DBOT / 2) ^ 2))
            piece_surface = l_sect * (3.141592654 * DBOT) / 2
            surface = surface + piece_surface
        End If


    End Sub


End Module
