' Draws a flat annular disc as a wire mesh of short line segments into sixteen picture-box
' bitmaps, four views per set. Points are generated in polar form, shifted and tilted, then turned
' by angles from 座標基準 and mapped to pixels. The first two sets draw the same geometry, each with
' its own reference point and zoom factor. The third set passes the points through a rigid
' transform built from the KS angles, and the fourth flips those already transformed points about
' M0. Each set multiplies the shared ALP by its own text-box factor and divides it back out before
' the next set.
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the disc parameters from XENBAN and every other setting from the singleton instances
    ''' and 座標基準 on each call, so changed settings take effect on the next call. It only adds lines
    ''' to the existing bitmaps and never clears them here, so repeated calls overlay their
    ''' drawings.
    ''' </summary>
    Sub 円板(XENBAN() As Double)

        ' XENBAN(1) is the x offset added to every point, XENBAN(3) the constant z of the disc's
        ' plane, XENBAN(4) and XENBAN(5) the inner and outer radius, and XENBAN(9) the colour code
        ' tested against 0 to 4. No other index of XENBAN is read here.
        Dim sfx As Single = XENBAN(1)
        Dim sfz As Single = XENBAN(3)
        Dim RMIN As Single = XENBAN(4)
        Dim RMAX As Single = XENBAN(5)
        Dim iro As Single = XENBAN(9)
        ' With tha fixed at 0, every "* tha" term in the endpoint formulas below is zero, so each
        ' segment's second endpoint is the plain projection of its second point.
        Dim tha As Single = 0.0

        ' Each Graphics writes straight into a picture box's Image bitmap: g1–g4 (PictureBox1–4)
        ' get the first set, g5–g8 (PictureBox13–16) the second, g9–g12 (PictureBox5–8) the third
        ' and g13–g16 (PictureBox9–12) the fourth. Every Image must already exist, because
        ' Graphics.FromImage throws on Nothing.
        Dim g1 As Graphics = Graphics.FromImage(PictureBox1.Image)
        Dim g2 As Graphics = Graphics.FromImage(PictureBox2.Image)
        Dim g3 As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim g4 As Graphics = Graphics.FromImage(PictureBox4.Image)
        Dim g5 As Graphics = Graphics.FromImage(PictureBox13.Image)
        Dim g6 As Graphics = Graphics.FromImage(PictureBox14.Image)
        Dim g7 As Graphics = Graphics.FromImage(PictureBox15.Image)
        Dim g8 As Graphics = Graphics.FromImage(PictureBox16.Image)
        Dim g9 As Graphics = Graphics.FromImage(PictureBox5.Image)
        Dim g10 As Graphics = Graphics.FromImage(PictureBox6.Image)
        Dim g11 As Graphics = Graphics.FromImage(PictureBox7.Image)
        Dim g12 As Graphics = Graphics.FromImage(PictureBox8.Image)
        Dim g13 As Graphics = Graphics.FromImage(PictureBox9.Image)
        Dim g14 As Graphics = Graphics.FromImage(PictureBox10.Image)
        Dim g15 As Graphics = Graphics.FromImage(PictureBox11.Image)
        Dim g16 As Graphics = Graphics.FromImage(PictureBox12.Image)
        Dim ペ As New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim PI As Double = 3.14159265358979
        Dim BAN() As Double

        ReDim BAN(60)
        BAN = ホーム.Instance.解析設定
        Dim TASU As Double = BAN(5)

        Dim BETA, HABA As Double
        Dim ZG() As Double

        ReDim ZG(60)
        ZG = 設定歯車設定.Instance.歯車設定
        BETA = ZG(11)
        HABA = ZG(21)

        Dim ZH() As Double

        ReDim ZH(60)
        ZH = 設定表示設定.Instance.表示設定
        ' DIMENSION chooses the mesh pattern in the Select Case below: 1 draws radial spokes and 2
        ' draws the inner and outer circles. No other value is handled there.
        Dim DIMENSION As Double = ZH(1)

        Dim CAM() As Double

        ReDim CAM(60)
        ' From this block only ALP (the pixel scale), GAM and ST (used by the oblique projection),
        ' SF (a turn about x) and TXS0 (the screen-origin factor) affect the drawing. The XASCX to
        ' YASCY values read from it are replaced by 80 * TXS0 before any use.
        CAM = 座標基準()

        Dim TXS0, ALP, GAM, ST, SF As Double
        Dim XASCX, XASCY As Double
        Dim YASCX, YASCY As Double

        TXS0 = CAM(25)
        ALP = CAM(1)
        GAM = CAM(18)
        ST = CAM(19)
        SF = CAM(21)
        XASCX = CAM(26)
        XASCY = CAM(27)
        YASCX = CAM(28)
        YASCY = CAM(29)

        Dim KS() As Double

        ReDim KS(300)
        ' From KS this method uses M0 and AL0 (the fourth-set flip and DIMENGA), AL, BE and KN
        ' (the third-set rotation), and L0, BT, CDIANI and CDIANU (the third-set translation).
        ' CDIANI also serves as a reference x. The ax to cz and ToThird values read here are
        ' recomputed inside the loop before they are used.
        KS = 設計諸元設計.Instance.諸元設計
        Dim M0, AL0, XB0, RI0, SZ, L0, BE, AL, KN As Double
        Dim CDIANI, CDIANU, BT, HB, CH As Double
        Dim DA1, MN, DA2, XTB, XTRO, RL0, XH, XV As Double
        Dim RH, RI1, SZ1, RL1, DA3, XTRO1, LL, NL As Double
        Dim KG, SG, AL1, BE1 As Double
        Dim ax, bx, cx, ay, by, cy, az, bz, cz As Double
        Dim T0, T, XSTROKE, RL2, ToThird, YG0, LL1, NL1 As Double
        Dim XSTROKE1, XABIKI1, T01, T1 As Double
        Dim XSTROKE2, XABIKI2, T02, T2 As Double
        Dim XSTROKE3, XABIKI3, T03, T3 As Double
        Dim XSTROKE4, XABIKI4, T04, T4 As Double

        M0 = KS(11)
        AL0 = KS(1)
        XB0 = KS(3)
        RI0 = KS(4)
        SZ = KS(12)
        L0 = KS(13)
        BE = KS(14)
        AL = KS(15)
        KN = KS(16)
        CDIANI = KS(17)
        CDIANU = KS(18)
        BT = KS(19)
        HB = KS(20)
        CH = KS(2)
        DA1 = KS(31)
        MN = KS(32)
        DA2 = KS(33)
        XTB = KS(34)
        XTRO = KS(35)
        RL0 = KS(36)
        XH = KS(37)
        XV = KS(38)
        RH = KS(41)
        RI1 = KS(42)
        SZ1 = KS(43)
        RL1 = KS(44)
        DA3 = KS(45)
        XTRO1 = KS(46)
        LL = KS(39)
        NL = KS(40)
        KG = KS(52)
        SG = KS(53)
        AL1 = KS(54)
        BE1 = KS(55)
        ax = KS(58)
        bx = KS(59)
        cx = KS(60)
        ay = KS(61)
        by = KS(62)
        cy = KS(63)
        az = KS(64)
        bz = KS(65)
        cz = KS(66)
        T0 = KS(67)
        T = KS(68)
        XSTROKE = KS(69)
        RL2 = KS(73)
        ToThird = KS(71)
        YG0 = KS(72)
        LL1 = KS(56)
        NL1 = KS(57)
        XSTROKE1 = KS(77)
        XABIKI1 = KS(78)
        T01 = KS(79)
        T1 = KS(80)
        XSTROKE2 = KS(81)
        XABIKI2 = KS(82)
        T02 = KS(83)
        T2 = KS(84)
        XSTROKE3 = KS(85)
        XABIKI3 = KS(86)
        T03 = KS(87)
        T3 = KS(88)
        XSTROKE4 = KS(89)
        XABIKI4 = KS(90)
        T04 = KS(91)
        T4 = KS(92)

        Dim DIMENGA As Single

        ' DIMENGA is the disc's tilt about the x axis. It is 0 when sfx = 0 and AL0 when sfx = M0,
        ' and it stays 0 (the Single default) for any other sfx. If M0 is itself 0, the second
        ' test wins and the tilt is AL0. The tilt is fixed before the loop, so the later zeroing
        ' of AL0 does not change it.
        If sfx = 0.0 Then
            DIMENGA = 0.0
        End If

        If sfx = M0 Then
            DIMENGA = AL0
        End If

        Dim i, j As Double
        Dim d2 As Single
        Dim xp01, yp01, xp02, yp02 As Single
        Dim xdd, ydd, zdd, xdd1, ydd1, zdd1 As Double
        Dim xdd11, ydd11, zdd11, xdd12, ydd12, zdd12 As Double
        Dim xp1, xsfx, ysfx, xp2, xsfy1, ysfy1 As Single
        Dim xrot1, yrot1, zrot1, xrot2, yrot2, zrot2 As Single
        Dim xp1ss, xsfx2, ysfx2, xp2ss, xhy2, yhy2 As Single
        Dim xrot1ss, yrot1ss, zrot1ss, xrot2ss, yrot2ss, zrot2ss As Single
        Dim xv1, yv1, xv2, yv2 As Single
        Dim xaxx, xaax, xaox, xa0, ya0, za0, xa, xb As Double
        Dim xbxx, xbax, xbox As Double
        Dim px1, py1, pz1, px2, py2, pz2 As Double
        Dim qx1, qy1, qz1, qx2, qy2, qz2 As Double
        Dim xd, yd, zd, xd2, yd2, zd2 As Double
        Dim tz, tz2, tu As Double
        Dim tw1, tw7, tw3, tw5 As Double
        ' These hold pixel coordinates. CInt rounds half-way values to the nearest even integer,
        ' so 150.5 becomes 150.
        Dim ix1, iy1, ix2, iy2 As Integer
        Dim jx1, jy1, jx2, jy2 As Integer
        Dim kx1, ky1, kx2, ky2 As Integer
        Dim lx1, ly1, lx2, ly2 As Integer

        Dim NYOKO, NTATE As Single
        Dim XMIN, XMAX, XSTEP, YMIN, YMAX, YSTEP As Single

        ' Case 1 draws five spoke angles in the outer loop with 50 radial segments each in the
        ' inner loop. Example: RMIN = 10 and RMAX = 60 give YSTEP = 1, so each spoke gets segments
        ' 10–11 through 59–60, which makes 250 segments per picture box.
        Select Case DIMENSION
            Case 1
                NYOKO = 4.0F
                NTATE = 50.0F
                XMIN = 0.0F
                XMAX = 6.28316F
                XSTEP = (XMAX - XMIN) / NYOKO
                YMIN = RMIN
                YMAX = RMAX
                YSTEP = (YMAX - YMIN) / NTATE
            ' In case 2 the outer loop visits only RMIN and RMAX, because XSTEP spans the whole
            ' radial range. The inner loop splits the angle range into 50 chords, giving two
            ' 50-sided polygons and 100 segments per picture box.
            Case 2
                NYOKO = 1.0F
                NTATE = 50.0F
                XMIN = RMIN
                XMAX = RMAX
                XSTEP = (XMAX - XMIN) / NYOKO
                YMIN = 0.0F
                YMAX = 6.28316F
                YSTEP = (YMAX - YMIN) / NTATE
        End Select

        ' The 1.001 factor keeps the last value from being lost to Single rounding. In case 1, i
        ' takes 0, 1.57079, 3.14158, 4.71237 and 6.28316 against a bound of about 6.28944, so the
        ' first and last spokes coincide.
        For i = XMIN To XMAX * 1.001 Step XSTEP
            ' The inner bound stops one step early because each pass draws from j to j + YSTEP.
            ' The 0.999 margin keeps that last start despite accumulated rounding, so exactly
            ' NTATE segments are drawn and the final one ends at YMAX.
            For j = YMIN To YMAX - YSTEP * 0.999 Step YSTEP
                d2 = CSng(j + YSTEP)
                ' Both endpoints share the outer-loop value. In case 1 that value is the angle
                ' (yp01 = yp02) and the radii differ; in case 2 it is the radius and the angles
                ' differ.
                Select Case DIMENSION
                    Case 1
                        yp01 = CSng(i)
                        yp02 = CSng(i)
                        xp01 = CSng(j)
                        xp02 = d2
                    Case 2
                        xp01 = CSng(i)
                        xp02 = CSng(i)
                        yp01 = CSng(j)
                        yp02 = d2
                End Select

                ' This overwrites AL0 for the rest of the call. With sfx = 0, the fourth set's
                ' flip and its reference therefore use a zero angle, so y is negated and z is left
                ' as it is.
                If sfx = 0 Then
                    AL0 = 0.0
                End If

                ' This converts polar to Cartesian in the disc's local frame. Radius xp01 at angle
                ' yp01 lands at (r cos θ, r sin θ) in the plane z = sfz, and sfx then shifts it
                ' along x.
                xdd = xp01 * Math.Cos(yp01)
                ydd = xp01 * Math.Sin(yp01)
                zdd = sfz
                xdd1 = xp02 * Math.Cos(yp02)
                ydd1 = xp02 * Math.Sin(yp02)
                zdd1 = sfz
                xp1 = CSng(sfx + xdd)
                ' The (y, z) pair is turned about the x axis by DIMENGA. With DIMENGA = 0 this
                ' leaves y = r sin θ and z = sfz unchanged.
                xsfx = CSng(ydd * Math.Cos(DIMENGA) + zdd * Math.Sin(DIMENGA))
                ysfx = CSng(-ydd * Math.Sin(DIMENGA) + zdd * Math.Cos(DIMENGA))
                xp2 = CSng(sfx + xdd1)
                xsfy1 = CSng(ydd1 * Math.Cos(DIMENGA) + zdd1 * Math.Sin(DIMENGA))
                ysfy1 = CSng(-ydd1 * Math.Sin(DIMENGA) + zdd1 * Math.Cos(DIMENGA))
                ' A second turn about the x axis, by SF, gives the coordinates used by the three
                ' orthographic views. Neither turn changes x.
                xrot1 = xp1
                yrot1 = CSng(xsfx * Math.Cos(SF) - ysfx * Math.Sin(SF))
                zrot1 = CSng(xsfx * Math.Sin(SF) + ysfx * Math.Cos(SF))
                xrot2 = xp2
                yrot2 = CSng(xsfy1 * Math.Cos(SF) - ysfy1 * Math.Sin(SF))
                zrot2 = CSng(xsfy1 * Math.Sin(SF) + ysfy1 * Math.Cos(SF))

                ' The ss copies repeat the same chain with the polar angle reduced by GAM. They
                ' feed only the oblique view (xv, yv) of the first three sets, so in that view the
                ' disc's points are turned by -GAM within their own plane before projection.
                xdd11 = xp01 * Math.Cos(yp01 - GAM)
                ydd11 = xp01 * Math.Sin(yp01 - GAM)
                zdd11 = sfz
                xdd12 = xp02 * Math.Cos(yp02 - GAM)
                ydd12 = xp02 * Math.Sin(yp02 - GAM)
                zdd12 = sfz

                xp1ss = CSng(sfx + xdd11)
                xsfx2 = CSng(ydd11 * Math.Cos(DIMENGA) + zdd11 * Math.Sin(DIMENGA))
                ysfx2 = CSng(-ydd11 * Math.Sin(DIMENGA) + zdd11 * Math.Cos(DIMENGA))
                xp2ss = CSng(sfx + xdd12)
                xhy2 = CSng(ydd12 * Math.Cos(DIMENGA) + zdd12 * Math.Sin(DIMENGA))
                yhy2 = CSng(-ydd12 * Math.Sin(DIMENGA) + zdd12 * Math.Cos(DIMENGA))
                xrot1ss = xp1ss
                yrot1ss = CSng(xsfx2 * Math.Cos(SF) - ysfx2 * Math.Sin(SF))
                zrot1ss = CSng(xsfx2 * Math.Sin(SF) + ysfx2 * Math.Cos(SF))
                xrot2ss = xp2ss
                yrot2ss = CSng(xhy2 * Math.Cos(SF) - yhy2 * Math.Sin(SF))
                zrot2ss = CSng(xhy2 * Math.Sin(SF) + yhy2 * Math.Cos(SF))
                ' In the oblique projection, the horizontal coordinate is x sin GAM + y cos GAM.
                ' The vertical coordinate weights the rotated x-y component by sin ST and z by cos
                ' ST. With GAM = 0 and ST = 0 this reduces to (y, z), the same as the side view.
                xv1 = CSng(xrot1ss * Math.Sin(GAM) + yrot1ss * Math.Cos(GAM))
                yv1 = CSng((xrot1ss * Math.Cos(GAM) - yrot1ss * Math.Sin(GAM)) * Math.Sin(ST) + zrot1ss * Math.Cos(ST))
                xv2 = CSng(xrot2ss * Math.Sin(GAM) + yrot2ss * Math.Cos(GAM))
                yv2 = CSng((xrot2ss * Math.Cos(GAM) - yrot2ss * Math.Sin(GAM)) * Math.Sin(ST) + zrot2ss * Math.Cos(ST))

                ' RadioButton1 and RadioButton2 choose the first set's reference point: the origin
                ' or (CDIANI, 0, 0). If neither is checked, the previous values stay. Those are
                ' zero on the first pass and, on later passes, whatever the preceding sets left.
                If RadioButton1.Checked = True Then
                    xaxx = 0.0
                    xaax = 0.0
                    xaox = 0.0
                End If

                If RadioButton2.Checked = True Then
                    xaxx = CDIANI
                    xaax = 0.0
                    xaox = 0.0
                End If
                ' The reference goes through the same SF turn and oblique projection as the drawn
                ' points. Subtracting (xa0, ya0, za0), or (xa, xb) in the oblique view, therefore
                ' puts the reference at the screen origin in every view.
                xa0 = xaxx
                ya0 = xaax * Math.Cos(SF) - xaox * Math.Sin(SF)
                za0 = xaax * Math.Sin(SF) + xaox * Math.Cos(SF)
                xa = xa0 * Math.Sin(GAM) + ya0 * Math.Cos(GAM)
                xb = (xa0 * Math.Cos(GAM) - ya0 * Math.Sin(GAM)) * Math.Sin(ST) + za0 * Math.Cos(ST)

                ' Both axes share the origin 80 * TXS0; for example, TXS0 = 2 puts the reference
                ' point at pixel (160, 160).
                XASCX = 80 * TXS0
                XASCY = XASCX
                YASCX = 80 * TXS0
                YASCY = YASCX

                ' ALP is shared by all four sets, so each set multiplies it by its own text-box
                ' factor and divides it back afterwards. The text is parsed on every segment, and
                ' CDbl throws InvalidCastException if it is not numeric.
                tw1 = CDbl(Instance.TextBox1.Text)
                ALP = tw1 * ALP

                ' In the top view (x across, y up), a pixel is the origin plus ALP times the
                ' offset from the reference. The y offset is subtracted because screen y grows
                ' downward. Example: origin 160, ALP = 2 and xrot1 - xa0 = 15 give ix1 = 190,
                ' while yrot1 - ya0 = 5 gives iy1 = 150.
                ix1 = CInt(XASCX + ALP * (xrot1 - xa0))
                iy1 = CInt(YASCX - ALP * (yrot1 - ya0))
                ix2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                iy2 = CInt(YASCX - ALP * (yrot2 - ya0) + ALP * (yrot2 - yrot1) * tha)
                ' The colour codes are 0 black, 1 blue, 2 green, 3 cyan and 4 red. Any other
                ' value, including a fraction such as 1.5, falls back to black.
                If iro = 0 Then
                    g1.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                ElseIf iro = 1 Then
                    g1.DrawLine(System.Drawing.Pens.Blue, ix1, iy1, ix2, iy2)
                ElseIf iro = 2 Then
                    g1.DrawLine(System.Drawing.Pens.Green, ix1, iy1, ix2, iy2)
                ElseIf iro = 3 Then
                    g1.DrawLine(System.Drawing.Pens.Cyan, ix1, iy1, ix2, iy2)
                ElseIf iro = 4 Then
                    g1.DrawLine(System.Drawing.Pens.Red, ix1, iy1, ix2, iy2)
                Else
                    g1.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                End If

                ' The front view puts x across and z up, with the same origin and scale.
                jx1 = CInt(XASCX + ALP * (xrot1 - xa0))
                jy1 = CInt(YASCY - ALP * (zrot1 - za0))
                jx2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                jy2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g2.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                ElseIf iro = 1 Then
                    g2.DrawLine(System.Drawing.Pens.Blue, jx1, jy1, jx2, jy2)
                ElseIf iro = 2 Then
                    g2.DrawLine(System.Drawing.Pens.Green, jx1, jy1, jx2, jy2)
                ElseIf iro = 3 Then
                    g2.DrawLine(System.Drawing.Pens.Cyan, jx1, jy1, jx2, jy2)
                ElseIf iro = 4 Then
                    g2.DrawLine(System.Drawing.Pens.Red, jx1, jy1, jx2, jy2)
                Else
                    g2.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                End If

                ' The side view puts y across and z up, with the same origin and scale.
                kx1 = CInt(XASCY + ALP * (yrot1 - ya0))
                ky1 = CInt(YASCY - ALP * (zrot1 - za0))
                kx2 = CInt(XASCY + ALP * (yrot2 - ya0) - ALP * (yrot2 - yrot1) * tha)
                ky2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g3.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                ElseIf iro = 1 Then
                    g3.DrawLine(System.Drawing.Pens.Blue, kx1, ky1, kx2, ky2)
                ElseIf iro = 2 Then
                    g3.DrawLine(System.Drawing.Pens.Green, kx1, ky1, kx2, ky2)
                ElseIf iro = 3 Then
                    g3.DrawLine(System.Drawing.Pens.Cyan, kx1, ky1, kx2, ky2)
                ElseIf iro = 4 Then
                    g3.DrawLine(System.Drawing.Pens.Red, kx1, ky1, kx2, ky2)
                Else
                    g3.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                End If

                ' The oblique view is measured from the projected reference (xa, xb) rather than
                ' from (xa0, ya0).
                lx1 = CInt(XASCY + ALP * (xv1 - xa))
                ly1 = CInt(YASCX - ALP * (yv1 - xb))
                lx2 = CInt(XASCY + ALP * (xv2 - xa) - ALP * (xv2 - xv1) * tha)
                ly2 = CInt(YASCX - ALP * (yv2 - xb) + ALP * (yv2 - yv1) * tha)
                If iro = 0 Then
                    g4.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                ElseIf iro = 1 Then
                    g4.DrawLine(System.Drawing.Pens.Blue, lx1, ly1, lx2, ly2)
                ElseIf iro = 2 Then
                    g4.DrawLine(System.Drawing.Pens.Green, lx1, ly1, lx2, ly2)
                ElseIf iro = 3 Then
                    g4.DrawLine(System.Drawing.Pens.Cyan, lx1, ly1, lx2, ly2)
                ElseIf iro = 4 Then
                    g4.DrawLine(System.Drawing.Pens.Red, lx1, ly1, lx2, ly2)
                Else
                    g4.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                End If

                ' Undo the zoom so the next set starts from the 座標基準 value, up to floating-point
                ' rounding.
                ALP /= tw1

                ' The second set draws the same rotated points as the first, into PictureBox13–16.
                ' It has its own reference choice (RadioButton4 for the origin, RadioButton3 for
                ' (CDIANI, 0, 0)) and takes its zoom from TextBox7.
                If RadioButton4.Checked = True Then
                    xaxx = 0.0
                    xaax = 0.0
                    xaox = 0.0
                End If
                If RadioButton3.Checked = True Then
                    xaxx = CDIANI
                    xaax = 0.0
                    xaox = 0.0
                End If
                xa0 = xaxx
                ya0 = xaax * Math.Cos(SF) - xaox * Math.Sin(SF)
                za0 = xaax * Math.Sin(SF) + xaox * Math.Cos(SF)
                xa = xa0 * Math.Sin(GAM) + ya0 * Math.Cos(GAM)
                xb = (xa0 * Math.Cos(GAM) - ya0 * Math.Sin(GAM)) * Math.Sin(ST) + za0 * Math.Cos(ST)

                XASCX = 80 * TXS0
                XASCY = XASCX
                YASCX = 80 * TXS0
                YASCY = YASCX

                tw7 = CDbl(Instance.TextBox7.Text)
                ALP = tw7 * ALP

                ix1 = CInt(XASCX + ALP * (xrot1 - xa0))
                iy1 = CInt(YASCX - ALP * (yrot1 - ya0))
                ix2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                iy2 = CInt(YASCX - ALP * (yrot2 - ya0) + ALP * (yrot2 - yrot1) * tha)
                If iro = 0 Then
                    g5.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                ElseIf iro = 1 Then
                    g5.DrawLine(System.Drawing.Pens.Blue, ix1, iy1, ix2, iy2)
                ElseIf iro = 2 Then
                    g5.DrawLine(System.Drawing.Pens.Green, ix1, iy1, ix2, iy2)
                ElseIf iro = 3 Then
                    g5.DrawLine(System.Drawing.Pens.Cyan, ix1, iy1, ix2, iy2)
                ElseIf iro = 4 Then
                    g5.DrawLine(System.Drawing.Pens.Red, ix1, iy1, ix2, iy2)
                Else
                    g5.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                End If

                jx1 = CInt(XASCX + ALP * (xrot1 - xa0))
                jy1 = CInt(YASCY - ALP * (zrot1 - za0))
                jx2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                jy2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g6.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                ElseIf iro = 1 Then
                    g6.DrawLine(System.Drawing.Pens.Blue, jx1, jy1, jx2, jy2)
                ElseIf iro = 2 Then
                    g6.DrawLine(System.Drawing.Pens.Green, jx1, jy1, jx2, jy2)
                ElseIf iro = 3 Then
                    g6.DrawLine(System.Drawing.Pens.Cyan, jx1, jy1, jx2, jy2)
                ElseIf iro = 4 Then
                    g6.DrawLine(System.Drawing.Pens.Red, jx1, jy1, jx2, jy2)
                Else
                    g6.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                End If

                kx1 = CInt(XASCY + ALP * (yrot1 - ya0))
                ky1 = CInt(YASCY - ALP * (zrot1 - za0))
                kx2 = CInt(XASCY + ALP * (yrot2 - ya0) - ALP * (yrot2 - yrot1) * tha)
                ky2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g7.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                ElseIf iro = 1 Then
                    g7.DrawLine(System.Drawing.Pens.Blue, kx1, ky1, kx2, ky2)
                ElseIf iro = 2 Then
                    g7.DrawLine(System.Drawing.Pens.Green, kx1, ky1, kx2, ky2)
                ElseIf iro = 3 Then
                    g7.DrawLine(System.Drawing.Pens.Cyan, kx1, ky1, kx2, ky2)
                ElseIf iro = 4 Then
                    g7.DrawLine(System.Drawing.Pens.Red, kx1, ky1, kx2, ky2)
                Else
                    g7.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                End If

                lx1 = CInt(XASCY + ALP * (xv1 - xa))
                ly1 = CInt(YASCX - ALP * (yv1 - xb))
                lx2 = CInt(XASCY + ALP * (xv2 - xa) - ALP * (xv2 - xv1) * tha)
                ly2 = CInt(YASCX - ALP * (yv2 - xb) + ALP * (yv2 - yv1) * tha)
                If iro = 0 Then
                    g8.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                ElseIf iro = 1 Then
                    g8.DrawLine(System.Drawing.Pens.Blue, lx1, ly1, lx2, ly2)
                ElseIf iro = 2 Then
                    g8.DrawLine(System.Drawing.Pens.Green, lx1, ly1, lx2, ly2)
                ElseIf iro = 3 Then
                    g8.DrawLine(System.Drawing.Pens.Cyan, lx1, ly1, lx2, ly2)
                ElseIf iro = 4 Then
                    g8.DrawLine(System.Drawing.Pens.Red, lx1, ly1, lx2, ly2)
                Else
                    g8.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                End If

                ALP /= tw7

                ' The third set is always referenced to the origin, whatever the radio buttons
                ' say. These zeros carry into the next pass unless the fourth set's buttons
                ' replace them.
                xaxx = 0.0
                xaax = 0.0
                xaox = 0.0
                xa0 = xaxx
                ya0 = xaax * Math.Cos(SF) - xaox * Math.Sin(SF)
                za0 = xaax * Math.Sin(SF) + xaox * Math.Cos(SF)
                xa = xa0 * Math.Sin(GAM) + ya0 * Math.Cos(GAM)
                xb = (xa0 * Math.Cos(GAM) - ya0 * Math.Sin(GAM)) * Math.Sin(ST) + za0 * Math.Cos(ST)

                XASCX = 80 * TXS0
                XASCY = XASCX
                YASCX = 80 * TXS0
                YASCY = YASCX

                ' Keep the tilted coordinates from before the SF turn, because the rigid transform
                ' below is applied before that turn. The p values hold the plain points and the q
                ' values the GAM-shifted copies.
                px1 = xp1
                py1 = xsfx
                pz1 = ysfx
                px2 = xp2
                py2 = xsfy1
                pz2 = ysfy1
                qx1 = xp1ss
                qy1 = xsfx2
                qz1 = ysfx2
                qx2 = xp2ss
                qy2 = xhy2
                qz2 = yhy2

                ' This rotation matrix is rebuilt from AL, BE and KN on every pass, replacing the
                ' ax to cz loaded from KS. Its rows are (ax, bx, cx), (ay, by, cy) and (az, bz,
                ' cz), and with all three angles at 0 it is the identity.
                ax = Math.Cos(AL)
                bx = Math.Cos(BE) * Math.Sin(AL)
                cx = -Math.Sin(BE) * Math.Sin(AL)
                ay = -Math.Sin(AL) * Math.Cos(KN)
                by = Math.Cos(BE) * Math.Cos(AL) * Math.Cos(KN) + Math.Sin(BE) * Math.Sin(KN)
                cy = -Math.Sin(BE) * Math.Cos(AL) * Math.Cos(KN) + Math.Cos(BE) * Math.Sin(KN)
                az = Math.Sin(AL) * Math.Sin(KN)
                bz = -Math.Cos(BE) * Math.Cos(AL) * Math.Sin(KN) + Math.Sin(BE) * Math.Cos(KN)
                cz = Math.Sin(BE) * Math.Cos(AL) * Math.Sin(KN) + Math.Cos(BE) * Math.Cos(KN)

                ' ToThird is the Euclidean length of (CDIANI, CDIANU, BT - L0); for example, 3, 4
                ' and 0 give 5. This replaces the KS value read earlier.
                ToThird = Math.Sqrt(Math.Pow(CDIANI, 2) + Math.Pow(CDIANU, 2) + Math.Pow(BT - L0, 2))

                ' The translation sends the point (0, 0, L0) to (-ToThird, 0, 0). The matrix maps
                ' that point to L0 times (cx, cy, cz), these terms cancel it, and only -ToThird is
                ' left on x. With the identity rotation the shift is (-ToThird, 0, -L0).
                tz = -(cx * L0 + ToThird)
                tz2 = -cy * L0
                tu = -cz * L0

                ' These assignments overwrite xp1, xsfx, ysfx and the second point's values in
                ' place. The fourth set below therefore starts from the transformed coordinates,
                ' not from the original disc, so moving this block would change what the fourth
                ' set draws.
                xp1 = CSng(ax * px1 + bx * py1 + cx * pz1 + tz)
                xsfx = CSng(ay * px1 + by * py1 + cy * pz1 + tz2)
                ysfx = CSng(az * px1 + bz * py1 + cz * pz1 + tu)
                xp2 = CSng(ax * px2 + bx * py2 + cx * pz2 + tz)
                xsfy1 = CSng(ay * px2 + by * py2 + cy * pz2 + tz2)
                ysfy1 = CSng(az * px2 + bz * py2 + cz * pz2 + tu)

                xrot1 = xp1
                yrot1 = CSng(xsfx * Math.Cos(SF) - ysfx * Math.Sin(SF))
                zrot1 = CSng(xsfx * Math.Sin(SF) + ysfx * Math.Cos(SF))
                xrot2 = xp2
                yrot2 = CSng(xsfy1 * Math.Cos(SF) - ysfy1 * Math.Sin(SF))
                zrot2 = CSng(xsfy1 * Math.Sin(SF) + ysfy1 * Math.Cos(SF))

                ' The GAM-shifted copies get the same transform, so the third set's oblique view
                ' lines up with its other views.
                xp1ss = CSng(ax * qx1 + bx * qy1 + cx * qz1 + tz)
                xsfx2 = CSng(ay * qx1 + by * qy1 + cy * qz1 + tz2)
                ysfx2 = CSng(az * qx1 + bz * qy1 + cz * qz1 + tu)
                xp2ss = CSng(ax * qx2 + bx * qy2 + cx * qz2 + tz)
                xhy2 = CSng(ay * qx2 + by * qy2 + cy * qz2 + tz2)
                yhy2 = CSng(az * qx2 + bz * qy2 + cz * qz2 + tu)

                xrot1ss = xp1ss
                yrot1ss = CSng(xsfx2 * Math.Cos(SF) - ysfx2 * Math.Sin(SF))
                zrot1ss = CSng(xsfx2 * Math.Sin(SF) + ysfx2 * Math.Cos(SF))
                xrot2ss = xp2ss
                yrot2ss = CSng(xhy2 * Math.Cos(SF) - yhy2 * Math.Sin(SF))
                zrot2ss = CSng(xhy2 * Math.Sin(SF) + yhy2 * Math.Cos(SF))
                xv1 = CSng(xrot1ss * Math.Sin(GAM) + yrot1ss * Math.Cos(GAM))
                yv1 = CSng((xrot1ss * Math.Cos(GAM) - yrot1ss * Math.Sin(GAM)) * Math.Sin(ST) + zrot1ss * Math.Cos(ST))
                xv2 = CSng(xrot2ss * Math.Sin(GAM) + yrot2ss * Math.Cos(GAM))
                yv2 = CSng((xrot2ss * Math.Cos(GAM) - yrot2ss * Math.Sin(GAM)) * Math.Sin(ST) + zrot2ss * Math.Cos(ST))

                ' The third set takes its zoom from TextBox3 and draws into PictureBox5–8.
                tw3 = CDbl(Instance.TextBox3.Text)
                ALP = tw3 * ALP

                ix1 = CInt(XASCX + ALP * (xrot1 - xa0))
                iy1 = CInt(YASCX - ALP * (yrot1 - ya0))
                ix2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                iy2 = CInt(YASCX - ALP * (yrot2 - ya0) + ALP * (yrot2 - yrot1) * tha)
                If iro = 0 Then
                    g9.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                ElseIf iro = 1 Then
                    g9.DrawLine(System.Drawing.Pens.Blue, ix1, iy1, ix2, iy2)
                ElseIf iro = 2 Then
                    g9.DrawLine(System.Drawing.Pens.Green, ix1, iy1, ix2, iy2)
                ElseIf iro = 3 Then
                    g9.DrawLine(System.Drawing.Pens.Cyan, ix1, iy1, ix2, iy2)
                ElseIf iro = 4 Then
                    g9.DrawLine(System.Drawing.Pens.Red, ix1, iy1, ix2, iy2)
                Else
                    g9.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                End If

                jx1 = CInt(XASCX + ALP * (xrot1 - xa0))
                jy1 = CInt(YASCY - ALP * (zrot1 - za0))
                jx2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                jy2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g10.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                ElseIf iro = 1 Then
                    g10.DrawLine(System.Drawing.Pens.Blue, jx1, jy1, jx2, jy2)
                ElseIf iro = 2 Then
                    g10.DrawLine(System.Drawing.Pens.Green, jx1, jy1, jx2, jy2)
                ElseIf iro = 3 Then
                    g10.DrawLine(System.Drawing.Pens.Cyan, jx1, jy1, jx2, jy2)
                ElseIf iro = 4 Then
                    g10.DrawLine(System.Drawing.Pens.Red, jx1, jy1, jx2, jy2)
                Else
                    g10.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                End If

                kx1 = CInt(XASCY + ALP * (yrot1 - ya0))
                ky1 = CInt(YASCY - ALP * (zrot1 - za0))
                kx2 = CInt(XASCY + ALP * (yrot2 - ya0) - ALP * (yrot2 - yrot1) * tha)
                ky2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g11.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                ElseIf iro = 1 Then
                    g11.DrawLine(System.Drawing.Pens.Blue, kx1, ky1, kx2, ky2)
                ElseIf iro = 2 Then
                    g11.DrawLine(System.Drawing.Pens.Green, kx1, ky1, kx2, ky2)
                ElseIf iro = 3 Then
                    g11.DrawLine(System.Drawing.Pens.Cyan, kx1, ky1, kx2, ky2)
                ElseIf iro = 4 Then
                    g11.DrawLine(System.Drawing.Pens.Red, kx1, ky1, kx2, ky2)
                Else
                    g11.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                End If

                lx1 = CInt(XASCY + ALP * (xv1 - xa))
                ly1 = CInt(YASCX - ALP * (yv1 - xb))
                lx2 = CInt(XASCY + ALP * (xv2 - xa) - ALP * (xv2 - xv1) * tha)
                ly2 = CInt(YASCX - ALP * (yv2 - xb) + ALP * (yv2 - yv1) * tha)
                If iro = 0 Then
                    g12.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                ElseIf iro = 1 Then
                    g12.DrawLine(System.Drawing.Pens.Blue, lx1, ly1, lx2, ly2)
                ElseIf iro = 2 Then
                    g12.DrawLine(System.Drawing.Pens.Green, lx1, ly1, lx2, ly2)
                ElseIf iro = 3 Then
                    g12.DrawLine(System.Drawing.Pens.Cyan, lx1, ly1, lx2, ly2)
                ElseIf iro = 4 Then
                    g12.DrawLine(System.Drawing.Pens.Red, lx1, ly1, lx2, ly2)
                Else
                    g12.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                End If

                ALP /= tw3

                ' The fourth set's reference is a point (xbxx, 0, 0) passed through the same flip
                ' as the drawing. RadioButton6 picks M0, which flips to x = 0. RadioButton5 picks
                ' CDIANI, which flips to M0 - CDIANI; for example, M0 = 100 and CDIANI = 30 give
                ' 70. The y and z parts stay 0 because xbax and xbox are 0.
                If RadioButton6.Checked = True Then
                    xbxx = M0
                    xbax = 0.0
                    xbox = 0.0
                    xaxx = -xbxx + M0
                    xaax = -xbax * Math.Cos(AL0) + xbox * Math.Sin(AL0)
                    xaox = xbax * Math.Sin(AL0) + xbox * Math.Cos(AL0)
                End If
                If RadioButton5.Checked = True Then
                    xbxx = CDIANI
                    xbax = 0.0
                    xbox = 0.0
                    xaxx = -xbxx + M0
                    xaax = -xbax * Math.Cos(AL0) + xbox * Math.Sin(AL0)
                    xaox = xbax * Math.Sin(AL0) + xbox * Math.Cos(AL0)
                End If
                xa0 = xaxx
                ya0 = xaax * Math.Cos(SF) - xaox * Math.Sin(SF)
                za0 = xaax * Math.Sin(SF) + xaox * Math.Cos(SF)
                xa = xa0 * Math.Sin(GAM) + ya0 * Math.Cos(GAM)
                xb = (xa0 * Math.Cos(GAM) - ya0 * Math.Sin(GAM)) * Math.Sin(ST) + za0 * Math.Cos(ST)

                XASCX = 80 * TXS0
                XASCY = XASCX
                YASCX = 80 * TXS0
                YASCY = YASCX

                ' The flip is applied to the third set's output: x becomes M0 - x, and (y, z) is
                ' turned by AL0 with y negated. With AL0 = 0 and M0 = 100, the point (30, 5, 2)
                ' becomes (70, -5, 2).
                xd = -xp1 + M0
                yd = -xsfx * Math.Cos(AL0) + ysfx * Math.Sin(AL0)
                zd = xsfx * Math.Sin(AL0) + ysfx * Math.Cos(AL0)
                xd2 = -xp2 + M0
                yd2 = -xsfy1 * Math.Cos(AL0) + ysfy1 * Math.Sin(AL0)
                zd2 = xsfy1 * Math.Sin(AL0) + ysfy1 * Math.Cos(AL0)

                xrot1 = CSng(xd)
                yrot1 = CSng(yd * Math.Cos(SF) - zd * Math.Sin(SF))
                zrot1 = CSng(yd * Math.Sin(SF) + zd * Math.Cos(SF))
                xrot2 = CSng(xd2)
                yrot2 = CSng(yd2 * Math.Cos(SF) - zd2 * Math.Sin(SF))
                zrot2 = CSng(yd2 * Math.Sin(SF) + zd2 * Math.Cos(SF))
                ' Unlike the other sets, this oblique view projects the plain rotated points; no
                ' GAM-shifted copy is used.
                xv1 = CSng(xrot1 * Math.Sin(GAM) + yrot1 * Math.Cos(GAM))
                yv1 = CSng((xrot1 * Math.Cos(GAM) - yrot1 * Math.Sin(GAM)) * Math.Sin(ST) + zrot1 * Math.Cos(ST))
                xv2 = CSng(xrot2 * Math.Sin(GAM) + yrot2 * Math.Cos(GAM))
                yv2 = CSng((xrot2 * Math.Cos(GAM) - yrot2 * Math.Sin(GAM)) * Math.Sin(ST) + zrot2 * Math.Cos(ST))

                ' The fourth set takes its zoom from TextBox5 and draws into PictureBox9–12.
                tw5 = CDbl(Instance.TextBox5.Text)
                ALP = tw5 * ALP

                ix1 = CInt(XASCX + ALP * (xrot1 - xa0))
                iy1 = CInt(YASCX - ALP * (yrot1 - ya0))
                ix2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                iy2 = CInt(YASCX - ALP * (yrot2 - ya0) + ALP * (yrot2 - yrot1) * tha)
                If iro = 0 Then
                    g13.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                ElseIf iro = 1 Then
                    g13.DrawLine(System.Drawing.Pens.Blue, ix1, iy1, ix2, iy2)
                ElseIf iro = 2 Then
                    g13.DrawLine(System.Drawing.Pens.Green, ix1, iy1, ix2, iy2)
                ElseIf iro = 3 Then
                    g13.DrawLine(System.Drawing.Pens.Cyan, ix1, iy1, ix2, iy2)
                ElseIf iro = 4 Then
                    g13.DrawLine(System.Drawing.Pens.Red, ix1, iy1, ix2, iy2)
                Else
                    g13.DrawLine(System.Drawing.Pens.Black, ix1, iy1, ix2, iy2)
                End If

                jx1 = CInt(XASCX + ALP * (xrot1 - xa0))
                jy1 = CInt(YASCY - ALP * (zrot1 - za0))
                jx2 = CInt(XASCX + ALP * (xrot2 - xa0) - ALP * (xrot2 - xrot1) * tha)
                jy2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g14.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                ElseIf iro = 1 Then
                    g14.DrawLine(System.Drawing.Pens.Blue, jx1, jy1, jx2, jy2)
                ElseIf iro = 2 Then
                    g14.DrawLine(System.Drawing.Pens.Green, jx1, jy1, jx2, jy2)
                ElseIf iro = 3 Then
                    g14.DrawLine(System.Drawing.Pens.Cyan, jx1, jy1, jx2, jy2)
                ElseIf iro = 4 Then
                    g14.DrawLine(System.Drawing.Pens.Red, jx1, jy1, jx2, jy2)
                Else
                    g14.DrawLine(System.Drawing.Pens.Black, jx1, jy1, jx2, jy2)
                End If

                kx1 = CInt(XASCY + ALP * (yrot1 - ya0))
                ky1 = CInt(YASCY - ALP * (zrot1 - za0))
                kx2 = CInt(XASCY + ALP * (yrot2 - ya0) - ALP * (yrot2 - yrot1) * tha)
                ky2 = CInt(YASCY - ALP * (zrot2 - za0) + ALP * (zrot2 - zrot1) * tha)
                If iro = 0 Then
                    g15.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                ElseIf iro = 1 Then
                    g15.DrawLine(System.Drawing.Pens.Blue, kx1, ky1, kx2, ky2)
                ElseIf iro = 2 Then
                    g15.DrawLine(System.Drawing.Pens.Green, kx1, ky1, kx2, ky2)
                ElseIf iro = 3 Then
                    g15.DrawLine(System.Drawing.Pens.Cyan, kx1, ky1, kx2, ky2)
                ElseIf iro = 4 Then
                    g15.DrawLine(System.Drawing.Pens.Red, kx1, ky1, kx2, ky2)
                Else
                    g15.DrawLine(System.Drawing.Pens.Black, kx1, ky1, kx2, ky2)
                End If

                lx1 = CInt(XASCY + ALP * (xv1 - xa))
                ly1 = CInt(YASCX - ALP * (yv1 - xb))
                lx2 = CInt(XASCY + ALP * (xv2 - xa) - ALP * (xv2 - xv1) * tha)
                ly2 = CInt(YASCX - ALP * (yv2 - xb) + ALP * (yv2 - yv1) * tha)
                If iro = 0 Then
                    g16.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                ElseIf iro = 1 Then
                    g16.DrawLine(System.Drawing.Pens.Blue, lx1, ly1, lx2, ly2)
                ElseIf iro = 2 Then
                    g16.DrawLine(System.Drawing.Pens.Green, lx1, ly1, lx2, ly2)
                ElseIf iro = 3 Then
                    g16.DrawLine(System.Drawing.Pens.Cyan, lx1, ly1, lx2, ly2)
                ElseIf iro = 4 Then
                    g16.DrawLine(System.Drawing.Pens.Red, lx1, ly1, lx2, ly2)
                Else
                    g16.DrawLine(System.Drawing.Pens.Black, lx1, ly1, lx2, ly2)
                End If

                ' ALP returns to its base value before the next segment, so the next pass's first
                ' set starts unscaled.
                ALP /= tw5
            Next
        Next

        ' Release the drawing surfaces once every segment has been drawn. The lines stay in the
        ' picture boxes' bitmaps.
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()
        g5.Dispose()
        g6.Dispose()
        g7.Dispose()
        g8.Dispose()
        g9.Dispose()
        g10.Dispose()
        g11.Dispose()
        g12.Dispose()
        g13.Dispose()
        g14.Dispose()
        g15.Dispose()
        g16.Dispose()
        ペ.Dispose()

    End Sub

End Class
