' Draws one 3-D line segment, given as two end points, a shortening ratio and a colour index, into
' sixteen picture-box images on the 図解析図 form, arranged as four groups of four projections. Each
' group picks a drawing origin, may map the points into another frame, and tilts them about the X
' axis by AxisTilt. It then plots X–Y, X–Z, Y–Z and an oblique U–V view, using that group's own
' scale factor read from a text box. The first two groups use the input points as given, the third
' mirrors them through Hz11 and Gw1 and then applies a direction-cosine rotation and offset built
' from 諸元設計 results, and the fourth uses the mirrored points alone. All settings are read from
' ホーム, 設定歯車設定, 座標基準Ｂ and 設計諸元設計 before the later groups draw.
Imports System.Math

Partial Public Class AnalysisDrawingFormB
    Inherits Form

    ''' <summary>
    ''' XSEN(0..2) is the start point, XSEN(3..5) the end point, XSEN(6) the fraction trimmed off
    ''' the end and XSEN(7) the colour index, so the array needs at least eight elements or indexing
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub 線画Ｂ(ByVal XSEN() As Double)
        'XSEN(7) = Price = 配色番号

        '       Color変数 0=黒、1=青

        '    AngleU = u座標軸基準：図解析基準Ｂ２軸対応の0度に対する角度が正
        '    AngleV = v座標軸基準：図解析基準Ｂ２軸対応の0度に対する角度が正

        Dim Ar0#, Br0#, Cr0#
        Dim DATA_A() As Double
        Dim DATA_H() As Double
        Dim DATA_F() As Double
        Dim AngleU#, AngleV#, AxisTilt#, Ep1#, Kd#, Rr0#, Gjp1#, Hjp2#, Gjp2#, Hjp3#, Hz11#, OffX#, OffY#, OffZ#
        Dim Gr9, Gr17, Gr1 As Graphics
        Dim Gw4#, Hrwa6#, Hrwa7#
        Dim Gr5, Gr10, Gr18, Gr2 As Graphics
        Dim Hrwa5#, Hrwa8#, Hjp1#
        Dim Gr6, Gr11, Gr19, Gr3, Gr7, Gr12, Gr20, Gr4, Gr8 As Graphics
        Dim PiXsen3#, PiXsen4#
        Dim Price!
        Dim Dc11#, Dc12#, Dc13#, Dc21#, Dc22#, Dc23#, Dc31#, Dc32#, Dc33#
        Dim DATA_D2() As Double
        Dim SegRatio!
        Dim Scale5#, Scale9#, Scale1#, Scale3#, Gw3#, Bj#, Bk#, Bunsi#, BunsiDir#, Xo2#, Yo2#, Xo12#, Yo12#
        Dim Gtawa10c#, Gtta9#, Htawa10c#, Htta9#, Chosei#, T2X#, Q2X#, T1X#, Q1X#, Gjiku1#, Gjiku2#, Gk1a#, Gjp3a#, P1Xr#, P2Xr#
        ' The end points are narrowed to Single here, so each coordinate keeps only about seven
        ' significant digits before the Double math below.
        Dim Xs1 As Single = CSng(XSEN(0))
        Dim Xs2!
        Dim Asn0#, Hsn5#
        Dim DATA_D() As Double
        Dim Htawa7n#, Gjptawa5p#, OrgX#, Org2X#, OrgXr#, Sx#, T2Y#, Q2Y#, T1Y#, Q1Y#, Hk1a#, Hjp3a#, P1Yr#, P2Yr#
        Dim Ys1 As Single = CSng(XSEN(1))
        Dim Ys2!
        Dim Bsn0#, Gm1#, P1U#, P2U#, Abunpu11#, OrgU#, Gjptawa7p#, OrgY#, Org2Y#, OrgYr#, Sy#, T2Z#, Q2Z#, T1Z#, Q1Z#, Abunpu6#, Ap0#, P1Zr#, P2Zr#
        Dim Zs1 As Single = CSng(XSEN(2))
        Xs2 = CSng(XSEN(3))
        Ys2 = CSng(XSEN(4))
        Dim Zs2 As Single = CSng(XSEN(5))
        ' SegRatio trims the segment from its end: the drawn line runs from P1 to P1 + (1 −
        ' SegRatio)(P2 − P1), so 0 draws the whole segment, 0.5 draws half and 1 draws a single
        ' point.
        SegRatio = CSng(XSEN(6))
        ' Price is a Single compared against whole numbers 0 to 5; any other value, including a
        ' fraction such as 1.5, falls through to black.
        Price = CSng(XSEN(7))

        ' Each Graphics draws straight into the Image held by its picture box, so the lines stay
        ' in those bitmaps after this method returns; a box whose Image is Nothing makes FromImage
        ' throw.
        Gr9 = Graphics.FromImage(図解析図.Instance.PictureBox9.Image)
        Gr10 = Graphics.FromImage(図解析図.Instance.PictureBox10.Image)
        Gr11 = Graphics.FromImage(図解析図.Instance.PictureBox11.Image)
        Gr12 = Graphics.FromImage(図解析図.Instance.PictureBox12.Image)
        Gr17 = Graphics.FromImage(図解析図.Instance.PictureBox17.Image)
        Gr18 = Graphics.FromImage(図解析図.Instance.PictureBox18.Image)
        Gr19 = Graphics.FromImage(図解析図.Instance.PictureBox19.Image)
        Gr20 = Graphics.FromImage(図解析図.Instance.PictureBox20.Image)
        Gr5 = Graphics.FromImage(図解析図.Instance.PictureBox5.Image)
        Gr6 = Graphics.FromImage(図解析図.Instance.PictureBox6.Image)
        Gr7 = Graphics.FromImage(図解析図.Instance.PictureBox7.Image)
        Gr8 = Graphics.FromImage(図解析図.Instance.PictureBox8.Image)
        Gr1 = Graphics.FromImage(図解析図.Instance.PictureBox1.Image)
        Gr2 = Graphics.FromImage(図解析図.Instance.PictureBox2.Image)
        Gr3 = Graphics.FromImage(図解析図.Instance.PictureBox3.Image)
        Gr4 = Graphics.FromImage(図解析図.Instance.PictureBox4.Image)

        Dim Kk1#, Hm1#, P1V#, P2V#, Bbunpu11#, OrgV#, Gw2#, OrgZ#, Org2Z#, OrgZr#, Sz#, Gw1#, Gjiku3#, Hjiku3#, Gsn3#, Gsn5#
        Dim Gk2#, Gk3#, Gjptawa10Zp#, Ep2#, AngA#, Grwa13#, AngC#, Hk2#, Hk3#, Ppsa#
        Dim PI As Double = 3.14159265358979

        Dim DATA_D2_dummy As Integer = 0
        ReDim DATA_D2(60)
        ' Chosei, taken from element 5 of the analysis settings, decides below whether the radio
        ' buttons on 設定歯車設定 are swapped around the 諸元設計 call.
        DATA_D2 = ホーム.Instance.解析設定()
        Chosei = DATA_D2(5)

        '歯車設計
        ReDim DATA_D(60)
        DATA_D = 設定歯車設定.Instance.歯車設定()
        Bj = DATA_D(11)
        Bk = DATA_D(21)

        ReDim DATA_A(60)
        ' Bunsi sets the pixel position of every view's centre, BunsiDir is the base
        ' pixels-per-unit factor, and AngleU, AngleV and AxisTilt are angles in radians, since
        ' they go straight into Math.Sin and Math.Cos.
        DATA_A = 座標基準Ｂ()
        Bunsi = DATA_A(25)     '図面倍率
        BunsiDir = DATA_A(1)   '線画軸補正率
        AngleU = DATA_A(18)
        AngleV = DATA_A(19)
        AxisTilt = DATA_A(21)  '図面軸の傾き
        Xo2 = DATA_A(26)
        Yo2 = DATA_A(27)
        Xo12 = DATA_A(28)
        Yo12 = DATA_A(29)

        ReDim DATA_H(300)
        ' Of these results, Hz11 and Gw1 define the mirrored frame used by the third and fourth
        ' groups, and Gjptawa5p is the alternative origin offered by the radio buttons.
        DATA_H = 設計諸元設計.Instance.ComputeGearDesignResults()

        Hz11 = DATA_H(11)
        Gw1 = DATA_H(1)
        PiXsen3 = DATA_H(3)
        PiXsen4 = DATA_H(4)
        Ppsa = DATA_H(12)
        Ep1 = DATA_H(13)
        Ep2 = DATA_H(14)
        Dim Gw1h#
        Dim Ep3 As Double = DATA_H(15)
        Grwa13 = DATA_H(16)
        Gjptawa5p = DATA_H(17)
        Gjptawa7p = DATA_H(18)
        Gw2 = DATA_H(19)
        Gw3 = DATA_H(20)
        Gw1h = DATA_H(2)
        Gw4 = DATA_H(31)
        Hrwa5 = DATA_H(32)
        Hrwa6 = DATA_H(33)
        Hrwa7 = DATA_H(34)
        Hrwa8 = DATA_H(35)
        Hjp1 = DATA_H(36)
        Hjp2 = DATA_H(37)
        Hjp3 = DATA_H(38)
        Gjiku1 = DATA_H(41)
        Gjiku2 = DATA_H(42)
        Hk2 = DATA_H(43)
        Hk3 = DATA_H(44)
        Gk2 = DATA_H(45)
        Gk3 = DATA_H(46)
        Gjp1 = DATA_H(39)
        Gjp2 = DATA_H(40)
        Rr0 = DATA_H(52)
        Ar0 = DATA_H(53)
        Br0 = DATA_H(54)
        Cr0 = DATA_H(55)
        Dc11 = DATA_H(58)
        Dc12 = DATA_H(59)
        Dc13 = DATA_H(60)
        Dc21 = DATA_H(61)
        Dc22 = DATA_H(62)
        Dc23 = DATA_H(63)
        Dc31 = DATA_H(64)
        Dc32 = DATA_H(65)
        Dc33 = DATA_H(66)
        Htawa7n = DATA_H(67)
        Abunpu11 = DATA_H(68)
        Bbunpu11 = DATA_H(69)
        Gjptawa10Zp = DATA_H(73)
        Gtawa10c = DATA_H(71)
        Htawa10c = DATA_H(72)
        Gtta9 = DATA_H(56)
        Htta9 = DATA_H(57)
        Gjiku3 = DATA_H(77)
        Gk1a = DATA_H(78)
        Hk1a = DATA_H(79)
        Abunpu6 = DATA_H(80)
        Hjiku3 = DATA_H(81)
        Gjp3a = DATA_H(82)
        Hjp3a = DATA_H(83)
        Ap0 = DATA_H(84)
        Gsn3 = DATA_H(85)
        Asn0 = DATA_H(86)
        Bsn0 = DATA_H(87)
        Kk1 = DATA_H(88)
        Gsn5 = DATA_H(89)
        Hsn5 = DATA_H(90)
        Gm1 = DATA_H(91)
        Hm1 = DATA_H(92)

        ' Origin for the first group: RadioButton6 puts it at zero and RadioButton5 at (Gjptawa5p,
        ' 0, 0); if neither is checked, the origin keeps its default of zero.
        If 図解析図.Instance.RadioButton6.Checked Then
            OrgX = 0#
            OrgY = 0#
            OrgZ = 0#
        End If
        If 図解析図.Instance.RadioButton5.Checked Then
            OrgX = Gjptawa5p
            OrgY = 0#
            OrgZ = 0#
        End If
        ' The origin goes through the same tilt and projection as the points, so every screen
        ' coordinate is a difference measured in a single frame.
        OrgXr = OrgX
        ' Rotation about the X axis by AxisTilt; for example, a tilt of π/2 turns (Y, Z) = (1, 0)
        ' into (0, 1).
        OrgYr = OrgY * Cos(AxisTilt) - OrgZ * Sin(AxisTilt)
        OrgZr = OrgY * Sin(AxisTilt) + OrgZ * Cos(AxisTilt)
        ' Oblique projection: U = X·sinU + Y·cosU and V = (X·cosU − Y·sinU)·sinV + Z·cosV, so with
        ' AngleU = 0 and AngleV = 0 the U–V view becomes the same as the Y–Z view.
        OrgU = OrgXr * Sin(AngleU) + OrgYr * Cos(AngleU)
        OrgV = (OrgXr * Cos(AngleU) - OrgYr * Sin(AngleU)) * Sin(AngleV) + OrgZr * Cos(AngleV)
        ' Every view is centred at 80 × Bunsi pixels on both axes; for example, Bunsi = 2 puts the
        ' origin at pixel (160, 160).
        Xo2 = 80 * Bunsi
        Yo2 = Xo2
        Xo12 = 80 * Bunsi
        Yo12 = Xo12
        P1Xr = Xs1
        P1Yr = Ys1 * Cos(AxisTilt) - Zs1 * Sin(AxisTilt)
        P1Zr = Ys1 * Sin(AxisTilt) + Zs1 * Cos(AxisTilt)
        P2Xr = Xs2
        P2Yr = Ys2 * Cos(AxisTilt) - Zs2 * Sin(AxisTilt)
        P2Zr = Ys2 * Sin(AxisTilt) + Zs2 * Cos(AxisTilt)
        P1U = P1Xr * Sin(AngleU) + P1Yr * Cos(AngleU)
        P1V = (P1Xr * Cos(AngleU) - P1Yr * Sin(AngleU)) * Sin(AngleV) + P1Zr * Cos(AngleV)
        P2U = P2Xr * Sin(AngleU) + P2Yr * Cos(AngleU)
        P2V = (P2Xr * Cos(AngleU) - P2Yr * Sin(AngleU)) * Sin(AngleV) + P2Zr * Cos(AngleV)
        ' CDbl parses with the current culture and throws InvalidCastException if the text box
        ' does not hold a number.
        Scale5 = CDbl(図解析図.Instance.TextBox5.Text)
        ' The group's scale multiplies the shared factor only temporarily; the matching division
        ' after the fourth view restores it for the next group.
        BunsiDir = Scale5 * BunsiDir
        Dim AngB#
        Dim Xc1, Xc2, Yc1, Yc2 As Integer
        ' Worked example: with a centre of 160, a scaled factor of 3, P1Xr = 10 and OrgXr = 0 this
        ' gives pixel 190; CInt rounds halves to even and throws OverflowException outside the
        ' Int32 range.
        Dim Xa1 As Integer = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Dim Xa2 As Integer
        ' Vertical coordinates are subtracted from the centre because image Y grows downward, so
        ' larger Y or Z values plot higher on screen.
        Dim Ya1 As Integer = CInt(Xo12 - BunsiDir * (P1Yr - OrgYr))
        ' The end pixel is the projected end point moved back toward P1 by SegRatio of the
        ' segment's length; the vertical version below adds that term back because its axis is
        ' inverted.
        Xa2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Dim Ya2 As Integer = CInt(Xo12 - BunsiDir * (P2Yr - OrgYr) + BunsiDir * (P2Yr - P1Yr) * SegRatio)
        ' Colour mapping shared by all sixteen views: 0 black, 1 blue, 2 green, 3 cyan, 4 red, 5
        ' magenta, anything else black.
        If Price = 0 Then
            Gr9.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 1 Then
            Gr9.DrawLine(Pens.Blue, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 2 Then
            Gr9.DrawLine(Pens.Green, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 3 Then
            Gr9.DrawLine(Pens.Cyan, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 4 Then
            Gr9.DrawLine(Pens.Red, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 5 Then
            Gr9.DrawLine(Pens.Magenta, Xa1, Ya1, Xa2, Ya2)
        Else
            Gr9.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        End If
        Dim Xd1, Xd2, Yd1, Yd2 As Integer
        ' The second view plots X across and Z up, using the same centre on both axes.
        Dim Xb1 As Integer = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Dim Xb2 As Integer
        Dim Yb1 As Integer = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xb2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Dim Yb2 As Integer = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr10.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 1 Then
            Gr10.DrawLine(Pens.Blue, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 2 Then
            Gr10.DrawLine(Pens.Green, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 3 Then
            Gr10.DrawLine(Pens.Cyan, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 4 Then
            Gr10.DrawLine(Pens.Red, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 5 Then
            Gr10.DrawLine(Pens.Magenta, Xb1, Yb1, Xb2, Yb2)
        Else
            Gr10.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        End If
        ' The third view plots Y across and Z up.
        Xc1 = CInt(Yo2 + BunsiDir * (P1Yr - OrgYr))
        Yc1 = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xc2 = CInt(Yo2 + BunsiDir * (P2Yr - OrgYr) - BunsiDir * (P2Yr - P1Yr) * SegRatio)
        Yc2 = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr11.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 1 Then
            Gr11.DrawLine(Pens.Blue, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 2 Then
            Gr11.DrawLine(Pens.Green, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 3 Then
            Gr11.DrawLine(Pens.Cyan, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 4 Then
            Gr11.DrawLine(Pens.Red, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 5 Then
            Gr11.DrawLine(Pens.Magenta, Xc1, Yc1, Xc2, Yc2)
        Else
            Gr11.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        End If
        ' The fourth view plots the oblique U–V projection computed above.
        Xd1 = CInt(Yo2 + BunsiDir * (P1U - OrgU))
        Yd1 = CInt(Xo12 - BunsiDir * (P1V - OrgV))
        Xd2 = CInt(Yo2 + BunsiDir * (P2U - OrgU) - BunsiDir * (P2U - P1U) * SegRatio)
        Yd2 = CInt(Xo12 - BunsiDir * (P2V - OrgV) + BunsiDir * (P2V - P1V) * SegRatio)
        If Price = 0 Then
            Gr12.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 1 Then
            Gr12.DrawLine(Pens.Blue, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 2 Then
            Gr12.DrawLine(Pens.Green, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 3 Then
            Gr12.DrawLine(Pens.Cyan, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 4 Then
            Gr12.DrawLine(Pens.Red, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 5 Then
            Gr12.DrawLine(Pens.Magenta, Xd1, Yd1, Xd2, Yd2)
        Else
            Gr12.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        End If
        ' Dividing by the same text-box value restores the base factor, which keeps the four
        ' groups' scales independent of one another.
        BunsiDir /= Scale5

        ' Origin for the second group: RadioButton8 puts it at zero and RadioButton7 at
        ' (Gjptawa5p, 0, 0); if neither is checked, the first group's origin stays in effect.
        If 図解析図.Instance.RadioButton8.Checked Then
            OrgX = 0#
            OrgY = 0#
            OrgZ = 0#
        End If
        If 図解析図.Instance.RadioButton7.Checked Then
            OrgX = Gjptawa5p
            OrgY = 0#
            OrgZ = 0#
        End If
        OrgXr = OrgX
        OrgYr = OrgY * Cos(AxisTilt) - OrgZ * Sin(AxisTilt)
        OrgZr = OrgY * Sin(AxisTilt) + OrgZ * Cos(AxisTilt)
        OrgU = OrgXr * Sin(AngleU) + OrgYr * Cos(AngleU)
        OrgV = (OrgXr * Cos(AngleU) - OrgYr * Sin(AngleU)) * Sin(AngleV) + OrgZr * Cos(AngleV)
        Xo2 = 80 * Bunsi
        Yo2 = Xo2
        Xo12 = 80 * Bunsi
        Yo12 = Xo12
        ' The second group draws the same tilted points as the first, only with its own origin
        ' choice and the scale from TextBox9.
        Scale9 = CDbl(図解析図.Instance.TextBox9.Text)
        BunsiDir = Scale9 * BunsiDir
        Xa1 = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Ya1 = CInt(Xo12 - BunsiDir * (P1Yr - OrgYr))
        Xa2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Ya2 = CInt(Xo12 - BunsiDir * (P2Yr - OrgYr) + BunsiDir * (P2Yr - P1Yr) * SegRatio)
        If Price = 0 Then
            Gr17.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 1 Then
            Gr17.DrawLine(Pens.Blue, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 2 Then
            Gr17.DrawLine(Pens.Green, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 3 Then
            Gr17.DrawLine(Pens.Cyan, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 4 Then
            Gr17.DrawLine(Pens.Red, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 5 Then
            Gr17.DrawLine(Pens.Magenta, Xa1, Ya1, Xa2, Ya2)
        Else
            Gr17.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        End If
        Xb1 = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Yb1 = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xb2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Yb2 = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr18.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 1 Then
            Gr18.DrawLine(Pens.Blue, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 2 Then
            Gr18.DrawLine(Pens.Green, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 3 Then
            Gr18.DrawLine(Pens.Cyan, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 4 Then
            Gr18.DrawLine(Pens.Red, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 5 Then
            Gr18.DrawLine(Pens.Magenta, Xb1, Yb1, Xb2, Yb2)
        Else
            Gr18.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        End If
        Xc1 = CInt(Yo2 + BunsiDir * (P1Yr - OrgYr))
        Yc1 = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xc2 = CInt(Yo2 + BunsiDir * (P2Yr - OrgYr) - BunsiDir * (P2Yr - P1Yr) * SegRatio)
        Yc2 = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr19.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 1 Then
            Gr19.DrawLine(Pens.Blue, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 2 Then
            Gr19.DrawLine(Pens.Green, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 3 Then
            Gr19.DrawLine(Pens.Cyan, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 4 Then
            Gr19.DrawLine(Pens.Red, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 5 Then
            Gr19.DrawLine(Pens.Magenta, Xc1, Yc1, Xc2, Yc2)
        Else
            Gr19.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        End If
        Xd1 = CInt(Yo2 + BunsiDir * (P1U - OrgU))
        Yd1 = CInt(Xo12 - BunsiDir * (P1V - OrgV))
        Xd2 = CInt(Yo2 + BunsiDir * (P2U - OrgU) - BunsiDir * (P2U - P1U) * SegRatio)
        Yd2 = CInt(Xo12 - BunsiDir * (P2V - OrgV) + BunsiDir * (P2V - P1V) * SegRatio)
        If Price = 0 Then
            Gr20.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 1 Then
            Gr20.DrawLine(Pens.Blue, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 2 Then
            Gr20.DrawLine(Pens.Green, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 3 Then
            Gr20.DrawLine(Pens.Cyan, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 4 Then
            Gr20.DrawLine(Pens.Red, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 5 Then
            Gr20.DrawLine(Pens.Magenta, Xd1, Yd1, Xd2, Yd2)
        Else
            Gr20.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        End If
        BunsiDir /= Scale9

        ' The third group always measures from the zero origin of the transformed frame.
        OrgX = 0#
        OrgY = 0#
        OrgZ = 0#
        OrgXr = OrgX
        OrgYr = OrgY * Cos(AxisTilt) - OrgZ * Sin(AxisTilt)
        OrgZr = OrgY * Sin(AxisTilt) + OrgZ * Cos(AxisTilt)
        OrgU = OrgXr * Sin(AngleU) + OrgYr * Cos(AngleU)
        OrgV = (OrgXr * Cos(AngleU) - OrgYr * Sin(AngleU)) * Sin(AngleV) + OrgZr * Cos(AngleV)
        Xo2 = 80 * Bunsi
        Yo2 = Xo2
        Xo12 = 80 * Bunsi
        Yo12 = Xo12
        ' Mirrored frame: X becomes Hz11 − X and (Y, Z) are reflected and turned by Gw1; for
        ' example, Hz11 = 50 and Xs1 = 10 give Q1X = 40, and Gw1 = 0 gives Q1Y = −Ys1 and Q1Z =
        ' Zs1.
        Q1X = -Xs1 + Hz11
        Q1Y = -Ys1 * Cos(Gw1) + Zs1 * Sin(Gw1)
        Q1Z = Ys1 * Sin(Gw1) + Zs1 * Cos(Gw1)
        Q2X = -Xs2 + Hz11
        Q2Y = -Ys2 * Cos(Gw1) + Zs2 * Sin(Gw1)
        Q2Z = Ys2 * Sin(Gw1) + Zs2 * Cos(Gw1)
        Dim Flag35#, Flag36#, Flag55#
        ' When Chosei is 10, 21 or 24 the radio buttons are left alone; otherwise the flags record
        ' which of RadioButton55, 36 and 35 are checked before the call below.
        If Chosei = 10 Or Chosei = 21 Or Chosei = 24 Then
        Else
            If 設定歯車設定.Instance.RadioButton55.Checked Then
                Flag55 = 1
            End If
            If 設定歯車設定.Instance.RadioButton36.Checked Then
                Flag36 = 1
            End If
            If 設定歯車設定.Instance.RadioButton35.Checked Then
                Flag35 = 1
            End If
            ' With RadioButton55 checked, the selection between RadioButton35 and RadioButton36 is
            ' switched to the other one, so 諸元設計 runs with that switched choice in place.
            If Flag55 = 1 And Flag36 = 1 Then
                設定歯車設定.Instance.RadioButton35.Checked = True
            End If
            If Flag55 = 1 And Flag35 = 1 Then
                設定歯車設定.Instance.RadioButton36.Checked = True
            End If
        End If
        ReDim DATA_F(60)
        ' 諸元設計 supplies the point (Sx, Sy, Sz), the distance Kd and the three angles AngA, AngB
        ' and AngC used to build the rotation below.
        DATA_F = 設計諸元設計.Instance.諸元設計()
        Sx = DATA_F(17)
        Sy = DATA_F(18)
        Sz = DATA_F(19)
        Kd = DATA_F(13)
        AngA = DATA_F(14)
        AngB = DATA_F(15)
        AngC = DATA_F(16)
        ' Switches RadioButton36 or RadioButton35 back, so after the call the form shows the same
        ' selection it had before.
        If Chosei = 10 Or Chosei = 21 Or Chosei = 24 Then
        Else
            If Flag55 = 1 And Flag36 = 1 Then
                設定歯車設定.Instance.RadioButton36.Checked = True
            End If
            If Flag55 = 1 And Flag35 = 1 Then
                設定歯車設定.Instance.RadioButton35.Checked = True
            End If
        End If
        '座標変換　方向余弦
        Dc11 = Cos(AngB)
        ' Direction cosines built from AngA, AngB and AngC; when all three angles are zero the
        ' matrix is the identity, for example Dc22 = 1·1·1 + 0 = 1 and Dc23 = 0.
        Dc12 = Cos(AngA) * Sin(AngB)
        Dc13 = -Sin(AngA) * Sin(AngB)
        Dc21 = -Sin(AngB) * Cos(AngC)
        Dc22 = Cos(AngA) * Cos(AngB) * Cos(AngC) + Sin(AngA) * Sin(AngC)
        Dc23 = -Sin(AngA) * Cos(AngB) * Cos(AngC) + Cos(AngA) * Sin(AngC)
        Dc31 = Sin(AngB) * Sin(AngC)
        Dc32 = -Cos(AngA) * Cos(AngB) * Sin(AngC) + Sin(AngA) * Cos(AngC)
        Dc33 = Sin(AngA) * Cos(AngB) * Sin(AngC) + Cos(AngA) * Cos(AngC)
        ' Distance from (Sx, Sy, Sz) to (0, 0, Kd); for example, Sx = 3, Sy = 0 and Sz − Kd = 4
        ' give 5.
        Gtawa10c = Sqrt(Sx ^ 2 + Sy ^ 2 + (Sz - Kd) ^ 2)
        ' With these offsets T = Dc·(Q − (0, 0, Kd)) − (Gtawa10c, 0, 0), because the third column
        ' of Dc times Kd is the rotated image of (0, 0, Kd); with the identity matrix this is
        ' simply T = (Qx − Gtawa10c, Qy, Qz − Kd).
        OffX = -(Dc13 * Kd + Gtawa10c)
        OffY = -Dc23 * Kd
        OffZ = -Dc33 * Kd
        T1X = Dc11 * Q1X + Dc12 * Q1Y + Dc13 * Q1Z + OffX
        T1Y = Dc21 * Q1X + Dc22 * Q1Y + Dc23 * Q1Z + OffY
        T1Z = Dc31 * Q1X + Dc32 * Q1Y + Dc33 * Q1Z + OffZ
        T2X = Dc11 * Q2X + Dc12 * Q2Y + Dc13 * Q2Z + OffX
        T2Y = Dc21 * Q2X + Dc22 * Q2Y + Dc23 * Q2Z + OffY
        T2Z = Dc31 * Q2X + Dc32 * Q2Y + Dc33 * Q2Z + OffZ
        P1Xr = T1X
        ' The rotated points get the same AxisTilt rotation as in the first two groups before
        ' being projected.
        P1Yr = T1Y * Cos(AxisTilt) - T1Z * Sin(AxisTilt)
        P1Zr = T1Y * Sin(AxisTilt) + T1Z * Cos(AxisTilt)
        P2Xr = T2X
        P2Yr = T2Y * Cos(AxisTilt) - T2Z * Sin(AxisTilt)
        P2Zr = T2Y * Sin(AxisTilt) + T2Z * Cos(AxisTilt)
        P1U = P1Xr * Sin(AngleU) + P1Yr * Cos(AngleU)
        P1V = (P1Xr * Cos(AngleU) - P1Yr * Sin(AngleU)) * Sin(AngleV) + P1Zr * Cos(AngleV)
        P2U = P2Xr * Sin(AngleU) + P2Yr * Cos(AngleU)
        P2V = (P2Xr * Cos(AngleU) - P2Yr * Sin(AngleU)) * Sin(AngleV) + P2Zr * Cos(AngleV)
        ' The third group uses the scale from TextBox3 and draws into picture boxes 5 to 8.
        Scale3 = CDbl(図解析図.Instance.TextBox3.Text)
        BunsiDir = Scale3 * BunsiDir
        Xa1 = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Ya1 = CInt(Xo12 - BunsiDir * (P1Yr - OrgYr))
        Xa2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Ya2 = CInt(Xo12 - BunsiDir * (P2Yr - OrgYr) + BunsiDir * (P2Yr - P1Yr) * SegRatio)
        If Price = 0 Then
            Gr5.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 1 Then
            Gr5.DrawLine(Pens.Blue, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 2 Then
            Gr5.DrawLine(Pens.Green, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 3 Then
            Gr5.DrawLine(Pens.Cyan, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 4 Then
            Gr5.DrawLine(Pens.Red, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 5 Then
            Gr5.DrawLine(Pens.Magenta, Xa1, Ya1, Xa2, Ya2)
        Else
            Gr5.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        End If
        Xb1 = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Yb1 = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xb2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Yb2 = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr6.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 1 Then
            Gr6.DrawLine(Pens.Blue, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 2 Then
            Gr6.DrawLine(Pens.Green, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 3 Then
            Gr6.DrawLine(Pens.Cyan, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 4 Then
            Gr6.DrawLine(Pens.Red, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 5 Then
            Gr6.DrawLine(Pens.Magenta, Xb1, Yb1, Xb2, Yb2)
        Else
            Gr6.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        End If
        Xc1 = CInt(Yo2 + BunsiDir * (P1Yr - OrgYr))
        Yc1 = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xc2 = CInt(Yo2 + BunsiDir * (P2Yr - OrgYr) - BunsiDir * (P2Yr - P1Yr) * SegRatio)
        Yc2 = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr7.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 1 Then
            Gr7.DrawLine(Pens.Blue, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 2 Then
            Gr7.DrawLine(Pens.Green, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 3 Then
            Gr7.DrawLine(Pens.Cyan, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 4 Then
            Gr7.DrawLine(Pens.Red, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 5 Then
            Gr7.DrawLine(Pens.Magenta, Xc1, Yc1, Xc2, Yc2)
        Else
            Gr7.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        End If
        Xd1 = CInt(Yo2 + BunsiDir * (P1U - OrgU))
        Yd1 = CInt(Xo12 - BunsiDir * (P1V - OrgV))
        Xd2 = CInt(Yo2 + BunsiDir * (P2U - OrgU) - BunsiDir * (P2U - P1U) * SegRatio)
        Yd2 = CInt(Xo12 - BunsiDir * (P2V - OrgV) + BunsiDir * (P2V - P1V) * SegRatio)
        If Price = 0 Then
            Gr8.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 1 Then
            Gr8.DrawLine(Pens.Blue, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 2 Then
            Gr8.DrawLine(Pens.Green, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 3 Then
            Gr8.DrawLine(Pens.Cyan, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 4 Then
            Gr8.DrawLine(Pens.Red, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 5 Then
            Gr8.DrawLine(Pens.Magenta, Xd1, Yd1, Xd2, Yd2)
        Else
            Gr8.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        End If
        BunsiDir /= Scale3

        ' Origin for the fourth group is given in the original frame and then mirrored:
        ' RadioButton1 maps Hz11 to 0, and RadioButton2 maps Gjptawa5p to Hz11 − Gjptawa5p; if
        ' neither is checked, the zero origin from the third group remains.
        If 図解析図.Instance.RadioButton1.Checked Then
            Org2X = Hz11
            Org2Y = 0#
            Org2Z = 0#
            OrgX = -Org2X + Hz11
            OrgY = -Org2Y * Cos(Gw1) + Org2Z * Sin(Gw1)
            OrgZ = Org2Y * Sin(Gw1) + Org2Z * Cos(Gw1)
        End If
        If 図解析図.Instance.RadioButton2.Checked Then
            Org2X = Gjptawa5p
            Org2Y = 0#
            Org2Z = 0#
            OrgX = -Org2X + Hz11
            OrgY = -Org2Y * Cos(Gw1) + Org2Z * Sin(Gw1)
            OrgZ = Org2Y * Sin(Gw1) + Org2Z * Cos(Gw1)
        End If
        OrgXr = OrgX
        OrgYr = OrgY * Cos(AxisTilt) - OrgZ * Sin(AxisTilt)
        OrgZr = OrgY * Sin(AxisTilt) + OrgZ * Cos(AxisTilt)
        OrgU = OrgXr * Sin(AngleU) + OrgYr * Cos(AngleU)
        OrgV = (OrgXr * Cos(AngleU) - OrgYr * Sin(AngleU)) * Sin(AngleV) + OrgZr * Cos(AngleV)
        Xo2 = 80 * Bunsi
        Yo2 = Xo2
        Xo12 = 80 * Bunsi
        Yo12 = Xo12
        ' The fourth group uses the mirrored points without the direction-cosine rotation or
        ' offset, so it differs from the third group only by that transform, its origin and its
        ' scale.
        T1X = -Xs1 + Hz11
        T1Y = -Ys1 * Cos(Gw1) + Zs1 * Sin(Gw1)
        T1Z = Ys1 * Sin(Gw1) + Zs1 * Cos(Gw1)
        T2X = -Xs2 + Hz11
        T2Y = -Ys2 * Cos(Gw1) + Zs2 * Sin(Gw1)
        T2Z = Ys2 * Sin(Gw1) + Zs2 * Cos(Gw1)
        P1Xr = T1X
        P1Yr = T1Y * Cos(AxisTilt) - T1Z * Sin(AxisTilt)
        P1Zr = T1Y * Sin(AxisTilt) + T1Z * Cos(AxisTilt)
        P2Xr = T2X
        P2Yr = T2Y * Cos(AxisTilt) - T2Z * Sin(AxisTilt)
        P2Zr = T2Y * Sin(AxisTilt) + T2Z * Cos(AxisTilt)
        P1U = P1Xr * Sin(AngleU) + P1Yr * Cos(AngleU)
        P1V = (P1Xr * Cos(AngleU) - P1Yr * Sin(AngleU)) * Sin(AngleV) + P1Zr * Cos(AngleV)
        P2U = P2Xr * Sin(AngleU) + P2Yr * Cos(AngleU)
        P2V = (P2Xr * Cos(AngleU) - P2Yr * Sin(AngleU)) * Sin(AngleV) + P2Zr * Cos(AngleV)
        ' The scale from TextBox1 applies to picture boxes 1 to 4.
        Scale1 = CDbl(図解析図.Instance.TextBox1.Text)
        BunsiDir = Scale1 * BunsiDir
        Xa1 = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Ya1 = CInt(Xo12 - BunsiDir * (P1Yr - OrgYr))
        Xa2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Ya2 = CInt(Xo12 - BunsiDir * (P2Yr - OrgYr) + BunsiDir * (P2Yr - P1Yr) * SegRatio)
        If Price = 0 Then
            Gr1.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 1 Then
            Gr1.DrawLine(Pens.Blue, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 2 Then
            Gr1.DrawLine(Pens.Green, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 3 Then
            Gr1.DrawLine(Pens.Cyan, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 4 Then
            Gr1.DrawLine(Pens.Red, Xa1, Ya1, Xa2, Ya2)
        ElseIf Price = 5 Then
            Gr1.DrawLine(Pens.Magenta, Xa1, Ya1, Xa2, Ya2)
        Else
            Gr1.DrawLine(Pens.Black, Xa1, Ya1, Xa2, Ya2)
        End If
        Xb1 = CInt(Xo2 + BunsiDir * (P1Xr - OrgXr))
        Yb1 = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xb2 = CInt(Xo2 + BunsiDir * (P2Xr - OrgXr) - BunsiDir * (P2Xr - P1Xr) * SegRatio)
        Yb2 = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr2.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 1 Then
            Gr2.DrawLine(Pens.Blue, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 2 Then
            Gr2.DrawLine(Pens.Green, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 3 Then
            Gr2.DrawLine(Pens.Cyan, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 4 Then
            Gr2.DrawLine(Pens.Red, Xb1, Yb1, Xb2, Yb2)
        ElseIf Price = 5 Then
            Gr2.DrawLine(Pens.Magenta, Xb1, Yb1, Xb2, Yb2)
        Else
            Gr2.DrawLine(Pens.Black, Xb1, Yb1, Xb2, Yb2)
        End If
        Xc1 = CInt(Yo2 + BunsiDir * (P1Yr - OrgYr))
        Yc1 = CInt(Yo12 - BunsiDir * (P1Zr - OrgZr))
        Xc2 = CInt(Yo2 + BunsiDir * (P2Yr - OrgYr) - BunsiDir * (P2Yr - P1Yr) * SegRatio)
        Yc2 = CInt(Yo12 - BunsiDir * (P2Zr - OrgZr) + BunsiDir * (P2Zr - P1Zr) * SegRatio)
        If Price = 0 Then
            Gr3.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 1 Then
            Gr3.DrawLine(Pens.Blue, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 2 Then
            Gr3.DrawLine(Pens.Green, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 3 Then
            Gr3.DrawLine(Pens.Cyan, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 4 Then
            Gr3.DrawLine(Pens.Red, Xc1, Yc1, Xc2, Yc2)
        ElseIf Price = 5 Then
            Gr3.DrawLine(Pens.Magenta, Xc1, Yc1, Xc2, Yc2)
        Else
            Gr3.DrawLine(Pens.Black, Xc1, Yc1, Xc2, Yc2)
        End If
        Xd1 = CInt(Yo2 + BunsiDir * (P1U - OrgU))
        Yd1 = CInt(Xo12 - BunsiDir * (P1V - OrgV))
        Xd2 = CInt(Yo2 + BunsiDir * (P2U - OrgU) - BunsiDir * (P2U - P1U) * SegRatio)
        Yd2 = CInt(Xo12 - BunsiDir * (P2V - OrgV) + BunsiDir * (P2V - P1V) * SegRatio)
        If Price = 0 Then
            Gr4.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 1 Then
            Gr4.DrawLine(Pens.Blue, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 2 Then
            Gr4.DrawLine(Pens.Green, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 3 Then
            Gr4.DrawLine(Pens.Cyan, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 4 Then
            Gr4.DrawLine(Pens.Red, Xd1, Yd1, Xd2, Yd2)
        ElseIf Price = 5 Then
            Gr4.DrawLine(Pens.Magenta, Xd1, Yd1, Xd2, Yd2)
        Else
            Gr4.DrawLine(Pens.Black, Xd1, Yd1, Xd2, Yd2)
        End If
        ' Restores the base factor once more, even though no group follows.
        BunsiDir /= Scale1

        ' Disposing releases the sixteen drawing surfaces; the lines already drawn stay in the
        ' picture-box images.
        Gr9.Dispose()
        Gr10.Dispose()
        Gr11.Dispose()
        Gr12.Dispose()
        Gr17.Dispose()
        Gr18.Dispose()
        Gr19.Dispose()
        Gr20.Dispose()
        Gr5.Dispose()
        Gr6.Dispose()
        Gr7.Dispose()
        Gr8.Dispose()
        Gr1.Dispose()
        Gr2.Dispose()
        Gr3.Dispose()
        Gr4.Dispose()
    End Sub

End Class
