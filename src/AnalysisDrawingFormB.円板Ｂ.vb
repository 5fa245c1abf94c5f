' Plots one disc, described by XENBAN, as short line segments into sixteen PictureBox images of
' 図解析図.Instance, in four sections of four views each: X against Y, X against Z, Y against Z, and a
' view projected through the angles AL12 and THE12. HYOUJI(1) selects the shape of the polar grid
' the sample points lie on. The points are placed at ENBANX and ENBANZ and turned about the X
' axis, first by KAITEN and then by AL3. The first two sections plot these points as they are,
' each with its own origin radio buttons and scale text box. Before the AL3 turn, the third
' section reflects the points as NRR − X, turns them by STBETA and applies a matrix built from the
' SHOGEN angles, while the fourth applies only the reflection and STBETA turn, to its origin as
' well. DEVPIC is multiplied by each section's scale and divided back afterwards, so every section
' scales from the same KIJUN(1) base, and all settings come from arrays returned through the
' Instance members of other forms.
Partial Public Class AnalysisDrawingFormB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws on top of whatever the sixteen images already hold; nothing is cleared first, so
    ''' repeated calls accumulate lines. XENBAN is read at indices 1, 3, 4, 5 and 9, so it needs at
    ''' least ten elements, and every PictureBox image and scale text box used below must be set
    ''' before the call.
    ''' </summary>
    Public Sub 円板Ｂ(ByVal XENBAN() As Double)

        'XENBAN(9): 色

        Dim PRM53, PRM54, Z2 As Double
        Dim HYOUJI(), KIJUN(), SEKKEI() As Double
        Dim AL12, THE12, AL3, ZAL, PRM52, LNUM, POINTZ2, PRM40, POINTZ1, NRR As Double
        Dim MyFont As System.Drawing.Font
        Dim gposi1, gneg1, gnano1 As System.Drawing.Graphics
        Dim ZZ1, ZZ3, ZZ4 As Double
        Dim ggear1, gposi2, gneg2, gnano2 As System.Drawing.Graphics
        Dim ZZ2, OFQ5, OFQ6 As Double
        Dim ggear2, gposi3, gneg3, gnano3, ggear3, gposi4, gneg4, gnano4, ggear4 As System.Drawing.Graphics
        Dim DEV1As, DEV1Ac, HYOUJIMODE As Double
        Dim IRO As Single
        Dim A11, A12, A13, A21, A22, A23, A31, A32, A33 As Double
        Dim KAISEKI() As Double
        Dim KEISU As Single
        Dim ZAK3, HNR, HPRM21 As Double
        Dim NDIV1, NDIV2 As Single
        Dim BASICPIC, DEVPIC, NDEV1, NDEV2, NDEV3, NDEV4, KYORI, X2, DESZ, Y2 As Double
        Dim STEP1, STEP2 As Single
        Dim KAISEKIVAL As Double
        Dim RAD1, ENBANZ, RMIN, RMAX, RAD2, START1, END1, START2, END2, NEXTV, ANG1, ANG2 As Single
        ' ENBANX shifts every sampled point along X and also decides the turn KAITEN further down.
        Dim ENBANX As Single = XENBAN(1)
        ' ENBANZ is the Z of the disc plane before any turn; RMIN and RMAX bound the sampled
        ' radii.
        ENBANZ = XENBAN(3)
        RMIN = XENBAN(4)
        RMAX = XENBAN(5)
        ' Colour code used by every drawing step: 1 blue, 2 green, 3 cyan, 4 red, while 0 and any
        ' other value draw black.
        IRO = XENBAN(9)      '色
        ' With KEISU at zero the end of each segment is exactly the mapped second point; the KEISU
        ' terms in the pixel formulas would shorten segments only if it were nonzero.
        KEISU = 0

        ' Each Graphics draws straight into the bitmap behind a PictureBox, so its Image must
        ' already exist, since FromImage rejects Nothing; lines appear on screen only when the
        ' control repaints. All sixteen objects are disposed after the loops.
        gposi1 = Graphics.FromImage(図解析図.Instance.PictureBox9.Image)
        gposi2 = Graphics.FromImage(図解析図.Instance.PictureBox10.Image)
        gposi3 = Graphics.FromImage(図解析図.Instance.PictureBox11.Image)
        gposi4 = Graphics.FromImage(図解析図.Instance.PictureBox12.Image)
        gneg1 = Graphics.FromImage(図解析図.Instance.PictureBox17.Image)
        gneg2 = Graphics.FromImage(図解析図.Instance.PictureBox18.Image)
        gneg3 = Graphics.FromImage(図解析図.Instance.PictureBox19.Image)
        gneg4 = Graphics.FromImage(図解析図.Instance.PictureBox20.Image)
        ggear1 = Graphics.FromImage(図解析図.Instance.PictureBox5.Image)
        ggear2 = Graphics.FromImage(図解析図.Instance.PictureBox6.Image)
        ggear3 = Graphics.FromImage(図解析図.Instance.PictureBox7.Image)
        ggear4 = Graphics.FromImage(図解析図.Instance.PictureBox8.Image)
        gnano1 = Graphics.FromImage(図解析図.Instance.PictureBox1.Image)
        gnano2 = Graphics.FromImage(図解析図.Instance.PictureBox2.Image)
        gnano3 = Graphics.FromImage(図解析図.Instance.PictureBox3.Image)
        gnano4 = Graphics.FromImage(図解析図.Instance.PictureBox4.Image)

        MyFont = New Font("ＭＳ Ｐゴシック", 8)

        Dim L, M, CS, THETAZ1, PHIX2, PRM90 As Double
        Dim HAGURUMA() As Double
        Dim ZAFS, ZAK1, deltaY, PHIX, PRM87, PRM91, PRM68, ZAK2, deltaX, PTHETAZ2, PRM88, PRM92, PRM69, ZAK4 As Double
        Dim KAITEN As Single
        Dim STBETA, CA, deltaZ, deltaz2, PRM89, DEL3, DEL4, DESX, ZBE, ZAN, CC1, CC2, ZRO As Double
        Dim PI As Double = 3.14159265358979

        KAISEKI = New Double(60) {}
        KAISEKI = ホーム.Instance.解析設定()
        KAISEKIVAL = KAISEKI(5)

        HAGURUMA = New Double(60) {}
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        HNR = HAGURUMA(11)
        HPRM21 = HAGURUMA(21)

        HYOUJI = New Double(60) {}
        ' HYOUJI(1) is the display mode; the Select Case below handles the values 1 and 2.
        HYOUJI = 設定表示設定.Instance.表示設定()
        HYOUJIMODE = HYOUJI(1)

        KIJUN = New Double(60) {}
        KIJUN = 座標基準Ｂ()

        ' BASICPIC sets the pixel origin of every view as 80 * BASICPIC, and DEVPIC is the base
        ' pixels-per-unit factor that each section multiplies by its own scale.
        BASICPIC = KIJUN(25)
        DEVPIC = KIJUN(1)

        ' AL3 is the angle of the turn about X applied before plotting; AL12 and THE12 drive the
        ' projected fourth view of each section, and AL12 also shifts the sample angles of points
        ' 3 and 4.
        AL12 = KIJUN(18)
        THE12 = KIJUN(19)
        AL3 = KIJUN(21)
        ' These NDEV values are replaced with 80 * BASICPIC at the start of every section, so the
        ' pixel origin depends on BASICPIC alone.
        NDEV1 = KIJUN(26)
        NDEV2 = KIJUN(27)
        NDEV3 = KIJUN(28)
        NDEV4 = KIJUN(29)

        SEKKEI = New Double(300) {}
        SEKKEI = 設計諸元設計.Instance.ComputeGearDesignResults()

        ' NRR is both the X value at which KAITEN becomes STBETA and the shift in the NRR − X
        ' reflection of the last two sections; STBETA is the turn used there, and ZAK1 read below
        ' is one of the selectable plot origins.
        NRR = SEKKEI(11)
        STBETA = SEKKEI(1)

        DEV1As = SEKKEI(3)
        DEV1Ac = SEKKEI(4)

        ZRO = SEKKEI(12)
        ZAL = SEKKEI(13)
        ZBE = SEKKEI(14)
        Dim PRM2 As Double
        Dim ZAM As Double = SEKKEI(15)
        ZAN = SEKKEI(16)
        ZAK1 = SEKKEI(17)
        ZAK2 = SEKKEI(18)
        ZAK4 = SEKKEI(19)

        ZAK3 = SEKKEI(20)
        PRM2 = SEKKEI(2)

        ZZ1 = SEKKEI(31)
        ZZ2 = SEKKEI(32)
        ZZ3 = SEKKEI(33)
        ZZ4 = SEKKEI(34)

        OFQ5 = SEKKEI(35)        'オフセット
        OFQ6 = SEKKEI(36)        'オフセットQ6

        POINTZ2 = SEKKEI(37)
        POINTZ1 = SEKKEI(38)

        L = SEKKEI(41)
        M = SEKKEI(42)
        CC1 = SEKKEI(43)
        CC2 = SEKKEI(44)
        DEL3 = SEKKEI(45)
        DEL4 = SEKKEI(46)

        LNUM = SEKKEI(39)
        PRM40 = SEKKEI(40)

        PRM52 = SEKKEI(52)
        PRM53 = SEKKEI(53)
        PRM54 = SEKKEI(54)
        Z2 = SEKKEI(55)

        ' A11 to A33 are rebuilt from the SHOGEN angles inside the loop before they are used, so
        ' these SEKKEI values do not reach the drawing.
        A11 = SEKKEI(58)
        A12 = SEKKEI(59)
        A13 = SEKKEI(60)
        A21 = SEKKEI(61)
        A22 = SEKKEI(62)
        A23 = SEKKEI(63)
        A31 = SEKKEI(64)
        A32 = SEKKEI(65)
        A33 = SEKKEI(66)
        ZAFS = SEKKEI(67)
        PRM68 = SEKKEI(68)
        PRM69 = SEKKEI(69)

        DESX = SEKKEI(73)
        KYORI = SEKKEI(71)
        DESZ = SEKKEI(72)
        X2 = SEKKEI(56)
        Y2 = SEKKEI(57)

        CA = SEKKEI(77)
        CS = SEKKEI(78)
        deltaY = SEKKEI(79)
        deltaX = SEKKEI(80)
        deltaZ = SEKKEI(81)
        THETAZ1 = SEKKEI(82)
        PHIX = SEKKEI(83)
        PTHETAZ2 = SEKKEI(84)
        deltaz2 = SEKKEI(85)
        PHIX2 = SEKKEI(86)
        PRM87 = SEKKEI(87)
        PRM88 = SEKKEI(88)
        PRM89 = SEKKEI(89)
        PRM90 = SEKKEI(90)
        PRM91 = SEKKEI(91)
        PRM92 = SEKKEI(92)

        ' KAITEN, the turn of the disc about X, is 0 when ENBANX is 0 and STBETA when ENBANX
        ' equals NRR; for any other ENBANX it keeps the Single default of 0. If NRR is also 0, the
        ' second test runs last and KAITEN is STBETA.
        If ENBANX = 0 Then
            KAITEN = 0.0
        End If

        If ENBANX = NRR Then
            KAITEN = STBETA
        End If

        Dim OUTER As Double
        Dim SHOGEN() As Double
        Dim CENZ0, TRX, [TRY], TRZ, SCALE1, SCALE2, SCALE4, SCALE3, INNER As Double
        Dim X2N, X2M, X4M, X1N, X1M, X3M As Double
        Dim X1P, X2P, X4P, X3P, X1R As Single
        Dim X1S, X3S As Double
        Dim X2R As Single
        Dim X2S, X4S, X2L, X4L As Double
        Dim X4R As Single
        Dim X1L, X3L As Double
        Dim X3R As Single
        Dim OX, OXS, OXP, CENX, Y2N, Y2M, Y4M, Y1N, Y1M, Y3M As Double
        Dim Y1P, Y2P, Y4P, Y3P, Y1R As Single
        Dim Y1S, Y3S As Double
        Dim Y2R As Single
        Dim Y2S, Y4S, Y2L, Y4L As Double
        Dim Y4R As Single
        Dim Y1L, Y3L As Double
        Dim Y3R, V3X, V4X As Single
        Dim OVX, OY, OYS, OYP, CENY, Z2N, Z2M, Z4M, Z1N, Z1M, Z3M As Double
        Dim Z1P, Z2P, Z4P, Z3P, Z1R As Single
        Dim Z1S, Z3S As Double
        Dim Z2R As Single
        Dim Z2S, Z4S, Z2L, Z4L As Double
        Dim Z4R As Single
        Dim Z1L, Z3L As Double
        Dim Z3R, V3Y, V4Y As Single
        Dim OVY, OZ, OZS, OZP, CENZ, PHI1, PHI3, PHI2 As Double
        Dim SX3, DX3, SY3, DY3, SX1, DX1, SY1, DY1, SX4, DX4, SY4, DY4, SX2, DX2, SY2, DY2 As Integer

        ' The outer loop picks whole curves and the inner loop walks each curve in 50 short
        ' segments: mode 1 draws radial spokes at fixed angles, mode 2 draws the circles at RMIN
        ' and RMAX.
        Select Case HYOUJIMODE
            Case 1
                NDIV1 = 4
                NDIV2 = 50
                START1 = 0
                ' Mode 1 example: STEP1 = 6.28316 / 4 = 1.57079, so the outer loop visits 0,
                ' 1.57079, 3.14158, 4.71237 and 6.28316, five spokes; with RMIN 10 and RMAX 60
                ' each spoke is cut into 50 pieces of length 1.
                END1 = 6.28316
                STEP1 = (END1 - START1) / NDIV1
                START2 = RMIN
                END2 = RMAX
                STEP2 = (END2 - START2) / NDIV2
            Case 2
                NDIV1 = 1
                NDIV2 = 50
                START1 = RMIN
                END1 = RMAX
                ' Mode 2 example: NDIV1 = 1 makes STEP1 = RMAX − RMIN, so with RMIN 10 and RMAX 60
                ' the outer loop visits only the radii 10 and 60, and STEP2 = 6.28316 / 50 =
                ' 0.1256632 per segment.
                STEP1 = (END1 - START1) / NDIV1
                START2 = 0
                END2 = 6.28316
                STEP2 = (END2 - START2) / NDIV2
        End Select

        ' Multiplying END1 by 1.001 lets the final value survive rounding in the repeated
        ' additions of a Single step, so the last spoke or the RMAX circle is not dropped.
        For OUTER = START1 To END1 * 1.001 Step STEP1

            ' The bound END2 − 0.999 × STEP2 makes the last INNER equal END2 − STEP2, so NEXTV
            ' ends on END2 and no segment runs past it. Example: START2 10, END2 60, STEP2 1 give
            ' a bound of 59.001, a last INNER of 59 and a last NEXTV of 60, 50 segments in all.
            For INNER = START2 To END2 - STEP2 * 0.999 Step STEP2

                ' NEXTV is the far end of the current segment along the inner variable; each
                ' segment joins the sample at INNER to the one at NEXTV.
                NEXTV = INNER + STEP2

                ' Maps the two loop variables onto radius and angle: in mode 1 both ends share the
                ' angle OUTER and differ in radius, in mode 2 both share the radius OUTER and
                ' differ in angle.
                Select Case HYOUJIMODE
                    Case 1
                        ANG1 = OUTER
                        ANG2 = OUTER
                        RAD1 = INNER
                        RAD2 = NEXTV
                    Case 2
                        RAD1 = OUTER
                        RAD2 = OUTER
                        ANG1 = INNER
                        ANG2 = NEXTV
                End Select

                ' Points 1 and 2 are the segment ends in the disc's own plane, a circle about the
                ' Z axis at height ENBANZ, before any shift or turn.
                X1L = RAD1 * Math.Cos(ANG1)
                Y1L = RAD1 * Math.Sin(ANG1)
                Z1L = ENBANZ
                X2L = RAD2 * Math.Cos(ANG2)
                Y2L = RAD2 * Math.Sin(ANG2)
                Z2L = ENBANZ

                ' Shifts by ENBANX and turns Y and Z about the X axis by KAITEN. Example: KAITEN 0
                ' leaves point 1 at (ENBANX + X1L, Y1L, ENBANZ). These R values are reused by the
                ' third and fourth sections.
                X1R = ENBANX + X1L
                Y1R = Y1L * Math.Cos(KAITEN) + Z1L * Math.Sin(KAITEN)
                Z1R = -Y1L * Math.Sin(KAITEN) + Z1L * Math.Cos(KAITEN)
                X2R = ENBANX + X2L
                Y2R = Y2L * Math.Cos(KAITEN) + Z2L * Math.Sin(KAITEN)
                Z2R = -Y2L * Math.Sin(KAITEN) + Z2L * Math.Cos(KAITEN)

                ' Turns by AL3 about X, with the sine terms signed opposite to the KAITEN turn;
                ' the P coordinates are what the X–Y, X–Z and Y–Z views plot.
                X1P = X1R
                Y1P = Y1R * Math.Cos(AL3) - Z1R * Math.Sin(AL3)
                Z1P = Y1R * Math.Sin(AL3) + Z1R * Math.Cos(AL3)
                X2P = X2R
                Y2P = Y2R * Math.Cos(AL3) - Z2R * Math.Sin(AL3)
                Z2P = Y2R * Math.Sin(AL3) + Z2R * Math.Cos(AL3)

                ' Points 3 and 4 repeat points 1 and 2 with the sample angle reduced by AL12; in
                ' the first three sections they feed only the projected view.
                X3L = RAD1 * Math.Cos(ANG1 - AL12)
                Y3L = RAD1 * Math.Sin(ANG1 - AL12)
                Z3L = ENBANZ
                X4L = RAD2 * Math.Cos(ANG2 - AL12)
                Y4L = RAD2 * Math.Sin(ANG2 - AL12)
                Z4L = ENBANZ

                X3R = ENBANX + X3L
                Y3R = Y3L * Math.Cos(KAITEN) + Z3L * Math.Sin(KAITEN)
                Z3R = -Y3L * Math.Sin(KAITEN) + Z3L * Math.Cos(KAITEN)
                X4R = ENBANX + X4L
                Y4R = Y4L * Math.Cos(KAITEN) + Z4L * Math.Sin(KAITEN)
                Z4R = -Y4L * Math.Sin(KAITEN) + Z4L * Math.Cos(KAITEN)

                X3P = X3R
                Y3P = Y3R * Math.Cos(AL3) - Z3R * Math.Sin(AL3)
                Z3P = Y3R * Math.Sin(AL3) + Z3R * Math.Cos(AL3)
                X4P = X4R
                Y4P = Y4R * Math.Cos(AL3) - Z4R * Math.Sin(AL3)
                Z4P = Y4R * Math.Sin(AL3) + Z4R * Math.Cos(AL3)

                ' Projects points 3 and 4 for the fourth view. Example: with AL12 and THE12 both
                ' 0, V3X = Y3P and V3Y = Z3P, a Y–Z picture; with AL12 0 and THE12 a right angle,
                ' V3Y becomes X3P instead.
                V3X = X3P * Math.Sin(AL12) + Y3P * Math.Cos(AL12)
                V3Y = (X3P * Math.Cos(AL12) - Y3P * Math.Sin(AL12)) * Math.Sin(THE12) + Z3P * Math.Cos(THE12)
                V4X = X4P * Math.Sin(AL12) + Y4P * Math.Cos(AL12)
                V4Y = (X4P * Math.Cos(AL12) - Y4P * Math.Sin(AL12)) * Math.Sin(THE12) + Z4P * Math.Cos(THE12)

                '######################################################
                If 図解析図.Instance.RadioButton6.Checked Then
                    OX = 0.0
                    OY = 0.0
                    OZ = 0.0
                End If
                If 図解析図.Instance.RadioButton5.Checked Then
                    OX = ZAK1
                    OY = 0.0
                    OZ = 0.0
                End If

                ' The origin goes through the same AL3 turn and projection as the points, so
                ' subtracting OXP, OYP, OZP, OVX and OVY below centres the chosen point in every
                ' view.
                OXP = OX
                OYP = OY * Math.Cos(AL3) - OZ * Math.Sin(AL3)
                OZP = OY * Math.Sin(AL3) + OZ * Math.Cos(AL3)
                OVX = OXP * Math.Sin(AL12) + OYP * Math.Cos(AL12)
                OVY = (OXP * Math.Cos(AL12) - OYP * Math.Sin(AL12)) * Math.Sin(THE12) + OZP * Math.Cos(THE12)

                ' Pixel origin of each view. Example: BASICPIC 2 gives 160, so a point equal to
                ' the plot origin lands at pixel (160, 160).
                NDEV1 = 80 * BASICPIC
                NDEV2 = NDEV1
                NDEV3 = 80 * BASICPIC
                NDEV4 = NDEV3

                ' Section scale from TextBox5; CDbl throws if the text is not a number. DEVPIC is
                ' multiplied here and divided back after the four views, so the next section and
                ' the next segment again start from the base value.
                SCALE1 = CDbl(図解析図.Instance.TextBox5.Text)
                DEVPIC = SCALE1 * DEVPIC

                ' Maps to pixels, rightward for larger X and upward for larger Y since screen Y
                ' grows downward. Example: NDEV 160, DEVPIC 15 and X1P − OXP = Y1P − OYP = 4 give
                ' (220, 100). CInt rounds halves to even and throws OverflowException beyond the
                ' Int32 range.
                SX1 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY1 = CInt(NDEV3 - DEVPIC * (Y1P - OYP))
                ' Before rounding, DX1 equals SX1 + (1 − KEISU) × DEVPIC × (X2P − X1P), so KEISU
                ' 0.1 would pull the end a tenth of the way back toward the start; with KEISU 0
                ' the full segment is drawn.
                DX1 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY1 = CInt(NDEV3 - DEVPIC * (Y2P - OYP) + DEVPIC * (Y2P - Y1P) * KEISU)
                ' Pen chosen from IRO; the Pens members are shared system pens and are used
                ' without disposing.
                If IRO = 0 Then
                    gposi1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                ElseIf IRO = 1 Then
                    gposi1.DrawLine(Pens.Blue, SX1, SY1, DX1, DY1)
                ElseIf IRO = 2 Then
                    gposi1.DrawLine(Pens.Green, SX1, SY1, DX1, DY1)
                ElseIf IRO = 3 Then
                    gposi1.DrawLine(Pens.Cyan, SX1, SY1, DX1, DY1)
                ElseIf IRO = 4 Then
                    gposi1.DrawLine(Pens.Red, SX1, SY1, DX1, DY1)
                Else
                    gposi1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                End If

                ' X–Z view: same horizontal mapping as the first view, with Z running up from
                ' NDEV4.
                SX2 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY2 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX2 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY2 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    gposi2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                ElseIf IRO = 1 Then
                    gposi2.DrawLine(Pens.Blue, SX2, SY2, DX2, DY2)
                ElseIf IRO = 2 Then
                    gposi2.DrawLine(Pens.Green, SX2, SY2, DX2, DY2)
                ElseIf IRO = 3 Then
                    gposi2.DrawLine(Pens.Cyan, SX2, SY2, DX2, DY2)
                ElseIf IRO = 4 Then
                    gposi2.DrawLine(Pens.Red, SX2, SY2, DX2, DY2)
                Else
                    gposi2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                End If

                ' Y–Z view: Y runs across from NDEV2 and Z up from NDEV4.
                SX3 = CInt(NDEV2 + DEVPIC * (Y1P - OYP))
                SY3 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX3 = CInt(NDEV2 + DEVPIC * (Y2P - OYP) - DEVPIC * (Y2P - Y1P) * KEISU)
                DY3 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    gposi3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                ElseIf IRO = 1 Then
                    gposi3.DrawLine(Pens.Blue, SX3, SY3, DX3, DY3)
                ElseIf IRO = 2 Then
                    gposi3.DrawLine(Pens.Green, SX3, SY3, DX3, DY3)
                ElseIf IRO = 3 Then
                    gposi3.DrawLine(Pens.Cyan, SX3, SY3, DX3, DY3)
                ElseIf IRO = 4 Then
                    gposi3.DrawLine(Pens.Red, SX3, SY3, DX3, DY3)
                Else
                    gposi3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                End If

                ' Projected view: V3 and V4 run across from NDEV2 and up from NDEV3, offset by the
                ' projected origin OVX, OVY.
                SX4 = CInt(NDEV2 + DEVPIC * (V3X - OVX))
                SY4 = CInt(NDEV3 - DEVPIC * (V3Y - OVY))
                DX4 = CInt(NDEV2 + DEVPIC * (V4X - OVX) - DEVPIC * (V4X - V3X) * KEISU)
                DY4 = CInt(NDEV3 - DEVPIC * (V4Y - OVY) + DEVPIC * (V4Y - V3Y) * KEISU)
                If IRO = 0 Then
                    gposi4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                ElseIf IRO = 1 Then
                    gposi4.DrawLine(Pens.Blue, SX4, SY4, DX4, DY4)
                ElseIf IRO = 2 Then
                    gposi4.DrawLine(Pens.Green, SX4, SY4, DX4, DY4)
                ElseIf IRO = 3 Then
                    gposi4.DrawLine(Pens.Cyan, SX4, SY4, DX4, DY4)
                ElseIf IRO = 4 Then
                    gposi4.DrawLine(Pens.Red, SX4, SY4, DX4, DY4)
                Else
                    gposi4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                End If

                ' Undoes the section scale; this must follow the last view of the section, because
                ' the next section multiplies DEVPIC by its own scale.
                DEVPIC /= SCALE1

                '######################################################
                If 図解析図.Instance.RadioButton8.Checked Then
                    OX = 0.0
                    OY = 0.0
                    OZ = 0.0
                End If
                If 図解析図.Instance.RadioButton7.Checked Then
                    OX = ZAK1
                    OY = 0.0
                    OZ = 0.0
                End If

                OXP = OX
                OYP = OY * Math.Cos(AL3) - OZ * Math.Sin(AL3)
                OZP = OY * Math.Sin(AL3) + OZ * Math.Cos(AL3)
                OVX = OXP * Math.Sin(AL12) + OYP * Math.Cos(AL12)
                OVY = (OXP * Math.Cos(AL12) - OYP * Math.Sin(AL12)) * Math.Sin(THE12) + OZP * Math.Cos(THE12)

                NDEV1 = 80 * BASICPIC
                NDEV2 = NDEV1
                NDEV3 = 80 * BASICPIC
                NDEV4 = NDEV3

                SCALE2 = CDbl(図解析図.Instance.TextBox9.Text)
                DEVPIC = SCALE2 * DEVPIC

                SX1 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY1 = CInt(NDEV3 - DEVPIC * (Y1P - OYP))
                DX1 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY1 = CInt(NDEV3 - DEVPIC * (Y2P - OYP) + DEVPIC * (Y2P - Y1P) * KEISU)
                If IRO = 0 Then
                    gneg1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                ElseIf IRO = 1 Then
                    gneg1.DrawLine(Pens.Blue, SX1, SY1, DX1, DY1)
                ElseIf IRO = 2 Then
                    gneg1.DrawLine(Pens.Green, SX1, SY1, DX1, DY1)
                ElseIf IRO = 3 Then
                    gneg1.DrawLine(Pens.Cyan, SX1, SY1, DX1, DY1)
                ElseIf IRO = 4 Then
                    gneg1.DrawLine(Pens.Red, SX1, SY1, DX1, DY1)
                Else
                    gneg1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                End If

                SX2 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY2 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX2 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY2 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    gneg2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                ElseIf IRO = 1 Then
                    gneg2.DrawLine(Pens.Blue, SX2, SY2, DX2, DY2)
                ElseIf IRO = 2 Then
                    gneg2.DrawLine(Pens.Green, SX2, SY2, DX2, DY2)
                ElseIf IRO = 3 Then
                    gneg2.DrawLine(Pens.Cyan, SX2, SY2, DX2, DY2)
                ElseIf IRO = 4 Then
                    gneg2.DrawLine(Pens.Red, SX2, SY2, DX2, DY2)
                Else
                    gneg2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                End If

                SX3 = CInt(NDEV2 + DEVPIC * (Y1P - OYP))
                SY3 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX3 = CInt(NDEV2 + DEVPIC * (Y2P - OYP) - DEVPIC * (Y2P - Y1P) * KEISU)
                DY3 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    gneg3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                ElseIf IRO = 1 Then
                    gneg3.DrawLine(Pens.Blue, SX3, SY3, DX3, DY3)
                ElseIf IRO = 2 Then
                    gneg3.DrawLine(Pens.Green, SX3, SY3, DX3, DY3)
                ElseIf IRO = 3 Then
                    gneg3.DrawLine(Pens.Cyan, SX3, SY3, DX3, DY3)
                ElseIf IRO = 4 Then
                    gneg3.DrawLine(Pens.Red, SX3, SY3, DX3, DY3)
                Else
                    gneg3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                End If

                SX4 = CInt(NDEV2 + DEVPIC * (V3X - OVX))
                SY4 = CInt(NDEV3 - DEVPIC * (V3Y - OVY))
                DX4 = CInt(NDEV2 + DEVPIC * (V4X - OVX) - DEVPIC * (V4X - V3X) * KEISU)
                DY4 = CInt(NDEV3 - DEVPIC * (V4Y - OVY) + DEVPIC * (V4Y - V3Y) * KEISU)
                If IRO = 0 Then
                    gneg4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                ElseIf IRO = 1 Then
                    gneg4.DrawLine(Pens.Blue, SX4, SY4, DX4, DY4)
                ElseIf IRO = 2 Then
                    gneg4.DrawLine(Pens.Green, SX4, SY4, DX4, DY4)
                ElseIf IRO = 3 Then
                    gneg4.DrawLine(Pens.Cyan, SX4, SY4, DX4, DY4)
                ElseIf IRO = 4 Then
                    gneg4.DrawLine(Pens.Red, SX4, SY4, DX4, DY4)
                Else
                    gneg4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                End If

                DEVPIC /= SCALE2

                '######################################################
                OX = 0.0
                OY = 0.0
                OZ = 0.0

                OXP = OX
                OYP = OY * Math.Cos(AL3) - OZ * Math.Sin(AL3)
                OZP = OY * Math.Sin(AL3) + OZ * Math.Cos(AL3)
                OVX = OXP * Math.Sin(AL12) + OYP * Math.Cos(AL12)
                OVY = (OXP * Math.Cos(AL12) - OYP * Math.Sin(AL12)) * Math.Sin(THE12) + OZP * Math.Cos(THE12)

                NDEV1 = 80 * BASICPIC
                NDEV2 = NDEV1
                NDEV3 = 80 * BASICPIC
                NDEV4 = NDEV3

                ' Reflects X as NRR − X, negates Y, then turns Y and Z about X by STBETA. Example:
                ' NRR 100, X1R 30 and STBETA 0 give X1M 70, Y1M = −Y1R and Z1M = Z1R.
                X1M = -X1R + NRR
                Y1M = -Y1R * Math.Cos(STBETA) + Z1R * Math.Sin(STBETA)
                Z1M = Y1R * Math.Sin(STBETA) + Z1R * Math.Cos(STBETA)
                X2M = -X2R + NRR
                Y2M = -Y2R * Math.Cos(STBETA) + Z2R * Math.Sin(STBETA)
                Z2M = Y2R * Math.Sin(STBETA) + Z2R * Math.Cos(STBETA)
                X3M = -X3R + NRR
                Y3M = -Y3R * Math.Cos(STBETA) + Z3R * Math.Sin(STBETA)
                Z3M = Y3R * Math.Sin(STBETA) + Z3R * Math.Cos(STBETA)
                X4M = -X4R + NRR
                Y4M = -Y4R * Math.Cos(STBETA) + Z4R * Math.Sin(STBETA)
                Z4M = Y4R * Math.Sin(STBETA) + Z4R * Math.Cos(STBETA)

                ' Saves the R coordinates, since the lines below overwrite X1R to Z4R with the
                ' matrix result and the fourth section needs the originals of points 1 and 2.
                X1S = X1R
                Y1S = Y1R
                Z1S = Z1R
                X2S = X2R
                Y2S = Y2R
                Z2S = Z2R
                X3S = X3R
                Y3S = Y3R
                Z3S = Z3R
                X4S = X4R
                Y4S = Y4R
                Z4S = Z4R

                SHOGEN = New Double(60) {}
                ' SHOGEN supplies CENZ0 (index 13), the angles PHI1 to PHI3 (14 to 16) and the
                ' point CENX, CENY, CENZ (17 to 19); it is fetched again for every segment.
                SHOGEN = 設計諸元設計.Instance.諸元設計()
                CENX = SHOGEN(17)
                CENY = SHOGEN(18)
                CENZ = SHOGEN(19)
                CENZ0 = SHOGEN(13)
                PHI1 = SHOGEN(14)
                PHI2 = SHOGEN(15)
                PHI3 = SHOGEN(16)

                ' Rotation matrix from PHI1 to PHI3. Example: all three 0 give A11 = A22 = A33 = 1
                ' and every other entry 0, the identity.
                A11 = Math.Cos(PHI2)
                A12 = Math.Cos(PHI1) * Math.Sin(PHI2)
                A13 = -Math.Sin(PHI1) * Math.Sin(PHI2)
                A21 = -Math.Sin(PHI2) * Math.Cos(PHI3)
                A22 = Math.Cos(PHI1) * Math.Cos(PHI2) * Math.Cos(PHI3) + Math.Sin(PHI1) * Math.Sin(PHI3)
                A23 = -Math.Sin(PHI1) * Math.Cos(PHI2) * Math.Cos(PHI3) + Math.Cos(PHI1) * Math.Sin(PHI3)
                A31 = Math.Sin(PHI2) * Math.Sin(PHI3)
                A32 = -Math.Cos(PHI1) * Math.Cos(PHI2) * Math.Sin(PHI3) + Math.Sin(PHI1) * Math.Cos(PHI3)
                A33 = Math.Sin(PHI1) * Math.Cos(PHI2) * Math.Sin(PHI3) + Math.Cos(PHI1) * Math.Cos(PHI3)

                ' KYORI is the distance from (0, 0, CENZ0) to (CENX, CENY, CENZ); the translation
                ' subtracts the matrix image of (0, 0, CENZ0) and then KYORI along X. Example:
                ' CENX 3, CENY 4, CENZ = CENZ0 and an identity matrix give KYORI 5 and a
                ' translation of (−5, 0, −CENZ0).
                KYORI = Math.Sqrt(CENX ^ 2 + CENY ^ 2 + (CENZ - CENZ0) ^ 2)
                TRX = -(A13 * CENZ0 + KYORI)
                [TRY] = -A23 * CENZ0
                TRZ = -A33 * CENZ0

                ' Applies the matrix and translation to points 1 and 2, then the same AL3 turn
                ' used in the earlier sections.
                X1R = A11 * X1M + A12 * Y1M + A13 * Z1M + TRX
                Y1R = A21 * X1M + A22 * Y1M + A23 * Z1M + [TRY]
                Z1R = A31 * X1M + A32 * Y1M + A33 * Z1M + TRZ
                X2R = A11 * X2M + A12 * Y2M + A13 * Z2M + TRX
                Y2R = A21 * X2M + A22 * Y2M + A23 * Z2M + [TRY]
                Z2R = A31 * X2M + A32 * Y2M + A33 * Z2M + TRZ

                X1P = X1R
                Y1P = Y1R * Math.Cos(AL3) - Z1R * Math.Sin(AL3)
                Z1P = Y1R * Math.Sin(AL3) + Z1R * Math.Cos(AL3)
                X2P = X2R
                Y2P = Y2R * Math.Cos(AL3) - Z2R * Math.Sin(AL3)
                Z2P = Y2R * Math.Sin(AL3) + Z2R * Math.Cos(AL3)

                ' Points 3 and 4 go through the same mapping, so the projected view matches the
                ' other three views of this section.
                X3R = A11 * X3M + A12 * Y3M + A13 * Z3M + TRX
                Y3R = A21 * X3M + A22 * Y3M + A23 * Z3M + [TRY]
                Z3R = A31 * X3M + A32 * Y3M + A33 * Z3M + TRZ
                X4R = A11 * X4M + A12 * Y4M + A13 * Z4M + TRX
                Y4R = A21 * X4M + A22 * Y4M + A23 * Z4M + [TRY]
                Z4R = A31 * X4M + A32 * Y4M + A33 * Z4M + TRZ

                X3P = X3R
                Y3P = Y3R * Math.Cos(AL3) - Z3R * Math.Sin(AL3)
                Z3P = Y3R * Math.Sin(AL3) + Z3R * Math.Cos(AL3)
                X4P = X4R
                Y4P = Y4R * Math.Cos(AL3) - Z4R * Math.Sin(AL3)
                Z4P = Y4R * Math.Sin(AL3) + Z4R * Math.Cos(AL3)

                V3X = X3P * Math.Sin(AL12) + Y3P * Math.Cos(AL12)
                V3Y = (X3P * Math.Cos(AL12) - Y3P * Math.Sin(AL12)) * Math.Sin(THE12) + Z3P * Math.Cos(THE12)
                V4X = X4P * Math.Sin(AL12) + Y4P * Math.Cos(AL12)
                V4Y = (X4P * Math.Cos(AL12) - Y4P * Math.Sin(AL12)) * Math.Sin(THE12) + Z4P * Math.Cos(THE12)

                ' Scale from TextBox3, undone after the four views below.
                SCALE3 = CDbl(図解析図.Instance.TextBox3.Text)
                DEVPIC = SCALE3 * DEVPIC

                SX1 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY1 = CInt(NDEV3 - DEVPIC * (Y1P - OYP))
                DX1 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY1 = CInt(NDEV3 - DEVPIC * (Y2P - OYP) + DEVPIC * (Y2P - Y1P) * KEISU)
                If IRO = 0 Then
                    ggear1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                ElseIf IRO = 1 Then
                    ggear1.DrawLine(Pens.Blue, SX1, SY1, DX1, DY1)
                ElseIf IRO = 2 Then
                    ggear1.DrawLine(Pens.Green, SX1, SY1, DX1, DY1)
                ElseIf IRO = 3 Then
                    ggear1.DrawLine(Pens.Cyan, SX1, SY1, DX1, DY1)
                ElseIf IRO = 4 Then
                    ggear1.DrawLine(Pens.Red, SX1, SY1, DX1, DY1)
                Else
                    ggear1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                End If

                SX2 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY2 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX2 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY2 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    ggear2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                ElseIf IRO = 1 Then
                    ggear2.DrawLine(Pens.Blue, SX2, SY2, DX2, DY2)
                ElseIf IRO = 2 Then
                    ggear2.DrawLine(Pens.Green, SX2, SY2, DX2, DY2)
                ElseIf IRO = 3 Then
                    ggear2.DrawLine(Pens.Cyan, SX2, SY2, DX2, DY2)
                ElseIf IRO = 4 Then
                    ggear2.DrawLine(Pens.Red, SX2, SY2, DX2, DY2)
                Else
                    ggear2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                End If

                SX3 = CInt(NDEV2 + DEVPIC * (Y1P - OYP))
                SY3 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX3 = CInt(NDEV2 + DEVPIC * (Y2P - OYP) - DEVPIC * (Y2P - Y1P) * KEISU)
                DY3 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    ggear3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                ElseIf IRO = 1 Then
                    ggear3.DrawLine(Pens.Blue, SX3, SY3, DX3, DY3)
                ElseIf IRO = 2 Then
                    ggear3.DrawLine(Pens.Green, SX3, SY3, DX3, DY3)
                ElseIf IRO = 3 Then
                    ggear3.DrawLine(Pens.Cyan, SX3, SY3, DX3, DY3)
                ElseIf IRO = 4 Then
                    ggear3.DrawLine(Pens.Red, SX3, SY3, DX3, DY3)
                Else
                    ggear3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                End If

                SX4 = CInt(NDEV2 + DEVPIC * (V3X - OVX))
                SY4 = CInt(NDEV3 - DEVPIC * (V3Y - OVY))
                DX4 = CInt(NDEV2 + DEVPIC * (V4X - OVX) - DEVPIC * (V4X - V3X) * KEISU)
                DY4 = CInt(NDEV3 - DEVPIC * (V4Y - OVY) + DEVPIC * (V4Y - V3Y) * KEISU)
                If IRO = 0 Then
                    ggear4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                ElseIf IRO = 1 Then
                    ggear4.DrawLine(Pens.Blue, SX4, SY4, DX4, DY4)
                ElseIf IRO = 2 Then
                    ggear4.DrawLine(Pens.Green, SX4, SY4, DX4, DY4)
                ElseIf IRO = 3 Then
                    ggear4.DrawLine(Pens.Cyan, SX4, SY4, DX4, DY4)
                ElseIf IRO = 4 Then
                    ggear4.DrawLine(Pens.Red, SX4, SY4, DX4, DY4)
                Else
                    ggear4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                End If

                DEVPIC /= SCALE3

                ' Restores points 1 and 2 only: the fourth section reads nothing else, and points
                ' 3 and 4 are recomputed at the top of the next segment.
                X1R = X1S
                Y1R = Y1S
                Z1R = Z1S
                X2R = X2S
                Y2R = Y2S
                Z2R = Z2S

                '######################################################
                If 図解析図.Instance.RadioButton1.Checked Then
                    OXS = NRR
                    OYS = 0.0
                    OZS = 0.0
                    OX = -OXS + NRR
                    OY = -OYS * Math.Cos(STBETA) + OZS * Math.Sin(STBETA)
                    OZ = OYS * Math.Sin(STBETA) + OZS * Math.Cos(STBETA)
                End If
                If 図解析図.Instance.RadioButton2.Checked Then
                    OXS = ZAK1
                    OYS = 0.0
                    OZS = 0.0
                    OX = -OXS + NRR
                    OY = -OYS * Math.Cos(STBETA) + OZS * Math.Sin(STBETA)
                    OZ = OYS * Math.Sin(STBETA) + OZS * Math.Cos(STBETA)
                End If

                OXP = OX
                OYP = OY * Math.Cos(AL3) - OZ * Math.Sin(AL3)
                OZP = OY * Math.Sin(AL3) + OZ * Math.Cos(AL3)
                OVX = OXP * Math.Sin(AL12) + OYP * Math.Cos(AL12)
                OVY = (OXP * Math.Cos(AL12) - OYP * Math.Sin(AL12)) * Math.Sin(THE12) + OZP * Math.Cos(THE12)

                NDEV1 = 80 * BASICPIC
                NDEV2 = NDEV1
                NDEV3 = 80 * BASICPIC
                NDEV4 = NDEV3

                ' Same reflection and STBETA turn as the third section's M mapping, applied to the
                ' restored points but without the SHOGEN matrix.
                X1N = -X1R + NRR
                Y1N = -Y1R * Math.Cos(STBETA) + Z1R * Math.Sin(STBETA)
                Z1N = Y1R * Math.Sin(STBETA) + Z1R * Math.Cos(STBETA)
                X2N = -X2R + NRR
                Y2N = -Y2R * Math.Cos(STBETA) + Z2R * Math.Sin(STBETA)
                Z2N = Y2R * Math.Sin(STBETA) + Z2R * Math.Cos(STBETA)

                X1P = X1N
                Y1P = Y1N * Math.Cos(AL3) - Z1N * Math.Sin(AL3)
                Z1P = Y1N * Math.Sin(AL3) + Z1N * Math.Cos(AL3)
                X2P = X2N
                Y2P = Y2N * Math.Cos(AL3) - Z2N * Math.Sin(AL3)
                Z2P = Y2N * Math.Sin(AL3) + Z2N * Math.Cos(AL3)

                ' This projected view uses points 1 and 2 themselves, not the AL12-shifted points
                ' 3 and 4 of the earlier sections; V3 and V4 are reused as holders.
                V3X = X1P * Math.Sin(AL12) + Y1P * Math.Cos(AL12)
                V3Y = (X1P * Math.Cos(AL12) - Y1P * Math.Sin(AL12)) * Math.Sin(THE12) + Z1P * Math.Cos(THE12)
                V4X = X2P * Math.Sin(AL12) + Y2P * Math.Cos(AL12)
                V4Y = (X2P * Math.Cos(AL12) - Y2P * Math.Sin(AL12)) * Math.Sin(THE12) + Z2P * Math.Cos(THE12)

                ' Scale from TextBox1, undone after the four views below.
                SCALE4 = CDbl(図解析図.Instance.TextBox1.Text)
                DEVPIC = SCALE4 * DEVPIC

                SX1 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY1 = CInt(NDEV3 - DEVPIC * (Y1P - OYP))
                DX1 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY1 = CInt(NDEV3 - DEVPIC * (Y2P - OYP) + DEVPIC * (Y2P - Y1P) * KEISU)
                If IRO = 0 Then
                    gnano1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                ElseIf IRO = 1 Then
                    gnano1.DrawLine(Pens.Blue, SX1, SY1, DX1, DY1)
                ElseIf IRO = 2 Then
                    gnano1.DrawLine(Pens.Green, SX1, SY1, DX1, DY1)
                ElseIf IRO = 3 Then
                    gnano1.DrawLine(Pens.Cyan, SX1, SY1, DX1, DY1)
                ElseIf IRO = 4 Then
                    gnano1.DrawLine(Pens.Red, SX1, SY1, DX1, DY1)
                Else
                    gnano1.DrawLine(Pens.Black, SX1, SY1, DX1, DY1)
                End If

                SX2 = CInt(NDEV1 + DEVPIC * (X1P - OXP))
                SY2 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX2 = CInt(NDEV1 + DEVPIC * (X2P - OXP) - DEVPIC * (X2P - X1P) * KEISU)
                DY2 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    gnano2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                ElseIf IRO = 1 Then
                    gnano2.DrawLine(Pens.Blue, SX2, SY2, DX2, DY2)
                ElseIf IRO = 2 Then
                    gnano2.DrawLine(Pens.Green, SX2, SY2, DX2, DY2)
                ElseIf IRO = 3 Then
                    gnano2.DrawLine(Pens.Cyan, SX2, SY2, DX2, DY2)
                ElseIf IRO = 4 Then
                    gnano2.DrawLine(Pens.Red, SX2, SY2, DX2, DY2)
                Else
                    gnano2.DrawLine(Pens.Black, SX2, SY2, DX2, DY2)
                End If

                SX3 = CInt(NDEV2 + DEVPIC * (Y1P - OYP))
                SY3 = CInt(NDEV4 - DEVPIC * (Z1P - OZP))
                DX3 = CInt(NDEV2 + DEVPIC * (Y2P - OYP) - DEVPIC * (Y2P - Y1P) * KEISU)
                DY3 = CInt(NDEV4 - DEVPIC * (Z2P - OZP) + DEVPIC * (Z2P - Z1P) * KEISU)
                If IRO = 0 Then
                    gnano3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                ElseIf IRO = 1 Then
                    gnano3.DrawLine(Pens.Blue, SX3, SY3, DX3, DY3)
                ElseIf IRO = 2 Then
                    gnano3.DrawLine(Pens.Green, SX3, SY3, DX3, DY3)
                ElseIf IRO = 3 Then
                    gnano3.DrawLine(Pens.Cyan, SX3, SY3, DX3, DY3)
                ElseIf IRO = 4 Then
                    gnano3.DrawLine(Pens.Red, SX3, SY3, DX3, DY3)
                Else
                    gnano3.DrawLine(Pens.Black, SX3, SY3, DX3, DY3)
                End If

                SX4 = CInt(NDEV2 + DEVPIC * (V3X - OVX))
                SY4 = CInt(NDEV3 - DEVPIC * (V3Y - OVY))
                DX4 = CInt(NDEV2 + DEVPIC * (V4X - OVX) - DEVPIC * (V4X - V3X) * KEISU)
                DY4 = CInt(NDEV3 - DEVPIC * (V4Y - OVY) + DEVPIC * (V4Y - V3Y) * KEISU)
                If IRO = 0 Then
                    gnano4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                ElseIf IRO = 1 Then
                    gnano4.DrawLine(Pens.Blue, SX4, SY4, DX4, DY4)
                ElseIf IRO = 2 Then
                    gnano4.DrawLine(Pens.Green, SX4, SY4, DX4, DY4)
                ElseIf IRO = 3 Then
                    gnano4.DrawLine(Pens.Cyan, SX4, SY4, DX4, DY4)
                ElseIf IRO = 4 Then
                    gnano4.DrawLine(Pens.Red, SX4, SY4, DX4, DY4)
                Else
                    gnano4.DrawLine(Pens.Black, SX4, SY4, DX4, DY4)
                End If

                ' DEVPIC is back at its base value for the next segment.
                DEVPIC /= SCALE4

            Next

        Next

        ' Releases the Graphics objects; the drawn lines stay in the images.
        gposi1.Dispose()
        gposi2.Dispose()
        gposi3.Dispose()
        gposi4.Dispose()
        gneg1.Dispose()
        gneg2.Dispose()
        gneg3.Dispose()
        gneg4.Dispose()
        ggear1.Dispose()
        ggear2.Dispose()
        ggear3.Dispose()
        ggear4.Dispose()
        gnano1.Dispose()
        gnano2.Dispose()
        gnano3.Dispose()
        gnano4.Dispose()

        MyFont.Dispose()

    End Sub

End Class
