' Traces the surface of a cone and draws it as line segments into sixteen picture-box bitmaps,
' arranged as four groups of four views: an x-y, an x-z and a y-z projection plus an oblique
' projection. The cone's own parameters come from the XENSUI argument, while scales, view angles
' and design values come from the settings singletons, 座標基準 and the 諸元設計 array. Each pass of the
' nested loop computes one short segment on the cone, places it with the offset XENRIN and the
' tilt TH6, and then draws it in four groups. The first two groups use the cone's own frame with
' separate reference points and zooms, the third applies a rotation and shift built from design
' angles, and the fourth applies a half-turn about mm1. The scale XENALPHA is multiplied by a
' group's zoom before drawing and divided back afterwards, so one group's zoom never carries into
' the next.
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XENSUI must hold at least ten entries. Index 0 is the half-angle passed to Tan, 1 is the x
    ''' offset, 2 and 3 are combined with the tilt into the apex position b1, 4 and 5 bound the
    ''' axial range, 6 is the tilt TH6, and 9 selects the pen colour. Every value is narrowed to
    ''' Single on entry, so precision beyond Single is lost.
    ''' </summary>
    Public Sub 円錐(ByVal XENSUI() As Double)

        Dim XENRIN As Single = XENSUI(1)
        Dim XENGEARNO As Single = XENSUI(2)
        Dim XENGEARNO2 As Single = XENSUI(3)
        Dim ALPHA As Single = XENSUI(0)
        Dim XENSTARTTH As Single = XENSUI(4)
        Dim XENENDTH As Single = XENSUI(5)
        Dim TH6 As Single = XENSUI(6)
        Dim XENGEARSURFACE As Single = XENSUI(9)
        ' THM11 stays 0 for the whole method, so every "* THM11" correction term below adds
        ' nothing. The second endpoint of each segment is therefore mapped exactly like the first.
        Dim THM11 As Single = 0



        Dim g1 As Graphics
        ' Each PictureBox must already hold an Image, because Graphics.FromImage throws on
        ' Nothing. Lines are drawn into these bitmaps, and nothing in this method refreshes the
        ' controls. The groups are g (boxes 1–4), c (13–16), f (5–8) and t (9–12); within each
        ' group, the 1st box gets x-y, the 2nd x-z, the 3rd y-z and the 4th the oblique view.
        g1 = Graphics.FromImage(PictureBox1.Image)
        Dim g2 As Graphics
        g2 = Graphics.FromImage(PictureBox2.Image)
        Dim g3 As Graphics
        g3 = Graphics.FromImage(PictureBox3.Image)
        Dim g4 As Graphics
        g4 = Graphics.FromImage(PictureBox4.Image)
        Dim c1 As Graphics
        c1 = Graphics.FromImage(PictureBox13.Image)
        Dim c2 As Graphics
        c2 = Graphics.FromImage(PictureBox14.Image)
        Dim c3 As Graphics
        c3 = Graphics.FromImage(PictureBox15.Image)
        Dim c4 As Graphics
        c4 = Graphics.FromImage(PictureBox16.Image)
        Dim f1 As Graphics
        f1 = Graphics.FromImage(PictureBox5.Image)
        Dim f2 As Graphics
        f2 = Graphics.FromImage(PictureBox6.Image)
        Dim f3 As Graphics
        f3 = Graphics.FromImage(PictureBox7.Image)
        Dim f4 As Graphics
        f4 = Graphics.FromImage(PictureBox8.Image)
        Dim t1 As Graphics
        t1 = Graphics.FromImage(PictureBox9.Image)
        Dim t2 As Graphics
        t2 = Graphics.FromImage(PictureBox10.Image)
        Dim t3 As Graphics
        t3 = Graphics.FromImage(PictureBox11.Image)
        Dim t4 As Graphics
        t4 = Graphics.FromImage(PictureBox12.Image)

        Dim font As New Font("ＭＳ Ｐゴシック", 8)
        Dim PI As Double = 3.14159265358979
        ' The array given to ReDim is discarded by the assignment that follows. Each returned
        ' array must reach the highest index read from it: JJ to 5, GX to 21, HYOJI to 1, KIJUN to
        ' 29 and SYOGEN to 92.
        Dim JJ() As Double
        ReDim JJ(60)
        JJ = ホーム.Instance.解析設定()

        Dim XENSTEP As Double = JJ(5)
        Dim GX() As Double
        ReDim GX(60)
        GX = 設定歯車設定.Instance.歯車設定()
        Dim XENBETA As Double = GX(11)
        Dim XENMM As Double = GX(21)

        Dim HYOJI() As Double
        ReDim HYOJI(60)

        HYOJI = 設定表示設定.Instance.表示設定()

        ' DISP selects the sweep mode. With 1 the loop draws lines along the cone's length, and
        ' with 2 it draws rings around it.
        Dim DISP As Double = HYOJI(1)

        Dim KIJUN() As Double
        ReDim KIJUN(60)
        ' From KIJUN, index 25 sets the screen origin, 1 the base scale, 18 and 19 the
        ' oblique-view angles, and 21 the extra rotation about x. The values read from indexes
        ' 26–29 are replaced inside the loop before they are ever used.
        KIJUN = 座標基準()

        Dim XENXYZ As Double = KIJUN(25)
        Dim XENALPHA As Double = KIJUN(1)
        Dim XENBASE As Double = KIJUN(18)
        Dim XENCENTER As Double = KIJUN(19)
        Dim XENXX As Double = KIJUN(21)
        Dim XENAZIKU As Double = KIJUN(26)
        Dim XENBZIKU As Double = KIJUN(27)
        Dim XENCONEAZIKU As Double = KIJUN(28)
        Dim XENCONEBZIKU As Double = KIJUN(29)

        Dim SYOGEN() As Double
        ReDim SYOGEN(300)
        ' Of these, mm1 and DELTA drive the half-turn group and TH6 overrides. XENM, XENSEI,
        ' XENAA, XENCONEAZIKULENGTH, XENCONEBZIKULENGTH, XENCONEDELH and XENCONETHETACONE drive
        ' the third group. The values read here into MELONG2 through CONEELLIPICLONG4 and
        ' XENCONETHETALENGTH2 are recomputed inside the loop before they are used.
        SYOGEN = 設計諸元設計.Instance.諸元設計()

        Dim mm1 As Double = SYOGEN(11)
        Dim DELTA As Double = SYOGEN(1)
        Dim A1 As Double = SYOGEN(3)
        Dim AL As Double = SYOGEN(4)
        Dim MERA As Double = SYOGEN(12)
        Dim XENM As Double = SYOGEN(13)
        Dim XENSEI As Double = SYOGEN(14)
        Dim XENAA As Double = SYOGEN(15)
        Dim XENCONEAZIKULENGTH As Double = SYOGEN(16)
        Dim XENCONEBZIKULENGTH As Double = SYOGEN(17)
        Dim XENCONEDELH As Double = SYOGEN(18)
        Dim XENCONETHETACONE As Double = SYOGEN(19)
        Dim XENML As Double = SYOGEN(20)
        Dim S As Double = SYOGEN(2)
        Dim I As Double = SYOGEN(31)
        Dim DD As Double = SYOGEN(32)
        Dim K0 As Double = SYOGEN(33)
        Dim K00 As Double = SYOGEN(34)
        Dim D0 As Double = SYOGEN(35)
        Dim D00 As Double = SYOGEN(36)
        Dim B As Double = SYOGEN(37)
        Dim H As Double = SYOGEN(38)
        Dim SSX As Double = SYOGEN(41)
        Dim SSY As Double = SYOGEN(42)
        Dim SSZ As Double = SYOGEN(43)
        Dim THSS As Double = SYOGEN(44)
        Dim TH0 As Double = SYOGEN(45)
        Dim ALPHA0 As Double = SYOGEN(46)
        Dim C As Double = SYOGEN(39)
        Dim BB As Double = SYOGEN(40)
        Dim Z01 As Double = SYOGEN(52)
        Dim ZZ01 As Double = SYOGEN(53)
        Dim ZZZ01 As Double = SYOGEN(54)
        Dim ZZZZ01 As Double = SYOGEN(55)
        Dim MELONG2 As Double = SYOGEN(58)
        Dim MELONG3 As Double = SYOGEN(59)
        Dim MELONG4 As Double = SYOGEN(60)
        Dim GEARLONG2 As Double = SYOGEN(61)
        Dim GEARLONG3 As Double = SYOGEN(62)
        Dim GEARLONG4 As Double = SYOGEN(63)
        Dim CONEELLIPICLONG2 As Double = SYOGEN(64)
        Dim CONEELLIPICLONG3 As Double = SYOGEN(65)
        Dim CONEELLIPICLONG4 As Double = SYOGEN(66)
        Dim A10 As Double = SYOGEN(67)
        Dim B10 As Double = SYOGEN(68)
        Dim C10 As Double = SYOGEN(69)
        Dim LO3 As Double = SYOGEN(73)
        Dim XENCONETHETALENGTH2 As Double = SYOGEN(71)
        Dim XENCONETHETALENGTH4 As Double = SYOGEN(72)
        Dim XENCONEALPHALENGTH As Double = SYOGEN(56)
        Dim XENCONEBETALENGTH As Double = SYOGEN(57)
        Dim SSX1 As Double = SYOGEN(77)
        Dim SSY1 As Double = SYOGEN(78)
        Dim SSZ1 As Double = SYOGEN(79)
        Dim SS1 As Double = SYOGEN(80)
        Dim SSX2 As Double = SYOGEN(81)
        Dim SSY2 As Double = SYOGEN(82)
        Dim SSZ2 As Double = SYOGEN(83)
        Dim SS2 As Double = SYOGEN(84)
        Dim SSX3 As Double = SYOGEN(85)
        Dim SSY3 As Double = SYOGEN(86)
        Dim SSZ3 As Double = SYOGEN(87)
        Dim SS3 As Double = SYOGEN(88)
        Dim SSX4 As Double = SYOGEN(89)
        Dim SSY4 As Double = SYOGEN(90)
        Dim SSZ4 As Double = SYOGEN(91)
        Dim SS4 As Double = SYOGEN(92)
        ' These are exact comparisons against the widened Single. At offset 0 the tilt is forced
        ' to 0, and at offset mm1 it is forced to DELTA, so XENSUI(6) only counts for other
        ' offsets. If mm1 is itself 0, both tests pass and DELTA wins because it is assigned
        ' second.
        If XENRIN = 0 Then
            TH6 = 0
        End If
        If XENRIN = mm1 Then
            TH6 = DELTA
        End If

        Dim DIVD, DIVTH As Single
        Dim TSTART, TEND, DELTHETA, XSTART, XEND, DELTX As Single

        Dim JJJ As Double
        JJJ = DISP
        ' Mode 1 uses four equal angular steps of about π/2, so TH takes 0, π/2, π, 3π/2 and about
        ' 2π. That gives five straight lines along the cone, with the last one closing the circle.
        ' Each line is split into 50 segments from XENSTARTTH to XENENDTH; for example, 10 to 20
        ' gives DELTX = 0.2.
        If JJJ = 1 Then
            DIVD = 4
            DIVTH = 50
            TSTART = 0
            TEND = 6.28316
            DELTHETA = (TEND - TSTART) / DIVD
            XSTART = XENSTARTTH
            XEND = XENENDTH
            DELTX = (XEND - XSTART) / DIVTH
        ElseIf JJJ = 2 Then
            DIVD = 1
            DIVTH = 50
            TSTART = XENSTARTTH
            TEND = XENENDTH
            DELTHETA = (TEND - TSTART) / DIVD
            XSTART = 0
            XEND = 6.28316
            DELTX = (XEND - XSTART) / DIVTH
        End If

        Dim TH As Double
        Dim X As Double
        Dim XX As Single

        Dim th11, th12 As Single
        Dim TM11, TM12 As Single
        Dim x1, b0, b1 As Double
        Dim Y1, Z1, Y01, Y2, Z2, Y02 As Double
        Dim YY1, ZZ1, YY01, YY2, ZZ2, YY02 As Double
        Dim q1x, q1y, q1z, q2x, q2y, q2z As Single
        Dim p1x, p1y, p1z, p2x, p2y, p2z As Single
        Dim q11x, q11y, q11z, q12x, q12y, q12z As Single
        Dim p11x, p11y, p11z, p12x, p12y, p12z As Single
        Dim sx, sy, sx1, sy1 As Single
        Dim q1x0, q1y0, q1z0, q2x0, q2y0, q2z0 As Double
        Dim q11x0, q11y0, q11z0, q12x0, q12y0, q12z0 As Double
        Dim u1x, u1y, u1z, u2x, u2y, u2z As Double
        Dim ddd, kk, OO As Double

        Dim ZOOM As Double
        Dim Y3, Z3, Y4, Z4 As Integer
        Dim Y31, Z31, Y41, Z41 As Integer
        Dim Y03, Z03, Y04, Z04 As Integer
        Dim Y033, Z033, Y044, Z044 As Integer
        ' The 1.001 factor raises the upper bound slightly, so the final step still runs even
        ' though the Single step size carries rounding error.
        For TH = TSTART To (TEND * 1.001) Step DELTHETA
            ' The bound stops the loop one step early, leaving XX = X + DELTX to land on XEND.
            ' This yields exactly 50 segments instead of a 51st segment that would overshoot.
            For X = XSTART To (XEND - DELTX * 0.999) Step DELTX

                XX = X + DELTX

                ' The two sweep variables are mapped onto the angle around the axis (TM11, TM12)
                ' and the axial position (th11, th12). The roles swap between the two modes, and
                ' the TM and th values are stored as Single.
                If JJJ = 1 Then

                    TM11 = TH
                    TM12 = TH
                    th11 = X
                    th12 = XX

                ElseIf JJJ = 2 Then

                    th11 = TH
                    th12 = TH
                    TM11 = X
                    TM12 = XX

                End If

                '左側のベクトルA-Bベクトル P1 P2

                x1 = XENRIN - XENRIN
                'BASECIRCLE
                b0 = ((XENGEARNO * Math.Cos(TH6)) - (XENGEARNO2 * Math.Sin(TH6)))
                ' b1 is the second component of (XENGEARNO, XENGEARNO2) rotated by TH6. It is the
                ' axial position at which the cone's radius is zero.
                b1 = ((XENGEARNO * Math.Sin(TH6)) + (XENGEARNO2 * Math.Cos(TH6)))
                'gearはば
                Y1 = (th11 - b1) * Math.Tan(ALPHA) * Math.Cos(TM11)
                Z1 = (th11 - b1) * Math.Tan(ALPHA) * Math.Sin(TM11)
                Y01 = th11
                Y2 = (th12 - b1) * Math.Tan(ALPHA) * Math.Cos(TM12)
                Z2 = (th12 - b1) * Math.Tan(ALPHA) * Math.Sin(TM12)
                Y02 = th12
                '上側一枚目
                q1x = XENRIN + Y1
                q1y = Z1 * Math.Cos(TH6) + Y01 * Math.Sin(TH6)
                q1z = (-Z1 * Math.Sin(TH6)) + Y01 * Math.Cos(TH6)

                q2x = XENRIN + Y2
                q2y = Z2 * Math.Cos(TH6) + Y02 * Math.Sin(TH6)
                q2z = (-Z2 * Math.Sin(TH6)) + Y02 * Math.Cos(TH6)

                ' The whole frame is rotated about x by XENXX, leaving x unchanged. The reference
                ' points dr below go through the same rotation so that the subtraction stays
                ' consistent.
                p1x = q1x
                p1y = q1y * Math.Cos(XENXX) - q1z * Math.Sin(XENXX)
                p1z = q1y * Math.Sin(XENXX) + q1z * Math.Cos(XENXX)
                p2x = q2x
                p2y = q2y * Math.Cos(XENXX) - q2z * Math.Sin(XENXX)
                p2z = q2y * Math.Sin(XENXX) + q2z * Math.Cos(XENXX)

                '上側２枚目
                x1 = XENRIN - XENRIN
                b0 = ((XENGEARNO * Math.Cos(TH6)) - (XENGEARNO2 * Math.Sin(TH6)))
                b1 = ((XENGEARNO * Math.Sin(TH6)) + (XENGEARNO2 * Math.Cos(TH6)))
                ' This second copy repeats the same segment with the angle shifted by −XENBASE. In
                ' this group and the two after it, the copy feeds only the oblique view through sx
                ' and sy.
                YY1 = (th11 - b1) * Math.Tan(ALPHA) * Math.Cos(TM11 - XENBASE)
                ZZ1 = (th11 - b1) * Math.Tan(ALPHA) * Math.Sin(TM11 - XENBASE)
                YY01 = th11
                YY2 = (th12 - b1) * Math.Tan(ALPHA) * Math.Cos(TM12 - XENBASE)
                ZZ2 = (th12 - b1) * Math.Tan(ALPHA) * Math.Sin(TM12 - XENBASE)
                YY02 = th12
                q11x = XENRIN + YY1
                q11y = ZZ1 * Math.Cos(TH6) + YY01 * Math.Sin(TH6)
                q11z = (-ZZ1 * Math.Sin(TH6)) + YY01 * Math.Cos(TH6)
                q12x = XENRIN + YY2
                q12y = ZZ2 * Math.Cos(TH6) + YY02 * Math.Sin(TH6)
                q12z = (-ZZ2 * Math.Sin(TH6)) + YY02 * Math.Cos(TH6)
                p11x = q11x
                p11y = q11y * Math.Cos(XENXX) - q11z * Math.Sin(XENXX)
                p11z = q11y * Math.Sin(XENXX) + q11z * Math.Cos(XENXX)
                p12x = q12x
                p12y = q12y * Math.Cos(XENXX) - q12z * Math.Sin(XENXX)
                p12z = q12y * Math.Sin(XENXX) + q12z * Math.Cos(XENXX)

                ' The oblique projection sets screen x = x·sinB + y·cosB and screen y = (x·cosB −
                ' y·sinB)·sinC + z·cosC, where B = XENBASE and C = XENCENTER. With B = C = 0 it
                ' gives (y, z), which matches the y-z view. With B = C = π/2 it gives (x, −y).
                sx = p11x * Math.Sin(XENBASE) + p11y * Math.Cos(XENBASE)
                sy = (p11x * Math.Cos(XENBASE) - p11y * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + p11z * Math.Cos(XENCENTER)
                sx1 = p12x * Math.Sin(XENBASE) + p12y * Math.Cos(XENBASE)
                sy1 = (p12x * Math.Cos(XENBASE) - p12y * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + p12z * Math.Cos(XENCENTER)

                ' In VB, a Dim without an initializer inside a loop body keeps its value from the
                ' previous pass. If neither radio button below is checked, dr1–dr3 therefore hold
                ' whatever the previous pass left, which is zero on the first pass.
                Dim dr1 As Double
                Dim dr2 As Double
                Dim dr3 As Double
                Dim dr4 As Double
                Dim dr5 As Double
                Dim dr6 As Double
                ' This pair chooses the reference point that is subtracted before drawing.
                ' RadioButton1 uses the origin and RadioButton2 uses (XENCONEBZIKULENGTH, 0, 0),
                ' which re-centres the view along x. If both are checked, the second assignment
                ' wins.
                If RadioButton1.Checked = True Then
                    dr1 = 0
                    dr2 = 0
                    dr3 = 0
                End If
                If RadioButton2.Checked = True Then
                    dr1 = XENCONEBZIKULENGTH
                    dr2 = 0
                    dr3 = 0
                End If

                ' The reference is passed through the same XENXX rotation and oblique projection
                ' as the points. dr01–dr03 serve the three axis views, and dr0 with dr2d serve the
                ' oblique view.
                Dim dr01 As Double = dr1
                Dim dr02 As Double = dr2 * Math.Cos(XENXX) - dr3 * Math.Sin(XENXX)
                Dim dr03 As Double = dr2 * Math.Sin(XENXX) + dr3 * Math.Cos(XENXX)

                Dim dr0 As Double = dr01 * Math.Sin(XENBASE) + dr02 * Math.Cos(XENBASE)
                Dim dr2d As Double = (dr01 * Math.Cos(XENBASE) - dr02 * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + dr03 * Math.Cos(XENCENTER)


                ' The screen origin is 80·XENXYZ pixels on both axes; for example, XENXYZ = 2
                ' places it at (160, 160). This overwrites the KIJUN values read at the top.
                XENAZIKU = 80 * XENXYZ
                XENBZIKU = XENAZIKU
                XENCONEAZIKU = 80 * XENXYZ
                XENCONEBZIKU = XENCONEAZIKU


                ' The text is converted implicitly, so non-numeric text throws
                ' InvalidCastException. XENALPHA is scaled by the zoom here and divided back after
                ' this group. A zoom of 0 makes XENALPHA 0, and the later division by 0 turns it
                ' into NaN.
                ZOOM = Instance.TextBox1.Text
                XENALPHA = ZOOM * XENALPHA

                ' Horizontal pixel = origin + scale·(coordinate − reference), and vertical pixel =
                ' origin − scale·(...), because screen y grows downward. For example, origin 160,
                ' scale 2, p1x = 15 and dr01 = 10 give Y3 = 170. Assigning to Integer rounds to
                ' the nearest pixel.
                Y3 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z3 = XENCONEAZIKU - XENALPHA * (p1y - dr02)
                Y4 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z4 = XENCONEAZIKU - XENALPHA * (p2y - dr02) + XENALPHA * (p2y - p1y) * THM11
                ' The pen colour follows XENGEARSURFACE: 1 gives blue, 2 green, 3 cyan and 4 red,
                ' while 0 and any other value give black. The comparison is exact, so 1.5 draws
                ' black.
                If XENGEARSURFACE = 0 Then
                    g1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 1 Then
                    g1.DrawLine(Pens.Blue, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 2 Then
                    g1.DrawLine(Pens.Green, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 3 Then
                    g1.DrawLine(Pens.Cyan, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 4 Then
                    g1.DrawLine(Pens.Red, Y3, Z3, Y4, Z4)
                Else
                    g1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                End If

                ' In this view x is drawn horizontally and z vertically, so the vertical reference
                ' uses dr03.
                Y31 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z31 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y41 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z41 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    g2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 1 Then
                    g2.DrawLine(Pens.Blue, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 2 Then
                    g2.DrawLine(Pens.Green, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 3 Then
                    g2.DrawLine(Pens.Cyan, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 4 Then
                    g2.DrawLine(Pens.Red, Y31, Z31, Y41, Z41)
                Else
                    g2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                End If

                ' In this view y is drawn horizontally and z vertically. XENBZIKU and XENCONEBZIKU
                ' equal the other origins here, because all four are set from XENXYZ.
                Y03 = XENBZIKU + XENALPHA * (p1y - dr02)
                Z03 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y04 = XENBZIKU + XENALPHA * (p2y - dr02) - XENALPHA * (p2y - p1y) * THM11
                Z04 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    g3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 1 Then
                    g3.DrawLine(Pens.Blue, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 2 Then
                    g3.DrawLine(Pens.Green, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 3 Then
                    g3.DrawLine(Pens.Cyan, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 4 Then
                    g3.DrawLine(Pens.Red, Y03, Z03, Y04, Z04)
                Else
                    g3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                End If

                ' The oblique view draws the XENBASE-shifted copy (sx, sy from p11 and p12),
                ' offset by the projected reference dr0 and dr2d.
                Y033 = XENBZIKU + XENALPHA * (sx - dr0)
                Z033 = XENCONEAZIKU - XENALPHA * (sy - dr2d)
                Y044 = XENBZIKU + XENALPHA * (sx1 - dr0) - XENALPHA * (sx1 - sx) * THM11
                Z044 = XENCONEAZIKU - XENALPHA * (sy1 - dr2d) + XENALPHA * (sy1 - sy) * THM11
                If XENGEARSURFACE = 0 Then
                    g4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 1 Then
                    g4.DrawLine(Pens.Blue, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 2 Then
                    g4.DrawLine(Pens.Green, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 3 Then
                    g4.DrawLine(Pens.Cyan, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 4 Then
                    g4.DrawLine(Pens.Red, Y033, Z033, Y044, Z044)
                Else
                    g4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                End If
                ' Dividing by the zoom restores the base scale, so the next group's zoom applies
                ' to the unzoomed value.
                XENALPHA = XENALPHA / ZOOM

                ' The second group redraws the same points with its own reference pair,
                ' RadioButton4 for the origin or RadioButton3 for (XENCONEBZIKULENGTH, 0, 0), and
                ' its own zoom. If neither button is checked, the first group's reference is kept.
                If RadioButton4.Checked = True Then
                    dr1 = 0
                    dr2 = 0
                    dr3 = 0
                End If
                If RadioButton3.Checked = True Then
                    dr1 = XENCONEBZIKULENGTH
                    dr2 = 0
                    dr3 = 0
                End If

                dr01 = dr1
                dr02 = dr2 * Math.Cos(XENXX) - dr3 * Math.Sin(XENXX)
                dr03 = dr2 * Math.Sin(XENXX) + dr3 * Math.Cos(XENXX)

                dr0 = dr01 * Math.Sin(XENBASE) + dr02 * Math.Cos(XENBASE)
                dr2d = (dr01 * Math.Cos(XENBASE) - dr02 * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + dr03 * Math.Cos(XENCENTER)

                XENAZIKU = 80 * XENXYZ
                XENBZIKU = XENAZIKU
                XENCONEAZIKU = 80 * XENXYZ
                XENCONEBZIKU = XENCONEAZIKU

                ZOOM = Instance.TextBox7.Text
                XENALPHA = ZOOM * XENALPHA

                Y3 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z3 = XENCONEAZIKU - XENALPHA * (p1y - dr02)
                Y4 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z4 = XENCONEAZIKU - XENALPHA * (p2y - dr02) + XENALPHA * (p2y - p1y) * THM11
                If XENGEARSURFACE = 0 Then
                    c1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 1 Then
                    c1.DrawLine(Pens.Blue, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 2 Then
                    c1.DrawLine(Pens.Green, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 3 Then
                    c1.DrawLine(Pens.Cyan, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 4 Then
                    c1.DrawLine(Pens.Red, Y3, Z3, Y4, Z4)
                Else
                    c1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                End If

                Y31 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z31 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y41 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z41 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    c2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 1 Then
                    c2.DrawLine(Pens.Blue, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 2 Then
                    c2.DrawLine(Pens.Green, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 3 Then
                    c2.DrawLine(Pens.Cyan, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 4 Then
                    c2.DrawLine(Pens.Red, Y31, Z31, Y41, Z41)
                Else
                    c2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                End If

                Y03 = XENBZIKU + XENALPHA * (p1y - dr02)
                Z03 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y04 = XENBZIKU + XENALPHA * (p2y - dr02) - XENALPHA * (p2y - p1y) * THM11
                Z04 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    c3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 1 Then
                    c3.DrawLine(Pens.Blue, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 2 Then
                    c3.DrawLine(Pens.Green, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 3 Then
                    c3.DrawLine(Pens.Cyan, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 4 Then
                    c3.DrawLine(Pens.Red, Y03, Z03, Y04, Z04)
                Else
                    c3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                End If

                Y033 = XENBZIKU + XENALPHA * (sx - dr0)
                Z033 = XENCONEAZIKU - XENALPHA * (sy - dr2d)
                Y044 = XENBZIKU + XENALPHA * (sx1 - dr0) - XENALPHA * (sx1 - sx) * THM11
                Z044 = XENCONEAZIKU - XENALPHA * (sy1 - dr2d) + XENALPHA * (sy1 - sy) * THM11
                If XENGEARSURFACE = 0 Then
                    c4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 1 Then
                    c4.DrawLine(Pens.Blue, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 2 Then
                    c4.DrawLine(Pens.Green, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 3 Then
                    c4.DrawLine(Pens.Cyan, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 4 Then
                    c4.DrawLine(Pens.Red, Y033, Z033, Y044, Z044)
                Else
                    c4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                End If
                XENALPHA = XENALPHA / ZOOM

                '右gear
                '上側右枚目
                dr1 = 0
                dr2 = 0
                dr3 = 0
                dr01 = dr1
                dr02 = dr2 * Math.Cos(XENXX) - dr3 * Math.Sin(XENXX)
                dr03 = dr2 * Math.Sin(XENXX) + dr3 * Math.Cos(XENXX)

                dr0 = dr01 * Math.Sin(XENBASE) + dr02 * Math.Cos(XENBASE)
                dr2d = (dr01 * Math.Cos(XENBASE) - dr02 * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + dr03 * Math.Cos(XENCENTER)


                XENAZIKU = 80 * XENXYZ
                XENBZIKU = XENAZIKU
                XENCONEAZIKU = 80 * XENXYZ
                XENCONEBZIKU = XENCONEAZIKU


                ' The untransformed coordinates are saved because the next steps overwrite q. The
                ' half-turn group later starts again from these saved values.
                q1x0 = q1x
                q1y0 = q1y
                q1z0 = q1z
                q2x0 = q2x
                q2y0 = q2y
                q2z0 = q2z
                q11x0 = q11x
                q11y0 = q11y
                q11z0 = q11z
                q12x0 = q12x
                q12y0 = q12y
                q12z0 = q12z
                ' These nine values form a 3×3 matrix whose rows are orthonormal, so it is a pure
                ' rotation composed from the angles XENSEI, XENAA and XENCONEAZIKULENGTH. When all
                ' three angles are 0 it reduces to the identity.
                MELONG2 = Math.Cos(XENAA)
                MELONG3 = Math.Cos(XENSEI) * Math.Sin(XENAA)
                MELONG4 = -Math.Sin(XENSEI) * Math.Sin(XENAA)
                GEARLONG2 = -Math.Sin(XENAA) * Math.Cos(XENCONEAZIKULENGTH)
                GEARLONG3 = Math.Cos(XENSEI) * Math.Cos(XENAA) * Math.Cos(XENCONEAZIKULENGTH) + Math.Sin(XENSEI) * Math.Sin(XENCONEAZIKULENGTH)
                GEARLONG4 = -Math.Sin(XENSEI) * Math.Cos(XENAA) * Math.Cos(XENCONEAZIKULENGTH) + Math.Cos(XENSEI) * Math.Sin(XENCONEAZIKULENGTH)
                CONEELLIPICLONG2 = Math.Sin(XENAA) * Math.Sin(XENCONEAZIKULENGTH)
                CONEELLIPICLONG3 = -Math.Cos(XENSEI) * Math.Cos(XENAA) * Math.Sin(XENCONEAZIKULENGTH) + Math.Sin(XENSEI) * Math.Cos(XENCONEAZIKULENGTH)
                CONEELLIPICLONG4 = Math.Sin(XENSEI) * Math.Cos(XENAA) * Math.Sin(XENCONEAZIKULENGTH) + Math.Cos(XENSEI) * Math.Cos(XENCONEAZIKULENGTH)
                ' This is the straight-line length of the vector (XENCONEBZIKULENGTH, XENCONEDELH,
                ' XENCONETHETACONE − XENM). For example, 3, 4 and 0 give 5.
                XENCONETHETALENGTH2 = Math.Sqrt(XENCONEBZIKULENGTH ^ 2 + XENCONEDELH ^ 2 + (XENCONETHETACONE - XENM) ^ 2)
                ' The offsets equal −R·(0, 0, XENM) with XENCONETHETALENGTH2 also subtracted from
                ' x. The point (0, 0, XENM) therefore lands at (−XENCONETHETALENGTH2, 0, 0). With
                ' the identity rotation, XENM = 2 and length 5, ddd = −5 and OO = −2, so (0, 0, 2)
                ' maps to (−5, 0, 0).
                ddd = -(MELONG4 * XENM + XENCONETHETALENGTH2)
                kk = -GEARLONG4 * XENM
                OO = -CONEELLIPICLONG4 * XENM
                ' The same rotation and shift are applied to both endpoints of both copies, then
                ' the XENXX rotation and oblique projection follow as in the first group.
                q1x = MELONG2 * q1x0 + MELONG3 * q1y0 + MELONG4 * q1z0 + ddd
                q1y = GEARLONG2 * q1x0 + GEARLONG3 * q1y0 + GEARLONG4 * q1z0 + kk
                q1z = CONEELLIPICLONG2 * q1x0 + CONEELLIPICLONG3 * q1y0 + CONEELLIPICLONG4 * q1z0 + OO
                q2x = MELONG2 * q2x0 + MELONG3 * q2y0 + MELONG4 * q2z0 + ddd
                q2y = GEARLONG2 * q2x0 + GEARLONG3 * q2y0 + GEARLONG4 * q2z0 + kk
                q2z = CONEELLIPICLONG2 * q2x0 + CONEELLIPICLONG3 * q2y0 + CONEELLIPICLONG4 * q2z0 + OO

                p1x = q1x
                p1y = q1y * Math.Cos(XENXX) - q1z * Math.Sin(XENXX)
                p1z = q1y * Math.Sin(XENXX) + q1z * Math.Cos(XENXX)
                p2x = q2x
                p2y = q2y * Math.Cos(XENXX) - q2z * Math.Sin(XENXX)
                p2z = q2y * Math.Sin(XENXX) + q2z * Math.Cos(XENXX)

                q11x = MELONG2 * q11x0 + MELONG3 * q11y0 + MELONG4 * q11z0 + ddd
                q11y = GEARLONG2 * q11x0 + GEARLONG3 * q11y0 + GEARLONG4 * q11z0 + kk
                q11z = CONEELLIPICLONG2 * q11x0 + CONEELLIPICLONG3 * q11y0 + CONEELLIPICLONG4 * q11z0 + OO
                q12x = MELONG2 * q12x0 + MELONG3 * q12y0 + MELONG4 * q12z0 + ddd
                q12y = GEARLONG2 * q12x0 + GEARLONG3 * q12y0 + GEARLONG4 * q12z0 + kk
                q12z = CONEELLIPICLONG2 * q12x0 + CONEELLIPICLONG3 * q12y0 + CONEELLIPICLONG4 * q12z0 + OO

                p11x = q11x
                p11y = q11y * Math.Cos(XENXX) - q11z * Math.Sin(XENXX)
                p11z = q11y * Math.Sin(XENXX) + q11z * Math.Cos(XENXX)
                p12x = q12x
                p12y = q12y * Math.Cos(XENXX) - q12z * Math.Sin(XENXX)
                p12z = q12y * Math.Sin(XENXX) + q12z * Math.Cos(XENXX)

                sx = p11x * Math.Sin(XENBASE) + p11y * Math.Cos(XENBASE)
                sy = (p11x * Math.Cos(XENBASE) - p11y * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + p11z * Math.Cos(XENCENTER)
                sx1 = p12x * Math.Sin(XENBASE) + p12y * Math.Cos(XENBASE)
                sy1 = (p12x * Math.Cos(XENBASE) - p12y * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + p12z * Math.Cos(XENCENTER)

                ' The third group's zoom comes from TextBox3; the same implicit conversion and
                ' divide-back rules apply.
                ZOOM = Instance.TextBox3.Text
                XENALPHA = ZOOM * XENALPHA

                ' With the reference at the origin, the dr terms are all zero in this group.
                Y3 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z3 = XENCONEAZIKU - XENALPHA * (p1y - dr02)
                Y4 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z4 = XENCONEAZIKU - XENALPHA * (p2y - dr02) + XENALPHA * (p2y - p1y) * THM11
                If XENGEARSURFACE = 0 Then
                    f1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 1 Then
                    f1.DrawLine(Pens.Blue, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 2 Then
                    f1.DrawLine(Pens.Green, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 3 Then
                    f1.DrawLine(Pens.Cyan, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 4 Then
                    f1.DrawLine(Pens.Red, Y3, Z3, Y4, Z4)
                Else
                    f1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                End If

                Y31 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z31 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y41 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z41 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    f2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 1 Then
                    f2.DrawLine(Pens.Blue, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 2 Then
                    f2.DrawLine(Pens.Green, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 3 Then
                    f2.DrawLine(Pens.Cyan, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 4 Then
                    f2.DrawLine(Pens.Red, Y31, Z31, Y41, Z41)
                Else
                    f2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                End If

                Y03 = XENBZIKU + XENALPHA * (p1y - dr02)
                Z03 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y04 = XENBZIKU + XENALPHA * (p2y - dr02) - XENALPHA * (p2y - p1y) * THM11
                Z04 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    f3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 1 Then
                    f3.DrawLine(Pens.Blue, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 2 Then
                    f3.DrawLine(Pens.Green, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 3 Then
                    f3.DrawLine(Pens.Cyan, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 4 Then
                    f3.DrawLine(Pens.Red, Y03, Z03, Y04, Z04)
                Else
                    f3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                End If

                Y033 = XENBZIKU + XENALPHA * (sx - dr0)
                Z033 = XENCONEAZIKU - XENALPHA * (sy - dr2d)
                Y044 = XENBZIKU + XENALPHA * (sx1 - dr0) - XENALPHA * (sx1 - sx) * THM11
                Z044 = XENCONEAZIKU - XENALPHA * (sy1 - dr2d) + XENALPHA * (sy1 - sy) * THM11
                If XENGEARSURFACE = 0 Then
                    f4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 1 Then
                    f4.DrawLine(Pens.Blue, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 2 Then
                    f4.DrawLine(Pens.Green, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 3 Then
                    f4.DrawLine(Pens.Cyan, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 4 Then
                    f4.DrawLine(Pens.Red, Y033, Z033, Y044, Z044)
                Else
                    f4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                End If
                XENALPHA = XENALPHA / ZOOM

                ' This sets the fourth group's reference as the half-turned image of a point on
                ' the x axis. RadioButton6 maps (mm1, 0, 0) to the origin, and RadioButton5 maps
                ' (XENCONEBZIKULENGTH, 0, 0) to (mm1 − XENCONEBZIKULENGTH, 0, 0); for example, mm1
                ' = 10 and XENCONEBZIKULENGTH = 4 give 6. With neither checked, the third group's
                ' zeros remain.
                If RadioButton6.Checked = True Then
                    dr4 = mm1
                    dr5 = 0
                    dr6 = 0
                    dr1 = -dr4 + mm1
                    dr2 = -dr5 * Math.Cos(DELTA) + dr6 * Math.Sin(DELTA)
                    dr3 = dr5 * Math.Sin(DELTA) + dr6 * Math.Cos(DELTA)
                End If
                If RadioButton5.Checked = True Then
                    dr4 = XENCONEBZIKULENGTH
                    dr5 = 0
                    dr6 = 0
                    dr1 = -dr4 + mm1
                    dr2 = -dr5 * Math.Cos(DELTA) + dr6 * Math.Sin(DELTA)
                    dr3 = dr5 * Math.Sin(DELTA) + dr6 * Math.Cos(DELTA)
                End If

                dr01 = dr1
                dr02 = dr2 * Math.Cos(XENXX) - dr3 * Math.Sin(XENXX)
                dr03 = dr2 * Math.Sin(XENXX) + dr3 * Math.Cos(XENXX)

                dr0 = dr01 * Math.Sin(XENBASE) + dr02 * Math.Cos(XENBASE)
                dr2d = (dr01 * Math.Cos(XENBASE) - dr02 * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + dr03 * Math.Cos(XENCENTER)

                XENAZIKU = 80 * XENXYZ
                XENBZIKU = XENAZIKU
                XENCONEAZIKU = 80 * XENXYZ
                XENCONEBZIKU = XENCONEAZIKU

                ' The pre-rotation coordinates are restored, so the half-turn works on the cone in
                ' its own frame rather than on the third group's output. Only the first copy is
                ' restored and used.
                q1x = q1x0
                q1y = q1y0
                q1z = q1z0
                q2x = q2x0
                q2y = q2y0
                q2z = q2z0
                ' The map x → mm1 − x with (y, z) → (−y·cosΔ + z·sinΔ, y·sinΔ + z·cosΔ) is
                ' symmetric and orthogonal with determinant +1, so it is a half-turn. With DELTA =
                ' 0 it sends (x, y, z) to (mm1 − x, −y, z), a half-turn about the line parallel to
                ' z through x = mm1/2.
                u1x = -q1x + mm1
                u1y = -q1y * Math.Cos(DELTA) + q1z * Math.Sin(DELTA)
                u1z = q1y * Math.Sin(DELTA) + q1z * Math.Cos(DELTA)
                u2x = -q2x + mm1
                u2y = -q2y * Math.Cos(DELTA) + q2z * Math.Sin(DELTA)
                u2z = q2y * Math.Sin(DELTA) + q2z * Math.Cos(DELTA)

                p1x = u1x
                p1y = u1y * Math.Cos(XENXX) - u1z * Math.Sin(XENXX)
                p1z = u1y * Math.Sin(XENXX) + u1z * Math.Cos(XENXX)
                p2x = u2x
                p2y = u2y * Math.Cos(XENXX) - u2z * Math.Sin(XENXX)
                p2z = u2y * Math.Sin(XENXX) + u2z * Math.Cos(XENXX)

                ' Unlike the other three groups, the oblique view here projects the first copy (p1
                ' and p2) rather than the XENBASE-shifted one.
                sx = p1x * Math.Sin(XENBASE) + p1y * Math.Cos(XENBASE)
                sy = (p1x * Math.Cos(XENBASE) - p1y * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + p1z * Math.Cos(XENCENTER)
                sx1 = p2x * Math.Sin(XENBASE) + p2y * Math.Cos(XENBASE)
                sy1 = (p2x * Math.Cos(XENBASE) - p2y * Math.Sin(XENBASE)) * Math.Sin(XENCENTER) + p2z * Math.Cos(XENCENTER)

                ' The fourth group's zoom comes from TextBox5, with the same conversion and
                ' divide-back rules as the others.
                ZOOM = Instance.TextBox5.Text
                XENALPHA = ZOOM * XENALPHA

                Y3 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z3 = XENCONEAZIKU - XENALPHA * (p1y - dr02)
                Y4 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z4 = XENCONEAZIKU - XENALPHA * (p2y - dr02) + XENALPHA * (p2y - p1y) * THM11
                If XENGEARSURFACE = 0 Then
                    t1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 1 Then
                    t1.DrawLine(Pens.Blue, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 2 Then
                    t1.DrawLine(Pens.Green, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 3 Then
                    t1.DrawLine(Pens.Cyan, Y3, Z3, Y4, Z4)
                ElseIf XENGEARSURFACE = 4 Then
                    t1.DrawLine(Pens.Red, Y3, Z3, Y4, Z4)
                Else
                    t1.DrawLine(Pens.Black, Y3, Z3, Y4, Z4)
                End If

                Y31 = XENAZIKU + XENALPHA * (p1x - dr01)
                Z31 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y41 = XENAZIKU + XENALPHA * (p2x - dr01) - XENALPHA * (p2x - p1x) * THM11
                Z41 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    t2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 1 Then
                    t2.DrawLine(Pens.Blue, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 2 Then
                    t2.DrawLine(Pens.Green, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 3 Then
                    t2.DrawLine(Pens.Cyan, Y31, Z31, Y41, Z41)
                ElseIf XENGEARSURFACE = 4 Then
                    t2.DrawLine(Pens.Red, Y31, Z31, Y41, Z41)
                Else
                    t2.DrawLine(Pens.Black, Y31, Z31, Y41, Z41)
                End If

                Y03 = XENBZIKU + XENALPHA * (p1y - dr02)
                Z03 = XENCONEBZIKU - XENALPHA * (p1z - dr03)
                Y04 = XENBZIKU + XENALPHA * (p2y - dr02) - XENALPHA * (p2y - p1y) * THM11
                Z04 = XENCONEBZIKU - XENALPHA * (p2z - dr03) + XENALPHA * (p2z - p1z) * THM11
                If XENGEARSURFACE = 0 Then
                    t3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 1 Then
                    t3.DrawLine(Pens.Blue, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 2 Then
                    t3.DrawLine(Pens.Green, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 3 Then
                    t3.DrawLine(Pens.Cyan, Y03, Z03, Y04, Z04)
                ElseIf XENGEARSURFACE = 4 Then
                    t3.DrawLine(Pens.Red, Y03, Z03, Y04, Z04)
                Else
                    t3.DrawLine(Pens.Black, Y03, Z03, Y04, Z04)
                End If

                Y033 = XENBZIKU + XENALPHA * (sx - dr0)
                Z033 = XENCONEAZIKU - XENALPHA * (sy - dr2d)
                Y044 = XENBZIKU + XENALPHA * (sx1 - dr0) - XENALPHA * (sx1 - sx) * THM11
                Z044 = XENCONEAZIKU - XENALPHA * (sy1 - dr2d) + XENALPHA * (sy1 - sy) * THM11
                If XENGEARSURFACE = 0 Then
                    t4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 1 Then
                    t4.DrawLine(Pens.Blue, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 2 Then
                    t4.DrawLine(Pens.Green, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 3 Then
                    t4.DrawLine(Pens.Cyan, Y033, Z033, Y044, Z044)
                ElseIf XENGEARSURFACE = 4 Then
                    t4.DrawLine(Pens.Red, Y033, Z033, Y044, Z044)
                Else
                    t4.DrawLine(Pens.Black, Y033, Z033, Y044, Z044)
                End If
                ' Restoring the base scale here leaves XENALPHA unzoomed for the next segment's
                ' first group.
                XENALPHA = XENALPHA / ZOOM
            Next X
        Next TH

        ' Disposing the Graphics objects and the font releases them, while the lines stay in the
        ' PictureBox bitmaps. An exception thrown earlier, such as from a zoom conversion, skips
        ' these calls.
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()
        c1.Dispose()
        c2.Dispose()
        c3.Dispose()
        c4.Dispose()
        f1.Dispose()
        f2.Dispose()
        f3.Dispose()
        f4.Dispose()
        t1.Dispose()
        t2.Dispose()
        t3.Dispose()
        t4.Dispose()
        font.Dispose()

    End Sub

End Class
