' Draws line geometry onto the bitmap in PictureBox4: one segment with an optional filled
' quadrilateral, a cone surface and a cylinder surface. Each routine reads its points from the
' passed array and its constants from the arrays returned by ホーム.Instance.解析設定,
' 設定歯車設定.Instance.歯車設定, 座標基準 and 設計諸元設計.Instance.諸元設計 (the surfaces also read
' 設定表示設定.Instance.表示設定). It builds 3D points, rotates them by TH about the first axis and projects
' them to 2D with one shared d1/BE formula. Every projected point is measured from a reference
' point built from design entries 17, 18 and 19, which sits at pixel (80*AS_, 80*AS_), so all
' three drawings share one screen frame. The pixel scale is reference entry 1 times the number in
' DetailSettingsForm's TextBox11, and each routine opens its own Graphics on the image and
' disposes it at the end.
Imports System.Math
Partial Public Class 解析動画
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the segment from point O (XSEN 0, 1, 2) toward point A (XSEN 3, 4, 5), shortened by
    ''' ZRNH (XSEN 6). When bk is 40 and point B (XSEN 10, 11, 12) is not all zero, it also fills
    ''' the quadrilateral O, A, C, B, where C is XSEN 13, 14, 15; the array needs at least 16
    ''' entries.
    ''' </summary>
    Public Sub 個別線画(XSEN() As Double)
        ' 開遠点曲線, 開遠点曲線の線画

        Dim KAIYORB, KAIYOTH, KAIYOHZ, KAIYOSZ As Single '開始点の座標
        Dim JIKUAO, JIKUHA, JIKUCO, JIKUCA As Single
        Dim JIKUBO, JIKUBA, JIKUDO, JIKUDA As Single
        Dim g As Graphics
        Dim ZRNH As Single
        Dim KAIDAN As Single

        Dim Pi As Double
        Dim Kai(), Gear(), 座標基準角Sita(), Sekkei() As Double
        Dim bk, bk_z As Double
        Dim AS_, DB_r, d1, BE, TH, PO1, PO1A, PO3, PO3A As Double
        Dim DB As Double '   ' 歯幅 ＊＊＊
        Dim roh0, RB, RF, tanA0, BT0, fkoa, fkoah, fkoaf, faco, BS0, KISOOBC, tanAX, KISOObp As Double
        Dim RO1iA, RO3iA, RO1iB, RO3iB, DEL1A, DEL1B, DEL2A, DEL2B, Ktop_A, Ktop_B As Double
        Dim RO1, RO3, AO, BO, DEL20A, DEL20B, P, L1, L2, E As Double
        Dim RO1x, RO3x, AOx, BOx, RO1Ax, RO3Ax, DEL1Ax, DEL2Ax, QAO1, roh2, roh0_roh2, ro2 As Double
        Dim Epsilon, COsoukei, tan_B0, KtopLA, KtopLB, roh4, tanARF, EPS_RHO, roh1Y, ro3s As Double
        Dim TNA2, tanAR1, roh1Y_, ro1s, TNA1, bk_r, RO2G, ro3gg, TNA3, TNA3c, TNA3ca As Double

        Dim roh0r, sai_aw, betaS, RTXR0, RTYR0, RTZR0, Sty_r, Stz_r As Double
        Dim UOB, Sty_o, Stz_o, VOB, Sty_a, Stz_a As Double
        Dim WOB, Sty_b, Stz_b, XOB, Sty_c, Stz_c As Double
        Dim Sty_or, Stz_or, Sty_ao, Stz_ao, Sty_br, Stz_br, Sty_bo, Stz_bo As Double
        Dim fkoh As Double
        Dim PXY1, PXY2, PXA1, PXA2, PXB1, PXB2, PXC1, PXC2 As Integer

        KAIYORB = XSEN(0)
        JIKUAO = XSEN(1)
        JIKUBO = XSEN(2)
        KAIYOTH = XSEN(3)
        JIKUHA = XSEN(4)
        JIKUBA = XSEN(5)
        KAIYOHZ = XSEN(10)
        JIKUCO = XSEN(11)
        JIKUDO = XSEN(12)
        KAIYOSZ = XSEN(13)
        JIKUCA = XSEN(14)
        JIKUDA = XSEN(15)
        ZRNH = XSEN(6)
        KAIDAN = XSEN(7)

        ' PictureBox4.Image must already hold a bitmap, because Graphics.FromImage throws on
        ' Nothing; all drawing goes straight into that bitmap.
        g = Graphics.FromImage(PictureBox4.Image)

        Pi = 3.14159265358979
        ' ------------ﾉゴｰﾄﾝﾍノｰﾌP148--- ################
        Kai = New Double(60) {}
        Kai = ホーム.Instance.解析設定()
        bk = Kai(5) '               ' 歯すじのｸﾗｳﾆﾝｸ
        Gear = New Double(60) {}
        Gear = 設定歯車設定.Instance.歯車設定()
        bk_z = Gear(21) '			' 軸方向クラウニングB
        座標基準角Sita = New Double(60) {}
        座標基準角Sita = 座標基準()
        AS_ = 座標基準角Sita(25)
        DB_r = 座標基準角Sita(1)
        d1 = 座標基準角Sita(18)
        BE = 座標基準角Sita(19)
        TH = 座標基準角Sita(21)
        PO1 = 座標基準角Sita(26)
        PO1A = 座標基準角Sita(27)
        PO3 = 座標基準角Sita(28)
        PO3A = 座標基準角Sita(29)
        Sekkei = New Double(300) {}
        Sekkei = 設計諸元設計.Instance.諸元設計()
        roh0 = Sekkei(11)
        DB = Sekkei(1)
        RB = Sekkei(3)
        RF = Sekkei(4)
        tanA0 = Sekkei(12)
        BT0 = Sekkei(13)
        fkoa = Sekkei(14)
        fkoah = Sekkei(15)
        fkoaf = Sekkei(16)
        faco = Sekkei(17)
        BS0 = Sekkei(18)
        KISOOBC = Sekkei(19)
        tanAX = Sekkei(20)
        KISOObp = Sekkei(2)
        RO1iA = Sekkei(31)
        RO3iA = Sekkei(32)
        RO1iB = Sekkei(33)
        RO3iB = Sekkei(34)
        DEL1A = Sekkei(35)
        DEL1B = Sekkei(36)
        DEL2A = Sekkei(37)
        DEL2B = Sekkei(38)
        Ktop_A = Sekkei(41)
        Ktop_B = Sekkei(42)
        RO1 = Sekkei(43)
        RO3 = Sekkei(44)
        AO = Sekkei(45)
        BO = Sekkei(46)
        DEL20A = Sekkei(39)
        DEL20B = Sekkei(40)
        P = Sekkei(52)
        L1 = Sekkei(53)
        L2 = Sekkei(54)
        E = Sekkei(55)
        RO1x = Sekkei(58)
        RO3x = Sekkei(59)
        AOx = Sekkei(60)
        BOx = Sekkei(61)
        RO1Ax = Sekkei(62)
        RO3Ax = Sekkei(63)
        DEL1Ax = Sekkei(64)
        DEL2Ax = Sekkei(65)
        QAO1 = Sekkei(66)
        roh2 = Sekkei(67)
        roh0_roh2 = Sekkei(68)
        ro2 = Sekkei(69)
        Epsilon = Sekkei(73)
        COsoukei = Sekkei(71)
        tan_B0 = Sekkei(72)
        KtopLA = Sekkei(56)
        KtopLB = Sekkei(57)
        roh4 = Sekkei(77)
        tanARF = Sekkei(78)
        EPS_RHO = Sekkei(79)
        roh1Y = Sekkei(80)
        ro3s = Sekkei(81)
        TNA2 = Sekkei(82)
        tanAR1 = Sekkei(83)
        roh1Y_ = Sekkei(84)
        ro1s = Sekkei(85)
        TNA1 = Sekkei(86)
        bk_r = Sekkei(87)
        RO2G = Sekkei(88)
        ro3gg = Sekkei(89)
        TNA3 = Sekkei(90)
        TNA3c = Sekkei(91)
        TNA3ca = Sekkei(92)

        ' The reference point goes through the same TH rotation and d1/BE projection as the drawn
        ' points. Its projection (Sty_r, Stz_r) is subtracted from each of them, so the reference
        ' point itself lands exactly on pixel (PO1A, PO3).
        roh0r = faco
        sai_aw = BS0
        betaS = KISOOBC
        RTXR0 = roh0r
        ' Rotates the second and third components by TH about the first axis and leaves the first
        ' unchanged; with TH = π/2, (y, z) = (1, 0) becomes (0, 1).
        RTYR0 = sai_aw * Cos(TH) - betaS * Sin(TH)
        RTZR0 = sai_aw * Sin(TH) + betaS * Cos(TH)
        ' Screen horizontal is first·sin d1 + second·cos d1, and screen vertical mixes the rest of
        ' that plane by sin BE with the third component by cos BE. With d1 = 0 and BE = 0 the
        ' screen shows the second and third components directly.
        Sty_r = RTXR0 * Sin(d1) + RTYR0 * Cos(d1)
        Stz_r = (RTXR0 * Cos(d1) - RTYR0 * Sin(d1)) * Sin(BE) _
              + RTZR0 * Cos(BE)

        ' The origin pixel is recomputed from AS_ and replaces reference entries 26 to 29; AS_ = 5
        ' puts the reference point at (400, 400).
        PO1 = 80 * AS_
        PO1A = PO1
        PO3 = 80 * AS_
        PO3A = PO3

        ' The four input points O, A, B and C each get the same TH rotation and projection as the
        ' reference point.
        UOB = KAIYORB
        Sty_o = JIKUAO * Cos(TH) - JIKUBO * Sin(TH)
        Stz_o = JIKUAO * Sin(TH) + JIKUBO * Cos(TH)
        VOB = KAIYOTH
        Sty_a = JIKUHA * Cos(TH) - JIKUBA * Sin(TH)
        Stz_a = JIKUHA * Sin(TH) + JIKUBA * Cos(TH)
        WOB = KAIYOHZ
        Sty_b = JIKUCO * Cos(TH) - JIKUDO * Sin(TH)
        Stz_b = JIKUCO * Sin(TH) + JIKUDO * Cos(TH)
        XOB = KAIYOSZ
        Sty_c = JIKUCA * Cos(TH) - JIKUDA * Sin(TH)
        Stz_c = JIKUCA * Sin(TH) + JIKUDA * Cos(TH)
        Sty_or = UOB * Sin(d1) + Sty_o * Cos(d1)
        Stz_or = (UOB * Cos(d1) - Sty_o * Sin(d1)) * Sin(BE) _
              + Stz_o * Cos(BE)

        Sty_ao = VOB * Sin(d1) + Sty_a * Cos(d1)
        Stz_ao = (VOB * Cos(d1) - Sty_a * Sin(d1)) * Sin(BE) _
              + Stz_a * Cos(BE)
        Sty_br = WOB * Sin(d1) + Sty_b * Cos(d1)
        Stz_br = (WOB * Cos(d1) - Sty_b * Sin(d1)) * Sin(BE) _
              + Stz_b * Cos(BE)
        Sty_bo = XOB * Sin(d1) + Sty_c * Cos(d1)
        Stz_bo = (XOB * Cos(d1) - Sty_c * Sin(d1)) * Sin(BE) _
              + Stz_c * Cos(BE)

        ' TextBox11 must hold text that CDbl can parse, or CDbl throws before anything is drawn.
        ' The factor enlarges the picture about the reference pixel: 2 doubles every distance from
        ' (PO1A, PO3).
        fkoh = CDbl(DetailSettingsForm.Instance.TextBox11.Text)
        DB_r = fkoh * DB_r

        ' Screen y grows downward, so vertical offsets are subtracted from PO3 while horizontal
        ' offsets are added to PO1A; CInt rounds to the nearest integer, and halves go to the even
        ' one.
        PXY1 = CInt(PO1A + DB_r * (Sty_or - Sty_r))
        PXY2 = CInt(PO3 - DB_r * (Stz_or - Stz_r))
        ' The far end is pulled back toward O by the fraction ZRNH, giving A + (O − A)·ZRNH in
        ' screen units. A value of 0 draws the full O–A segment, 0.5 stops at its midpoint and 1
        ' collapses it onto O.
        PXA1 = CInt(PO1A + DB_r * (Sty_ao - Sty_r) - DB_r * (Sty_ao - Sty_or) * ZRNH)
        PXA2 = CInt(PO3 - DB_r * (Stz_ao - Stz_r) + DB_r * (Stz_ao - Stz_or) * ZRNH)

        ' B and the ZRNH-shortened C serve only as corners of the filled quadrilateral; no line is
        ' drawn to them.
        PXB1 = CInt(PO1A + DB_r * (Sty_br - Sty_r))
        PXB2 = CInt(PO3 - DB_r * (Stz_br - Stz_r))
        PXC1 = CInt(PO1A + DB_r * (Sty_bo - Sty_r) - DB_r * (Sty_bo - Sty_or) * ZRNH)
        PXC2 = CInt(PO3 - DB_r * (Stz_bo - Stz_r) + DB_r * (Stz_bo - Stz_or) * ZRNH)

        ' The segment is drawn before the fill, so a quadrilateral covering it paints over it.
        g.DrawLine(Pens.Black, PXY1, PXY2, PXA1, PXA2)
        ' A B point with all three entries at zero means no quadrilateral is drawn; XSEN 13 to 15
        ' play no part in this test.
        If Not (KAIYOHZ = 0 And JIKUCO = 0 And JIKUDO = 0) Then

            Dim brush As SolidBrush
            Dim SSCG1, SSCG2, SSCG3 As Double
            Dim myp() As Point

            ' Only bk = 40 (analysis setting 5) fills the quadrilateral; any other value leaves
            ' just the segment.
            Select Case (bk)

                Case 40
                    ' Corners are joined in the order O, A, C, B and back to O. The Winding fill
                    ' mode also fills any part where the outline crosses itself.
                    myp = {New Point(PXY1, PXY2), New Point(PXA1, PXA2), New Point(PXC1, PXC2), New Point(PXB1, PXB2)}

                    ' Each channel is the absolute component of O divided by O's length and scaled
                    ' to 255, so it stays between 0 and 255. For example, (3, 0, 4) has length 5
                    ' and gives red 153, green 0 and blue 204. O must not be all zero, because 0/0
                    ' is NaN and CInt then throws.
                    SSCG1 = 255 * Abs(KAIYORB) / Sqrt(KAIYORB ^ 2 + JIKUAO ^ 2 + JIKUBO ^ 2)
                    SSCG2 = 255 * Abs(JIKUAO) / Sqrt(KAIYORB ^ 2 + JIKUAO ^ 2 + JIKUBO ^ 2)
                    SSCG3 = 255 * Abs(JIKUBO) / Sqrt(KAIYORB ^ 2 + JIKUAO ^ 2 + JIKUBO ^ 2)
                    brush = New SolidBrush(Color.FromArgb(255, CInt(SSCG1), CInt(SSCG2), CInt(SSCG3)))

                    g.FillPolygon(brush, myp, System.Drawing.Drawing2D.FillMode.Winding)
                    brush.Dispose()

            End Select

        End If

        DB_r = DB_r / fkoh
        g.Dispose()

    End Sub

    ''' <summary>
    ''' Draws a cone as a grid of short segments. XENSUI(0) is the half-angle whose tangent sets how
    ''' fast the radius grows along the axis. XENSUI(2) and (3), rotated by XENSUI(6), place the
    ''' zero-radius point on the axis; XENSUI(1) shifts every point along the first axis, and
    ''' XENSUI(4) and (5) bound the axial range. The array needs at least 10 entries.
    ''' </summary>
    Sub 円錐(ByVal XENSUI() As Double)

        Dim JKLOCALA, JKLOCALB As Single
        Dim JKDEGREEA, JKDEGREEB As Single

        Dim COSKO As Double

        Dim XA, YA, XA1, DBR2, RrA, BTA, ALA, RfA As Single
        Dim MDKAI1, GPG1, MDKAN1, TBT As Single
        Dim RO, TRO As Double
        Dim TALPHA, txA, tyA, txsi, tysi As Single
        Dim TJSTA As Single
        Dim TJSTB As Double

        Dim X0, Z0, yb10, yb1T, XD10, yb20, yb2T, XD20 As Double
        Dim yb1H2, yb1H, yb1B, yb2H2, yb2H, yb2B As Single
        Dim UA1, VA1, WA1, UA2, VA2, WA2 As Single
        Dim yb10I, yb1TI, XD10I, yb20I, yb2TI, XD20I As Double
        Dim yb1H2I, yb1HI, yb1BI, yb2H2I, yb2HI, yb2BI As Single
        Dim UB1, VB1, WB1, UB2, VB2, WB2 As Single
        Dim UUA, VUA, UYA, VYA As Single
        Dim Sx_r, Sy_r, Sz_r, RTX, RTY, RTZ, UR1, WR1 As Double
        Dim UHK As Double
        Dim fmsx, fmsy, fmxi, fmyi As Integer

        Dim Pi As Double
        Dim Kai(), Gear(), Hyouji(), 座標基準角Sita(), Sekkei() As Double
        Dim bk, Stp_G, bk_z As Double
        Dim AS_, ZAA, d1, BE, TH, PO1, PO1A, PO3, PO3A As Double
        Dim roh0, DB, RB, RF, tanA0, BT0, fkoa, fkoah, fkoaf, faco, BS0, KISOOBC, tanAX, KISOObp As Double
        Dim RO1iA, RO3iA, RO1iB, RO3iB, DEL1A, DEL1B, DEL2A, DEL2B, Ktop_A, Ktop_B As Double
        Dim RO1, RO3, AO, BO, DEL20A, DEL20B, P, L1, L2, E As Double
        Dim RO1x, RO3x, AOx, BOx, RO1Ax, RO3Ax, DEL1Ax, DEL2Ax, QAO1, roh2, roh0_roh2, ro2 As Double
        Dim Epsilon, COsoukei, tan_B0, KtopLA, KtopLB, roh4, tanARF, EPS_RHO, roh1Y, ro3s As Double
        Dim TNA2, tanAR1, roh1Y_, ro1s, TNA1, bk_r, RO2G, ro3gg, TNA3, TNA3c, TNA3ca As Double

        Dim HWL As Font

        Dim g As Graphics

        XA = XENSUI(1)
        YA = XENSUI(2)
        XA1 = XENSUI(3)
        DBR2 = XENSUI(0)
        RrA = XENSUI(4)
        BTA = XENSUI(5)
        ALA = XENSUI(6)
        RfA = XENSUI(9)

        TJSTA = 0

        g = Graphics.FromImage(PictureBox4.Image)

        'フォント区別; HORMAL,ITALIC,BOLD,UNDERLINE
        HWL = New Font("ＭＳ Ｐゴシック", 8)


        Pi = 3.14159265358979

        Kai = New Double(60) {}
        Kai = ホーム.Instance.解析設定()

        bk = Kai(5)

        Gear = New Double(60) {}
        Gear = 設定歯車設定.Instance.歯車設定()

        Stp_G = Gear(11)
        bk_z = Gear(21)

        Hyouji = New Double(60) {}
        Hyouji = 設定表示設定.Instance.表示設定()

        COSKO = Hyouji(1)

        座標基準角Sita = New Double(60) {}
        座標基準角Sita = 座標基準()

        AS_ = 座標基準角Sita(25)
        ZAA = 座標基準角Sita(1)
        d1 = 座標基準角Sita(18)
        BE = 座標基準角Sita(19)
        TH = 座標基準角Sita(21)
        PO1 = 座標基準角Sita(26)
        PO1A = 座標基準角Sita(27)
        PO3 = 座標基準角Sita(28)
        PO3A = 座標基準角Sita(29)

        Sekkei = New Double(300) {}
        Sekkei = 設計諸元設計.Instance.諸元設計()

        roh0 = Sekkei(11)
        DB = Sekkei(1)
        RB = Sekkei(3)
        RF = Sekkei(4)
        tanA0 = Sekkei(12)
        BT0 = Sekkei(13)
        fkoa = Sekkei(14)
        fkoah = Sekkei(15)
        fkoaf = Sekkei(16)
        faco = Sekkei(17)
        BS0 = Sekkei(18)
        KISOOBC = Sekkei(19)
        tanAX = Sekkei(20)
        KISOObp = Sekkei(2)
        RO1iA = Sekkei(31)
        RO3iA = Sekkei(32)
        RO1iB = Sekkei(33)
        RO3iB = Sekkei(34)
        DEL1A = Sekkei(35)
        DEL1B = Sekkei(36)
        DEL2A = Sekkei(37)
        DEL2B = Sekkei(38)
        Ktop_A = Sekkei(41)
        Ktop_B = Sekkei(42)
        RO1 = Sekkei(43)
        RO3 = Sekkei(44)
        AO = Sekkei(45)
        BO = Sekkei(46)
        DEL20A = Sekkei(39)
        DEL20B = Sekkei(40)
        P = Sekkei(52)
        L1 = Sekkei(53)
        L2 = Sekkei(54)
        E = Sekkei(55)
        RO1x = Sekkei(58)
        RO3x = Sekkei(59)
        AOx = Sekkei(60)
        BOx = Sekkei(61)
        RO1Ax = Sekkei(62)
        RO3Ax = Sekkei(63)
        DEL1Ax = Sekkei(64)
        DEL2Ax = Sekkei(65)
        QAO1 = Sekkei(66)
        roh2 = Sekkei(67)

        roh0_roh2 = Sekkei(68)
        ro2 = Sekkei(69)
        Epsilon = Sekkei(73)
        COsoukei = Sekkei(71)
        tan_B0 = Sekkei(72)
        KtopLA = Sekkei(56)
        KtopLB = Sekkei(57)

        roh4 = Sekkei(77)
        tanARF = Sekkei(78)
        EPS_RHO = Sekkei(79)
        roh1Y = Sekkei(80)
        ro3s = Sekkei(81)
        TNA2 = Sekkei(82)
        tanAR1 = Sekkei(83)
        roh1Y_ = Sekkei(84)
        ro1s = Sekkei(85)
        TNA1 = Sekkei(86)
        bk_r = Sekkei(87)
        RO2G = Sekkei(88)
        ro3gg = Sekkei(89)
        TNA3 = Sekkei(90)
        TNA3c = Sekkei(91)
        TNA3ca = Sekkei(92)

        ' The tilt ALA is forced to 0 when the shift XA is exactly 0, and to design entry 1 when
        ' XA exactly equals design entry 11.
        If XA = 0 Then ALA = 0
        If XA = roh0 Then ALA = DB

        '' 円錐 JK円錐ゴｵﾄﾝRROL

        If COSKO = 1 Then

            ' Display setting 1 chooses the grid. Mode 1 steps the angle from 0 to 6.28316 in 4
            ' steps of about 1.5708, which gives 5 axial lines (the first and last nearly
            ' coincide), each cut into 50 segments from RrA to BTA.
            MDKAI1 = 4
            GPG1 = 50
            JKDEGREEA = 0
            JKDEGREEB = 6.28316
            MDKAN1 = (JKDEGREEB - JKDEGREEA) / MDKAI1
            JKLOCALA = RrA
            JKLOCALB = BTA
            TBT = (JKLOCALB - JKLOCALA) / GPG1

        ElseIf COSKO = 2 Then

            ' Mode 2 takes just two axial positions, RrA and BTA, using one step of BTA − RrA. The
            ' inner loop splits the full turn into 50 chords, which draws two rings.
            MDKAI1 = 1
            GPG1 = 50
            JKDEGREEA = RrA
            JKDEGREEB = BTA
            MDKAN1 = (JKDEGREEB - JKDEGREEA) / MDKAI1
            JKLOCALA = 0
            JKLOCALB = 6.28316
            TBT = (JKLOCALB - JKLOCALA) / GPG1

        End If

        ' The upper bound is stretched by 0.1%, so rounding in the accumulated Single step does
        ' not drop the last angle or position.
        For RO = JKDEGREEA To JKDEGREEB * 1.001 Step MDKAN1
            ' Stopping 0.999 of a step short makes the last TRO equal JKLOCALB − TBT, so its
            ' segment end TALPHA lands on JKLOCALB. With RrA = 0 and BTA = 10 the step is 0.2 and
            ' the last segment runs from 9.8 to 10.
            For TRO = JKLOCALA To JKLOCALB - TBT * 0.999 Step TBT

                TALPHA = TRO + TBT

                ' Each segment joins two neighbouring grid points. In mode 1 they share an angle
                ' and differ axially; in mode 2 they share an axial position and differ in angle.
                If COSKO = 1 Then
                    txsi = RO
                    tysi = RO
                    txA = TRO
                    tyA = TALPHA
                ElseIf COSKO = 2 Then
                    txA = RO
                    tyA = RO
                    txsi = TRO
                    tysi = TALPHA
                End If

                TJSTB = XA - XA

                ' Z0 is the axial position where the cone's radius is zero, taken from (YA, XA1)
                ' rotated by ALA.
                X0 = YA * Cos(ALA) - XA1 * Sin(ALA)
                Z0 = YA * Sin(ALA) + XA1 * Cos(ALA)

                ' The radius grows linearly from Z0 as (axial − Z0)·tan(DBR2): with Z0 = 0 and a
                ' half-angle of π/4, axial 3 gives radius 3. Axial values below Z0 give a negative
                ' radius, which puts the point on the opposite side.
                yb10 = (txA - Z0) * Tan(DBR2) * Cos(txsi)
                yb1T = (txA - Z0) * Tan(DBR2) * Sin(txsi)
                XD10 = txA
                yb20 = (tyA - Z0) * Tan(DBR2) * Cos(tysi)
                yb2T = (tyA - Z0) * Tan(DBR2) * Sin(tysi)
                XD20 = tyA

                ' XA shifts the point along the first axis, then the circumferential and axial
                ' components are rotated by ALA about that axis.
                yb1H2 = XA + yb10
                yb1H = yb1T * Cos(ALA) + XD10 * Sin(ALA)
                yb1B = -yb1T * Sin(ALA) + XD10 * Cos(ALA)
                yb2H2 = XA + yb20
                yb2H = yb2T * Cos(ALA) + XD20 * Sin(ALA)
                yb2B = -yb2T * Sin(ALA) + XD20 * Cos(ALA)

                ' Next comes the TH rotation about the first axis, the same one the reference
                ' point gets.
                UA1 = yb1H2
                VA1 = yb1H * Cos(TH) - yb1B * Sin(TH)
                WA1 = yb1H * Sin(TH) + yb1B * Cos(TH)
                UA2 = yb2H2
                VA2 = yb2H * Cos(TH) - yb2B * Sin(TH)
                WA2 = yb2H * Sin(TH) + yb2B * Cos(TH)

                TJSTB = XA - XA

                X0 = YA * Cos(ALA) - XA1 * Sin(ALA)
                Z0 = YA * Sin(ALA) + XA1 * Cos(ALA)

                ' The projected copy uses the same cone points with the angle shifted back by d1,
                ' followed by the identical shift and rotations.
                yb10I = (txA - Z0) * Tan(DBR2) * Cos(txsi - d1)
                yb1TI = (txA - Z0) * Tan(DBR2) * Sin(txsi - d1)
                XD10I = txA
                yb20I = (tyA - Z0) * Tan(DBR2) * Cos(tysi - d1)
                yb2TI = (tyA - Z0) * Tan(DBR2) * Sin(tysi - d1)
                XD20I = tyA

                yb1H2I = XA + yb10I
                yb1HI = yb1TI * Cos(ALA) + XD10I * Sin(ALA)
                yb1BI = -yb1TI * Sin(ALA) + XD10I * Cos(ALA)
                yb2H2I = XA + yb20I
                yb2HI = yb2TI * Cos(ALA) + XD20I * Sin(ALA)
                yb2BI = -yb2TI * Sin(ALA) + XD20I * Cos(ALA)

                UB1 = yb1H2I
                VB1 = yb1HI * Cos(TH) - yb1BI * Sin(TH)
                WB1 = yb1HI * Sin(TH) + yb1BI * Cos(TH)
                UB2 = yb2H2I
                VB2 = yb2HI * Cos(TH) - yb2BI * Sin(TH)
                WB2 = yb2HI * Sin(TH) + yb2BI * Cos(TH)

                ' This projection matches 個別線画, so the cone lines up with that routine's segment
                ' and fill.
                UUA = UB1 * Sin(d1) + VB1 * Cos(d1)
                VUA = (UB1 * Cos(d1) - VB1 * Sin(d1)) * Sin(BE) _
                     + WB1 * Cos(BE)
                UYA = UB2 * Sin(d1) + VB2 * Cos(d1)
                VYA = (UB2 * Cos(d1) - VB2 * Sin(d1)) * Sin(BE) _
                     + WB2 * Cos(BE)

                ' The reference point is rebuilt on every segment from the same design entries, so
                ' it comes out identical each time.
                Sx_r = faco
                Sy_r = BS0
                Sz_r = KISOOBC
                RTX = Sx_r
                RTY = Sy_r * Cos(TH) - Sz_r * Sin(TH)
                RTZ = Sy_r * Sin(TH) + Sz_r * Cos(TH)
                UR1 = RTX * Sin(d1) + RTY * Cos(d1)
                WR1 = (RTX * Cos(d1) - RTY * Sin(d1)) * Sin(BE) _
                     + RTZ * Cos(BE)

                PO1 = 80 * AS_
                PO1A = PO1
                PO3 = 80 * AS_
                PO3A = PO3

                ' TextBox11 is parsed again for every segment and must hold a number each time.
                UHK = CDbl(DetailSettingsForm.Instance.TextBox11.Text)

                ' ZAA is scaled only for this segment and divided back after drawing. Without that
                ' division the scale would compound: a factor of 2 over 50 segments would multiply
                ' it by 2^50.
                ZAA = UHK * ZAA
                fmsx = CInt(PO1A + ZAA * (UUA - UR1))
                fmsy = CInt(PO3 - ZAA * (VUA - WR1))

                ' TJSTA is 0, so the interpolation terms vanish and each segment runs the full
                ' distance between its two grid points.
                fmxi = CInt(PO1A + ZAA * (UYA - UR1) - ZAA * (UYA - UUA) * TJSTA)
                fmyi = CInt(PO3 - ZAA * (VYA - WR1) + ZAA * (VYA - VUA) * TJSTA)

                g.DrawLine(Pens.Black, fmsx, fmsy, fmxi, fmyi)

                ZAA = ZAA / UHK

            Next TRO
        Next RO


        g.Dispose()

        HWL.Dispose()

    End Sub

    ''' <summary>
    ''' Draws a cylinder of radius XENTOU(3) as a grid of segments, using the same two display
    ''' modes, loop bounds and projection as 円錐. XENTOU(1) shifts points along the first axis,
    ''' XENTOU(2) tilts the axis, and XENTOU(4) and (5) bound the axial range; the array needs at
    ''' least 10 entries.
    ''' </summary>
    Sub 円筒(ByVal XENTOU() As Double)

        Dim JKLOCALA, JKLOCALB As Single
        Dim JKDEGREEA, JKDEGREEB As Single

        Dim COSKO As Double

        Dim XA, YA, XA1, RRA, BTA, RfA As Single
        Dim MDKAI1, GPG1, MDKAN1, TBT As Single
        Dim RO, TRO As Double
        Dim TALPHA, txA, tyA, txsi, tysi As Single
        Dim TJSTA As Single

        Dim x5, y5, z5, x6, y6, z6 As Double
        Dim yb1H2, yb1H, yb1B, yb2H2, yb2H, yb2B As Single
        Dim UA1, VA1, WA1, UA2, VA2, WA2 As Single
        Dim x7, y7, z7, x8, y8, z8 As Double
        Dim yb1H2I, yb1HI, yb1BI, yb2H2I, yb2HI, yb2BI As Single
        Dim UB1, VB1, WB1, UB2, VB2, WB2 As Single
        Dim U1, Y1, U2, Y2 As Single
        Dim Sx_r, Sy_r, Sz_r, RTX, RTY, RTZ, UR1, WR1 As Double
        Dim fkoh As Double
        Dim PX1, PY1, PX2, PY2 As Integer

        Dim Pi As Double
        Dim Kai(), Gear(), Hyouji(), 座標基準角Sita(), Sekkei() As Double
        Dim bk, Stp_G, bk_z As Double
        Dim AS_, ZAA, d1, BE, TH, PO1, PO1A, PO3, PO3A As Double
        Dim roh0, DB, RB, RF, tanA0, BT0, fkoa, fkoah, fkoaf, faco, BS0, KISOOBC, tanAX, KISOObp As Double
        Dim RO1iA, RO3iA, RO1iB, RO3iB, DEL1A, DEL1B, DEL2A, DEL2B, Ktop_A, Ktop_B As Double
        Dim RO1, RO3, AO, BO, DEL20A, DEL20B, P, L1, L2, E As Double
        Dim RO1x, RO3x, AOx, BOx, RO1Ax, RO3Ax, DEL1Ax, DEL2Ax, QAO1, roh2, roh0_roh2, ro2 As Double
        Dim Epsilon, COsoukei, tan_B0, KtopLA, KtopLB, roh4, tanARF, EPS_RHO, roh1Y, ro3s As Double
        Dim TNA2, tanAR1, roh1Y_, ro1s, TNA1, bk_r, RO2G, ro3gg, TNA3, TNA3c, TNA3ca As Double

        Dim HWL As Font
        Dim g As Graphics

        XA = XENTOU(1)
        YA = XENTOU(2)
        XA1 = XENTOU(3)
        RRA = XENTOU(4)
        BTA = XENTOU(5)
        RfA = XENTOU(9)

        TJSTA = 0

        g = Graphics.FromImage(PictureBox4.Image)

        'フォント区別; HORMAL,ITALIC,BOLD,UNDERLINE
        HWL = New Font("ＭＳ Ｐゴシック", 8)

        ' --------　開始  ----
        Pi = 3.14159265358979

        Kai = New Double(60) {}
        Kai = ホーム.Instance.解析設定()

        bk = Kai(5)

        Gear = New Double(60) {}
        Gear = 設定歯車設定.Instance.歯車設定()

        Stp_G = Gear(11)
        bk_z = Gear(21)

        Hyouji = New Double(60) {}
        Hyouji = 設定表示設定.Instance.表示設定()

        COSKO = Hyouji(1)

        座標基準角Sita = New Double(60) {}
        座標基準角Sita = 座標基準()

        AS_ = 座標基準角Sita(25)
        ZAA = 座標基準角Sita(1)
        d1 = 座標基準角Sita(18)
        BE = 座標基準角Sita(19)
        TH = 座標基準角Sita(21)
        PO1 = 座標基準角Sita(26)
        PO1A = 座標基準角Sita(27)
        PO3 = 座標基準角Sita(28)
        PO3A = 座標基準角Sita(29)
        Sekkei = New Double(300) {}
        Sekkei = 設計諸元設計.Instance.諸元設計()

        roh0 = Sekkei(11)
        DB = Sekkei(1)
        RB = Sekkei(3)
        RF = Sekkei(4)
        tanA0 = Sekkei(12)
        BT0 = Sekkei(13)
        fkoa = Sekkei(14)
        fkoah = Sekkei(15)
        fkoaf = Sekkei(16)
        faco = Sekkei(17)
        BS0 = Sekkei(18)
        KISOOBC = Sekkei(19)
        tanAX = Sekkei(20)
        KISOObp = Sekkei(2)
        RO1iA = Sekkei(31)
        RO3iA = Sekkei(32)
        RO1iB = Sekkei(33)
        RO3iB = Sekkei(34)
        DEL1A = Sekkei(35)
        DEL1B = Sekkei(36)
        DEL2A = Sekkei(37)
        DEL2B = Sekkei(38)
        Ktop_A = Sekkei(41)
        Ktop_B = Sekkei(42)
        RO1 = Sekkei(43)
        RO3 = Sekkei(44)
        AO = Sekkei(45)
        BO = Sekkei(46)
        DEL20A = Sekkei(39)
        DEL20B = Sekkei(40)
        P = Sekkei(52)
        L1 = Sekkei(53)
        L2 = Sekkei(54)
        E = Sekkei(55)
        RO1x = Sekkei(58)
        RO3x = Sekkei(59)
        AOx = Sekkei(60)
        BOx = Sekkei(61)
        RO1Ax = Sekkei(62)
        RO3Ax = Sekkei(63)
        DEL1Ax = Sekkei(64)
        DEL2Ax = Sekkei(65)
        QAO1 = Sekkei(66)
        roh2 = Sekkei(67)

        roh0_roh2 = Sekkei(68)
        ro2 = Sekkei(69)
        Epsilon = Sekkei(73)
        COsoukei = Sekkei(71)
        tan_B0 = Sekkei(72)
        KtopLA = Sekkei(56)
        KtopLB = Sekkei(57)

        roh4 = Sekkei(77)
        tanARF = Sekkei(78)
        EPS_RHO = Sekkei(79)
        roh1Y = Sekkei(80)
        ro3s = Sekkei(81)
        TNA2 = Sekkei(82)
        tanAR1 = Sekkei(83)
        roh1Y_ = Sekkei(84)
        ro1s = Sekkei(85)
        TNA1 = Sekkei(86)
        bk_r = Sekkei(87)
        RO2G = Sekkei(88)
        ro3gg = Sekkei(89)
        TNA3 = Sekkei(90)
        TNA3c = Sekkei(91)
        TNA3ca = Sekkei(92)

        ' Here the forced value is the tilt YA: it becomes 0 when XA is exactly 0, and design
        ' entry 1 when XA exactly equals design entry 11.
        If XA = 0 Then YA = 0
        If XA = roh0 Then YA = DB

        '##########################################################################
        ' 円筒 JK円筒ゴｵトン パラメーター化ROLL

        If COSKO = 1 Then
            ' Same grid choice as the cone: mode 1 gives 5 axial lines of 50 segments each, and
            ' mode 2 gives two 50-chord rings at RRA and BTA.
            MDKAI1 = 4
            GPG1 = 50
            JKDEGREEA = 0
            JKDEGREEB = 6.28316
            MDKAN1 = (JKDEGREEB - JKDEGREEA) / MDKAI1
            JKLOCALA = RRA
            JKLOCALB = BTA
            TBT = (JKLOCALB - JKLOCALA) / GPG1

        ElseIf COSKO = 2 Then

            MDKAI1 = 1
            GPG1 = 50
            JKDEGREEA = RRA
            JKDEGREEB = BTA
            MDKAN1 = (JKDEGREEB - JKDEGREEA) / MDKAI1
            JKLOCALA = 0
            JKLOCALB = 6.28316
            TBT = (JKLOCALB - JKLOCALA) / GPG1

        End If

        ' Same tolerances as the cone: the outer bound is stretched by 0.1%, and the inner loop
        ' stops short so the last segment ends exactly on JKLOCALB.
        For RO = JKDEGREEA To JKDEGREEB * 1.001 Step MDKAN1

            For TRO = JKLOCALA To JKLOCALB - TBT * 0.999 Step TBT

                TALPHA = TRO + TBT

                If COSKO = 1 Then
                    txsi = RO
                    tysi = RO
                    txA = TRO
                    tyA = TALPHA
                ElseIf COSKO = 2 Then
                    txA = RO
                    tyA = RO
                    txsi = TRO
                    tysi = TALPHA
                End If

                ' ==================================================================
                ' ね 2     Heal, ROLL MAKE OF CYLINDRICAL GEAR

                x5 = XA1 * Cos(txsi)
                ' Cylinder points keep the fixed radius XA1 at every axial position, unlike the
                ' cone's growing radius; XA1 = 2 at angle π/2 gives (0, 2, axial).
                y5 = XA1 * Sin(txsi)
                z5 = txA
                x6 = XA1 * Cos(tysi)
                y6 = XA1 * Sin(tysi)
                z6 = tyA

                ' The XA shift and the YA tilt about the first axis, where YA plays the role that
                ' ALA has in the cone.
                yb1H2 = XA + x5
                yb1H = y5 * Cos(YA) + z5 * Sin(YA)
                yb1B = -y5 * Sin(YA) + z5 * Cos(YA)
                yb2H2 = XA + x6
                yb2H = y6 * Cos(YA) + z6 * Sin(YA)
                yb2B = -y6 * Sin(YA) + z6 * Cos(YA)

                UA1 = yb1H2
                VA1 = yb1H * Cos(TH) - yb1B * Sin(TH)
                WA1 = yb1H * Sin(TH) + yb1B * Cos(TH)
                UA2 = yb2H2
                VA2 = yb2H * Cos(TH) - yb2B * Sin(TH)
                WA2 = yb2H * Sin(TH) + yb2B * Cos(TH)

                ' The projected copy shifts the angle back by d1 before the same shift and
                ' rotations, as in the cone.
                x7 = XA1 * Cos(txsi - d1)
                y7 = XA1 * Sin(txsi - d1)
                z7 = txA
                x8 = XA1 * Cos(tysi - d1)
                y8 = XA1 * Sin(tysi - d1)
                z8 = tyA

                yb1H2I = XA + x7
                yb1HI = y7 * Cos(YA) + z7 * Sin(YA)
                yb1BI = -y7 * Sin(YA) + z7 * Cos(YA)
                yb2H2I = XA + x8
                yb2HI = y8 * Cos(YA) + z8 * Sin(YA)
                yb2BI = -y8 * Sin(YA) + z8 * Cos(YA)

                UB1 = yb1H2I
                VB1 = yb1HI * Cos(TH) - yb1BI * Sin(TH)
                WB1 = yb1HI * Sin(TH) + yb1BI * Cos(TH)
                UB2 = yb2H2I
                VB2 = yb2HI * Cos(TH) - yb2BI * Sin(TH)
                WB2 = yb2HI * Sin(TH) + yb2BI * Cos(TH)

                ' Same d1/BE projection as the other two routines, so the cylinder shares their
                ' screen frame.
                U1 = UB1 * Sin(d1) + VB1 * Cos(d1)
                Y1 = (UB1 * Cos(d1) - VB1 * Sin(d1)) * Sin(BE) _
                    + WB1 * Cos(BE)
                U2 = UB2 * Sin(d1) + VB2 * Cos(d1)
                Y2 = (UB2 * Cos(d1) - VB2 * Sin(d1)) * Sin(BE) _
                    + WB2 * Cos(BE)

                Sx_r = faco
                Sy_r = BS0
                Sz_r = KISOOBC
                RTX = Sx_r
                RTY = Sy_r * Cos(TH) - Sz_r * Sin(TH)
                RTZ = Sy_r * Sin(TH) + Sz_r * Cos(TH)
                UR1 = RTX * Sin(d1) + RTY * Cos(d1)
                WR1 = (RTX * Cos(d1) - RTY * Sin(d1)) * Sin(BE) _
                    + RTZ * Cos(BE)

                PO1 = 80 * AS_
                PO1A = PO1
                PO3 = 80 * AS_
                PO3A = PO3

                ' As in the cone, the TextBox11 factor is applied only for this segment and
                ' divided back after drawing, so ZAA does not compound across iterations.
                fkoh = CDbl(DetailSettingsForm.Instance.TextBox11.Text)
                ZAA = fkoh * ZAA

                PX1 = CInt(PO1A + ZAA * (U1 - UR1))
                PY1 = CInt(PO3 - ZAA * (Y1 - WR1))
                ' With TJSTA at 0, the second endpoint is simply the projected neighbouring grid
                ' point.
                PX2 = CInt(PO1A + ZAA * (U2 - UR1) - ZAA * (U2 - U1) * TJSTA)
                PY2 = CInt(PO3 - ZAA * (Y2 - WR1) + ZAA * (Y2 - Y1) * TJSTA)

                g.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)

                ZAA = ZAA / fkoh

            Next TRO

        Next RO

        g.Dispose()

        HWL.Dispose()

    End Sub

End Class
