' Draws a circle around one point, given in XEN, onto three sets of four PictureBox images. Each
' set has the same four views: XY, ZX and YZ pictures plus a fourth projection that uses the tilt
' angles tx and ty. Size, offsets and view angles come from the settings returned by
' ホーム.Instance.解析設定, 設定歯車設定.Instance.歯車設定, 座標基準 and 設計諸元設計.Instance.諸元設計. The first set
' (PictureBox1-4) is scaled by TextBox1 and the cage set (PictureBox13-16) by TextBox7. The third
' set (PictureBox5-8) first moves the point through a rotation built from rakaiX, thetaS and
' thetaGz, then scales it by TextBox3. When dxmm is 40, only PictureBox4 is drawn.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XEN must have at least 11 elements, because index 10 is read. Indices 0-2 hold the point, 3
    ''' holds the pixel factor theta, and 10 chooses the radius source.
    ''' </summary>
    Sub 円(ByVal XEN() As Double)

        Dim GearD As Double
        Dim GearL As Double
        Dim Gear_z As Double

        Dim CX As Integer
        Dim CY As Integer
        Dim cx1 As Integer
        Dim cy1 As Integer
        Dim cz0 As Integer
        Dim cz1 As Integer
        Dim r23 As Integer
        Dim r31 As Integer
        Dim hankei As Double

        Dim r_a As Double
        Dim theta_a As Double
        Dim beta_f As Double
        Dim stroke As Double
        Dim Dp_a As Double

        Dim samposu As Integer

        ' These assignments narrow Double to Single, so the point and theta lose precision before
        ' any drawing.
        Dim gx As Single = XEN(0)
        Dim gy As Single = XEN(1)
        Dim gz As Single = XEN(2)
        Dim theta As Single = XEN(3)
        Dim xenX As Single = XEN(4)
        Dim gzx As Single = XEN(10)

        ' Graphics.FromImage throws if a PictureBox has no Image, so all twelve boxes need a
        ' bitmap before this call. Drawing goes straight into those bitmaps.
        Dim g1 As Graphics = Graphics.FromImage(PictureBox1.Image)         'XY
        Dim g2 As Graphics = Graphics.FromImage(PictureBox2.Image)        'ZX
        Dim g3 As Graphics = Graphics.FromImage(PictureBox3.Image)        'YZ
        Dim g4 As Graphics = Graphics.FromImage(PictureBox4.Image)        'YZ

        Dim gc1 As Graphics = Graphics.FromImage(PictureBox13.Image)      'XY CAGE
        Dim gc2 As Graphics = Graphics.FromImage(PictureBox14.Image)      'ZX CAGE
        Dim gc3 As Graphics = Graphics.FromImage(PictureBox15.Image)      'YZ CAGE
        Dim gc4 As Graphics = Graphics.FromImage(PictureBox16.Image)      'YZ CAGE

        Dim g5 As Graphics = Graphics.FromImage(PictureBox5.Image)         'XY
        Dim g6 As Graphics = Graphics.FromImage(PictureBox6.Image)        'ZX
        Dim g7 As Graphics = Graphics.FromImage(PictureBox7.Image)        'YZ
        Dim g8 As Graphics = Graphics.FromImage(PictureBox8.Image)        'YZ

        ' Graphicsオブジェクトを作成
        ' Fontオブジェクトを作成する
        Dim stringFont As Font = New Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979
        Dim AZS() As Double
        ReDim AZS(60)
        ' The returned array replaces the ReDim'd one, so the only indices that exist are those
        ' the callee supplies.
        AZS = ホーム.Instance.解析設定()
        Dim dxmm As Double = AZS(5)

        Dim base() As Double
        ReDim base(60)
        base = 設定歯車設定.Instance.歯車設定()
        Dim SCALE = base(11)
        Dim ZSCALE = base(21)

        Dim CYL() As Double
        ReDim CYL(60)
        ' The values read here for x3, y3, x4 and y4 are overwritten below by 80 * dA before any
        ' use.
        CYL = 座標基準()
        Dim dA = CYL(25)
        Dim dk = CYL(1)

        Dim tx = CYL(18)
        Dim ty = CYL(19)
        Dim tt = CYL(21)

        Dim x3 As Double = CYL(26)
        Dim y3 As Double = CYL(27)
        Dim x4 As Double = CYL(28)
        Dim y4 As Double = CYL(29)

        '-----SCREW GEAR  各種寸法分----------------------------------------------------------------------

        Dim SEKKEI() As Double
        ReDim SEKKEI(300)
        SEKKEI = 設計諸元設計.Instance.諸元設計()
        Dim ds As Double = SEKKEI(11)
        Dim dk2 As Double = SEKKEI(1)
        Dim alpha2 As Double = SEKKEI(3)
        Dim alpha2x As Double = SEKKEI(4)
        Dim zh As Double = SEKKEI(12)
        Dim phi As Double = SEKKEI(13)
        Dim thetaS As Double = SEKKEI(14)
        Dim rakaiX As Double = SEKKEI(15)
        Dim thetaGz As Double = SEKKEI(16)
        Dim SX As Double = SEKKEI(17)
        Dim SY As Double = SEKKEI(18)
        Dim Zk As Double = SEKKEI(19)
        Dim DD As Double = SEKKEI(20)
        Dim de As Double = SEKKEI(2)

        GearD = SEKKEI(31)     '歯車直径
        r_a = SEKKEI(32)
        Gear_z = SEKKEI(33)
        theta_a = SEKKEI(34)
        beta_f = SEKKEI(35)
        Dp_a = SEKKEI(36)
        GearL = SEKKEI(37)     '歯幅L
        stroke = SEKKEI(38)    'ストローク

        Dim zx As Double = SEKKEI(41)
        Dim zy As Double = SEKKEI(42)
        Dim pgx As Double = SEKKEI(43)
        Dim pgy As Double = SEKKEI(44)
        Dim pgz As Double = SEKKEI(45)
        Dim dpgz As Double = SEKKEI(46)

        Dim alpha_0 As Double = SEKKEI(39)
        Dim beta_0 As Double = SEKKEI(40)

        Dim gamma_w1N As Double = SEKKEI(52)
        Dim gamma_w2N As Double = SEKKEI(53)
        Dim theta_00 As Double = SEKKEI(54)
        Dim sgmen_rN As Double = SEKKEI(55)

        Dim alphaw1_6 As Double = SEKKEI(58)
        Dim alphaw2_6 As Double = SEKKEI(59)
        Dim alphaw3_6 As Double = SEKKEI(60)
        Dim betaw1_6 As Double = SEKKEI(61)
        Dim betaw2_6 As Double = SEKKEI(62)
        Dim betaw3_6 As Double = SEKKEI(63)

        Dim gammaw1_6 As Double = SEKKEI(64)

        Dim gammaw2_6 As Double = SEKKEI(65)
        Dim gammaw3_6 As Double = SEKKEI(66)
        Dim PSGr As Double = SEKKEI(67)

        Dim XO1 As Double = SEKKEI(68)
        Dim YO1 As Double = SEKKEI(69)

        Dim YO2 As Double = SEKKEI(73)
        Dim ZO3 As Double = SEKKEI(71)
        Dim YO3 As Double = SEKKEI(72)
        Dim XO3 As Double = SEKKEI(56)
        Dim ZO4 As Double = SEKKEI(57)

        Dim So1 As Double = SEKKEI(77)
        Dim So31 As Double = SEKKEI(78)
        Dim SO32 As Double = SEKKEI(79)
        Dim So33 As Double = SEKKEI(80)
        Dim So4 As Double = SEKKEI(81)
        Dim So51 As Double = SEKKEI(82)
        Dim So52 As Double = SEKKEI(83)
        Dim So53 As Double = SEKKEI(84)
        Dim Zo1 As Double = SEKKEI(85)
        Dim Zo51 As Double = SEKKEI(86)
        Dim Zo52 As Double = SEKKEI(87)



        Dim XP0 As Double = SEKKEI(88)
        Dim YP0 As Double = SEKKEI(89)
        Dim ZP0 As Double = SEKKEI(90)


        Dim fX As Double = SEKKEI(91)
        Dim fY As Double = SEKKEI(92)

        '-----------------------------------------------------------------------
        'XY-----------------------------------------------------------------------
        Dim gyx As Double
        Dim gzzx As Double
        Dim gzzy As Double
        ' RadioButton1 and RadioButton2 choose the Y offset subtracted from the point: zero or SX.
        ' If neither is checked, gyx keeps its default of 0.
        If RadioButton1.Checked Then
            gyx = 0
            gzzx = 0
            gzzy = 0
        End If

        If RadioButton2.Checked Then
            gyx = SX
            gzzx = 0
            gzzy = 0
        End If
        Dim gy1 As Double
        gy1 = gyx
        Dim gz1 As Double
        ' gzzx and gzzy are always 0 in every branch, so gz1 and gy2 come out 0. Only gy1 carries
        ' an offset through the tt and tx rotations.
        gz1 = gzzx * Math.Cos(tt) - gzzy * Math.Sin(tt)
        Dim gy2 As Double
        gy2 = gzzx * Math.Sin(tt) + gzzy * Math.Cos(tt)
        Dim gx1 As Double
        gx1 = gy1 * Math.Sin(tx) + gz1 * Math.Cos(tx)

        Dim gz2 As Double
        gz2 = (gy1 * Math.Cos(tx) - gz1 * Math.Sin(tx)) * Math.Sin(ty) + gy2 * Math.Cos(ty)

        ' Each view is centred on a square origin of 80 * dA pixels. For example, dA = 2 puts the
        ' origin at (160, 160).
        x3 = 80 * dA

        y3 = x3

        x4 = 80 * dA

        y4 = x4

        Dim gxx As Double
        gxx = gx

        ' This rotates (gy, gz) by tt about X. The tx and ty mix below then gives the coordinates
        ' for the fourth, tilted view.
        Dim gyy2 As Double
        gyy2 = gy * Math.Cos(tt) - gz * Math.Sin(tt)
        Dim gzz2 As Double
        gzz2 = gy * Math.Sin(tt) + gz * Math.Cos(tt)
        Dim gxx1 As Double
        gxx1 = gxx * Math.Sin(tx) + gyy2 * Math.Cos(tx)

        Dim gzx2 As Double
        gzx2 = (gxx * Math.Cos(tx) - gyy2 * Math.Sin(tx)) * Math.Sin(ty) + gzz2 * Math.Cos(ty)

        ' The TextBox1 text converts implicitly to Double, which throws if it is not numeric. dk
        ' is scaled only while the first set is drawn.
        Dim bai As Double = Instance.TextBox1.Text
        dk = bai * dk

        ' When gzx is 1 the radius is fixed at dA; any other value makes it follow the scaled dk.
        If gzx = 1 Then
            hankei = dA
        Else
            hankei = dk
        End If

        ' samposu is the circle's diameter in pixels. It is computed once here and reused for the
        ' cage set and the PictureBox5-8 set.
        samposu = CInt(hankei * 2 * theta)
        ' With dxmm = 40 the XY, ZX and YZ pictures are skipped, but PictureBox4 below is still
        ' drawn.
        If dxmm = 40 Then
        Else
            ' The top-left corner is the centre minus hankei * theta, so the circle sits on the
            ' point. Y is subtracted because image rows grow downward. For example, x3 = 160, dk =
            ' 6, gxx = 1, gy1 = 0, hankei = 6 and theta = 0.5 give CX = CInt(160 + 6 - 3) = 163.
            CX = CInt(x3 + dk * (gxx - gy1) - hankei * theta)
            CY = CInt(x4 - dk * (gyy2 - gz1) - hankei * theta)

            g1.DrawEllipse(Pens.Black, CX, CY, samposu, samposu)


            cz0 = CInt(x3 + dk * (gxx - gy1) - hankei * theta)
            cz1 = CInt(y4 - dk * (gzz2 - gy2) - hankei * theta)
            g2.DrawEllipse(Pens.Black, cz0, cz1, samposu, samposu)


            cx1 = CInt(y3 + dk * (gyy2 - gz1) - hankei * theta)
            cy1 = CInt(y4 - dk * (gzz2 - gy2) - hankei * theta)
            g3.DrawEllipse(Pens.Black, cx1, cy1, samposu, samposu)
        End If

        ' The fourth view uses the tilted coordinates gxx1/gzx2 minus the tilted offset gx1/gz2.
        r23 = CInt(y3 + dk * (gxx1 - gx1) - hankei * theta)
        r31 = CInt(x4 - dk * (gzx2 - gz2) - hankei * theta)
        g4.DrawEllipse(Pens.Black, r23, r31, samposu, samposu)


        ' Dividing restores dk for the later sections, which assumes bai is nonzero.
        dk = dk / bai

        If dxmm = 40 Then
        Else
            ' RadioButton4 and RadioButton3 choose the cage offset. If neither is checked, gyx
            ' keeps the value chosen by RadioButton1/2.
            If RadioButton4.Checked Then
                gyx = 0
                gzzx = 0
                gzzy = 0
            End If


            If RadioButton3.Checked Then
                gyx = SX
                gzzx = 0
                gzzy = 0
            End If

            gy1 = gyx
            gz1 = gzzx * Math.Cos(tt) - gzzy * Math.Sin(tt)
            gy2 = gzzx * Math.Sin(tt) + gzzy * Math.Cos(tt)
            gx1 = gy1 * Math.Sin(tx) + gz1 * Math.Cos(tx)

            gz2 = (gy1 * Math.Cos(tx) - gz1 * Math.Sin(tx)) * Math.Sin(ty) + gy2 * Math.Cos(ty)

            x3 = 80 * dA

            y3 = x3

            x4 = 80 * dA

            y4 = x4

            ' CDbl throws on non-numeric text in TextBox7.
            Dim XP2 As Double = CDbl(Instance.TextBox7.Text)
            dk = XP2 * dk

            If gzx = 1 Then
                hankei = dA
            Else
                hankei = dk
            End If

            ' The point's rotated coordinates (gxx, gyy2, gzz2, gxx1, gzx2) are reused from the
            ' first set; only the offset and the scale change.
            CX = CInt(x3 + dk * (gxx - gy1) - hankei * theta)
            CY = CInt(x4 - dk * (gyy2 - gz1) - hankei * theta)
            gc1.DrawEllipse(Pens.Black, CX, CY, samposu, samposu)

            cz0 = CInt(x3 + dk * (gxx - gy1) - hankei * theta)
            cz1 = CInt(y4 - dk * (gzz2 - gy2) - hankei * theta)
            gc2.DrawEllipse(Pens.Black, cz0, cz1, samposu, samposu)

            cx1 = CInt(y3 + dk * (gyy2 - gz1) - hankei * theta)
            cy1 = CInt(y4 - dk * (gzz2 - gy2) - hankei * theta)
            gc3.DrawEllipse(Pens.Black, cx1, cy1, samposu, samposu)

            r23 = CInt(y3 + dk * (gxx1 - gx1) - hankei * theta)
            r31 = CInt(x4 - dk * (gzx2 - gz2) - hankei * theta)
            gc4.DrawEllipse(Pens.Black, r23, r31, samposu, samposu)


            ' dk is restored so the next section starts from the base value.
            dk = dk / XP2
        End If

        '-----基準球中心-----------------------------------------------------------------------

        If dxmm = 40 Then


        Else
            ' The PictureBox5-8 set uses no offset, so gy1, gz1, gx1 and gz2 all become 0.
            gyx = 0
            gzzx = 0
            gzzy = 0

            gy1 = gyx
            gz1 = gzzx * Math.Cos(tt) - gzzy * Math.Sin(tt)
            gy2 = gzzx * Math.Sin(tt) + gzzy * Math.Cos(tt)
            gx1 = gy1 * Math.Sin(tx) + gz1 * Math.Cos(tx)

            gz2 = (gy1 * Math.Cos(tx) - gz1 * Math.Sin(tx)) * Math.Sin(ty) + gy2 * Math.Cos(ty)

            x3 = 80 * dA

            y3 = x3

            x4 = 80 * dA

            y4 = x4

            '----ｵｲﾗｰません
            alphaw1_6 = Math.Cos(rakaiX)
            ' Together with alphaw1_6 above, these nine values form a rotation from the angles
            ' rakaiX, thetaS and thetaGz. They overwrite the SEKKEI values read earlier. For
            ' example, with all three angles at 0 the alpha, beta and gamma rows become (1,0,0),
            ' (0,1,0) and (0,0,1).
            alphaw2_6 = Math.Cos(thetaS) * Math.Sin(rakaiX)
            alphaw3_6 = -Math.Sin(thetaS) * Math.Sin(rakaiX)

            betaw1_6 = -Math.Sin(rakaiX) * Math.Cos(thetaGz)
            betaw2_6 = Math.Cos(thetaS) * Math.Cos(rakaiX) * Math.Cos(thetaGz) + Math.Sin(thetaS) * Math.Sin(thetaGz)
            betaw3_6 = -Math.Sin(thetaS) * Math.Cos(rakaiX) * Math.Cos(thetaGz) + Math.Cos(thetaS) * Math.Sin(thetaGz)

            gammaw1_6 = Math.Sin(rakaiX) * Math.Sin(thetaGz)
            gammaw2_6 = -Math.Cos(thetaS) * Math.Cos(rakaiX) * Math.Sin(thetaGz) + Math.Sin(thetaS) * Math.Cos(thetaGz)
            gammaw3_6 = Math.Sin(thetaS) * Math.Cos(rakaiX) * Math.Sin(thetaGz) + Math.Cos(thetaS) * Math.Cos(thetaGz)

            Dim xx1 As Double
            Dim yx1 As Double
            Dim zx1 As Double


            ' ZO3 is recomputed as the length of (SX, SY, Zk - phi), replacing SEKKEI(71).
            ZO3 = Math.Sqrt((SX ^ 2 + SY ^ 2 + (Zk - phi) ^ 2))

            ' The translation is minus phi times the matrix's third column, with a further -ZO3 on
            ' X. With the identity matrix this moves the point by -ZO3 in X and -phi in Z.
            xx1 = -(alphaw3_6 * phi + ZO3)
            yx1 = -betaw3_6 * phi
            zx1 = -gammaw3_6 * phi

            '----ｵｲﾗｰません
            '----24.11n
            Dim tx1 As Double = alphaw1_6 * gx + alphaw2_6 * gy + alphaw3_6 * gz + xx1
            ' The point is multiplied row by row by the matrix and then translated. The result
            ' goes through the same tt/tx/ty view rotation used by the first set.
            Dim ty1 As Double = betaw1_6 * gx + betaw2_6 * gy + betaw3_6 * gz + yx1
            Dim tz1 As Double = gammaw1_6 * gx + gammaw2_6 * gy + gammaw3_6 * gz + zx1

            gxx = tx1
            gyy2 = ty1 * Math.Cos(tt) - tz1 * Math.Sin(tt)
            gzz2 = ty1 * Math.Sin(tt) + tz1 * Math.Cos(tt)

            gxx1 = gxx * Math.Sin(tx) + gyy2 * Math.Cos(tx)
            gzx2 = (gxx * Math.Cos(tx) - gyy2 * Math.Sin(tx)) * Math.Sin(ty) + gzz2 * Math.Cos(ty)
            '----24.11n

            Dim XP3 As Double = CDbl(Instance.TextBox3.Text)
            ' TextBox3 gives this set's scale. Non-numeric text throws in CDbl.
            dk = XP3 * dk

            If gzx = 1 Then
                hankei = dA
            Else
                hankei = dk
            End If

            ' The same four placements as the first set are used here, applied to the transformed
            ' point.
            CX = CInt(x3 + dk * (gxx - gy1) - hankei * theta)
            CY = CInt(x4 - dk * (gyy2 - gz1) - hankei * theta)
            g5.DrawEllipse(Pens.Black, CX, CY, samposu, samposu)

            cz0 = CInt(x3 + dk * (gxx - gy1) - hankei * theta)
            cz1 = CInt(y4 - dk * (gzz2 - gy2) - hankei * theta)
            g6.DrawEllipse(Pens.Black, cz0, cz1, samposu, samposu)

            cx1 = CInt(y3 + dk * (gyy2 - gz1) - hankei * theta)
            cy1 = CInt(y4 - dk * (gzz2 - gy2) - hankei * theta)
            g7.DrawEllipse(Pens.Black, cx1, cy1, samposu, samposu)

            r23 = CInt(y3 + dk * (gxx1 - gx1) - hankei * theta)
            r31 = CInt(x4 - dk * (gzx2 - gz2) - hankei * theta)
            g8.DrawEllipse(Pens.Black, r23, r31, samposu, samposu)

            ' dk is restored after this set's scaling, which assumes XP3 is nonzero.
            dk = dk / XP3
        End If

        ' Each Graphics from FromImage holds resources until disposed. The circles already drawn
        ' stay in the bitmaps.
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()

        gc1.Dispose()
        gc2.Dispose()
        gc3.Dispose()
        gc4.Dispose()

        g5.Dispose()
        g6.Dispose()
        g7.Dispose()
        g8.Dispose()

        stringFont.Dispose()
    End Sub


End Class
