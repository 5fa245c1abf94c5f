' Draws one segment into sixteen picture-box bitmaps, each showing the same input points from a
' different frame and view, and in mesh mode 40 also fills one quadrilateral. 線画 unpacks four 3D
' points, a trim fraction and a colour code from its array, reads projection angles, centre and
' scale from 座標基準, and reads gear values from 設計諸元設計.Instance.諸元設計. It then runs up to four blocks
' in order: each picks an origin, turns the origin and the points about the X axis by Ttha, maps
' them to pixels around a centre of L*80, and draws X-Y, X-Z and Y-Z views plus an oblique view.
' The scale emy is multiplied by a text-box factor at the start of each block and divided back at
' its end, so every block starts from the value 座標基準 returned. When the mesh setting is 40 only
' PictureBox4 is drawn, with the filled face; otherwise all sixteen get a line.
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    '線画
    '************************************************************************************************
    Public Sub 線画(ByVal XSEN() As Double)
        ' Indices 0-2 and 3-5 are the segment's two end points, and 10-12 and 13-15 are two more
        ' points that only the mesh-mode-40 face uses; since index 15 is read, XSEN needs at least
        ' 16 entries.
        Dim Xs1 As Single = XSEN(0)
        Dim Ys1 As Single = XSEN(1)
        Dim Zs1 As Single = XSEN(2)
        Dim Xs2 As Single = XSEN(3)
        Dim Ys2 As Single = XSEN(4)
        Dim Zs2 As Single = XSEN(5)
        Dim Xs3 As Single = XSEN(10)
        Dim Ys3 As Single = XSEN(11)
        Dim Zs3 As Single = XSEN(12)
        Dim Xs4 As Single = XSEN(13)
        Dim Ys4 As Single = XSEN(14)
        Dim Zs4 As Single = XSEN(15)
        ' ThW trims the drawn end to p2 - (p2 - p1)*ThW, so 0 draws the full segment, 1 collapses
        ' it onto p1, and 0.25 stops it three quarters of the way along. C_N picks the pen colour.
        Dim ThW As Single = XSEN(6)
        Dim C_N As Single = XSEN(7)

        ' Each Graphics draws straight into the bitmap held by its picture box, so every Image
        ' must already be set; all sixteen are disposed together at the end.
        Dim g1 As Graphics = Graphics.FromImage(PictureBox1.Image)
        Dim g2 As Graphics = Graphics.FromImage(PictureBox2.Image)
        Dim g3 As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim g4 As Graphics = Graphics.FromImage(PictureBox4.Image)
        Dim g13 As Graphics = Graphics.FromImage(PictureBox13.Image)
        Dim g14 As Graphics = Graphics.FromImage(PictureBox14.Image)
        Dim g15 As Graphics = Graphics.FromImage(PictureBox15.Image)
        Dim g16 As Graphics = Graphics.FromImage(PictureBox16.Image)
        Dim g5 As Graphics = Graphics.FromImage(PictureBox5.Image)
        Dim g6 As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim g7 As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim g8 As Graphics = Graphics.FromImage(PictureBox8.Image)
        Dim g9 As Graphics = Graphics.FromImage(PictureBox9.Image)
        Dim g10 As Graphics = Graphics.FromImage(PictureBox10.Image)
        Dim g11 As Graphics = Graphics.FromImage(PictureBox11.Image)
        Dim g12 As Graphics = Graphics.FromImage(PictureBox12.Image)

        Dim Xn0, Yn0, Zn0, Xn1na, Yn1na, Zn1na, dx0a, dy0a As Double
        Dim Xm0, Ym0, Zm0 As Double
        Dim dx11a, dy11a, dz11a, dx21a, dy21a, dz21a, dx31a, dy31a, dz31a, dx41a, dy41a, dz41a As Double
        Dim dx1a, dy1a, dx2a, dy2a, dx3a, dy3a, dx4a, dy4a As Double
        Dim Xg1, Yg1, Zg1, Xg2, Yg2, Zg2, TrX, [TrY], TrZ As Double
        Dim Sc1, Sc3, Sc5, Sc7 As Double
        ' Pixel positions are Integer, so each one passes through CInt, which rounds to the
        ' nearest whole number with halves going to even; c marks the segment start and a the
        ' trimmed end.
        Dim Xc1, Yc1, Xa1, Ya1, Xc2, Yc2, Xa2, Ya2, Xc3, Yc3, Xa3, Ya3 As Integer
        Dim Xc4, Yc4, Xa4, Ya4, Xb4, Yb4, Xd4, Yd4 As Integer

        Dim Pi As Double = 3.14159265358979

        Dim SB() As Double
        ReDim SB(60) : SB = ホーム.Instance.解析設定()

        ' The mesh setting decides between line-only drawing in all views and the single oblique
        ' view with a filled face.
        Dim MEN As Double = SB(5) 'メッシュ

        Dim S() As Double
        ReDim S(60) : S = 設定歯車設定.Instance.歯車設定()

        Dim BR As Double = S(21) 'ギヤブランク幅

        Dim X() As Double
        Dim L, emy, tha, sthg, Ttha, sx1a, sy1a, sx2a, sy2a As Double
        ' 座標基準 supplies the projection inputs: Ttha turns about the X axis, tha and sthg drive the
        ' oblique view, emy is the base pixels-per-unit scale and L sets the view centre.
        ReDim X(60) : X = 座標基準()

        L = X(25)
        emy = X(1)
        tha = X(18)
        sthg = X(19)
        Ttha = X(21)
        sx1a = X(26)
        sy1a = X(27)
        sx2a = X(28)
        sy2a = X(29)

        Dim Y() As Double
        Dim AC, bt, alpn, alpt, gam, alp, bet0, gam0, ddm0, ddb, be, ThP, rg As Double
        Dim In31, SC, km1, km2, Fn, Fso, aAC, bAC, RL, RU, RT, RS, RTX, RSX, b3, b4 As Double
        Dim dbm1, dbm2, db1, db2, a0, b0, c0, d0, gamn0, gamc0, gamnc0, gamc01, gamnc01, bet01, QN, Xm1, ThF As Double
        Dim dfa, tha1N, Al0, Al01, bed, Xn1, RHCR1, dXm1, dXn1, RCRTc, RHCR2, dRCRc, dRHCR2 As Double
        Dim dlTs, psilsa, DX1, RO, dllSn, dTSn, dpsils As Double
        ' AC and bt feed the fourth block's frame map, while ddm0, ddb, be, alp, epa0, bet0 and
        ' gam0 feed the third block's rotation and offset; ddm0 is also an origin choice in the
        ' first, second and fourth blocks.
        ReDim Y(300) : Y = 設計諸元設計.Instance.諸元設計()

        AC = Y(11)
        bt = Y(1)
        alpn = Y(3)
        alpt = Y(4)
        gam = Y(12)
        alp = Y(13)
        bet0 = Y(14)
        Dim epa0 As Double = Y(15)
        gam0 = Y(16)
        ddm0 = Y(17)
        ddb = Y(18)
        be = Y(19)
        ThP = Y(20)
        rg = Y(2)
        In31 = Y(31)
        SC = Y(32)
        km1 = Y(33)
        km2 = Y(34)
        Fn = Y(35)
        Fso = Y(36)
        aAC = Y(37)
        bAC = Y(38)
        RL = Y(41)
        RU = Y(42)
        RT = Y(43)
        RS = Y(44)
        RTX = Y(45)
        RSX = Y(46)
        b3 = Y(39)
        b4 = Y(40)
        dbm1 = Y(52)
        dbm2 = Y(53)
        db1 = Y(54)
        db2 = Y(55)
        a0 = Y(58)
        b0 = Y(59)
        c0 = Y(60)
        d0 = Y(61)
        gamn0 = Y(62)
        gamc0 = Y(63)
        gamnc0 = Y(64)
        gamc01 = Y(65)
        gamnc01 = Y(66)
        bet01 = Y(67)
        QN = Y(68)
        Xm1 = Y(69)

        ThF = Y(73)

        dfa = Y(71)
        tha1N = Y(72)
        Al0 = Y(56)
        Al01 = Y(57)
        bed = Y(77)
        Xn1 = Y(78)
        RHCR1 = Y(79)
        dXm1 = Y(80)
        dXn1 = Y(81)
        RCRTc = Y(82)
        RHCR2 = Y(83)
        dRCRc = Y(84)
        dRHCR2 = Y(85)
        dlTs = Y(86)
        psilsa = Y(87)
        DX1 = Y(88)
        RO = Y(89)

        dllSn = Y(90)
        dTSn = Y(91)
        dpsils = Y(92)

        ' RadioButton1 centres the first views on the frame origin and RadioButton2 on (ddm0, 0,
        ' 0); if neither is checked, Xn0, Yn0 and Zn0 keep their default of zero.
        If RadioButton1.Checked = True Then
            Xn0 = 0 : Yn0 = 0 : Zn0 = 0
        End If

        If RadioButton2.Checked = True Then
            Xn0 = ddm0 : Yn0 = 0 : Zn0 = 0
        End If

        ' The origin gets the same X-axis turn by Ttha as the points so the views stay centred on
        ' it: y' = y cos Ttha - z sin Ttha, z' = y sin Ttha + z cos Ttha.
        Xn1na = Xn0
        Yn1na = Yn0 * Math.Cos(Ttha) - Zn0 * Math.Sin(Ttha)
        Zn1na = Yn0 * Math.Sin(Ttha) + Zn0 * Math.Cos(Ttha)

        ' Oblique projection of the origin, which is subtracted from every point in the fourth
        ' view of each block: horizontal = x sin tha + y cos tha, vertical = (x cos tha - y sin
        ' tha) sin sthg + z cos sthg.
        dx0a = Xn1na * Math.Sin(tha) + Yn1na * Math.Cos(tha)
        dy0a = (Xn1na * Math.Cos(tha) - Yn1na * Math.Sin(tha)) * Math.Sin(sthg) + Zn1na * Math.Cos(sthg)

        ' Every view uses one centre pixel, L*80, on both axes; for example L = 2 centres at (160,
        ' 160).
        sx1a = L * 80 : sy1a = sx1a : sx2a = L * 80 : sy2a = sx2a

        ' All four input points are turned here. The second block reuses these results unchanged,
        ' while the third and fourth blocks recompute points 1 and 2 in their own frames.
        dx11a = Xs1
        dy11a = Ys1 * Math.Cos(Ttha) - Zs1 * Math.Sin(Ttha)
        dz11a = Ys1 * Math.Sin(Ttha) + Zs1 * Math.Cos(Ttha)
        dx21a = Xs2
        dy21a = Ys2 * Math.Cos(Ttha) - Zs2 * Math.Sin(Ttha)
        dz21a = Ys2 * Math.Sin(Ttha) + Zs2 * Math.Cos(Ttha)
        dx31a = Xs3
        dy31a = Ys3 * Math.Cos(Ttha) - Zs3 * Math.Sin(Ttha)
        dz31a = Ys3 * Math.Sin(Ttha) + Zs3 * Math.Cos(Ttha)
        dx41a = Xs4
        dy41a = Ys4 * Math.Cos(Ttha) - Zs4 * Math.Sin(Ttha)
        dz41a = Ys4 * Math.Sin(Ttha) + Zs4 * Math.Cos(Ttha)

        ' The trailing numbers mark which point each pair projects; the pairs for points 3 and 4
        ' feed only the filled face.
        dx1a = dx11a * Math.Sin(tha) + dy11a * Math.Cos(tha) '1
        dy1a = (dx11a * Math.Cos(tha) - dy11a * Math.Sin(tha)) * Math.Sin(sthg) + dz11a * Math.Cos(sthg)
        dx2a = dx21a * Math.Sin(tha) + dy21a * Math.Cos(tha) '2
        dy2a = (dx21a * Math.Cos(tha) - dy21a * Math.Sin(tha)) * Math.Sin(sthg) + dz21a * Math.Cos(sthg)
        dx3a = dx31a * Math.Sin(tha) + dy31a * Math.Cos(tha) '3
        dy3a = (dx31a * Math.Cos(tha) - dy31a * Math.Sin(tha)) * Math.Sin(sthg) + dz31a * Math.Cos(sthg)
        dx4a = dx41a * Math.Sin(tha) + dy41a * Math.Cos(tha) '4
        dy4a = (dx41a * Math.Cos(tha) - dy41a * Math.Sin(tha)) * Math.Sin(sthg) + dz41a * Math.Cos(sthg)

        ' CDbl throws if the text box does not hold a number. The factor is divided back out after
        ' the face is drawn, so it scales only the first block.
        Sc1 = CDbl(Instance.TextBox1.Text)
        emy = Sc1 * emy

        ' Mesh mode 40 skips these three views here and also skips the three later blocks
        ' entirely.
        If MEN = 40 Then
        Else
            ' Pixel x = centre + emy*(x - origin x) and pixel y = centre - emy*(y - origin y); the
            ' minus turns the upward axis into downward screen rows. Example: centre 160, emy 10,
            ' an x offset of 3 gives 190 and a y offset of 2 gives 140.
            Xc1 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc1 = CInt(sx2a - emy * (dy11a - Yn1na))
            ' The end point is pulled back toward point 1 by the fraction ThW, the same rule every
            ' view applies.
            Xa1 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya1 = CInt(sx2a - emy * (dy21a - Yn1na) + emy * (dy21a - dy11a) * ThW)

            '線
            If C_N = 0 Then
                ' The colour codes are 0 black, 1 blue, 2 green, 3 cyan, 4 red and 5 magenta, and
                ' any other value falls back to black; the same chain repeats for every view
                ' below.
                g1.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 1 Then
                g1.DrawLine(Pens.Blue, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 2 Then
                g1.DrawLine(Pens.Green, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 3 Then
                g1.DrawLine(Pens.Cyan, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 4 Then
                g1.DrawLine(Pens.Red, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 5 Then
                g1.DrawLine(Pens.Magenta, Xc1, Yc1, Xa1, Ya1)
            Else
                g1.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            End If

            ' This is the X-Z view: the horizontal axis is the same as in the view above, and the
            ' vertical axis comes from the turned Z.
            Xc2 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc2 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa2 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya2 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g2.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 1 Then
                g2.DrawLine(Pens.Blue, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 2 Then
                g2.DrawLine(Pens.Green, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 3 Then
                g2.DrawLine(Pens.Cyan, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 4 Then
                g2.DrawLine(Pens.Red, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 5 Then
                g2.DrawLine(Pens.Magenta, Xc2, Yc2, Xa2, Ya2)
            Else
                g2.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            End If

            ' This is the Y-Z view: the turned Y becomes horizontal, so the view looks along the X
            ' axis.
            Xc3 = CInt(sy1a + emy * (dy11a - Yn1na))
            Yc3 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa3 = CInt(sy1a + emy * (dy21a - Yn1na) - emy * (dy21a - dy11a) * ThW)
            Ya3 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g3.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 1 Then
                g3.DrawLine(Pens.Blue, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 2 Then
                g3.DrawLine(Pens.Green, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 3 Then
                g3.DrawLine(Pens.Cyan, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 4 Then
                g3.DrawLine(Pens.Red, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 5 Then
                g3.DrawLine(Pens.Magenta, Xc3, Yc3, Xa3, Ya3)
            Else
                g3.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            End If
        End If

        ' This oblique view is drawn in every mesh mode. Xb4/Yb4 is point 3 untrimmed and Xd4/Yd4
        ' is point 4 pulled toward point 1 by ThW; only the face below uses them.
        Xc4 = CInt(sy1a + emy * (dx1a - dx0a))
        Yc4 = CInt(sx2a - emy * (dy1a - dy0a))
        Xa4 = CInt(sy1a + emy * (dx2a - dx0a) - emy * (dx2a - dx1a) * ThW)
        Ya4 = CInt(sx2a - emy * (dy2a - dy0a) + emy * (dy2a - dy1a) * ThW)
        Xb4 = CInt(sy1a + emy * (dx3a - dx0a))
        Yb4 = CInt(sx2a - emy * (dy3a - dy0a))
        Xd4 = CInt(sy1a + emy * (dx4a - dx0a) - emy * (dx4a - dx1a) * ThW)
        Yd4 = CInt(sx2a - emy * (dy4a - dy0a) + emy * (dy4a - dy1a) * ThW)

        '線
        If C_N = 0 Then
            g4.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
        ElseIf C_N = 1 Then
            g4.DrawLine(Pens.Blue, Xc4, Yc4, Xa4, Ya4)
        ElseIf C_N = 2 Then
            g4.DrawLine(Pens.Green, Xc4, Yc4, Xa4, Ya4)
        ElseIf C_N = 3 Then
            g4.DrawLine(Pens.Cyan, Xc4, Yc4, Xa4, Ya4)
        ElseIf C_N = 4 Then
            g4.DrawLine(Pens.Red, Xc4, Yc4, Xa4, Ya4)
        ElseIf C_N = 5 Then
            g4.DrawLine(Pens.Magenta, Xc4, Yc4, Xa4, Ya4)
        Else
            g4.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
        End If

        Dim mendraw1 As SolidBrush
        Dim scol1, scol2, scol3 As Double
        Dim MencutP1 As Point()
        ' In mesh mode 40 the quadrilateral p1, trimmed p2, trimmed p4, p3 is filled over the
        ' line. Each RGB channel is 255 times the absolute component of point 1 divided by its
        ' length; for example, point (3, 0, 4) has length 5 and gives RGB (153, 0, 204).
        Select Case MEN
            Case 40
                MencutP1 = New Point() {New Point(Xc4, Yc4), New Point(Xa4, Ya4), New Point(Xd4, Yd4), New Point(Xb4, Yb4)}
                scol1 = 255 * Math.Abs(Xs1) / Math.Sqrt((Xs1 ^ 2) + (Ys1 ^ 2) + (Zs1 ^ 2))
                scol2 = 255 * Math.Abs(Ys1) / Math.Sqrt((Xs1 ^ 2) + (Ys1 ^ 2) + (Zs1 ^ 2))
                scol3 = 255 * Math.Abs(Zs1) / Math.Sqrt((Xs1 ^ 2) + (Ys1 ^ 2) + (Zs1 ^ 2))
                mendraw1 = New SolidBrush(Color.FromArgb(255, CInt(scol1), CInt(scol2), CInt(scol3)))
                g4.FillPolygon(mendraw1, MencutP1, Drawing2D.FillMode.Winding)
                ' The brush is made on each call and released here, while the stock Pens used for
                ' lines are shared and are not disposed.
                mendraw1.Dispose()
        End Select

        ' Restores the base scale, so the next block multiplies its own factor into the value from
        ' 座標基準 rather than into Sc1 times that value.
        emy = emy / Sc1

        '******************************************************************************************************
        If MEN = 40 Then
        Else
            ' The second block draws to PictureBox13-16 with the TextBox7 factor. RadioButton4
            ' picks the frame origin and RadioButton3 picks (ddm0, 0, 0); if neither is checked,
            ' the origin chosen in the first block is kept.
            If RadioButton4.Checked = True Then
                Xn0 = 0 : Yn0 = 0 : Zn0 = 0
            End If

            If RadioButton3.Checked = True Then
                Xn0 = ddm0 : Yn0 = 0 : Zn0 = 0
            End If

            Xn1na = Xn0
            Yn1na = Yn0 * Math.Cos(Ttha) - Zn0 * Math.Sin(Ttha)
            Zn1na = Yn0 * Math.Sin(Ttha) + Zn0 * Math.Cos(Ttha)

            dx0a = Xn1na * Math.Sin(tha) + Yn1na * Math.Cos(tha)
            dy0a = (Xn1na * Math.Cos(tha) - Yn1na * Math.Sin(tha)) * Math.Sin(sthg) + Zn1na * Math.Cos(sthg)

            sx1a = L * 80 : sy1a = sx1a : sx2a = L * 80 : sy2a = sx2a

            Sc7 = CDbl(Instance.TextBox7.Text)
            emy = Sc7 * emy

            ' The points turned in the first block are still held in dx11a..dz21a and dx1a..dy2a,
            ' so these views differ from the first ones only in origin and scale.
            Xc1 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc1 = CInt(sx2a - emy * (dy11a - Yn1na))
            Xa1 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya1 = CInt(sx2a - emy * (dy21a - Yn1na) + emy * (dy21a - dy11a) * ThW)

            '線
            If C_N = 0 Then
                g13.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 1 Then
                g13.DrawLine(Pens.Blue, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 2 Then
                g13.DrawLine(Pens.Green, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 3 Then
                g13.DrawLine(Pens.Cyan, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 4 Then
                g13.DrawLine(Pens.Red, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 5 Then
                g13.DrawLine(Pens.Magenta, Xc1, Yc1, Xa1, Ya1)
            Else
                g13.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            End If

            Xc2 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc2 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa2 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya2 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g14.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 1 Then
                g14.DrawLine(Pens.Blue, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 2 Then
                g14.DrawLine(Pens.Green, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 3 Then
                g14.DrawLine(Pens.Cyan, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 4 Then
                g14.DrawLine(Pens.Red, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 5 Then
                g14.DrawLine(Pens.Magenta, Xc2, Yc2, Xa2, Ya2)
            Else
                g14.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            End If

            Xc3 = CInt(sy1a + emy * (dy11a - Yn1na))
            Yc3 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa3 = CInt(sy1a + emy * (dy21a - Yn1na) - emy * (dy21a - dy11a) * ThW)
            Ya3 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g15.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 1 Then
                g15.DrawLine(Pens.Blue, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 2 Then
                g15.DrawLine(Pens.Green, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 3 Then
                g15.DrawLine(Pens.Cyan, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 4 Then
                g15.DrawLine(Pens.Red, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 5 Then
                g15.DrawLine(Pens.Magenta, Xc3, Yc3, Xa3, Ya3)
            Else
                g15.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            End If

            ' Only the segment is drawn in this oblique view; no face is filled in this block or
            ' in the later ones.
            Xc4 = CInt(sy1a + emy * (dx1a - dx0a))
            Yc4 = CInt(sx2a - emy * (dy1a - dy0a))
            Xa4 = CInt(sy1a + emy * (dx2a - dx0a) - emy * (dx2a - dx1a) * ThW)
            Ya4 = CInt(sx2a - emy * (dy2a - dy0a) + emy * (dy2a - dy1a) * ThW)

            '線
            If C_N = 0 Then
                g16.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 1 Then
                g16.DrawLine(Pens.Blue, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 2 Then
                g16.DrawLine(Pens.Green, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 3 Then
                g16.DrawLine(Pens.Cyan, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 4 Then
                g16.DrawLine(Pens.Red, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 5 Then
                g16.DrawLine(Pens.Magenta, Xc4, Yc4, Xa4, Ya4)
            Else
                g16.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
            End If

            ' Removes the TextBox7 factor before the third block applies TextBox3's.
            emy = emy / Sc7
        End If

        '******************************************************************************************************
        If MEN = 40 Then
        Else
            ' The third block draws to PictureBox5-8 with the TextBox3 factor and is always
            ' centred on the zero origin of its own frame.
            Xn0 = 0 : Yn0 = 0 : Zn0 = 0

            Xn1na = Xn0
            Yn1na = Yn0 * Math.Cos(Ttha) - Zn0 * Math.Sin(Ttha)
            Zn1na = Yn0 * Math.Sin(Ttha) + Zn0 * Math.Cos(Ttha)

            dx0a = Xn1na * Math.Sin(tha) + Yn1na * Math.Cos(tha)
            dy0a = (Xn1na * Math.Cos(tha) - Yn1na * Math.Sin(tha)) * Math.Sin(sthg) + Zn1na * Math.Cos(sthg)

            sx1a = L * 80 : sy1a = sx1a : sx2a = L * 80 : sy2a = sx2a

            ' This rotation matrix is built from epa0, bet0 and gam0 with rows (a0, b0, c0), (d0,
            ' gamn0, gamc0) and (gamnc0, gamc01, gamnc01); these values replace the ones read from
            ' the design array.
            a0 = Math.Cos(epa0)
            b0 = Math.Cos(bet0) * Math.Sin(epa0)
            c0 = -Math.Sin(bet0) * Math.Sin(epa0)
            d0 = -Math.Sin(epa0) * Math.Cos(gam0)
            gamn0 = Math.Cos(bet0) * Math.Cos(epa0) * Math.Cos(gam0) + Math.Sin(bet0) * Math.Sin(gam0)
            gamc0 = -Math.Sin(bet0) * Math.Cos(epa0) * Math.Cos(gam0) + Math.Cos(bet0) * Math.Sin(gam0)
            gamnc0 = Math.Sin(epa0) * Math.Sin(gam0)
            gamc01 = -Math.Cos(bet0) * Math.Cos(epa0) * Math.Sin(gam0) + Math.Sin(bet0) * Math.Cos(gam0)
            gamnc01 = Math.Sin(bet0) * Math.Cos(epa0) * Math.Sin(gam0) + Math.Cos(bet0) * Math.Cos(gam0)

            ' dfa is the length of the vector (ddm0, ddb, be - alp). The offset is -alp times the
            ' matrix's third column (c0, gamc0, gamnc01), with dfa also taken off X.
            dfa = Math.Sqrt((ddm0 ^ 2) + (ddb ^ 2) + ((be - alp) ^ 2))
            TrX = -(c0 * alp + dfa)
            [TrY] = -gamc0 * alp
            TrZ = -gamnc01 * alp

            ' Only points 1 and 2 are carried into this frame: each is multiplied by the matrix
            ' and then shifted by the offset.
            Xg1 = a0 * Xs1 + b0 * Ys1 + c0 * Zs1 + TrX
            Yg1 = d0 * Xs1 + gamn0 * Ys1 + gamc0 * Zs1 + [TrY]
            Zg1 = gamnc0 * Xs1 + gamc01 * Ys1 + gamnc01 * Zs1 + TrZ
            Xg2 = a0 * Xs2 + b0 * Ys2 + c0 * Zs2 + TrX
            Yg2 = d0 * Xs2 + gamn0 * Ys2 + gamc0 * Zs2 + [TrY]
            Zg2 = gamnc0 * Xs2 + gamc01 * Ys2 + gamnc01 * Zs2 + TrZ

            ' These assignments overwrite the first block's turned points, so the fourth block
            ' must rebuild its own from Xs1..Zs2.
            dx11a = Xg1
            dy11a = Yg1 * Math.Cos(Ttha) - Zg1 * Math.Sin(Ttha)
            dz11a = Yg1 * Math.Sin(Ttha) + Zg1 * Math.Cos(Ttha)
            dx21a = Xg2
            dy21a = Yg2 * Math.Cos(Ttha) - Zg2 * Math.Sin(Ttha)
            dz21a = Yg2 * Math.Sin(Ttha) + Zg2 * Math.Cos(Ttha)

            dx1a = dx11a * Math.Sin(tha) + dy11a * Math.Cos(tha) '1
            dy1a = (dx11a * Math.Cos(tha) - dy11a * Math.Sin(tha)) * Math.Sin(sthg) + dz11a * Math.Cos(sthg)
            dx2a = dx21a * Math.Sin(tha) + dy21a * Math.Cos(tha) '2
            dy2a = (dx21a * Math.Cos(tha) - dy21a * Math.Sin(tha)) * Math.Sin(sthg) + dz21a * Math.Cos(sthg)

            Sc3 = CDbl(Instance.TextBox3.Text)
            emy = Sc3 * emy

            Xc1 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc1 = CInt(sx2a - emy * (dy11a - Yn1na))
            Xa1 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya1 = CInt(sx2a - emy * (dy21a - Yn1na) + emy * (dy21a - dy11a) * ThW)

            '線
            If C_N = 0 Then
                g5.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 1 Then
                g5.DrawLine(Pens.Blue, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 2 Then
                g5.DrawLine(Pens.Green, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 3 Then
                g5.DrawLine(Pens.Cyan, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 4 Then
                g5.DrawLine(Pens.Red, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 5 Then
                g5.DrawLine(Pens.Magenta, Xc1, Yc1, Xa1, Ya1)
            Else
                g5.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            End If

            ' This X-Z view uses the same formulas as the first block, now applied to the points
            ' in the matrix frame.
            Xc2 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc2 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa2 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya2 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g6.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 1 Then
                g6.DrawLine(Pens.Blue, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 2 Then
                g6.DrawLine(Pens.Green, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 3 Then
                g6.DrawLine(Pens.Cyan, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 4 Then
                g6.DrawLine(Pens.Red, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 5 Then
                g6.DrawLine(Pens.Magenta, Xc2, Yc2, Xa2, Ya2)
            Else
                g6.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            End If

            Xc3 = CInt(sy1a + emy * (dy11a - Yn1na))
            Yc3 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa3 = CInt(sy1a + emy * (dy21a - Yn1na) - emy * (dy21a - dy11a) * ThW)
            Ya3 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g7.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 1 Then
                g7.DrawLine(Pens.Blue, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 2 Then
                g7.DrawLine(Pens.Green, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 3 Then
                g7.DrawLine(Pens.Cyan, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 4 Then
                g7.DrawLine(Pens.Red, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 5 Then
                g7.DrawLine(Pens.Magenta, Xc3, Yc3, Xa3, Ya3)
            Else
                g7.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            End If

            ' This oblique view draws the segment only; points 3 and 4 were not carried into this
            ' frame.
            Xc4 = CInt(sy1a + emy * (dx1a - dx0a))
            Yc4 = CInt(sx2a - emy * (dy1a - dy0a))
            Xa4 = CInt(sy1a + emy * (dx2a - dx0a) - emy * (dx2a - dx1a) * ThW)
            Ya4 = CInt(sx2a - emy * (dy2a - dy0a) + emy * (dy2a - dy1a) * ThW)

            '線
            If C_N = 0 Then
                g8.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 1 Then
                g8.DrawLine(Pens.Blue, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 2 Then
                g8.DrawLine(Pens.Green, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 3 Then
                g8.DrawLine(Pens.Cyan, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 4 Then
                g8.DrawLine(Pens.Red, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 5 Then
                g8.DrawLine(Pens.Magenta, Xc4, Yc4, Xa4, Ya4)
            Else
                g8.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
            End If

            ' Removes the TextBox3 factor before the fourth block.
            emy = emy / Sc3
        End If

        '******************************************************************************************************
        If MEN = 40 Then
        Else
            ' The fourth block draws to PictureBox9-12 with the TextBox5 factor. Its origin (Xm0,
            ' 0, 0) goes through the same map as the points: RadioButton6 (Xm0 = AC) gives origin
            ' X 0, and RadioButton5 (Xm0 = ddm0) gives AC - ddm0. If neither is checked, the zero
            ' origin set for the third block stays.
            If RadioButton6.Checked = True Then
                Xm0 = AC : Ym0 = 0 : Zm0 = 0
                Xn0 = -Xm0 + AC
                Yn0 = -Ym0 * Math.Cos(bt) + Zm0 * Math.Sin(bt)
                Zn0 = Ym0 * Math.Sin(bt) + Zm0 * Math.Cos(bt)
            End If

            If RadioButton5.Checked = True Then
                Xm0 = ddm0 : Ym0 = 0 : Zm0 = 0
                Xn0 = -Xm0 + AC
                Yn0 = -Ym0 * Math.Cos(bt) + Zm0 * Math.Sin(bt)
                Zn0 = Ym0 * Math.Sin(bt) + Zm0 * Math.Cos(bt)
            End If

            Xn1na = Xn0
            Yn1na = Yn0 * Math.Cos(Ttha) - Zn0 * Math.Sin(Ttha)
            Zn1na = Yn0 * Math.Sin(Ttha) + Zn0 * Math.Cos(Ttha)

            dx0a = Xn1na * Math.Sin(tha) + Yn1na * Math.Cos(tha)
            dy0a = (Xn1na * Math.Cos(tha) - Yn1na * Math.Sin(tha)) * Math.Sin(sthg) + Zn1na * Math.Cos(sthg)

            sx1a = L * 80 : sy1a = sx1a : sx2a = L * 80 : sy2a = sx2a

            ' The map negates X and adds AC, then turns Y and Z by bt with Y negated: Y' = -Y cos
            ' bt + Z sin bt, Z' = Y sin bt + Z cos bt. Example: AC = 100 and ddm0 = 30 with
            ' RadioButton5 give origin X 70, and a point at Xs = 30 also maps to 70, so it lands
            ' on the centre pixel.
            Xg1 = -Xs1 + AC
            Yg1 = -Ys1 * Math.Cos(bt) + Zs1 * Math.Sin(bt)
            Zg1 = Ys1 * Math.Sin(bt) + Zs1 * Math.Cos(bt)
            Xg2 = -Xs2 + AC
            Yg2 = -Ys2 * Math.Cos(bt) + Zs2 * Math.Sin(bt)
            Zg2 = Ys2 * Math.Sin(bt) + Zs2 * Math.Cos(bt)

            dx11a = Xg1
            dy11a = Yg1 * Math.Cos(Ttha) - Zg1 * Math.Sin(Ttha)
            dz11a = Yg1 * Math.Sin(Ttha) + Zg1 * Math.Cos(Ttha)
            dx21a = Xg2
            dy21a = Yg2 * Math.Cos(Ttha) - Zg2 * Math.Sin(Ttha)
            dz21a = Yg2 * Math.Sin(Ttha) + Zg2 * Math.Cos(Ttha)

            dx1a = dx11a * Math.Sin(tha) + dy11a * Math.Cos(tha) '1
            dy1a = (dx11a * Math.Cos(tha) - dy11a * Math.Sin(tha)) * Math.Sin(sthg) + dz11a * Math.Cos(sthg)
            dx2a = dx21a * Math.Sin(tha) + dy21a * Math.Cos(tha) '2
            dy2a = (dx21a * Math.Cos(tha) - dy21a * Math.Sin(tha)) * Math.Sin(sthg) + dz21a * Math.Cos(sthg)

            ' CDbl throws on non-numeric text; the factor is divided back out at the end of this
            ' block.
            Sc5 = CDbl(Instance.TextBox5.Text)
            emy = Sc5 * emy

            ' The view formulas match the earlier blocks, now applied to points 1 and 2 in the
            ' mapped frame.
            Xc1 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc1 = CInt(sx2a - emy * (dy11a - Yn1na))
            Xa1 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya1 = CInt(sx2a - emy * (dy21a - Yn1na) + emy * (dy21a - dy11a) * ThW)

            '線
            If C_N = 0 Then
                g9.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 1 Then
                g9.DrawLine(Pens.Blue, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 2 Then
                g9.DrawLine(Pens.Green, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 3 Then
                g9.DrawLine(Pens.Cyan, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 4 Then
                g9.DrawLine(Pens.Red, Xc1, Yc1, Xa1, Ya1)
            ElseIf C_N = 5 Then
                g9.DrawLine(Pens.Magenta, Xc1, Yc1, Xa1, Ya1)
            Else
                g9.DrawLine(Pens.Black, Xc1, Yc1, Xa1, Ya1)
            End If

            Xc2 = CInt(sx1a + emy * (dx11a - Xn1na))
            Yc2 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa2 = CInt(sx1a + emy * (dx21a - Xn1na) - emy * (dx21a - dx11a) * ThW)
            Ya2 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g10.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 1 Then
                g10.DrawLine(Pens.Blue, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 2 Then
                g10.DrawLine(Pens.Green, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 3 Then
                g10.DrawLine(Pens.Cyan, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 4 Then
                g10.DrawLine(Pens.Red, Xc2, Yc2, Xa2, Ya2)
            ElseIf C_N = 5 Then
                g10.DrawLine(Pens.Magenta, Xc2, Yc2, Xa2, Ya2)
            Else
                g10.DrawLine(Pens.Black, Xc2, Yc2, Xa2, Ya2)
            End If

            Xc3 = CInt(sy1a + emy * (dy11a - Yn1na))
            Yc3 = CInt(sy2a - emy * (dz11a - Zn1na))
            Xa3 = CInt(sy1a + emy * (dy21a - Yn1na) - emy * (dy21a - dy11a) * ThW)
            Ya3 = CInt(sy2a - emy * (dz21a - Zn1na) + emy * (dz21a - dz11a) * ThW)

            '線
            If C_N = 0 Then
                g11.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 1 Then
                g11.DrawLine(Pens.Blue, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 2 Then
                g11.DrawLine(Pens.Green, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 3 Then
                g11.DrawLine(Pens.Cyan, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 4 Then
                g11.DrawLine(Pens.Red, Xc3, Yc3, Xa3, Ya3)
            ElseIf C_N = 5 Then
                g11.DrawLine(Pens.Magenta, Xc3, Yc3, Xa3, Ya3)
            Else
                g11.DrawLine(Pens.Black, Xc3, Yc3, Xa3, Ya3)
            End If

            ' The oblique view here draws the segment only, measured from the mapped origin's
            ' projection.
            Xc4 = CInt(sy1a + emy * (dx1a - dx0a))
            Yc4 = CInt(sx2a - emy * (dy1a - dy0a))
            Xa4 = CInt(sy1a + emy * (dx2a - dx0a) - emy * (dx2a - dx1a) * ThW)
            Ya4 = CInt(sx2a - emy * (dy2a - dy0a) + emy * (dy2a - dy1a) * ThW)

            '線
            If C_N = 0 Then
                g12.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 1 Then
                g12.DrawLine(Pens.Blue, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 2 Then
                g12.DrawLine(Pens.Green, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 3 Then
                g12.DrawLine(Pens.Cyan, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 4 Then
                g12.DrawLine(Pens.Red, Xc4, Yc4, Xa4, Ya4)
            ElseIf C_N = 5 Then
                g12.DrawLine(Pens.Magenta, Xc4, Yc4, Xa4, Ya4)
            Else
                g12.DrawLine(Pens.Black, Xc4, Yc4, Xa4, Ya4)
            End If

            emy = emy / Sc5
        End If

        ' The Graphics objects are released once drawing is done, and the bitmaps keep what was
        ' drawn on them.
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()
        g13.Dispose()
        g14.Dispose()
        g15.Dispose()
        g16.Dispose()
        g5.Dispose()
        g6.Dispose()
        g7.Dispose()
        g8.Dispose()
        g9.Dispose()
        g10.Dispose()
        g11.Dispose()
        g12.Dispose()
    End Sub
End Class
