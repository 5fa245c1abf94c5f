' Draws one cylinder as a wireframe of straight segments onto the images of sixteen picture boxes
' on the 図解析図 form: four groups, each with four views. Each segment's two endpoints are generated
' on the cylinder surface, shifted along X by CylX and tilted about X by CylAng. They are then
' turned about X by PoX and either read off as orthographic pairs (X–Y, X–Z, Y–Z) or projected
' with WA0 and WA1 for the fourth view. The first two groups draw the cylinder where it stands.
' The third maps it into a frame mirrored about Pmax, turned by STC and then moved by a rotation
' built from 諸元設計 values, and the fourth draws the mirrored copy without that move.
Option Strict Off
Option Explicit On

Imports System.Math

Partial Public Class AnalysisDrawingFormB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XENTOU is read at indices 1 to 5 and 9, so it needs at least ten elements: 1 is added to X,
    ''' 2 is the tilt about X, 3 is the radius, 4 and 5 bound the axial range, and 9 is the colour
    ''' code. Every picture box listed below must already hold an Image, since Graphics.FromImage
    ''' draws into that bitmap and fails when Image is Nothing.
    ''' </summary>
    Sub 円筒Ｂ(ByVal XENTOU() As Double)
        Dim gX, gY, WA0, WA1, PoX As Double
        Dim SNa, SNb, SNc, XG, SZx As Double
        Dim fontP_8 As Font
        Dim Gx9, Gx10, Gx11, Gx12, Gx17, Gx18, Gx19, Gx20, Gx5, Gx6, Gx7, Gx8, Gx1, Gx2, Gx3, Gx4 As Graphics
        Dim AG, Lka, Lkb As Double
        Dim Pmax, STC, pbn, XX, SY0, BB, WDY, WDX, WDZ, XKX, XKZ, XKY, E, WO As Double
        Dim SX0, DSX, SY1, SY01, DSY, WZA0, r, unG, LX2, LY2, Dw, Re, Rf, Rh, Ra, Rh2, No, Rd, BS, Bo As Double
        Dim LX, LY, LZ, DX, DY, DZ, AX1, AY1, AX, AX_, AY, AY_ As Double
        Dim INP, cp, INF, IEA, IRA As Double
        Dim Le1, kc1, Ro1, m1, Pmin1, kc2, Ro2, m2, Pmin2, kf1, Rf1, m3, Pmin3, kf2, Rf2, m4 As Double
        Dim LineColor, Pers As Single
        Dim CylR, CylZ0, CylZ1 As Single
        Dim DivA, DivB, SA0, SA1, DSA, SB0, SB1, DSB, TB1 As Single
        Dim Th1, Th2, Z1, Z2 As Single
        Dim TA, TB As Double
        Dim XA0, YA0, ZA0, XB0, YB0, ZB0, XC0, YC0, ZC0, XD0, YD0, ZD0 As Double
        Dim XA1, YA1, ZA1, XB1, YB1, ZB1, XC1, YC1, ZC1, XD1, YD1, ZD1 As Single
        Dim XA2, YA2, ZA2, XB2, YB2, ZB2, XC2, YC2, ZC2, XD2, YD2, ZD2 As Single
        Dim PXC, PYC, PXD, PYD As Single
        Dim XA3, YA3, ZA3, XB3, YB3, ZB3, XC3, YC3, ZC3, XD3, YD3, ZD3, XE3, YE3, ZE3, XF3, YF3, ZF3 As Double
        Dim SXA, SYA, SZA, SXB, SYB, SZB, SXC, SYC, SZC, SXD, SYD, SZD As Double
        Dim OX, OY, OZ, OX0, OY0, OZ0, OX1, OY1, OZ1, OPX, OPY As Double
        Dim KX, KY, KZ, KD, AngA, AngB, AngC, TX0, TY0, TZ0 As Double
        Dim Mag1, Mag2, Mag3, Mag4 As Double
        Dim P1X, P1Y, P2X, P2Y, Q1X, Q1Y, Q2X, Q2Y, R1X, R1Y, R2X, R2Y, S1X, S1Y, S2X, S2Y As Integer

        Dim CylX As Single = CSng(XENTOU(1))
        Dim CylAng As Single = CSng(XENTOU(2))
        CylR = CSng(XENTOU(3))
        CylZ0 = CSng(XENTOU(4))
        CylZ1 = CSng(XENTOU(5))
        LineColor = CSng(XENTOU(9))
        ' Pers is fixed at zero, so every term of the form gY * (XB2 - XA2) * Pers below adds
        ' nothing. The second endpoint of each segment is then mapped by exactly the same formula
        ' as the first.
        Pers = 0

        ' One Graphics object per picture box image; all stay open for the whole loop and are
        ' disposed together at the end. FromImage does not clear the bitmap, so new lines
        ' accumulate on top of whatever the images already show.
        Gx9 = Graphics.FromImage(図解析図.Instance.PictureBox9.Image)
        Gx10 = Graphics.FromImage(図解析図.Instance.PictureBox10.Image)
        Gx11 = Graphics.FromImage(図解析図.Instance.PictureBox11.Image)
        Gx12 = Graphics.FromImage(図解析図.Instance.PictureBox12.Image)
        Gx17 = Graphics.FromImage(図解析図.Instance.PictureBox17.Image)
        Gx18 = Graphics.FromImage(図解析図.Instance.PictureBox18.Image)
        Gx19 = Graphics.FromImage(図解析図.Instance.PictureBox19.Image)
        Gx20 = Graphics.FromImage(図解析図.Instance.PictureBox20.Image)
        Gx5 = Graphics.FromImage(図解析図.Instance.PictureBox5.Image)
        Gx6 = Graphics.FromImage(図解析図.Instance.PictureBox6.Image)
        Gx7 = Graphics.FromImage(図解析図.Instance.PictureBox7.Image)
        Gx8 = Graphics.FromImage(図解析図.Instance.PictureBox8.Image)
        Gx1 = Graphics.FromImage(図解析図.Instance.PictureBox1.Image)
        Gx2 = Graphics.FromImage(図解析図.Instance.PictureBox2.Image)
        Gx3 = Graphics.FromImage(図解析図.Instance.PictureBox3.Image)
        Gx4 = Graphics.FromImage(図解析図.Instance.PictureBox4.Image)
        fontP_8 = New Font("ＭＳ Ｐゴシック", 8)

        ' Each fetched array replaces the one declared here, so the declared size does not limit
        ' what the called method returns.
        Dim SYUTAI(60) As Double
        SYUTAI = ホーム.Instance.解析設定()
        AG = SYUTAI(5)

        Dim SETTING(60) As Double
        SETTING = 設定歯車設定.Instance.歯車設定()
        Lka = SETTING(11)
        Lkb = SETTING(21)

        Dim HAN(60) As Double
        HAN = 設定表示設定.Instance.表示設定()

        ' SZx chooses the wire pattern below: 1 draws lines along the axis and 2 draws the end
        ' circles. Any other value leaves the loop bounds and steps at their zero defaults.
        SZx = HAN(1)

        Dim GA(60) As Double
        ' 座標基準Ｂ supplies gX (which sets the pixel centre), the scale gY, the projection angles WA0
        ' and WA1 and the turn PoX. SNa, SNb, SNc and XG are also read here, but they are
        ' reassigned from gX before every drawing block.
        GA = 座標基準Ｂ()
        gX = GA(25)
        gY = GA(1)
        WA0 = GA(18)
        WA1 = GA(19)
        PoX = GA(21)
        SNa = GA(26)
        SNb = GA(27)
        SNc = GA(28)
        XG = GA(29)

        Dim Gear(300) As Double
        ' Pmax, STC and XKZ from this array drive the cylinder's tilt override, the mirrored frame
        ' and the origin choices below.
        Gear = 設計諸元設計.Instance.ComputeGearDesignResults()
        Pmax = Gear(11)
        STC = Gear(1)

        XX = Gear(3)
        SY0 = Gear(4)
        BB = Gear(12)
        WDY = Gear(13)
        WDX = Gear(14)
        WDZ = Gear(15)
        XKX = Gear(16)
        XKZ = Gear(17)
        XKY = Gear(18)
        E = Gear(19)
        WO = Gear(20)

        pbn = Gear(2)
        SX0 = Gear(31)
        DSX = Gear(32)
        SY1 = Gear(33)
        SY01 = Gear(34)
        DSY = Gear(35)
        WZA0 = Gear(36)
        r = Gear(37)
        unG = Gear(38)
        LX2 = Gear(41)
        LY2 = Gear(42)
        Dw = Gear(43)

        Re = Gear(44)
        Rf = Gear(45)
        Rh = Gear(46)
        Ra = Gear(39)
        Rh2 = Gear(40)
        No = Gear(52)
        Rd = Gear(53)
        BS = Gear(54)
        Bo = Gear(55)

        LX = Gear(58)
        LY = Gear(59)
        LZ = Gear(60)
        DX = Gear(61)
        DY = Gear(62)
        DZ = Gear(63)
        AX1 = Gear(64)
        AY1 = Gear(65)
        AX = Gear(66)
        AX_ = Gear(67)
        AY = Gear(68)
        AY_ = Gear(69)

        INP = Gear(73)
        cp = Gear(71)
        INF = Gear(72)

        IEA = Gear(56)
        IRA = Gear(57)

        Le1 = Gear(77)
        kc1 = Gear(78)
        Ro1 = Gear(79)
        m1 = Gear(80)
        Pmin1 = Gear(81)
        kc2 = Gear(82)
        Ro2 = Gear(83)
        m2 = Gear(84)
        Pmin2 = Gear(85)
        kf1 = Gear(86)
        Rf1 = Gear(87)
        m3 = Gear(88)
        Pmin3 = Gear(89)
        kf2 = Gear(90)
        Rf2 = Gear(91)
        m4 = Gear(92)

        ' A cylinder at CylX = 0 is forced upright, and one at CylX = Pmax takes the tilt STC. The
        ' second test runs last, so when Pmax is 0 both tests match and STC wins.
        If CylX = 0 Then
            CylAng = 0
        End If
        If CylX = Pmax Then
            CylAng = CSng(STC)
        End If

        Select Case SZx
            Case 1
                ' Pattern 1: TA steps around the circumference in four steps and TB walks the axis
                ' in 50 pieces. With SA1 near 2π, DSA is about 1.5708 and TA takes 0, π/2, π, 3π/2
                ' and about 2π, so five axial lines are drawn, the last lying on the first. With
                ' CylZ0 = 0 and CylZ1 = 10, DSB = 0.2 and each line is 50 segments of length 0.2.
                DivA = 4
                DivB = 50
                SA0 = 0
                ' 6.28316 approximates a full turn in radians.
                SA1 = 6.28316F
                DSA = (SA1 - SA0) / DivA
                SB0 = CylZ0
                SB1 = CylZ1
                DSB = (SB1 - SB0) / DivB
            Case 2
                ' Pattern 2: TA takes only the two axial positions CylZ0 and CylZ1, one step of
                ' CylZ1 - CylZ0 apart. TB walks the angle in 50 chords of about 0.1257 rad each,
                ' so one closed circle is drawn at each end of the cylinder.
                DivA = 1
                DivB = 50
                SA0 = CylZ0
                SA1 = CylZ1
                DSA = (SA1 - SA0) / DivA
                SB0 = 0
                SB1 = 6.28316F
                DSB = (SB1 - SB0) / DivB
        End Select

        ' The 1.001 factor lets the final value SA1 pass despite rounding in the accumulated step.
        ' It widens the bound only when SA1 is positive, so in pattern 2 a CylZ1 of zero or below
        ' gets no such margin.
        For TA = SA0 To SA1 * 1.001 Step DSA
            ' The bound SB1 - 0.999·DSB stops TB one step before SB1, because each pass draws the
            ' segment from TB to TB1 = TB + DSB. With DSB = 0.2 and SB1 = 10, the last TB is 9.8
            ' and its segment ends at 10. A negative DSB (CylZ1 below CylZ0) makes this loop count
            ' down and stop one step early in the same way.
            For TB = SB0 To SB1 - DSB * 0.999 Step DSB
                TB1 = CSng(TB + DSB)
                ' Each pass yields one segment from (Th1, Z1) to (Th2, Z2): pattern 1 holds the
                ' angle and varies Z, while pattern 2 holds Z and varies the angle.
                Select Case SZx
                    Case 1
                        Th1 = CSng(TA)
                        Th2 = CSng(TA)
                        Z1 = CSng(TB)
                        Z2 = TB1
                    Case 2
                        Z1 = CSng(TA)
                        Z2 = CSng(TA)
                        Th1 = CSng(TB)
                        Th2 = TB1
                End Select

                ' A and B are the endpoints on a cylinder whose axis is local Z. They are moved by
                ' CylX along X and turned about X by CylAng, with +sin in Y and -sin in Z, so a
                ' positive CylAng swings the axis from Z towards Y. With CylAng = 0 this turn
                ' leaves Y and Z unchanged.
                XA0 = CylR * Cos(Th1)
                YA0 = CylR * Sin(Th1)
                ZA0 = Z1
                XB0 = CylR * Cos(Th2)
                YB0 = CylR * Sin(Th2)
                ZB0 = Z2
                XA1 = CSng(CylX + XA0)
                YA1 = CSng(YA0 * Cos(CylAng) + ZA0 * Sin(CylAng))
                ZA1 = CSng(-YA0 * Sin(CylAng) + ZA0 * Cos(CylAng))
                XB1 = CSng(CylX + XB0)
                YB1 = CSng(YB0 * Cos(CylAng) + ZB0 * Sin(CylAng))
                ZB1 = CSng(-YB0 * Sin(CylAng) + ZB0 * Cos(CylAng))
                ' The second turn about X, by PoX, has the opposite sign pattern (-sin in Y, +sin
                ' in Z). The resulting ...2 coordinates are what the three orthographic views
                ' plot.
                XA2 = XA1
                YA2 = CSng(YA1 * Cos(PoX) - ZA1 * Sin(PoX))
                ZA2 = CSng(YA1 * Sin(PoX) + ZA1 * Cos(PoX))
                XB2 = XB1
                YB2 = CSng(YB1 * Cos(PoX) - ZB1 * Sin(PoX))
                ZB2 = CSng(YB1 * Sin(PoX) + ZB1 * Cos(PoX))
                ' C and D repeat A and B with the angle shifted by -WA0 and go through the same
                ' two turns. In this group and the next two, only C and D feed the projected view;
                ' the other three views use A and B.
                XC0 = CylR * Cos(Th1 - WA0)
                YC0 = CylR * Sin(Th1 - WA0)
                ZC0 = Z1
                XD0 = CylR * Cos(Th2 - WA0)
                YD0 = CylR * Sin(Th2 - WA0)
                ZD0 = Z2
                XC1 = CSng(CylX + XC0)
                YC1 = CSng(YC0 * Cos(CylAng) + ZC0 * Sin(CylAng))
                ZC1 = CSng(-YC0 * Sin(CylAng) + ZC0 * Cos(CylAng))
                XD1 = CSng(CylX + XD0)
                YD1 = CSng(YD0 * Cos(CylAng) + ZD0 * Sin(CylAng))
                ZD1 = CSng(-YD0 * Sin(CylAng) + ZD0 * Cos(CylAng))
                XC2 = XC1
                YC2 = CSng(YC1 * Cos(PoX) - ZC1 * Sin(PoX))
                ZC2 = CSng(YC1 * Sin(PoX) + ZC1 * Cos(PoX))
                XD2 = XD1
                YD2 = CSng(YD1 * Cos(PoX) - ZD1 * Sin(PoX))
                ZD2 = CSng(YD1 * Sin(PoX) + ZD1 * Cos(PoX))
                ' For the projected view, the horizontal coordinate mixes X and Y with weights sin
                ' WA0 and cos WA0. The vertical coordinate tilts the remaining horizontal
                ' direction by WA1 and adds Z·cos WA1. With WA0 = 0 and WA1 = 0, this gives PX = Y
                ' and PY = Z.
                PXC = CSng(XC2 * Sin(WA0) + YC2 * Cos(WA0))
                PYC = CSng((XC2 * Cos(WA0) - YC2 * Sin(WA0)) * Sin(WA1) + ZC2 * Cos(WA1))
                PXD = CSng(XD2 * Sin(WA0) + YD2 * Cos(WA0))
                PYD = CSng((XD2 * Cos(WA0) - YD2 * Sin(WA0)) * Sin(WA1) + ZD2 * Cos(WA1))

                ' The origin subtracted before scaling comes from RadioButton6 (zero) or
                ' RadioButton5 (XKZ on X). If neither is checked, OX, OY and OZ keep the values
                ' left by the previous block; as locals they start at zero.
                If 図解析図.Instance.RadioButton6.Checked Then
                    OX = 0
                    OY = 0
                    OZ = 0
                End If
                If 図解析図.Instance.RadioButton5.Checked Then
                    OX = XKZ
                    OY = 0
                    OZ = 0
                End If
                ' The origin goes through the same PoX turn and projection as the points, so
                ' subtracting OX1, OY1, OZ1 or OPX, OPY places that origin at the pixel centre.
                OX1 = OX
                OY1 = OY * Cos(PoX) - OZ * Sin(PoX)
                OZ1 = OY * Sin(PoX) + OZ * Cos(PoX)
                OPX = OX1 * Sin(WA0) + OY1 * Cos(WA0)
                OPY = (OX1 * Cos(WA0) - OY1 * Sin(WA0)) * Sin(WA1) + OZ1 * Cos(WA1)
                ' The pixel centre is 80·gX on both axes in every view; for example, gX = 2 puts
                ' it at (160, 160).
                SNa = 80 * gX
                SNb = SNa
                SNc = 80 * gX
                XG = SNc
                ' This group's magnification is parsed from TextBox5 on every segment, and CDbl
                ' throws if the box does not hold a number. gY is multiplied here and divided back
                ' after the four views. The pair must stay matched, or the scale would compound
                ' from one segment to the next.
                Mag1 = CDbl(図解析図.Instance.TextBox5.Text)
                gY = Mag1 * gY
                ' Screen mapping: x = centre + scale·(coordinate - origin) and y = centre -
                ' scale·(coordinate - origin), so positive values go up. With gX = 2, gY·Mag1 = 2,
                ' XA2 = 10, YA2 = 5 and a zero origin, P1 = (160 + 20, 160 - 10) = (180, 150).
                ' CInt rounds halves to even.
                P1X = CInt(SNa + gY * (XA2 - OX1))
                P1Y = CInt(SNc - gY * (YA2 - OY1))
                P2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                P2Y = CInt(SNc - gY * (YB2 - OY1) + gY * (YB2 - YA2) * Pers)
                ' Colour codes: 0 black, 1 blue, 2 green, 3 cyan, 4 red, and any other value
                ' black. The same ladder repeats for every view.
                If LineColor = 0 Then
                    Gx9.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 1 Then
                    Gx9.DrawLine(Pens.Blue, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 2 Then
                    Gx9.DrawLine(Pens.Green, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 3 Then
                    Gx9.DrawLine(Pens.Cyan, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 4 Then
                    Gx9.DrawLine(Pens.Red, P1X, P1Y, P2X, P2Y)
                Else
                    Gx9.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                End If
                ' This view plots X across and Z up, using XG as its vertical centre.
                Q1X = CInt(SNa + gY * (XA2 - OX1))
                Q1Y = CInt(XG - gY * (ZA2 - OZ1))
                Q2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                Q2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx10.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 1 Then
                    Gx10.DrawLine(Pens.Blue, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 2 Then
                    Gx10.DrawLine(Pens.Green, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 3 Then
                    Gx10.DrawLine(Pens.Cyan, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 4 Then
                    Gx10.DrawLine(Pens.Red, Q1X, Q1Y, Q2X, Q2Y)
                Else
                    Gx10.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                End If
                ' This view plots Y across and Z up, using SNb as its horizontal centre.
                R1X = CInt(SNb + gY * (YA2 - OY1))
                R1Y = CInt(XG - gY * (ZA2 - OZ1))
                R2X = CInt(SNb + gY * (YB2 - OY1) - gY * (YB2 - YA2) * Pers)
                R2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx11.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 1 Then
                    Gx11.DrawLine(Pens.Blue, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 2 Then
                    Gx11.DrawLine(Pens.Green, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 3 Then
                    Gx11.DrawLine(Pens.Cyan, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 4 Then
                    Gx11.DrawLine(Pens.Red, R1X, R1Y, R2X, R2Y)
                Else
                    Gx11.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                End If
                ' This view plots the projected pair from C to D, measured from the projected
                ' origin OPX, OPY.
                S1X = CInt(SNb + gY * (PXC - OPX))
                S1Y = CInt(SNc - gY * (PYC - OPY))
                S2X = CInt(SNb + gY * (PXD - OPX) - gY * (PXD - PXC) * Pers)
                S2Y = CInt(SNc - gY * (PYD - OPY) + gY * (PYD - PYC) * Pers)
                If LineColor = 0 Then
                    Gx12.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 1 Then
                    Gx12.DrawLine(Pens.Blue, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 2 Then
                    Gx12.DrawLine(Pens.Green, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 3 Then
                    Gx12.DrawLine(Pens.Cyan, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 4 Then
                    Gx12.DrawLine(Pens.Red, S1X, S1Y, S2X, S2Y)
                Else
                    Gx12.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                End If
                gY /= Mag1

                ' The second group repeats the four views on PictureBox17 to 20 with the same
                ' points. It has its own origin buttons (RadioButton8 for zero, RadioButton7 for
                ' XKZ) and takes its magnification from TextBox9.
                If 図解析図.Instance.RadioButton8.Checked Then
                    OX = 0
                    OY = 0
                    OZ = 0
                End If
                If 図解析図.Instance.RadioButton7.Checked Then
                    OX = XKZ
                    OY = 0
                    OZ = 0
                End If
                OX1 = OX
                OY1 = OY * Cos(PoX) - OZ * Sin(PoX)
                OZ1 = OY * Sin(PoX) + OZ * Cos(PoX)
                OPX = OX1 * Sin(WA0) + OY1 * Cos(WA0)
                OPY = (OX1 * Cos(WA0) - OY1 * Sin(WA0)) * Sin(WA1) + OZ1 * Cos(WA1)
                SNa = 80 * gX
                SNb = SNa
                SNc = 80 * gX
                XG = SNc
                Mag2 = CDbl(図解析図.Instance.TextBox9.Text)
                gY = Mag2 * gY
                P1X = CInt(SNa + gY * (XA2 - OX1))
                P1Y = CInt(SNc - gY * (YA2 - OY1))
                P2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                P2Y = CInt(SNc - gY * (YB2 - OY1) + gY * (YB2 - YA2) * Pers)
                If LineColor = 0 Then
                    Gx17.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 1 Then
                    Gx17.DrawLine(Pens.Blue, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 2 Then
                    Gx17.DrawLine(Pens.Green, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 3 Then
                    Gx17.DrawLine(Pens.Cyan, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 4 Then
                    Gx17.DrawLine(Pens.Red, P1X, P1Y, P2X, P2Y)
                Else
                    Gx17.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                End If
                Q1X = CInt(SNa + gY * (XA2 - OX1))
                Q1Y = CInt(XG - gY * (ZA2 - OZ1))
                Q2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                Q2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx18.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 1 Then
                    Gx18.DrawLine(Pens.Blue, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 2 Then
                    Gx18.DrawLine(Pens.Green, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 3 Then
                    Gx18.DrawLine(Pens.Cyan, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 4 Then
                    Gx18.DrawLine(Pens.Red, Q1X, Q1Y, Q2X, Q2Y)
                Else
                    Gx18.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                End If
                R1X = CInt(SNb + gY * (YA2 - OY1))
                R1Y = CInt(XG - gY * (ZA2 - OZ1))
                R2X = CInt(SNb + gY * (YB2 - OY1) - gY * (YB2 - YA2) * Pers)
                R2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx19.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 1 Then
                    Gx19.DrawLine(Pens.Blue, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 2 Then
                    Gx19.DrawLine(Pens.Green, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 3 Then
                    Gx19.DrawLine(Pens.Cyan, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 4 Then
                    Gx19.DrawLine(Pens.Red, R1X, R1Y, R2X, R2Y)
                Else
                    Gx19.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                End If
                S1X = CInt(SNb + gY * (PXC - OPX))
                S1Y = CInt(SNc - gY * (PYC - OPY))
                S2X = CInt(SNb + gY * (PXD - OPX) - gY * (PXD - PXC) * Pers)
                S2Y = CInt(SNc - gY * (PYD - OPY) + gY * (PYD - PYC) * Pers)
                If LineColor = 0 Then
                    Gx20.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 1 Then
                    Gx20.DrawLine(Pens.Blue, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 2 Then
                    Gx20.DrawLine(Pens.Green, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 3 Then
                    Gx20.DrawLine(Pens.Cyan, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 4 Then
                    Gx20.DrawLine(Pens.Red, S1X, S1Y, S2X, S2Y)
                Else
                    Gx20.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                End If
                gY /= Mag2

                ' The third group always measures from a zero origin.
                OX = 0
                OY = 0
                OZ = 0
                OX1 = OX
                OY1 = OY * Cos(PoX) - OZ * Sin(PoX)
                OZ1 = OY * Sin(PoX) + OZ * Cos(PoX)
                OPX = OX1 * Sin(WA0) + OY1 * Cos(WA0)
                OPY = (OX1 * Cos(WA0) - OY1 * Sin(WA0)) * Sin(WA1) + OZ1 * Cos(WA1)
                SNa = 80 * gX
                SNb = SNa
                SNc = 80 * gX
                XG = SNc
                ' The third group moves each point into a second frame. Starting from the tilted
                ' ...1 coordinates before the PoX turn, X is mirrored as X3 = Pmax - X1, and Y and
                ' Z are turned by STC with Y negated. For X1 = 2, Y1 = 1, Z1 = 0 with STC = 0 and
                ' Pmax = 10, this gives (8, -1, 0).
                XA3 = -XA1 + Pmax
                YA3 = -YA1 * Cos(STC) + ZA1 * Sin(STC)
                ZA3 = YA1 * Sin(STC) + ZA1 * Cos(STC)
                XB3 = -XB1 + Pmax
                YB3 = -YB1 * Cos(STC) + ZB1 * Sin(STC)
                ZB3 = YB1 * Sin(STC) + ZB1 * Cos(STC)
                XC3 = -XC1 + Pmax
                YC3 = -YC1 * Cos(STC) + ZC1 * Sin(STC)
                ZC3 = YC1 * Sin(STC) + ZC1 * Cos(STC)
                XD3 = -XD1 + Pmax
                YD3 = -YD1 * Cos(STC) + ZD1 * Sin(STC)
                ZD3 = YD1 * Sin(STC) + ZD1 * Cos(STC)
                ' The tilted coordinates are saved because the third group overwrites XA1 to ZD1;
                ' the fourth group restores A and B from here.
                SXA = XA1
                SYA = YA1
                SZA = ZA1
                SXB = XB1
                SYB = YB1
                SZB = ZB1
                SXC = XC1
                SYC = YC1
                SZC = ZC1
                SXD = XD1
                SYD = YD1
                SZD = ZD1
                Dim Gear2(60) As Double
                ' 諸元設計 is called once per segment. KX, KY, KZ, KD and the angles AngA, AngB and
                ' AngC define a further rigid move used only in this group.
                Gear2 = 設計諸元設計.Instance.諸元設計()
                KX = Gear2(17)
                KY = Gear2(18)
                KZ = Gear2(19)
                KD = Gear2(13)
                AngA = Gear2(14)
                AngB = Gear2(15)
                AngC = Gear2(16)
                ' The rows (LX, LY, LZ), (DX, DY, DZ) and (AX1, AY1, AX) form the rotation applied
                ' below, built from AngA, AngB and AngC. With all three angles zero, the rows are
                ' (1, 0, 0), (0, 1, 0) and (0, 0, 1).
                LX = Cos(AngB)
                LY = Cos(AngA) * Sin(AngB)
                LZ = -Sin(AngA) * Sin(AngB)
                DX = -Sin(AngB) * Cos(AngC)
                DY = Cos(AngA) * Cos(AngB) * Cos(AngC) + Sin(AngA) * Sin(AngC)
                DZ = -Sin(AngA) * Cos(AngB) * Cos(AngC) + Cos(AngA) * Sin(AngC)
                AX1 = Sin(AngB) * Sin(AngC)
                AY1 = -Cos(AngA) * Cos(AngB) * Sin(AngC) + Sin(AngA) * Cos(AngC)
                AX = Sin(AngA) * Cos(AngB) * Sin(AngC) + Cos(AngA) * Cos(AngC)
                ' cp is the distance from (0, 0, KD) to (KX, KY, KZ). The translation folds two
                ' steps together: each rotation row is applied to (x, y, z - KD), and cp is then
                ' subtracted on X. With an identity rotation and KD = 0, a point simply moves by
                ' -cp along X.
                cp = Sqrt(KX ^ 2 + KY ^ 2 + (KZ - KD) ^ 2)
                TX0 = -(LZ * KD + cp)
                TY0 = -DZ * KD
                TZ0 = -AX * KD
                ' A and B go through this move and then the usual PoX turn. C and D follow the
                ' same path below and feed this group's projected view.
                XA1 = CSng(LX * XA3 + LY * YA3 + LZ * ZA3 + TX0)
                YA1 = CSng(DX * XA3 + DY * YA3 + DZ * ZA3 + TY0)
                ZA1 = CSng(AX1 * XA3 + AY1 * YA3 + AX * ZA3 + TZ0)
                XB1 = CSng(LX * XB3 + LY * YB3 + LZ * ZB3 + TX0)
                YB1 = CSng(DX * XB3 + DY * YB3 + DZ * ZB3 + TY0)
                ZB1 = CSng(AX1 * XB3 + AY1 * YB3 + AX * ZB3 + TZ0)
                XA2 = XA1
                YA2 = CSng(YA1 * Cos(PoX) - ZA1 * Sin(PoX))
                ZA2 = CSng(YA1 * Sin(PoX) + ZA1 * Cos(PoX))
                XB2 = XB1
                YB2 = CSng(YB1 * Cos(PoX) - ZB1 * Sin(PoX))
                ZB2 = CSng(YB1 * Sin(PoX) + ZB1 * Cos(PoX))
                XC1 = CSng(LX * XC3 + LY * YC3 + LZ * ZC3 + TX0)
                YC1 = CSng(DX * XC3 + DY * YC3 + DZ * ZC3 + TY0)
                ZC1 = CSng(AX1 * XC3 + AY1 * YC3 + AX * ZC3 + TZ0)
                XD1 = CSng(LX * XD3 + LY * YD3 + LZ * ZD3 + TX0)
                YD1 = CSng(DX * XD3 + DY * YD3 + DZ * ZD3 + TY0)
                ZD1 = CSng(AX1 * XD3 + AY1 * YD3 + AX * ZD3 + TZ0)
                XC2 = XC1
                YC2 = CSng(YC1 * Cos(PoX) - ZC1 * Sin(PoX))
                ZC2 = CSng(YC1 * Sin(PoX) + ZC1 * Cos(PoX))
                XD2 = XD1
                YD2 = CSng(YD1 * Cos(PoX) - ZD1 * Sin(PoX))
                ZD2 = CSng(YD1 * Sin(PoX) + ZD1 * Cos(PoX))
                PXC = CSng(XC2 * Sin(WA0) + YC2 * Cos(WA0))
                PYC = CSng((XC2 * Cos(WA0) - YC2 * Sin(WA0)) * Sin(WA1) + ZC2 * Cos(WA1))
                PXD = CSng(XD2 * Sin(WA0) + YD2 * Cos(WA0))
                PYD = CSng((XD2 * Cos(WA0) - YD2 * Sin(WA0)) * Sin(WA1) + ZD2 * Cos(WA1))
                ' TextBox3 gives this group's magnification for PictureBox5 to 8, and the
                ' multiply-then-divide pairing again restores gY afterwards.
                Mag3 = CDbl(図解析図.Instance.TextBox3.Text)
                gY = Mag3 * gY
                P1X = CInt(SNa + gY * (XA2 - OX1))
                P1Y = CInt(SNc - gY * (YA2 - OY1))
                P2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                P2Y = CInt(SNc - gY * (YB2 - OY1) + gY * (YB2 - YA2) * Pers)
                If LineColor = 0 Then
                    Gx5.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 1 Then
                    Gx5.DrawLine(Pens.Blue, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 2 Then
                    Gx5.DrawLine(Pens.Green, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 3 Then
                    Gx5.DrawLine(Pens.Cyan, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 4 Then
                    Gx5.DrawLine(Pens.Red, P1X, P1Y, P2X, P2Y)
                Else
                    Gx5.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                End If
                Q1X = CInt(SNa + gY * (XA2 - OX1))
                Q1Y = CInt(XG - gY * (ZA2 - OZ1))
                Q2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                Q2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx6.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 1 Then
                    Gx6.DrawLine(Pens.Blue, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 2 Then
                    Gx6.DrawLine(Pens.Green, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 3 Then
                    Gx6.DrawLine(Pens.Cyan, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 4 Then
                    Gx6.DrawLine(Pens.Red, Q1X, Q1Y, Q2X, Q2Y)
                Else
                    Gx6.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                End If
                R1X = CInt(SNb + gY * (YA2 - OY1))
                R1Y = CInt(XG - gY * (ZA2 - OZ1))
                R2X = CInt(SNb + gY * (YB2 - OY1) - gY * (YB2 - YA2) * Pers)
                R2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx7.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 1 Then
                    Gx7.DrawLine(Pens.Blue, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 2 Then
                    Gx7.DrawLine(Pens.Green, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 3 Then
                    Gx7.DrawLine(Pens.Cyan, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 4 Then
                    Gx7.DrawLine(Pens.Red, R1X, R1Y, R2X, R2Y)
                Else
                    Gx7.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                End If
                S1X = CInt(SNb + gY * (PXC - OPX))
                S1Y = CInt(SNc - gY * (PYC - OPY))
                S2X = CInt(SNb + gY * (PXD - OPX) - gY * (PXD - PXC) * Pers)
                S2Y = CInt(SNc - gY * (PYD - OPY) + gY * (PYD - PYC) * Pers)
                If LineColor = 0 Then
                    Gx8.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 1 Then
                    Gx8.DrawLine(Pens.Blue, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 2 Then
                    Gx8.DrawLine(Pens.Green, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 3 Then
                    Gx8.DrawLine(Pens.Cyan, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 4 Then
                    Gx8.DrawLine(Pens.Red, S1X, S1Y, S2X, S2Y)
                Else
                    Gx8.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                End If
                gY /= Mag3

                ' The fourth group starts again from the saved tilted A and B, because the third
                ' group replaced XA1 to ZB1 with its moved frame.
                XA1 = CSng(SXA)
                YA1 = CSng(SYA)
                ZA1 = CSng(SZA)
                XB1 = CSng(SXB)
                YB1 = CSng(SYB)
                ZB1 = CSng(SZB)
                ' The origin is given in the cylinder's own frame and put through the same mirror
                ' and STC turn as the points. RadioButton1 picks X = Pmax, which maps to OX = 0;
                ' RadioButton2 picks XKZ, which maps to OX = Pmax - XKZ. With neither checked, the
                ' zero origin of the third group stays.
                If 図解析図.Instance.RadioButton1.Checked Then
                    OX0 = Pmax
                    OY0 = 0
                    OZ0 = 0
                    OX = -OX0 + Pmax
                    OY = -OY0 * Cos(STC) + OZ0 * Sin(STC)
                    OZ = OY0 * Sin(STC) + OZ0 * Cos(STC)
                End If
                If 図解析図.Instance.RadioButton2.Checked Then
                    OX0 = XKZ
                    OY0 = 0
                    OZ0 = 0
                    OX = -OX0 + Pmax
                    OY = -OY0 * Cos(STC) + OZ0 * Sin(STC)
                    OZ = OY0 * Sin(STC) + OZ0 * Cos(STC)
                End If
                OX1 = OX
                OY1 = OY * Cos(PoX) - OZ * Sin(PoX)
                OZ1 = OY * Sin(PoX) + OZ * Cos(PoX)
                OPX = OX1 * Sin(WA0) + OY1 * Cos(WA0)
                OPY = (OX1 * Cos(WA0) - OY1 * Sin(WA0)) * Sin(WA1) + OZ1 * Cos(WA1)
                SNa = 80 * gX
                SNb = SNa
                SNc = 80 * gX
                XG = SNc
                ' E and F are A and B mirrored and turned by STC, without the 諸元設計 move of the
                ' third group. After the PoX turn they are written back into XA2 to ZB2, so the
                ' drawing code below matches the other groups.
                XE3 = -XA1 + Pmax
                YE3 = -YA1 * Cos(STC) + ZA1 * Sin(STC)
                ZE3 = YA1 * Sin(STC) + ZA1 * Cos(STC)
                XF3 = -XB1 + Pmax
                YF3 = -YB1 * Cos(STC) + ZB1 * Sin(STC)
                ZF3 = YB1 * Sin(STC) + ZB1 * Cos(STC)
                XA2 = CSng(XE3)
                YA2 = CSng(YE3 * Cos(PoX) - ZE3 * Sin(PoX))
                ZA2 = CSng(YE3 * Sin(PoX) + ZE3 * Cos(PoX))
                XB2 = CSng(XF3)
                YB2 = CSng(YF3 * Cos(PoX) - ZF3 * Sin(PoX))
                ZB2 = CSng(YF3 * Sin(PoX) + ZF3 * Cos(PoX))
                ' Unlike the other groups, the projected view here is built from A and B rather
                ' than the WA0-shifted C and D.
                PXC = CSng(XA2 * Sin(WA0) + YA2 * Cos(WA0))
                PYC = CSng((XA2 * Cos(WA0) - YA2 * Sin(WA0)) * Sin(WA1) + ZA2 * Cos(WA1))
                PXD = CSng(XB2 * Sin(WA0) + YB2 * Cos(WA0))
                PYD = CSng((XB2 * Cos(WA0) - YB2 * Sin(WA0)) * Sin(WA1) + ZB2 * Cos(WA1))
                ' TextBox1 gives this group's magnification for PictureBox1 to 4.
                Mag4 = CDbl(図解析図.Instance.TextBox1.Text)
                gY = Mag4 * gY
                P1X = CInt(SNa + gY * (XA2 - OX1))
                P1Y = CInt(SNc - gY * (YA2 - OY1))
                P2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                P2Y = CInt(SNc - gY * (YB2 - OY1) + gY * (YB2 - YA2) * Pers)
                If LineColor = 0 Then
                    Gx1.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 1 Then
                    Gx1.DrawLine(Pens.Blue, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 2 Then
                    Gx1.DrawLine(Pens.Green, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 3 Then
                    Gx1.DrawLine(Pens.Cyan, P1X, P1Y, P2X, P2Y)
                ElseIf LineColor = 4 Then
                    Gx1.DrawLine(Pens.Red, P1X, P1Y, P2X, P2Y)
                Else
                    Gx1.DrawLine(Pens.Black, P1X, P1Y, P2X, P2Y)
                End If
                Q1X = CInt(SNa + gY * (XA2 - OX1))
                Q1Y = CInt(XG - gY * (ZA2 - OZ1))
                Q2X = CInt(SNa + gY * (XB2 - OX1) - gY * (XB2 - XA2) * Pers)
                Q2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx2.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 1 Then
                    Gx2.DrawLine(Pens.Blue, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 2 Then
                    Gx2.DrawLine(Pens.Green, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 3 Then
                    Gx2.DrawLine(Pens.Cyan, Q1X, Q1Y, Q2X, Q2Y)
                ElseIf LineColor = 4 Then
                    Gx2.DrawLine(Pens.Red, Q1X, Q1Y, Q2X, Q2Y)
                Else
                    Gx2.DrawLine(Pens.Black, Q1X, Q1Y, Q2X, Q2Y)
                End If
                R1X = CInt(SNb + gY * (YA2 - OY1))
                R1Y = CInt(XG - gY * (ZA2 - OZ1))
                R2X = CInt(SNb + gY * (YB2 - OY1) - gY * (YB2 - YA2) * Pers)
                R2Y = CInt(XG - gY * (ZB2 - OZ1) + gY * (ZB2 - ZA2) * Pers)
                If LineColor = 0 Then
                    Gx3.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 1 Then
                    Gx3.DrawLine(Pens.Blue, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 2 Then
                    Gx3.DrawLine(Pens.Green, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 3 Then
                    Gx3.DrawLine(Pens.Cyan, R1X, R1Y, R2X, R2Y)
                ElseIf LineColor = 4 Then
                    Gx3.DrawLine(Pens.Red, R1X, R1Y, R2X, R2Y)
                Else
                    Gx3.DrawLine(Pens.Black, R1X, R1Y, R2X, R2Y)
                End If
                S1X = CInt(SNb + gY * (PXC - OPX))
                S1Y = CInt(SNc - gY * (PYC - OPY))
                S2X = CInt(SNb + gY * (PXD - OPX) - gY * (PXD - PXC) * Pers)
                S2Y = CInt(SNc - gY * (PYD - OPY) + gY * (PYD - PYC) * Pers)
                If LineColor = 0 Then
                    Gx4.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 1 Then
                    Gx4.DrawLine(Pens.Blue, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 2 Then
                    Gx4.DrawLine(Pens.Green, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 3 Then
                    Gx4.DrawLine(Pens.Cyan, S1X, S1Y, S2X, S2Y)
                ElseIf LineColor = 4 Then
                    Gx4.DrawLine(Pens.Red, S1X, S1Y, S2X, S2Y)
                Else
                    Gx4.DrawLine(Pens.Black, S1X, S1Y, S2X, S2Y)
                End If
                gY /= Mag4
            Next
        Next

        ' Disposing the Graphics objects releases them but leaves the drawn lines in each picture
        ' box's image.
        Gx9.Dispose()
        Gx10.Dispose()
        Gx11.Dispose()
        Gx12.Dispose()
        Gx17.Dispose()
        Gx18.Dispose()
        Gx19.Dispose()
        Gx20.Dispose()
        Gx5.Dispose()
        Gx6.Dispose()
        Gx7.Dispose()
        Gx8.Dispose()
        Gx1.Dispose()
        Gx2.Dispose()
        Gx3.Dispose()
        Gx4.Dispose()
        fontP_8.Dispose()
    End Sub

End Class
