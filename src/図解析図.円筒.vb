' Draws a wireframe of a circular cylinder, radius XENTOU(3), running from height XENTOU(4) to
' XENTOU(5), into sixteen picture-box bitmaps in four groups of four views. Each mesh segment is
' built in the cylinder's own frame, shifted along X by XENTOU(1) and tilted about X, then turned
' about X by PSI. Each group draws three orthographic views (X–Y, X–Z, Y–Z) and one oblique view
' using BETA and THB. Groups one and two share coordinates and differ only in zoom box and centre
' buttons. Group three re-expresses the points through a rotation and translation built from
' design values, and group four maps them into a frame reversed along X, offset by A2 and turned
' by DELTA. Each group multiplies its zoom into the shared KOSA1 and divides it back out
' afterwards, so that multiply–draw–divide order must be kept.
Partial Public Class 図解析図
    Inherits Form

#Region "円筒"

    ''' <summary>
    ''' XENTOU is read only at indices 1 to 5 and 9. NN is the X offset of the cylinder, GRAXK its
    ''' tilt about X, RA1 its radius, YUBI1 to YUBI2 its axial span, and PR the pen colour index.
    ''' </summary>
    Public Sub 円筒(ByVal XENTOU() As Double)
        Dim XEQ2, YEQ2, DELTA2 As Double
        Dim BETA, THB, PSI As Double
        Dim XEQ1, YEQ1, SITHETA1, GAMAT, SITHETA2, D2, A2 As Double
        Dim Uav, NO, HK, PY, Vav, UZUYV, L45, L46, KAKU As Double
        Dim U1, U2, U3, V1, V2, V3, W1, W2, W3 As Double
        Dim C8, Z, XYNASEKI, sg, KOSA1, CARB1, CARr1, CARr2, CARB2 As Double
        Dim YAK, FAI, XAK, TH As Double
        Dim TENNEN As Double
        Dim PX, PZ, HOKEND, HOZUR, HORAG, HONUMD As Double
        Dim UZUYU, C5, HOKEN, HOZUU, HONUML, HONUM As Double
        Dim UZUYW, C6, TRAVE, HORIM, HONUMR, XCON As Double
        Dim UZUYX, C7 As Double
        Dim DELTA, HOKENU, HOLAT, HOFIL, HONUMU As Double
        Dim FAIB, THB2, HOIT, DELTA1, C4, C9, D5, L47 As Double
        Dim XU2, C3 As Double
        Dim PAI As Double

        Dim PR As Single
        Dim YUBI As Single
        Dim DIVX, DIVY As Single
        Dim STEPX, STEPY As Single
        Dim ZH1, RA1, YUBI1, YUBI2, ZH2 As Single
        Dim XST, XEN, YST, YEN As Single
        Dim KAKU2, ANG1, ANG2 As Single

        Dim NN As Single
        NN = XENTOU(1)

        Dim GRAXK As Single
        GRAXK = XENTOU(2)
        RA1 = XENTOU(3)
        YUBI1 = XENTOU(4)
        YUBI2 = XENTOU(5)

        PR = XENTOU(9)

        ' YUBI is fixed at zero, so every "* YUBI" term in the screen formulas drops out and each
        ' segment is drawn at full length. A value of 1 would collapse the second endpoint onto
        ' the first.
        YUBI = 0.0F

        ' Each PictureBox.Image must already hold a bitmap, or Graphics.FromImage throws. Nothing
        ' is cleared, so lines add to what is already drawn. G, Q, SX and GS start the four
        ' groups, zoomed by TextBox1, TextBox7, TextBox3 and TextBox5. Within a group the surfaces
        ' hold the X–Y, X–Z, Y–Z and oblique views, in that order.
        Dim G As Graphics = Graphics.FromImage(PictureBox1.Image)
        Dim G1 As Graphics = Graphics.FromImage(PictureBox2.Image)
        Dim G2 As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim G3 As Graphics = Graphics.FromImage(PictureBox4.Image)

        Dim Q As Graphics = Graphics.FromImage(PictureBox13.Image)
        Dim Q1 As Graphics = Graphics.FromImage(PictureBox14.Image)
        Dim Q2 As Graphics = Graphics.FromImage(PictureBox15.Image)
        Dim Q3 As Graphics = Graphics.FromImage(PictureBox16.Image)

        Dim SX As Graphics = Graphics.FromImage(PictureBox5.Image)
        Dim SX1 As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim SX2 As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim SX3 As Graphics = Graphics.FromImage(PictureBox8.Image)

        Dim GS As Graphics = Graphics.FromImage(PictureBox9.Image)
        Dim GS1 As Graphics = Graphics.FromImage(PictureBox10.Image)
        Dim GS2 As Graphics = Graphics.FromImage(PictureBox11.Image)
        Dim GS3 As Graphics = Graphics.FromImage(PictureBox12.Image)

        Dim F As New Font("ＭＳ Ｐゴシック", 8)

        PAI = Math.PI

        Dim COSU(60) As Double
        ' Each provider returns a whole array that replaces the locally sized one, and only the
        ' listed indices are read from it.
        COSU = ホーム.Instance.解析設定()
        TENNEN = COSU(5)

        Dim S(60) As Double
        S = 設定歯車設定.Instance.歯車設定()
        Z = S(11)
        XYNASEKI = S(21)

        Dim HYOU(60) As Double
        HYOU = 設定表示設定.Instance.表示設定()
        ' KAKU picks the mesh direction in the Select Case below: 1 draws lines along the axis, 2
        ' draws rings around it.
        KAKU = HYOU(1)

        Dim K(60) As Double
        ' 座標基準() supplies the view transform: K(1) is the base scale, K(18) and K(19) drive the
        ' oblique view, K(21) is the turn about X, and K(25) sets the screen offset. The four CAR
        ' values read here are overwritten inside the loop before first use.
        K = 座標基準()
        sg = K(25)
        KOSA1 = K(1)
        BETA = K(18)
        THB = K(19)
        PSI = K(21)
        CARB1 = K(26)
        CARr1 = K(27)
        CARr2 = K(28)
        CARB2 = K(29)

        Dim SEC(300) As Double
        ' A2 and DELTA define group four's frame. C3, C4, DELTA1, C5, C6, C7 and XEQ1 define group
        ' three's, and C5 also serves as an alternative view centre. U1 to W3 and YAK read here
        ' are recomputed inside the loop before use.
        SEC = 設計諸元設計.Instance.諸元設計()
        A2 = SEC(11)
        DELTA = SEC(1)

        L45 = SEC(3)
        L46 = SEC(4)

        L47 = SEC(12)

        XEQ1 = SEC(13)
        DELTA1 = SEC(14)
        C3 = SEC(15)
        C4 = SEC(16)
        C5 = SEC(17)
        C6 = SEC(18)
        C7 = SEC(19)
        C8 = SEC(20)

        XU2 = SEC(2)

        Uav = SEC(31)
        PY = SEC(32)
        NO = SEC(33)
        HK = SEC(34)
        Vav = SEC(35)
        UZUYV = SEC(36)
        GAMAT = SEC(37)
        D2 = SEC(38)
        PX = SEC(41)
        PZ = SEC(42)
        C9 = SEC(43)
        D5 = SEC(44)
        FAIB = SEC(45)
        THB2 = SEC(46)
        SITHETA1 = SEC(39)
        SITHETA2 = SEC(40)
        YEQ1 = SEC(52)
        XEQ2 = SEC(53)
        YEQ2 = SEC(54)
        DELTA2 = SEC(55)
        U1 = SEC(58)
        U2 = SEC(59)
        U3 = SEC(60)
        V1 = SEC(61)
        V2 = SEC(62)
        V3 = SEC(63)
        W1 = SEC(64)
        W2 = SEC(65)
        W3 = SEC(66)
        UZUYU = SEC(67)
        UZUYW = SEC(68)
        UZUYX = SEC(69)

        HOIT = SEC(73)
        YAK = SEC(71)
        XAK = SEC(72)
        FAI = SEC(56)
        TH = SEC(57)

        HOKENU = SEC(77)
        HOKEND = SEC(78)
        HOKEN = SEC(79)
        TRAVE = SEC(80)
        HOLAT = SEC(81)
        HOZUR = SEC(82)
        HOZUU = SEC(83)
        HORIM = SEC(84)
        HOFIL = SEC(85)
        HORAG = SEC(86)
        HONUML = SEC(87)
        HONUMR = SEC(88)
        HONUMU = SEC(89)
        HONUMD = SEC(90)
        HONUM = SEC(91)
        XCON = SEC(92)

        ' These are exact Double comparisons. A cylinder at X = 0 is forced untilted, and one at
        ' exactly A2 takes DELTA as its tilt, overriding XENTOU(2). If A2 is 0, both tests pass
        ' and DELTA wins.
        If NN = 0 Then
            GRAXK = 0
        End If

        If NN = A2 Then
            GRAXK = DELTA
        End If

        Dim XIT, YIT As Double
        Dim YPLUS, ZPLUS, WPLUS As Double
        Dim NB1, NB2, NB3, NB4 As Double
        Dim M1X, M1Y, M1Z, M2X, M2Y, M2Z As Double

        Dim Q1X, Q1Y, Q1Z, Q2X, Q2Y, Q2Z As Single
        Dim Q3X, Q3Y, Q3Z, Q4X, Q4Y, Q4Z As Single
        Dim S1X, S1Y, S1Z, S2X, S2Y, S2Z As Single
        Dim S3X, S3Y, S3Z, S4X, S4Y, S4Z As Single
        Dim T3Y, T3Z, T4Y, T4Z As Single

        Dim P1X, P1Y, P1Z, P2X, P2Y, P2Z As Double
        Dim P3X, P3Y, P3Z, P4X, P4Y, P4Z As Double
        Dim R1X, R1Y, R1Z, R2X, R2Y, R2Z As Double
        Dim R3X, R3Y, R3Z, R4X, R4Y, R4Z As Double
        Dim C0X, C0Y, C0Z, C1X, C1Y, C1Z As Double
        Dim CSX, CSY, CSZ, CTY, CTZ As Double

        Dim AX1, AY1, AX2, AY2 As Integer
        Dim BX1, BY1, BX2, BY2 As Integer
        Dim CX1, CY1, CX2, CY2 As Integer
        Dim DX1, DY1, DX2, DY2 As Integer

        Select Case KAKU

            ' Axial lines: the outer sweep is angle in four steps and the inner sweep is height in
            ' fifty. For example, YUBI1 = 0 and YUBI2 = 10 give STEPX ≈ 1.5708 and STEPY = 0.2.
            Case 1
                DIVX = 4
                DIVY = 50
                XST = 0
                XEN = 6.28316
                STEPX = (XEN - XST) / DIVX
                YST = YUBI1
                YEN = YUBI2
                STEPY = (YEN - YST) / DIVY

            ' Rings: DIVX = 1, so the outer sweep visits only YUBI1 and YUBI2. The inner sweep
            ' goes once round in fifty chords of about 0.12566 rad each.
            Case 2
                DIVX = 1
                DIVY = 50
                XST = YUBI1
                XEN = YUBI2
                STEPX = (XEN - XST) / DIVX
                YST = 0
                YEN = 6.28316
                STEPY = (YEN - YST) / DIVY

        End Select


        ' The 1.001 factor keeps the last value from being lost to accumulated rounding. In case
        ' 1, XIT takes 0, 1.571, 3.142, 4.712 and 6.283 against a bound of about 6.289, and the
        ' first and last of these give the same generator line.
        For XIT = XST To XEN * 1.001 Step STEPX

            ' The bound stops at the last segment start, YEN − STEPY. With STEPY = 0.2 and YEN =
            ' 10, YIT runs 0 to 9.8 (bound 9.8002), giving 50 segments, the last ending at 10.
            For YIT = YST To YEN - STEPY * 0.999 Step STEPY

                ' KAKU2 is the far end of the current segment along the inner sweep.
                KAKU2 = YIT + STEPY

                ' Case 1 holds the angle and steps height, so each segment lies on a line along
                ' the axis. Case 2 holds height and steps angle, so each segment is a chord of an
                ' end circle.
                Select Case KAKU

                    Case 1
                        ANG1 = XIT
                        ANG2 = XIT
                        ZH1 = YIT
                        ZH2 = KAKU2

                    Case 2
                        ZH1 = XIT
                        ZH2 = XIT
                        ANG1 = YIT
                        ANG2 = KAKU2

                End Select

                ' P1–P2 is the segment on the cylinder surface in its own frame, with the axis
                ' along Z through the origin.
                P1X = RA1 * Math.Cos(ANG1)
                P1Y = RA1 * Math.Sin(ANG1)
                P1Z = ZH1
                P2X = RA1 * Math.Cos(ANG2)
                P2Y = RA1 * Math.Sin(ANG2)
                P2Z = ZH2
                ' Shift by NN along X, then rotate the Y–Z pair by GRAXK about X. Q is Single, so
                ' results are rounded to single precision; these Q values are saved as R for
                ' groups three and four.
                Q1X = NN + P1X
                Q1Y = P1Y * Math.Cos(GRAXK) + P1Z * Math.Sin(GRAXK)
                Q1Z = -P1Y * Math.Sin(GRAXK) + P1Z * Math.Cos(GRAXK)
                Q2X = NN + P2X
                Q2Y = P2Y * Math.Cos(GRAXK) + P2Z * Math.Sin(GRAXK)
                Q2Z = -P2Y * Math.Sin(GRAXK) + P2Z * Math.Cos(GRAXK)
                ' S is the shared display frame, a further turn about X by PSI. S1 and S2 feed the
                ' three orthographic views.
                S1X = Q1X
                S1Y = Q1Y * Math.Cos(PSI) - Q1Z * Math.Sin(PSI)
                S1Z = Q1Y * Math.Sin(PSI) + Q1Z * Math.Cos(PSI)
                S2X = Q2X
                S2Y = Q2Y * Math.Cos(PSI) - Q2Z * Math.Sin(PSI)
                S2Z = Q2Y * Math.Sin(PSI) + Q2Z * Math.Cos(PSI)
                ' P3–P4 repeat the segment with its angle reduced by BETA and feed only the
                ' oblique view of the first three groups. For rings this is the same circle; for
                ' axial lines it moves the drawn generators round the axis by BETA.
                P3X = RA1 * Math.Cos(ANG1 - BETA)
                P3Y = RA1 * Math.Sin(ANG1 - BETA)
                P3Z = ZH1
                P4X = RA1 * Math.Cos(ANG2 - BETA)
                P4Y = RA1 * Math.Sin(ANG2 - BETA)
                P4Z = ZH2
                Q3X = NN + P3X
                Q3Y = P3Y * Math.Cos(GRAXK) + P3Z * Math.Sin(GRAXK)
                Q3Z = -P3Y * Math.Sin(GRAXK) + P3Z * Math.Cos(GRAXK)
                Q4X = NN + P4X
                Q4Y = P4Y * Math.Cos(GRAXK) + P4Z * Math.Sin(GRAXK)
                Q4Z = -P4Y * Math.Sin(GRAXK) + P4Z * Math.Cos(GRAXK)
                S3X = Q3X
                S3Y = Q3Y * Math.Cos(PSI) - Q3Z * Math.Sin(PSI)
                S3Z = Q3Y * Math.Sin(PSI) + Q3Z * Math.Cos(PSI)
                S4X = Q4X
                S4Y = Q4Y * Math.Cos(PSI) - Q4Z * Math.Sin(PSI)
                S4Z = Q4Y * Math.Sin(PSI) + Q4Z * Math.Cos(PSI)
                ' Oblique projection: Y' = X sinβ + Y cosβ and Z' = (X cosβ − Y sinβ) sin THB + Z
                ' cos THB. With BETA = 0 and THB = 0 it reduces to the plain Y–Z view.
                T3Y = S3X * Math.Sin(BETA) + S3Y * Math.Cos(BETA)
                T3Z = (S3X * Math.Cos(BETA) - S3Y * Math.Sin(BETA)) * Math.Sin(THB) + S3Z * Math.Cos(THB)
                T4Y = S4X * Math.Sin(BETA) + S4Y * Math.Cos(BETA)
                T4Z = (S4X * Math.Cos(BETA) - S4Y * Math.Sin(BETA)) * Math.Sin(THB) + S4Z * Math.Cos(THB)

                ' Group one's centre is the origin for RadioButton1 or (C5, 0, 0) for
                ' RadioButton2. If neither is checked, C0 keeps whatever the previous block left
                ' in it.
                If RadioButton1.Checked Then
                    C0X = 0
                    C0Y = 0
                    C0Z = 0
                End If
                If RadioButton2.Checked Then
                    C0X = C5
                    C0Y = 0
                    C0Z = 0
                End If

                ' The centre goes through the same PSI turn and oblique projection as the points,
                ' so the chosen centre lands at the screen offset in every view.
                CSX = C0X
                CSY = C0Y * Math.Cos(PSI) - C0Z * Math.Sin(PSI)
                CSZ = C0Y * Math.Sin(PSI) + C0Z * Math.Cos(PSI)
                CTY = CSX * Math.Sin(BETA) + CSY * Math.Cos(BETA)
                CTZ = (CSX * Math.Cos(BETA) - CSY * Math.Sin(BETA)) * Math.Sin(THB) + CSZ * Math.Cos(THB)

                ' The centre is placed 80·sg pixels from the top-left corner in both directions;
                ' for example, sg = 1 puts it at (80, 80).
                CARB1 = 80 * sg
                CARr1 = CARB1
                CARr2 = 80 * sg
                CARB2 = CARr2

                ' TextBox1 sets this group's zoom. CDbl throws InvalidCastException if the text is
                ' not numeric.
                NB1 = CDbl(Instance.TextBox1.Text)
                KOSA1 = NB1 * KOSA1

                ' Horizontal grows with the view's first coordinate, and vertical is subtracted so
                ' the second coordinate points up. For example, KOSA1 = 2, S1X − CSX = 10, S1Y −
                ' CSY = 5 and sg = 1 give pixel (100, 70).
                AX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                AY1 = CInt(CARr2 - KOSA1 * (S1Y - CSY))
                AX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                AY2 = CInt(CARr2 - KOSA1 * (S2Y - CSY) + KOSA1 * (S2Y - S1Y) * YUBI)

                ' PR selects the pen: 0 black, 1 blue, 2 green, 3 cyan, 4 red, and any other value
                ' black. The same chain repeats for all sixteen views.
                If PR = 0 Then
                    G.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                ElseIf PR = 1 Then
                    G.DrawLine(Pens.Blue, AX1, AY1, AX2, AY2)
                ElseIf PR = 2 Then
                    G.DrawLine(Pens.Green, AX1, AY1, AX2, AY2)
                ElseIf PR = 3 Then
                    G.DrawLine(Pens.Cyan, AX1, AY1, AX2, AY2)
                ElseIf PR = 4 Then
                    G.DrawLine(Pens.Red, AX1, AY1, AX2, AY2)
                Else
                    G.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                End If

                ' X–Z view: X horizontal as above, Z vertical.
                BX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                BY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                BX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                BY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    G1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                ElseIf PR = 1 Then
                    G1.DrawLine(Pens.Blue, BX1, BY1, BX2, BY2)
                ElseIf PR = 2 Then
                    G1.DrawLine(Pens.Green, BX1, BY1, BX2, BY2)
                ElseIf PR = 3 Then
                    G1.DrawLine(Pens.Cyan, BX1, BY1, BX2, BY2)
                ElseIf PR = 4 Then
                    G1.DrawLine(Pens.Red, BX1, BY1, BX2, BY2)
                Else
                    G1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                End If

                ' Y–Z view: Y horizontal, Z vertical.
                CX1 = CInt(CARr1 + KOSA1 * (S1Y - CSY))
                CY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                CX2 = CInt(CARr1 + KOSA1 * (S2Y - CSY) - KOSA1 * (S2Y - S1Y) * YUBI)
                CY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    G2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                ElseIf PR = 1 Then
                    G2.DrawLine(Pens.Blue, CX1, CY1, CX2, CY2)
                ElseIf PR = 2 Then
                    G2.DrawLine(Pens.Green, CX1, CY1, CX2, CY2)
                ElseIf PR = 3 Then
                    G2.DrawLine(Pens.Cyan, CX1, CY1, CX2, CY2)
                ElseIf PR = 4 Then
                    G2.DrawLine(Pens.Red, CX1, CY1, CX2, CY2)
                Else
                    G2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                End If

                ' Oblique view, drawn from the BETA-shifted pair projected into T3 and T4.
                DX1 = CInt(CARr1 + KOSA1 * (T3Y - CTY))
                DY1 = CInt(CARr2 - KOSA1 * (T3Z - CTZ))
                DX2 = CInt(CARr1 + KOSA1 * (T4Y - CTY) - KOSA1 * (T4Y - T3Y) * YUBI)
                DY2 = CInt(CARr2 - KOSA1 * (T4Z - CTZ) + KOSA1 * (T4Z - T3Z) * YUBI)

                If PR = 0 Then
                    G3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                ElseIf PR = 1 Then
                    G3.DrawLine(Pens.Blue, DX1, DY1, DX2, DY2)
                ElseIf PR = 2 Then
                    G3.DrawLine(Pens.Green, DX1, DY1, DX2, DY2)
                ElseIf PR = 3 Then
                    G3.DrawLine(Pens.Cyan, DX1, DY1, DX2, DY2)
                ElseIf PR = 4 Then
                    G3.DrawLine(Pens.Red, DX1, DY1, DX2, DY2)
                Else
                    G3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                End If

                ' Dividing by NB1 returns KOSA1 to its K(1) base for the next group, within
                ' rounding. Without it, the zoom factors would compound across groups and
                ' segments.
                KOSA1 = KOSA1 / NB1

                ' Group two reuses group one's S and T coordinates unchanged. Only the centre
                ' (RadioButton4 for the origin, RadioButton3 for (C5, 0, 0)) and the zoom differ.
                If RadioButton4.Checked Then
                    C0X = 0
                    C0Y = 0
                    C0Z = 0
                End If
                If RadioButton3.Checked Then
                    C0X = C5
                    C0Y = 0
                    C0Z = 0
                End If

                CSX = C0X
                CSY = C0Y * Math.Cos(PSI) - C0Z * Math.Sin(PSI)
                CSZ = C0Y * Math.Sin(PSI) + C0Z * Math.Cos(PSI)
                CTY = CSX * Math.Sin(BETA) + CSY * Math.Cos(BETA)
                CTZ = (CSX * Math.Cos(BETA) - CSY * Math.Sin(BETA)) * Math.Sin(THB) + CSZ * Math.Cos(THB)

                CARB1 = 80 * sg
                CARr1 = CARB1
                CARr2 = 80 * sg
                CARB2 = CARr2

                ' TextBox7 sets group two's zoom, applied and removed like group one's.
                NB2 = CDbl(Instance.TextBox7.Text)
                KOSA1 = NB2 * KOSA1

                AX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                AY1 = CInt(CARr2 - KOSA1 * (S1Y - CSY))
                AX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                AY2 = CInt(CARr2 - KOSA1 * (S2Y - CSY) + KOSA1 * (S2Y - S1Y) * YUBI)

                If PR = 0 Then
                    Q.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                ElseIf PR = 1 Then
                    Q.DrawLine(Pens.Blue, AX1, AY1, AX2, AY2)
                ElseIf PR = 2 Then
                    Q.DrawLine(Pens.Green, AX1, AY1, AX2, AY2)
                ElseIf PR = 3 Then
                    Q.DrawLine(Pens.Cyan, AX1, AY1, AX2, AY2)
                ElseIf PR = 4 Then
                    Q.DrawLine(Pens.Red, AX1, AY1, AX2, AY2)
                Else
                    Q.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                End If

                BX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                BY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                BX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                BY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    Q1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                ElseIf PR = 1 Then
                    Q1.DrawLine(Pens.Blue, BX1, BY1, BX2, BY2)
                ElseIf PR = 2 Then
                    Q1.DrawLine(Pens.Green, BX1, BY1, BX2, BY2)
                ElseIf PR = 3 Then
                    Q1.DrawLine(Pens.Cyan, BX1, BY1, BX2, BY2)
                ElseIf PR = 4 Then
                    Q1.DrawLine(Pens.Red, BX1, BY1, BX2, BY2)
                Else
                    Q1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                End If

                CX1 = CInt(CARr1 + KOSA1 * (S1Y - CSY))
                CY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                CX2 = CInt(CARr1 + KOSA1 * (S2Y - CSY) - KOSA1 * (S2Y - S1Y) * YUBI)
                CY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    Q2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                ElseIf PR = 1 Then
                    Q2.DrawLine(Pens.Blue, CX1, CY1, CX2, CY2)
                ElseIf PR = 2 Then
                    Q2.DrawLine(Pens.Green, CX1, CY1, CX2, CY2)
                ElseIf PR = 3 Then
                    Q2.DrawLine(Pens.Cyan, CX1, CY1, CX2, CY2)
                ElseIf PR = 4 Then
                    Q2.DrawLine(Pens.Red, CX1, CY1, CX2, CY2)
                Else
                    Q2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                End If

                DX1 = CInt(CARr1 + KOSA1 * (T3Y - CTY))
                DY1 = CInt(CARr2 - KOSA1 * (T3Z - CTZ))
                DX2 = CInt(CARr1 + KOSA1 * (T4Y - CTY) - KOSA1 * (T4Y - T3Y) * YUBI)
                DY2 = CInt(CARr2 - KOSA1 * (T4Z - CTZ) + KOSA1 * (T4Z - T3Z) * YUBI)

                If PR = 0 Then
                    Q3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                ElseIf PR = 1 Then
                    Q3.DrawLine(Pens.Blue, DX1, DY1, DX2, DY2)
                ElseIf PR = 2 Then
                    Q3.DrawLine(Pens.Green, DX1, DY1, DX2, DY2)
                ElseIf PR = 3 Then
                    Q3.DrawLine(Pens.Cyan, DX1, DY1, DX2, DY2)
                ElseIf PR = 4 Then
                    Q3.DrawLine(Pens.Red, DX1, DY1, DX2, DY2)
                Else
                    Q3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                End If

                KOSA1 = KOSA1 / NB2

                ' Group three is always centred on the origin of its transformed frame, with no
                ' radio-button choice.
                C0X = 0
                C0Y = 0
                C0Z = 0

                CSX = C0X
                CSY = C0Y * Math.Cos(PSI) - C0Z * Math.Sin(PSI)
                CSZ = C0Y * Math.Sin(PSI) + C0Z * Math.Cos(PSI)
                CTY = CSX * Math.Sin(BETA) + CSY * Math.Cos(BETA)
                CTZ = (CSX * Math.Cos(BETA) - CSY * Math.Sin(BETA)) * Math.Sin(THB) + CSZ * Math.Cos(THB)

                CARB1 = 80 * sg
                CARr1 = CARB1
                CARr2 = 80 * sg
                CARB2 = CARr2

                ' R keeps the shifted and tilted points before Q is overwritten by group three's
                ' transform; group four reads them back.
                R1X = Q1X
                R1Y = Q1Y
                R1Z = Q1Z
                R2X = Q2X
                R2Y = Q2Y
                R2Z = Q2Z
                R3X = Q3X
                R3Y = Q3Y
                R3Z = Q3Z
                R4X = Q4X
                R4Y = Q4Y
                R4Z = Q4Z

                ' U, V and W are the rows of a 3×3 rotation built from C3, C4 and DELTA1. With C3
                ' = C4 = DELTA1 = 0 it is the identity.
                U1 = Math.Cos(C3)
                U2 = Math.Cos(DELTA1) * Math.Sin(C3)
                U3 = -Math.Sin(DELTA1) * Math.Sin(C3)
                V1 = -Math.Sin(C3) * Math.Cos(C4)
                V2 = Math.Cos(DELTA1) * Math.Cos(C3) * Math.Cos(C4) + Math.Sin(DELTA1) * Math.Sin(C4)
                V3 = -Math.Sin(DELTA1) * Math.Cos(C3) * Math.Cos(C4) + Math.Cos(DELTA1) * Math.Sin(C4)
                W1 = Math.Sin(C3) * Math.Sin(C4)
                W2 = -Math.Cos(DELTA1) * Math.Cos(C3) * Math.Sin(C4) + Math.Sin(DELTA1) * Math.Cos(C4)
                W3 = Math.Sin(DELTA1) * Math.Cos(C3) * Math.Sin(C4) + Math.Cos(DELTA1) * Math.Cos(C4)

                ' YAK is the length of (C5, C6, C7 − XEQ1); for example, C5 = 3, C6 = 4 and C7 =
                ' XEQ1 give 5.
                YAK = Math.Sqrt(C5 ^ 2 + C6 ^ 2 + (C7 - XEQ1) ^ 2)

                ' The offset subtracts the rotated point (0, 0, XEQ1) and moves X by a further
                ' −YAK. With the identity rotation, XEQ1 = 2 and YAK = 5, it is (−5, 0, −2).
                YPLUS = -(U3 * XEQ1 + YAK)
                ZPLUS = -V3 * XEQ1
                WPLUS = -W3 * XEQ1

                ' All four points are transformed, so group three's oblique view, like the first
                ' two, uses the BETA-shifted pair.
                Q1X = U1 * R1X + U2 * R1Y + U3 * R1Z + YPLUS
                Q1Y = V1 * R1X + V2 * R1Y + V3 * R1Z + ZPLUS
                Q1Z = W1 * R1X + W2 * R1Y + W3 * R1Z + WPLUS
                Q2X = U1 * R2X + U2 * R2Y + U3 * R2Z + YPLUS
                Q2Y = V1 * R2X + V2 * R2Y + V3 * R2Z + ZPLUS
                Q2Z = W1 * R2X + W2 * R2Y + W3 * R2Z + WPLUS
                S1X = Q1X
                S1Y = Q1Y * Math.Cos(PSI) - Q1Z * Math.Sin(PSI)
                S1Z = Q1Y * Math.Sin(PSI) + Q1Z * Math.Cos(PSI)
                S2X = Q2X
                S2Y = Q2Y * Math.Cos(PSI) - Q2Z * Math.Sin(PSI)
                S2Z = Q2Y * Math.Sin(PSI) + Q2Z * Math.Cos(PSI)
                Q3X = U1 * R3X + U2 * R3Y + U3 * R3Z + YPLUS
                Q3Y = V1 * R3X + V2 * R3Y + V3 * R3Z + ZPLUS
                Q3Z = W1 * R3X + W2 * R3Y + W3 * R3Z + WPLUS
                Q4X = U1 * R4X + U2 * R4Y + U3 * R4Z + YPLUS
                Q4Y = V1 * R4X + V2 * R4Y + V3 * R4Z + ZPLUS
                Q4Z = W1 * R4X + W2 * R4Y + W3 * R4Z + WPLUS
                S3X = Q3X
                S3Y = Q3Y * Math.Cos(PSI) - Q3Z * Math.Sin(PSI)
                S3Z = Q3Y * Math.Sin(PSI) + Q3Z * Math.Cos(PSI)
                S4X = Q4X
                S4Y = Q4Y * Math.Cos(PSI) - Q4Z * Math.Sin(PSI)
                S4Z = Q4Y * Math.Sin(PSI) + Q4Z * Math.Cos(PSI)
                T3Y = S3X * Math.Sin(BETA) + S3Y * Math.Cos(BETA)
                T3Z = (S3X * Math.Cos(BETA) - S3Y * Math.Sin(BETA)) * Math.Sin(THB) + S3Z * Math.Cos(THB)
                T4Y = S4X * Math.Sin(BETA) + S4Y * Math.Cos(BETA)
                T4Z = (S4X * Math.Cos(BETA) - S4Y * Math.Sin(BETA)) * Math.Sin(THB) + S4Z * Math.Cos(THB)

                ' TextBox3 sets group three's zoom.
                NB3 = CDbl(Instance.TextBox3.Text)
                KOSA1 = NB3 * KOSA1

                AX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                AY1 = CInt(CARr2 - KOSA1 * (S1Y - CSY))
                AX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                AY2 = CInt(CARr2 - KOSA1 * (S2Y - CSY) + KOSA1 * (S2Y - S1Y) * YUBI)

                If PR = 0 Then
                    SX.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                ElseIf PR = 1 Then
                    SX.DrawLine(Pens.Blue, AX1, AY1, AX2, AY2)
                ElseIf PR = 2 Then
                    SX.DrawLine(Pens.Green, AX1, AY1, AX2, AY2)
                ElseIf PR = 3 Then
                    SX.DrawLine(Pens.Cyan, AX1, AY1, AX2, AY2)
                ElseIf PR = 4 Then
                    SX.DrawLine(Pens.Red, AX1, AY1, AX2, AY2)
                Else
                    SX.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                End If

                BX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                BY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                BX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                BY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    SX1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                ElseIf PR = 1 Then
                    SX1.DrawLine(Pens.Blue, BX1, BY1, BX2, BY2)
                ElseIf PR = 2 Then
                    SX1.DrawLine(Pens.Green, BX1, BY1, BX2, BY2)
                ElseIf PR = 3 Then
                    SX1.DrawLine(Pens.Cyan, BX1, BY1, BX2, BY2)
                ElseIf PR = 4 Then
                    SX1.DrawLine(Pens.Red, BX1, BY1, BX2, BY2)
                Else
                    SX1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                End If

                CX1 = CInt(CARr1 + KOSA1 * (S1Y - CSY))
                CY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                CX2 = CInt(CARr1 + KOSA1 * (S2Y - CSY) - KOSA1 * (S2Y - S1Y) * YUBI)
                CY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    SX2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                ElseIf PR = 1 Then
                    SX2.DrawLine(Pens.Blue, CX1, CY1, CX2, CY2)
                ElseIf PR = 2 Then
                    SX2.DrawLine(Pens.Green, CX1, CY1, CX2, CY2)
                ElseIf PR = 3 Then
                    SX2.DrawLine(Pens.Cyan, CX1, CY1, CX2, CY2)
                ElseIf PR = 4 Then
                    SX2.DrawLine(Pens.Red, CX1, CY1, CX2, CY2)
                Else
                    SX2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                End If

                DX1 = CInt(CARr1 + KOSA1 * (T3Y - CTY))
                DY1 = CInt(CARr2 - KOSA1 * (T3Z - CTZ))
                DX2 = CInt(CARr1 + KOSA1 * (T4Y - CTY) - KOSA1 * (T4Y - T3Y) * YUBI)
                DY2 = CInt(CARr2 - KOSA1 * (T4Z - CTZ) + KOSA1 * (T4Z - T3Z) * YUBI)

                If PR = 0 Then
                    SX3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                ElseIf PR = 1 Then
                    SX3.DrawLine(Pens.Blue, DX1, DY1, DX2, DY2)
                ElseIf PR = 2 Then
                    SX3.DrawLine(Pens.Green, DX1, DY1, DX2, DY2)
                ElseIf PR = 3 Then
                    SX3.DrawLine(Pens.Cyan, DX1, DY1, DX2, DY2)
                ElseIf PR = 4 Then
                    SX3.DrawLine(Pens.Red, DX1, DY1, DX2, DY2)
                Else
                    SX3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                End If

                KOSA1 = KOSA1 / NB3

                ' Group four's centre is given in the A2 frame and mapped the same way as the
                ' points. RadioButton6's (A2, 0, 0) maps to the origin, and RadioButton5's (C5, 0,
                ' 0) maps to (A2 − C5, 0, 0). If neither is checked, group three's origin stays.
                If RadioButton6.Checked Then
                    C1X = A2
                    C1Y = 0
                    C1Z = 0
                    C0X = -C1X + A2
                    C0Y = -C1Y * Math.Cos(DELTA) + C1Z * Math.Sin(DELTA)
                    C0Z = C1Y * Math.Sin(DELTA) + C1Z * Math.Cos(DELTA)
                End If

                If RadioButton5.Checked Then
                    C1X = C5
                    C1Y = 0
                    C1Z = 0
                    C0X = -C1X + A2
                    C0Y = -C1Y * Math.Cos(DELTA) + C1Z * Math.Sin(DELTA)
                    C0Z = C1Y * Math.Sin(DELTA) + C1Z * Math.Cos(DELTA)
                End If

                CSX = C0X
                CSY = C0Y * Math.Cos(PSI) - C0Z * Math.Sin(PSI)
                CSZ = C0Y * Math.Sin(PSI) + C0Z * Math.Cos(PSI)
                CTY = CSX * Math.Sin(BETA) + CSY * Math.Cos(BETA)
                CTZ = (CSX * Math.Cos(BETA) - CSY * Math.Sin(BETA)) * Math.Sin(THB) + CSZ * Math.Cos(THB)

                CARB1 = 80 * sg
                CARr1 = CARB1
                CARr2 = 80 * sg
                CARB2 = CARr2

                ' Only points 1 and 2 are restored from R and mapped. This group's oblique view is
                ' therefore projected from them, not from the BETA-shifted pair.
                Q1X = R1X
                Q1Y = R1Y
                Q1Z = R1Z
                Q2X = R2X
                Q2Y = R2Y
                Q2Z = R2Z

                ' X is reversed and offset by A2, and Y–Z goes through a DELTA-dependent
                ' reflection. Together these have determinant +1, so handedness is kept; for DELTA
                ' = 0, (x, y, z) becomes (A2 − x, −y, z).
                M1X = -Q1X + A2
                M1Y = -Q1Y * Math.Cos(DELTA) + Q1Z * Math.Sin(DELTA)
                M1Z = Q1Y * Math.Sin(DELTA) + Q1Z * Math.Cos(DELTA)
                M2X = -Q2X + A2
                M2Y = -Q2Y * Math.Cos(DELTA) + Q2Z * Math.Sin(DELTA)
                M2Z = Q2Y * Math.Sin(DELTA) + Q2Z * Math.Cos(DELTA)

                S1X = M1X
                S1Y = M1Y * Math.Cos(PSI) - M1Z * Math.Sin(PSI)
                S1Z = M1Y * Math.Sin(PSI) + M1Z * Math.Cos(PSI)
                S2X = M2X
                S2Y = M2Y * Math.Cos(PSI) - M2Z * Math.Sin(PSI)
                S2Z = M2Y * Math.Sin(PSI) + M2Z * Math.Cos(PSI)
                ' Oblique projection of the mapped points, written into T3 and T4 so the screen
                ' formulas below can be shared.
                T3Y = S1X * Math.Sin(BETA) + S1Y * Math.Cos(BETA)
                T3Z = (S1X * Math.Cos(BETA) - S1Y * Math.Sin(BETA)) * Math.Sin(THB) + S1Z * Math.Cos(THB)
                T4Y = S2X * Math.Sin(BETA) + S2Y * Math.Cos(BETA)
                T4Z = (S2X * Math.Cos(BETA) - S2Y * Math.Sin(BETA)) * Math.Sin(THB) + S2Z * Math.Cos(THB)

                ' TextBox5 sets group four's zoom.
                NB4 = CDbl(Instance.TextBox5.Text)
                KOSA1 = NB4 * KOSA1

                AX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                AY1 = CInt(CARr2 - KOSA1 * (S1Y - CSY))
                AX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                AY2 = CInt(CARr2 - KOSA1 * (S2Y - CSY) + KOSA1 * (S2Y - S1Y) * YUBI)

                If PR = 0 Then
                    GS.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                ElseIf PR = 1 Then
                    GS.DrawLine(Pens.Blue, AX1, AY1, AX2, AY2)
                ElseIf PR = 2 Then
                    GS.DrawLine(Pens.Green, AX1, AY1, AX2, AY2)
                ElseIf PR = 3 Then
                    GS.DrawLine(Pens.Cyan, AX1, AY1, AX2, AY2)
                ElseIf PR = 4 Then
                    GS.DrawLine(Pens.Red, AX1, AY1, AX2, AY2)
                Else
                    GS.DrawLine(Pens.Black, AX1, AY1, AX2, AY2)
                End If

                BX1 = CInt(CARB1 + KOSA1 * (S1X - CSX))
                BY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                BX2 = CInt(CARB1 + KOSA1 * (S2X - CSX) - KOSA1 * (S2X - S1X) * YUBI)
                BY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    GS1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                ElseIf PR = 1 Then
                    GS1.DrawLine(Pens.Blue, BX1, BY1, BX2, BY2)
                ElseIf PR = 2 Then
                    GS1.DrawLine(Pens.Green, BX1, BY1, BX2, BY2)
                ElseIf PR = 3 Then
                    GS1.DrawLine(Pens.Cyan, BX1, BY1, BX2, BY2)
                ElseIf PR = 4 Then
                    GS1.DrawLine(Pens.Red, BX1, BY1, BX2, BY2)
                Else
                    GS1.DrawLine(Pens.Black, BX1, BY1, BX2, BY2)
                End If

                CX1 = CInt(CARr1 + KOSA1 * (S1Y - CSY))
                CY1 = CInt(CARB2 - KOSA1 * (S1Z - CSZ))
                CX2 = CInt(CARr1 + KOSA1 * (S2Y - CSY) - KOSA1 * (S2Y - S1Y) * YUBI)
                CY2 = CInt(CARB2 - KOSA1 * (S2Z - CSZ) + KOSA1 * (S2Z - S1Z) * YUBI)

                If PR = 0 Then
                    GS2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                ElseIf PR = 1 Then
                    GS2.DrawLine(Pens.Blue, CX1, CY1, CX2, CY2)
                ElseIf PR = 2 Then
                    GS2.DrawLine(Pens.Green, CX1, CY1, CX2, CY2)
                ElseIf PR = 3 Then
                    GS2.DrawLine(Pens.Cyan, CX1, CY1, CX2, CY2)
                ElseIf PR = 4 Then
                    GS2.DrawLine(Pens.Red, CX1, CY1, CX2, CY2)
                Else
                    GS2.DrawLine(Pens.Black, CX1, CY1, CX2, CY2)
                End If

                DX1 = CInt(CARr1 + KOSA1 * (T3Y - CTY))
                DY1 = CInt(CARr2 - KOSA1 * (T3Z - CTZ))
                DX2 = CInt(CARr1 + KOSA1 * (T4Y - CTY) - KOSA1 * (T4Y - T3Y) * YUBI)
                DY2 = CInt(CARr2 - KOSA1 * (T4Z - CTZ) + KOSA1 * (T4Z - T3Z) * YUBI)

                If PR = 0 Then
                    GS3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                ElseIf PR = 1 Then
                    GS3.DrawLine(Pens.Blue, DX1, DY1, DX2, DY2)
                ElseIf PR = 2 Then
                    GS3.DrawLine(Pens.Green, DX1, DY1, DX2, DY2)
                ElseIf PR = 3 Then
                    GS3.DrawLine(Pens.Cyan, DX1, DY1, DX2, DY2)
                ElseIf PR = 4 Then
                    GS3.DrawLine(Pens.Red, DX1, DY1, DX2, DY2)
                Else
                    GS3.DrawLine(Pens.Black, DX1, DY1, DX2, DY2)
                End If

                ' Restoring the base scale here keeps the next segment's first group starting from
                ' K(1).
                KOSA1 = KOSA1 / NB4

            Next YIT

            ' Repaints once per outer step so progress shows: five times for KAKU = 1, twice for
            ' KAKU = 2.
            Instance.Refresh()

        Next XIT

        ' Releases the drawing surfaces; the lines stay in the picture boxes' bitmaps.
        G.Dispose()
        G1.Dispose()
        G2.Dispose()
        G3.Dispose()

        Q.Dispose()
        Q1.Dispose()
        Q2.Dispose()
        Q3.Dispose()
        SX.Dispose()
        SX1.Dispose()
        SX2.Dispose()
        SX3.Dispose()
        GS.Dispose()
        GS1.Dispose()
        GS2.Dispose()
        GS3.Dispose()
        F.Dispose()

    End Sub
#End Region


End Class
