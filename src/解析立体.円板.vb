' Draws a disc or annulus lying in a plane at a given height, as short black line segments, into
' two picture boxes at once. Each point on the disc is shifted along x, turned about the x axis by
' a rotation angle and then by the setting IE3. PictureBox3 gets the rotated point's y and z.
' PictureBox4 gets a further projection using IE2 and IE1. KO1 from the display settings decides
' whether the segments form radial spokes or concentric circles. Each segment is measured from a
' reference point taken from the design data and scaled by a factor read from a settings text box.
Imports System.Drawing.Drawing2D
Partial Public Class 解析立体
    Inherits System.Windows.Forms.Form

    '戻り値なし 円板
    Public Sub 円板(ByVal XENBAN As Double())
        '■宣言
        Dim Ki0#, Ki2#, Ki3#
        Dim KENTOU#(), IROA#(), SHOGEN#()
        Dim IE2#, IE1#, IE3#, k12#, Ki1#, HLENGTH#, SHO37#, FLENGTH#, MINAMI#, K0#
        Dim font1 As Font
        Dim SHO31#, SHO33#, SHO34#, SHO32#, SHO35#, SHO36#
        Dim gr As Graphics, ka As Graphics
        Dim msyu#, mtyu#, KO1#, XJIKU#, YJIKU#, XUG#, YUG#, X1#, X2#, KIUG#, KIUL#, KIAX#
        Dim HAIKEI#()
        Dim Ktr0 As Single
        Dim kage#, HA11#, HA21#
        Dim DEG4 As Single, DEG5 As Single
        Dim JIKU#, Kty#, XO2#, YO3#, KO3#, KO4#, Ao2#, HAIKEIY1#, Mage#, AX0#
        Dim DEG2 As Single, DEG3 As Single
        Dim HAIKEI5#
        Dim R1 As Single, ZSU As Single, KX4 As Single, KY4 As Single, R2 As Single
        Dim DEG0 As Single, DEG1 As Single, AX1 As Single, AX2 As Single, BY2 As Single, TH1 As Single, TH2 As Single
        Dim XENTYU As Single
        Dim ELEMENT#, J2GENA#, KY2#, Kty1#, Ktr1#, TRA1#
        Dim HAGURUMA#()
        Dim zougen1#, RR1#, KX1#, Kty2#, Ktr2#, Kty5#, zougen2#, k22#, KX2#, Kty3#, Ktr3#, Kty6#, s1#, RR2#
        Dim KAITEN As Single
        Dim J1GENA#, KY1#, Kty0#, Kty4#, Ktr4#, Kyo#, RF1#, Ztyu#, k13#, k21#, Kx#, KY#, k11#
        Dim pi# = 3.14159265358979
        Dim XE2#, k14#
        Dim BX1#, KT#, BY1#
        Dim O1x As Single, O2x As Single, Center2x As Single, Center1x As Single, XS1 As Single, XS2 As Single
        Dim XP2#, XQ2#
        Dim X2x As Single
        Dim XP1#, XQ1#
        Dim X1x As Single
        Dim XK1#, XK2#
        Dim O1y As Single, O2y As Single, Center2y As Single, Center1y As Single, YS1 As Single, YS2 As Single
        Dim YP2#, YQ2#
        Dim X2y As Single
        Dim YP1#, YQ1#
        Dim X1y As Single, r1x As Single, r2x As Single
        Dim XQ#, YK1#, YK2#
        Dim O1z As Single, O2z As Single, Center2z As Single, Center1z As Single, ZS1 As Single, ZS2 As Single
        Dim ZP2#, ZQ2#
        Dim X2z As Single
        Dim ZP1#, ZQ1#
        Dim X1z As Single, r1y As Single, r2y As Single
        Dim YQ#, ZK1#, ZK2#
        Dim IXA1 As Integer, IXA2 As Integer, IYA1 As Integer, IYA2 As Integer
        Dim IXA3 As Integer, IXA4 As Integer, IYA3 As Integer, IYA4 As Integer

        ' XENBAN(1) is the x offset of the disc, XENBAN(3) its height and XENBAN(4) and XENBAN(5)
        ' the two ends of the swept range. The swept range is a radius range in mode 1 and the
        ' pair of radii in mode 2.
        XENTYU = XENBAN(1)
        ZSU = XENBAN(3)
        KX4 = XENBAN(4)
        KY4 = XENBAN(5)
        Ktr0 = 0
        ' Both Graphics objects draw straight onto the current images of the picture boxes, so
        ' those images must already exist before this is called.
        gr = Graphics.FromImage(PictureBox3.Image)
        ka = Graphics.FromImage(PictureBox4.Image)
        font1 = New Font("ＭＳ Ｐゴシック", 8)

        HAIKEI = New Double(60) {}
        HAIKEI = ホーム.Instance.解析設定()
        HAIKEI5 = HAIKEI(5)
        HAGURUMA = New Double(60) {}
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        HA11 = HAGURUMA(11)
        HA21 = HAGURUMA(21)
        KENTOU = New Double(60) {}
        KENTOU = 設定表示設定.Instance.表示設定()
        KO1 = KENTOU(1)
        IROA = New Double(60) {}
        IROA = 座標基準()
        JIKU = IROA(25)
        Kty = IROA(1)
        IE2 = IROA(18)
        IE1 = IROA(19)
        IE3 = IROA(21)
        XO2 = IROA(26)
        YO3 = IROA(27)
        KO3 = IROA(28)
        KO4 = IROA(29)
        SHOGEN = New Double(300) {}
        SHOGEN = 設計諸元設計.Instance.諸元設計()
        K0 = SHOGEN(11)
        J1GENA = SHOGEN(1)
        msyu = SHOGEN(3)
        mtyu = SHOGEN(4)
        k11 = SHOGEN(12)
        k12 = SHOGEN(13)
        k13 = SHOGEN(14)
        k14 = SHOGEN(15)
        k21 = SHOGEN(16)
        RR1 = SHOGEN(17)
        k22 = SHOGEN(18)
        RR2 = SHOGEN(19)
        kage = SHOGEN(20)
        XE2 = SHOGEN(2)
        SHO31 = SHOGEN(31)
        SHO32 = SHOGEN(32)
        SHO33 = SHOGEN(33)
        SHO34 = SHOGEN(34)
        SHO35 = SHOGEN(35)
        SHO36 = SHOGEN(36)
        SHO37 = SHOGEN(37)
        MINAMI = SHOGEN(38)
        ELEMENT = SHOGEN(41)
        J2GENA = SHOGEN(42)
        Kx = SHOGEN(43)
        KY = SHOGEN(44)
        Kyo = SHOGEN(45)
        RF1 = SHOGEN(46)
        HLENGTH = SHOGEN(39)
        FLENGTH = SHOGEN(40)
        Ki1 = SHOGEN(52)
        Ki0 = SHOGEN(53)
        Ki2 = SHOGEN(54)
        Ki3 = SHOGEN(55)
        XJIKU = SHOGEN(58)
        YJIKU = SHOGEN(59)
        XUG = SHOGEN(60)
        YUG = SHOGEN(61)
        X1 = SHOGEN(62)
        X2 = SHOGEN(63)
        KIUG = SHOGEN(64)
        KIUL = SHOGEN(65)
        KIAX = SHOGEN(66)
        zougen1 = SHOGEN(67)
        zougen2 = SHOGEN(68)
        s1 = SHOGEN(69)
        Ztyu = SHOGEN(73)
        Ao2 = SHOGEN(71)
        Mage = SHOGEN(72)
        HAIKEIY1 = SHOGEN(56)
        AX0 = SHOGEN(57)
        KY1 = SHOGEN(77)
        KY2 = SHOGEN(78)
        KX1 = SHOGEN(79)
        KX2 = SHOGEN(80)
        Kty0 = SHOGEN(81)
        Kty1 = SHOGEN(82)
        Kty2 = SHOGEN(83)
        Kty3 = SHOGEN(84)
        Kty4 = SHOGEN(85)
        Ktr1 = SHOGEN(86)
        Ktr2 = SHOGEN(87)
        Ktr3 = SHOGEN(88)
        Ktr4 = SHOGEN(89)
        TRA1 = SHOGEN(90)
        Kty5 = SHOGEN(91)
        Kty6 = SHOGEN(92)

        ' KAITEN starts at 0 and is set to J1GENA only when the offset equals K0, so any other
        ' offset leaves the disc unrotated.
        If XENTYU = 0 Then KAITEN = 0
        If XENTYU = K0 Then KAITEN = J1GENA

        ' Only modes 1 and 2 set the loop bounds.
        Select Case KO1
            Case 1
                DEG4 = 4
                DEG5 = 50
                DEG0 = 0
                DEG1 = 6.28316
                ' Mode 1 draws spokes. Here DEG2 = 6.28316 / 4 ≈ 1.5708, so BX1 takes five angles,
                ' 0 to 2π, with the first and last spoke on top of each other. DEG3 splits the
                ' radius range into 50 pieces.
                DEG2 = (DEG1 - DEG0) / DEG4
                AX1 = KX4
                AX2 = KY4
                DEG3 = (AX2 - AX1) / DEG5
            ' Mode 2 draws rings. With DEG4 = 1 the outer step is KY4 − KX4, so for 20 and 50 BX1
            ' is 20 then 50. The inner loop splits a full turn into 50 chords of about 0.1257 rad
            ' each.
            Case 2
                DEG4 = 1
                DEG5 = 50
                DEG0 = KX4
                DEG1 = KY4
                DEG2 = (DEG1 - DEG0) / DEG4
                AX1 = 0
                AX2 = 6.28316
                DEG3 = (AX2 - AX1) / DEG5
        End Select

        ' The 1.001 factor lets the last value through despite rounding. For example 6.28316 ×
        ' 1.001 ≈ 6.2894 still admits 6.28316.
        For BX1 = DEG0 To DEG1 * 1.001 Step DEG2
            ' The upper bound stops one step early because each pass draws from BY1 to BY1 + DEG3.
            ' For a range of 0 to 100, BY1 runs 0, 2, … 98 and the last segment ends at exactly
            ' 100, giving 50 segments.
            For BY1 = AX1 To AX2 - DEG3 * 0.999 Step DEG3
                BY2 = BY1 + DEG3
                Select Case KO1
                    Case 1
                        TH1 = BX1
                        TH2 = BX1
                        R1 = BY1
                        R2 = BY2
                    Case 2
                        R1 = BX1
                        R2 = BX1
                        TH1 = BY1
                        TH2 = BY2
                End Select
                If XENTYU = 0 Then J1GENA = 0

                ' Both ends of the segment lie at height ZSU in the disc plane. They are then
                ' offset by XENTYU and turned about the x axis by KAITEN.
                XP1 = R1 * Math.Cos(TH1)
                YP1 = R1 * Math.Sin(TH1)
                ZP1 = ZSU
                XP2 = R2 * Math.Cos(TH2)
                YP2 = R2 * Math.Sin(TH2)
                ZP2 = ZSU
                XS1 = XENTYU + XP1
                YS1 = YP1 * Math.Cos(KAITEN) + ZP1 * Math.Sin(KAITEN)
                ZS1 = -YP1 * Math.Sin(KAITEN) + ZP1 * Math.Cos(KAITEN)
                XS2 = XENTYU + XP2
                YS2 = YP2 * Math.Cos(KAITEN) + ZP2 * Math.Sin(KAITEN)
                ZS2 = -YP2 * Math.Sin(KAITEN) + ZP2 * Math.Cos(KAITEN)
                ' A second turn about the x axis by IE3 gives the coordinates used for the
                ' PictureBox3 view.
                O1x = XS1
                O1y = YS1 * Math.Cos(IE3) - ZS1 * Math.Sin(IE3)
                O1z = YS1 * Math.Sin(IE3) + ZS1 * Math.Cos(IE3)
                O2x = XS2
                O2y = YS2 * Math.Cos(IE3) - ZS2 * Math.Sin(IE3)
                O2z = YS2 * Math.Sin(IE3) + ZS2 * Math.Cos(IE3)

                ' The same ends are recomputed with the polar angle reduced by IE2 for the second
                ' view. The result is then turned by KAITEN and IE3 as above.
                XQ1 = R1 * Math.Cos(TH1 - IE2)
                YQ1 = R1 * Math.Sin(TH1 - IE2)
                ZQ1 = ZSU
                XQ2 = R2 * Math.Cos(TH2 - IE2)
                YQ2 = R2 * Math.Sin(TH2 - IE2)
                ZQ2 = ZSU
                X1x = XENTYU + XQ1
                X1y = YQ1 * Math.Cos(KAITEN) + ZQ1 * Math.Sin(KAITEN)
                X1z = -YQ1 * Math.Sin(KAITEN) + ZQ1 * Math.Cos(KAITEN)
                X2x = XENTYU + XQ2
                X2y = YQ2 * Math.Cos(KAITEN) + ZQ2 * Math.Sin(KAITEN)
                X2z = -YQ2 * Math.Sin(KAITEN) + ZQ2 * Math.Cos(KAITEN)
                Center1x = X1x
                Center1y = X1y * Math.Cos(IE3) - X1z * Math.Sin(IE3)
                Center1z = X1y * Math.Sin(IE3) + X1z * Math.Cos(IE3)
                Center2x = X2x
                Center2y = X2y * Math.Cos(IE3) - X2z * Math.Sin(IE3)
                Center2z = X2y * Math.Sin(IE3) + X2z * Math.Cos(IE3)
                ' The projection maps x and y through IE2 for the horizontal screen coordinate. It
                ' mixes the remaining horizontal part with z through IE1 for the vertical one.
                r1x = Center1x * Math.Sin(IE2) + Center1y * Math.Cos(IE2)
                r1y = (Center1x * Math.Cos(IE2) - Center1y * Math.Sin(IE2)) * Math.Sin(IE1) + Center1z * Math.Cos(IE1)
                r2x = Center2x * Math.Sin(IE2) + Center2y * Math.Cos(IE2)
                r2y = (Center2x * Math.Cos(IE2) - Center2y * Math.Sin(IE2)) * Math.Sin(IE1) + Center2z * Math.Cos(IE1)

                ' The reference point (RR1, k22, RR2) passes through the same IE3 turn and
                ' projection. It becomes the origin that segments are measured from in each view.
                XK1 = RR1
                YK1 = k22
                ZK1 = RR2
                XK2 = XK1
                YK2 = YK1 * Math.Cos(IE3) - ZK1 * Math.Sin(IE3)
                ZK2 = YK1 * Math.Sin(IE3) + ZK1 * Math.Cos(IE3)
                XQ = XK2 * Math.Sin(IE2) + YK2 * Math.Cos(IE2)
                YQ = (XK2 * Math.Cos(IE2) - YK2 * Math.Sin(IE2)) * Math.Sin(IE1) + ZK2 * Math.Cos(IE1)

                ' The screen origin overwrites the values read from 座標基準 and is always 80 × JIKU
                ' on both axes.
                XO2 = 80 * JIKU
                YO3 = XO2
                KO3 = 80 * JIKU
                KO4 = KO3
                ' The text box content is converted to Double implicitly on every segment, so
                ' non-numeric text fails at this point.
                KT = DetailSettingsForm.Instance.TextBox12.Text

                ' Kty is scaled here and divided back at the end of the pass, so the factor does
                ' not compound across segments.
                Kty = KT * Kty
                ' Screen y grows downward, so the z difference is subtracted. Assigning to Integer
                ' rounds the Double result to the nearest whole pixel.
                IXA1 = YO3 + Kty * (O1y - YK2)
                IYA1 = KO4 - Kty * (O1z - ZK2)
                ' Ktr0 is 0, so the extra terms vanish and the end point is just the scaled
                ' position of the second point.
                IXA2 = YO3 + Kty * (O2y - YK2) - Kty * (O2y - O1y) * Ktr0
                IYA2 = KO4 - Kty * (O2z - ZK2) + Kty * (O2z - O1z) * Ktr0
                gr.DrawLine(Pens.Black, IXA1, IYA1, IXA2, IYA2)

                IXA3 = YO3 + Kty * (r1x - XQ)
                IYA3 = KO3 - Kty * (r1y - YQ)
                IXA4 = YO3 + Kty * (r2x - XQ) - Kty * (r2x - r1x) * Ktr0
                IYA4 = KO3 - Kty * (r2y - YQ) + Kty * (r2y - r1y) * Ktr0
                ' This line draws the projected segment into PictureBox4, measured from the
                ' projected reference point (XQ, YQ).
                ka.DrawLine(Pens.Black, IXA3, IYA3, IXA4, IYA4)

                Kty = Kty / KT
            Next BY1
        Next BX1

        ' The Graphics objects are disposed once, after the loops, because every segment reuses
        ' them.
        gr.Dispose()
        ka.Dispose()
        font1.Dispose()
    End Sub

End Class
