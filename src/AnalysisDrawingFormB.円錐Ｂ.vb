' Draws a cone as a wireframe of short line segments into sixteen picture-box images, grouped as
' four groups of four views. Two nested loops walk a grid of axial positions and angles, and each
' step yields one segment. Both end points of the segment are placed on the cone and then moved
' into the gear frame by a tilt and an offset. They are then rotated and projected for an X–Y, an
' X–Z, a Y–Z and an oblique view. The first two groups draw these points about a chosen centre,
' and the third carries them through a mirror plus a rotation and offset taken from the design
' routine. The fourth mirrors them about a chosen centre. Each group multiplies the shared base
' scale by its own text-box factor and divides it back after drawing, and the point copies saved
' before the third group are restored before the fourth, so the groups must keep this order.
Option Explicit On
Imports System.Math
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Text


Partial Public Class AnalysisDrawingFormB
    Inherits Form

    ''' <summary>
    ''' XENSUI carries the cone parameters by position. Index 0 is the cone angle whose tangent sets
    ''' the radius per unit of axial length. Index 1 is the offset along X, and indices 2 and 3 are
    ''' two offset components that are rotated by the tilt angle. Indices 4 and 5 are the axial
    ''' start and end. Index 6 is the tilt angle and index 9 is the colour code. The array needs at
    ''' least ten elements.
    ''' </summary>
    Public Sub 円錐Ｂ(ByVal XENSUI() As Double)

        Dim SYURUIKEISUU As Single

        Dim TB52 As Double
        Dim SEN1 As Double

        ' KAKUD1/KAKUD2 are the angles and DD1/DD2 the axial positions of the two ends of the
        ' current segment; which of the pair varies depends on the loop mode.
        Dim KAKUD1, KAKUD2, DD1, DD2 As Single

        Dim REIDTH1 As Single

        Dim b, b5, de1 As Single

        Dim PEN2, bE As Single
        Dim YOKUSI1, YOKUSI2 As Single
        Dim SaturunBS As Double

        Dim TEN1T As Font

        ' Most parameters are narrowed from Double to Single here, so the cone geometry is
        ' computed with Single precision inputs.
        PEN2 = XENSUI(1)
        YOKUSI1 = XENSUI(2)
        YOKUSI2 = XENSUI(3)
        b = XENSUI(0)
        b5 = XENSUI(4)
        bE = XENSUI(5)
        de1 = XENSUI(6)
        SYURUIKEISUU = XENSUI(9)


        ' With REIDTH1 at zero, the end-point shortening terms in every pixel formula vanish. A
        ' value of 0.1 would pull each second end point 10% of the way back toward the first.
        REIDTH1 = 0
        Dim gr0, gr0r, gr0b, gr0p As Graphics  '原図画面
        ' Graphics.FromImage needs each PictureBox to already hold an image, or it throws. Drawing
        ' into the image does not by itself repaint the box.
        gr0 = Graphics.FromImage(図解析図.Instance.PictureBox9.Image) '原図画面
        gr0r = Graphics.FromImage(図解析図.Instance.PictureBox10.Image) '原図画面
        gr0b = Graphics.FromImage(図解析図.Instance.PictureBox11.Image) '原図画面
        gr0p = Graphics.FromImage(図解析図.Instance.PictureBox12.Image) '原図画面

        Dim gr1, gr1r, gr1b, gr1p As Graphics  '原図画面
        gr1 = Graphics.FromImage(図解析図.Instance.PictureBox17.Image) '原図画面
        gr1r = Graphics.FromImage(図解析図.Instance.PictureBox18.Image) '原図画面
        gr1b = Graphics.FromImage(図解析図.Instance.PictureBox19.Image) '原図画面
        gr1p = Graphics.FromImage(図解析図.Instance.PictureBox20.Image) '原図画面

        Dim gr2, gr2r, gr2b, gr2p As Graphics  '原図画面
        gr2 = Graphics.FromImage(図解析図.Instance.PictureBox5.Image) '原図画面
        gr2r = Graphics.FromImage(図解析図.Instance.PictureBox6.Image) '原図画面
        gr2b = Graphics.FromImage(図解析図.Instance.PictureBox7.Image) '原図画面
        gr2p = Graphics.FromImage(図解析図.Instance.PictureBox8.Image) '原図画面

        Dim gr, grr, grb, grp As Graphics  '原図画面
        gr = Graphics.FromImage(図解析図.Instance.PictureBox1.Image) '原図画面
        grr = Graphics.FromImage(図解析図.Instance.PictureBox2.Image) '原図画面
        grb = Graphics.FromImage(図解析図.Instance.PictureBox3.Image) '原図画面
        grp = Graphics.FromImage(図解析図.Instance.PictureBox4.Image) '原図画面


        TEN1T = New Font("ＭＳ Ｐゴシック", 8)

        '計算準備

        Dim PAI As Double
        PAI = 3.14159265358979

        Dim KAISEKI() As Double
        ReDim KAISEKI(60)
        ' The arrays returned by these calls replace the ones created by ReDim. Only the returned
        ' lengths matter, and every index read below must exist in them.
        KAISEKI = ホーム.Instance.解析設定()

        TB52 = KAISEKI(5)

        Dim HH() As Double
        ReDim HH(60)

        HH = 設定歯車設定.Instance.歯車設定()

        Dim SHA1, SHA2 As Double
        SHA1 = HH(11)
        SHA2 = HH(21)
        Dim HI() As Double
        ReDim HI(60)
        HI = 設定表示設定.Instance.表示設定()
        SaturunBS = HI(1)
        Dim XX() As Double
        ReDim XX(60)

        ' From this array, index 1 is the base pixel scale, indices 18, 19 and 21 are the
        ' projection and rotation angles, and index 25 sets the screen origin.
        XX = 座標基準Ｂ()
        Dim T520 As Double
        T520 = XX(25)
        SEN1 = XX(1)

        Dim T51, T52, T53 As Double
        T51 = XX(18)
        T52 = XX(19)
        T53 = XX(21)

        Dim TAN520, TAN57, TAN58 As Double
        TAN520 = XX(26)
        TAN57 = XX(27)
        TAN58 = XX(28)
        Dim ZOUHAB As Double
        ZOUHAB = XX(29)
        Dim Z() As Double
        ReDim Z(300)
        ' This array must reach at least index 92. Only a few of the values read from it are used
        ' in the drawing: the tilt-related angle and offset at indices 1 and 11, and the
        ' alternative centre at index 17. Several others are recomputed further down before any
        ' use.
        Z = 設計諸元設計.Instance.ComputeGearDesignResults()

        Dim ALF1, ALF2, MN, B0, GAMA0, T5, KAKUDO2 As Double
        Dim T6, T7, T8, T9, T10, T11, T12 As Double
        Dim XP1, XP2, E2, F2, XP3, XP4, YP1, YP2, XA, XB, Z1A, Z2A, O3, O4, YP3, YP4 As Double
        Dim TB1, TB2, TB3, TB4 As Double
        Dim XPP1, XPP2, XPP3, YPP1, YPP2, YPP3, ZPP1, ZPP2, ZPP3 As Double
        Dim BUNN, XA5, E3, TB6, SATAKAB, SATURUNSBK, SATAKUL, SaturunBK As Double
        Dim XP5, XP6, E4, F4, XP7, XP8, E5, F5, XP9, XP10, E6, F6, XP11, XP12, E7, F7 As Double
        ALF1 = Z(11)
        KAKUDO2 = Z(1)
        T5 = Z(2)
        B0 = Z(3)
        ALF2 = Z(4)
        MN = Z(12)
        T6 = Z(13)
        T7 = Z(14)
        T8 = Z(15)
        T9 = Z(16)
        T10 = Z(17)
        T11 = Z(18)
        T12 = Z(19)
        GAMA0 = Z(20)
        XP1 = Z(31)
        XP2 = Z(32)
        E2 = Z(33)
        F2 = Z(34)
        XP3 = Z(35)
        XP4 = Z(36)
        YP1 = Z(37)
        YP2 = Z(38)
        XA = Z(41)
        XB = Z(42)
        Z1A = Z(43)
        Z2A = Z(44)
        O3 = Z(45)
        O4 = Z(46)
        YP3 = Z(39)
        YP4 = Z(40)
        TB1 = Z(52)
        TB2 = Z(53)
        TB3 = Z(54)
        TB4 = Z(55)
        XPP1 = Z(58)
        XPP2 = Z(59)
        XPP3 = Z(60)
        YPP1 = Z(61)
        YPP2 = Z(62)
        YPP3 = Z(63)
        ZPP1 = Z(64)
        ZPP2 = Z(65)
        ZPP3 = Z(66)
        BUNN = Z(67)
        XA5 = Z(68)
        E3 = Z(69)
        TB6 = Z(73)
        SATAKAB = Z(71)
        SATURUNSBK = Z(72)
        SATAKUL = Z(56)
        SaturunBK = Z(57)
        XP5 = Z(77)
        XP6 = Z(78)
        E4 = Z(79)
        F4 = Z(80)
        XP7 = Z(81)
        XP8 = Z(82)
        E5 = Z(83)
        F5 = Z(84)
        XP9 = Z(85)
        XP10 = Z(86)
        E6 = Z(87)
        F6 = Z(88)
        XP11 = Z(89)
        XP12 = Z(90)
        E7 = Z(91)
        F7 = Z(92)
        ' The tilt passed in is replaced in two cases. With no X offset the cone is untilted, and
        ' with an X offset equal to ALF1 it takes the angle KAKUDO2 from the design results.
        If PEN2 = 0 Then
            de1 = 0
        End If

        If PEN2 = ALF1 Then
            de1 = KAKUDO2
        End If

        Dim X11T, Y11T, Z11T, X21T, Y21T, Z21T As Double
        Dim X011, Y011, Z011, X021, Y021, Z021 As Single
        Dim X11, Y11, Z11, X21, Y21, Z21 As Single
        Dim X1AC, Y1AC, Z1AC, X1BC, Y1BC, Z1BC As Double
        Dim X11BC, Y11BC, Z11BC, X21BC, Y21BC, Z21BC As Single
        Dim XA11C, YA11C, ZA11C, XB11C, YB11C, ZB11C As Single
        Dim XA11BC, YA11BC, XB11BC, YB11BC As Single
        Dim XC, YC, ZC, X1C, Y1C, Z1C, XD, YD As Double
        Dim X0C, Y0C, Z0C As Double
        Dim XM1, YM1, ZM1, XM2, YM2, ZM2, XM3, YM3, ZM3, XM4, YM4, ZM4 As Double
        Dim XN1, YN1, ZN1, XN2, YN2, ZN2 As Double
        Dim X011S, Y011S, Z011S, X021S, Y021S, Z021S As Double
        Dim X11BCS, Y11BCS, Z11BCS, X21BCS, Y21BCS, Z21BCS As Double
        Dim ZZ() As Double
        Dim DSX, DSY, DSZ, DSD, TH1, TH2, TH3, OX, OY, OZ As Double
        Dim SCALE1, SCALE2, SCALE3, SCALE4 As Double

        Dim dx1, dy1, dz1, gx, gz As Double

        Dim PX1, PY1, PX2, PY2, QX1, QY1, QX2, QY2 As Integer
        Dim RX1, RY1, RX2, RY2, SX1, SY1, SX2, SY2 As Integer

        Dim hajime, hajime2, owari, owari2 As Single
        Dim KANKAKU, p, KANKAKUKANSYU, KANKAKU1, KANKAKU2 As Single

        ' Only the modes 1 and 2 set the loop bounds. Mode 1 draws generator lines at fixed
        ' angles, each split into 50 axial pieces. Mode 2 draws rings at the axial start and end,
        ' each made of 50 chords.
        Select Case SaturunBS

            Case 1

                KANKAKUKANSYU = 4
                KANKAKU = 50
                hajime = 0
                owari = 6.28316

                ' Example for mode 1 with b5 = 0 and bE = 20. KANKAKU1 = 6.28316 / 4 ≈ 1.5708, so
                ' the outer values are 0, 1.5708, 3.1416, 4.7124 and 6.2832, giving five lines
                ' with the first and last nearly coinciding. KANKAKU2 = 20 / 50 = 0.4.
                KANKAKU1 = (owari - hajime) / KANKAKUKANSYU
                hajime2 = b5
                owari2 = bE

                KANKAKU2 = (owari2 - hajime2) / KANKAKU

            Case 2

                KANKAKUKANSYU = 1
                KANKAKU = 50
                hajime = b5
                owari = bE

                ' In mode 2 the single step spans the whole axial range. With b5 = 0 and bE = 20
                ' the outer loop runs at 0 and 20 only, and the inner loop sweeps the angle in 50
                ' chords of about 0.1257 rad.
                KANKAKU1 = (owari - hajime) / KANKAKUKANSYU
                hajime2 = 0
                owari2 = 6.28316

                KANKAKU2 = (owari2 - hajime2) / KANKAKU

        End Select


        ' The 1.001 factor lets the last outer value survive Single rounding, so the final line or
        ' ring is not lost to an accumulated step that lands just past the end.
        For gx = hajime To owari * 1.001 Step KANKAKU1

            ' The upper limit stops one step short of the end, with a small margin of 0.999 of a
            ' step for rounding. With steps of 0.4 up to 20, gz runs 0, 0.4, …, 19.6 and the last
            ' segment ends exactly at 20 through p.
            For gz = hajime2 To owari2 - KANKAKU2 * 0.999 Step KANKAKU2

                ' p is the far end of the current segment, one step beyond gz.
                p = gz + KANKAKU2

                ' The same two loop variables are mapped onto angle and axial position differently
                ' per mode, so one body of drawing code serves both lines and rings.
                Select Case SaturunBS

                    Case 1

                        KAKUD1 = gx
                        KAKUD2 = gx
                        DD1 = gz
                        DD2 = p


                    Case 2
                        DD1 = gx
                        DD2 = gx
                        KAKUD1 = gz
                        KAKUD2 = p

                End Select


                '歯車基本回転行列

                dx1 = PEN2 - PEN2

                ' The two offset components are rotated by the tilt angle, and dz1 is their axial
                ' part. The cone radius is zero at axial position dz1, which places the apex
                ' there.
                dy1 = YOKUSI1 * Cos(de1) - YOKUSI2 * Sin(de1)

                dz1 = YOKUSI1 * Sin(de1) + YOKUSI2 * Cos(de1)


                ' A cone point has radius (axial − dz1)·tan(b) at the given angle. With tan(b) =
                ' 1, dz1 = 0, DD1 = 10 and KAKUD1 = 0, it is (10, 0, 10).
                X11T = (DD1 - dz1) * Tan(b) * Cos(KAKUD1)

                Y11T = (DD1 - dz1) * Tan(b) * Sin(KAKUD1)

                Z11T = DD1


                X21T = (DD2 - dz1) * Tan(b) * Cos(KAKUD2)

                Y21T = (DD2 - dz1) * Tan(b) * Sin(KAKUD2)

                Z21T = DD2

                ' Each local point is shifted by PEN2 along X and turned by the tilt angle about
                ' the X axis. X011…Z021 keep this gear-frame result for the later groups.
                X011 = PEN2 + X11T

                Y011 = Y11T * Cos(de1) + Z11T * Sin(de1)

                Z011 = -Y11T * Sin(de1) + Z11T * Cos(de1)


                X021 = PEN2 + X21T

                Y021 = Y21T * Cos(de1) + Z21T * Sin(de1)

                Z021 = -Y21T * Sin(de1) + Z21T * Cos(de1)

                ' A further rotation by T53 about the X axis gives the coordinates used by the
                ' X–Y, X–Z and Y–Z views.
                X11 = X011
                Y11 = Y011 * Cos(T53) - Z011 * Sin(T53)
                Z11 = Y011 * Sin(T53) + Z011 * Cos(T53)

                X21 = X021
                Y21 = Y021 * Cos(T53) - Z021 * Sin(T53)
                Z21 = Y021 * Sin(T53) + Z021 * Cos(T53)

                dx1 = PEN2 - PEN2

                dy1 = YOKUSI1 * Cos(de1) - YOKUSI2 * Sin(de1)

                dz1 = YOKUSI1 * Sin(de1) + YOKUSI2 * Cos(de1)

                ' A second copy of both end points is built with the angle reduced by T51. It goes
                ' through the same shift, tilt and T53 rotation and feeds the oblique view.
                X1AC = (DD1 - dz1) * Tan(b) * Cos(KAKUD1 - T51)
                Y1AC = (DD1 - dz1) * Tan(b) * Sin(KAKUD1 - T51)
                Z1AC = DD1

                X1BC = (DD2 - dz1) * Tan(b) * Cos(KAKUD2 - T51)
                Y1BC = (DD2 - dz1) * Tan(b) * Sin(KAKUD2 - T51)
                Z1BC = DD2

                X11BC = PEN2 + X1AC

                Y11BC = Y1AC * Cos(de1) + Z1AC * Sin(de1)

                Z11BC = -Y1AC * Sin(de1) + Z1AC * Cos(de1)

                X21BC = PEN2 + X1BC

                Y21BC = Y1BC * Cos(de1) + Z1BC * Sin(de1)

                Z21BC = -Y1BC * Sin(de1) + Z1BC * Cos(de1)

                XA11C = X11BC
                YA11C = Y11BC * Cos(T53) - Z11BC * Sin(T53)
                ZA11C = Y11BC * Sin(T53) + Z11BC * Cos(T53)

                XB11C = X21BC
                YB11C = Y21BC * Cos(T53) - Z21BC * Sin(T53)
                ZB11C = Y21BC * Sin(T53) + Z21BC * Cos(T53)

                ' The oblique projection turns the point by T51 in the X–Y plane and foreshortens
                ' the remaining in-plane part by sin(T52). Z contributes through cos(T52).
                XA11BC = XA11C * Sin(T51) + YA11C * Cos(T51)
                YA11BC = (XA11C * Cos(T51) - YA11C * Sin(T51)) * Sin(T52) + ZA11C * Cos(T52)

                XB11BC = XB11C * Sin(T51) + YB11C * Cos(T51)
                YB11BC = (XB11C * Cos(T51) - YB11C * Sin(T51)) * Sin(T52) + ZB11C * Cos(T52)

                ' If neither button is checked, XC/YC/ZC keep the values left by the last group of
                ' the previous segment, or zero on the first pass.
                If 図解析図.Instance.RadioButton6.Checked Then
                    XC = 0
                    YC = 0
                    ZC = 0
                End If

                If 図解析図.Instance.RadioButton5.Checked Then
                    XC = T10
                    YC = 0
                    ZC = 0
                End If

                ' The centre passes through the same T53 rotation and oblique projection as the
                ' points, so subtracting it centres every view on the same model point.
                X1C = XC
                Y1C = YC * Cos(T53) - ZC * Sin(T53)
                Z1C = YC * Sin(T53) + ZC * Cos(T53)

                XD = X1C * Sin(T51) + Y1C * Cos(T51)
                YD = (X1C * Cos(T51) - Y1C * Sin(T51)) * Sin(T52) + Z1C * Cos(T52)

                ' Inside the loop the screen origin is recomputed as 80·T520 pixels on both axes.
                ' This overrides the values read from the coordinate array.
                TAN520 = 80 * T520
                TAN57 = TAN520
                TAN58 = 80 * T520
                ZOUHAB = TAN58

                ' CDbl throws if the text box does not hold a number. The factor must be nonzero
                ' so that the division after drawing restores SEN1.
                SCALE1 = CDbl(図解析図.Instance.TextBox5.Text)
                SEN1 = SCALE1 * SEN1

                ' Screen Y grows downward, so model Y is subtracted from the origin. Values are
                ' rounded to integers by CInt, which rounds halves to even and throws on overflow.
                PX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                PY1 = CInt(TAN58 - SEN1 * (Y11 - Y1C))
                PX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                PY2 = CInt(TAN58 - SEN1 * (Y21 - Y1C) + SEN1 * (Y21 - Y11) * REIDTH1)

                ' Colour codes 0–4 map to black, blue, green, cyan and red. Any other value,
                ' including a fraction such as 1.5, falls to black.
                Select Case SYURUIKEISUU
                    Case 0
                        gr0.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                    Case 1
                        gr0.DrawLine(Pens.Blue, PX1, PY1, PX2, PY2)
                    Case 2
                        gr0.DrawLine(Pens.Green, PX1, PY1, PX2, PY2)
                    Case 3
                        gr0.DrawLine(Pens.Cyan, PX1, PY1, PX2, PY2)
                    Case 4
                        gr0.DrawLine(Pens.Red, PX1, PY1, PX2, PY2)
                    Case Else
                        gr0.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                End Select

                ' This second view plots X across and Z up, sharing the same origin.
                QX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                QY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                QX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                QY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr0r.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                    Case 1
                        gr0r.DrawLine(Pens.Blue, QX1, QY1, QX2, QY2)
                    Case 2
                        gr0r.DrawLine(Pens.Green, QX1, QY1, QX2, QY2)
                    Case 3
                        gr0r.DrawLine(Pens.Cyan, QX1, QY1, QX2, QY2)
                    Case 4
                        gr0r.DrawLine(Pens.Red, QX1, QY1, QX2, QY2)
                    Case Else
                        gr0r.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                End Select

                ' This third view plots Y across and Z up.
                RX1 = CInt(TAN57 + SEN1 * (Y11 - Y1C))
                RY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                RX2 = CInt(TAN57 + SEN1 * (Y21 - Y1C) - SEN1 * (Y21 - Y11) * REIDTH1)
                RY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr0b.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                    Case 1
                        gr0b.DrawLine(Pens.Blue, RX1, RY1, RX2, RY2)
                    Case 2
                        gr0b.DrawLine(Pens.Green, RX1, RY1, RX2, RY2)
                    Case 3
                        gr0b.DrawLine(Pens.Cyan, RX1, RY1, RX2, RY2)
                    Case 4
                        gr0b.DrawLine(Pens.Red, RX1, RY1, RX2, RY2)
                    Case Else
                        gr0b.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                End Select

                ' This fourth view plots the projected angle-shifted copy, offset by the projected
                ' centre XD/YD.
                SX1 = CInt(TAN57 + SEN1 * (XA11BC - XD))
                SY1 = CInt(TAN58 - SEN1 * (YA11BC - YD))
                SX2 = CInt(TAN57 + SEN1 * (XB11BC - XD) - SEN1 * (XB11BC - XA11BC) * REIDTH1)
                SY2 = CInt(TAN58 - SEN1 * (YB11BC - YD) + SEN1 * (YB11BC - YA11BC) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr0p.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                    Case 1
                        gr0p.DrawLine(Pens.Blue, SX1, SY1, SX2, SY2)
                    Case 2
                        gr0p.DrawLine(Pens.Green, SX1, SY1, SX2, SY2)
                    Case 3
                        gr0p.DrawLine(Pens.Cyan, SX1, SY1, SX2, SY2)
                    Case 4
                        gr0p.DrawLine(Pens.Red, SX1, SY1, SX2, SY2)
                    Case Else
                        gr0p.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                End Select

                ' Dividing back returns SEN1 to the base scale. Without this, each group and each
                ' segment would compound the factors.
                SEN1 = SEN1 / SCALE1

                ' The second group repeats the four views with its own centre buttons and scale
                ' factor, on the same points as the first group.
                If 図解析図.Instance.RadioButton8.Checked Then
                    XC = 0
                    YC = 0
                    ZC = 0
                End If

                If 図解析図.Instance.RadioButton7.Checked Then
                    XC = T10
                    YC = 0
                    ZC = 0
                End If

                X1C = XC
                Y1C = YC * Cos(T53) - ZC * Sin(T53)
                Z1C = YC * Sin(T53) + ZC * Cos(T53)

                XD = X1C * Sin(T51) + Y1C * Cos(T51)
                YD = (X1C * Cos(T51) - Y1C * Sin(T51)) * Sin(T52) + Z1C * Cos(T52)

                TAN520 = 80 * T520
                TAN57 = TAN520
                TAN58 = 80 * T520
                ZOUHAB = TAN58

                SCALE2 = CDbl(図解析図.Instance.TextBox9.Text)
                SEN1 = SCALE2 * SEN1

                PX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                PY1 = CInt(TAN58 - SEN1 * (Y11 - Y1C))
                PX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                PY2 = CInt(TAN58 - SEN1 * (Y21 - Y1C) + SEN1 * (Y21 - Y11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr1.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                    Case 1
                        gr1.DrawLine(Pens.Blue, PX1, PY1, PX2, PY2)
                    Case 2
                        gr1.DrawLine(Pens.Green, PX1, PY1, PX2, PY2)
                    Case 3
                        gr1.DrawLine(Pens.Cyan, PX1, PY1, PX2, PY2)
                    Case 4
                        gr1.DrawLine(Pens.Red, PX1, PY1, PX2, PY2)
                    Case Else
                        gr1.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                End Select

                QX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                QY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                QX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                QY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr1r.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                    Case 1
                        gr1r.DrawLine(Pens.Blue, QX1, QY1, QX2, QY2)
                    Case 2
                        gr1r.DrawLine(Pens.Green, QX1, QY1, QX2, QY2)
                    Case 3
                        gr1r.DrawLine(Pens.Cyan, QX1, QY1, QX2, QY2)
                    Case 4
                        gr1r.DrawLine(Pens.Red, QX1, QY1, QX2, QY2)
                    Case Else
                        gr1r.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                End Select

                RX1 = CInt(TAN57 + SEN1 * (Y11 - Y1C))
                RY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                RX2 = CInt(TAN57 + SEN1 * (Y21 - Y1C) - SEN1 * (Y21 - Y11) * REIDTH1)
                RY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr1b.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                    Case 1
                        gr1b.DrawLine(Pens.Blue, RX1, RY1, RX2, RY2)
                    Case 2
                        gr1b.DrawLine(Pens.Green, RX1, RY1, RX2, RY2)
                    Case 3
                        gr1b.DrawLine(Pens.Cyan, RX1, RY1, RX2, RY2)
                    Case 4
                        gr1b.DrawLine(Pens.Red, RX1, RY1, RX2, RY2)
                    Case Else
                        gr1b.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                End Select

                SX1 = CInt(TAN57 + SEN1 * (XA11BC - XD))
                SY1 = CInt(TAN58 - SEN1 * (YA11BC - YD))
                SX2 = CInt(TAN57 + SEN1 * (XB11BC - XD) - SEN1 * (XB11BC - XA11BC) * REIDTH1)
                SY2 = CInt(TAN58 - SEN1 * (YB11BC - YD) + SEN1 * (YB11BC - YA11BC) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr1p.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                    Case 1
                        gr1p.DrawLine(Pens.Blue, SX1, SY1, SX2, SY2)
                    Case 2
                        gr1p.DrawLine(Pens.Green, SX1, SY1, SX2, SY2)
                    Case 3
                        gr1p.DrawLine(Pens.Cyan, SX1, SY1, SX2, SY2)
                    Case 4
                        gr1p.DrawLine(Pens.Red, SX1, SY1, SX2, SY2)
                    Case Else
                        gr1p.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                End Select

                SEN1 = SEN1 / SCALE2

                ' The third group is always centred on the model origin.
                XC = 0
                YC = 0
                ZC = 0

                X1C = XC
                Y1C = YC * Cos(T53) - ZC * Sin(T53)
                Z1C = YC * Sin(T53) + ZC * Cos(T53)

                XD = X1C * Sin(T51) + Y1C * Cos(T51)
                YD = (X1C * Cos(T51) - Y1C * Sin(T51)) * Sin(T52) + Z1C * Cos(T52)

                TAN520 = 80 * T520
                TAN57 = TAN520
                TAN58 = 80 * T520
                ZOUHAB = TAN58

                ' The gear-frame points are mirrored in X about ALF1 and turned by KAKUDO2. For
                ' example, a point with X011 = 3 and ALF1 = 10 gets XM1 = 7. With KAKUDO2 = 0, Y
                ' changes sign and Z is kept.
                XM1 = -X011 + ALF1
                YM1 = -Y011 * Cos(KAKUDO2) + Z011 * Sin(KAKUDO2)
                ZM1 = Y011 * Sin(KAKUDO2) + Z011 * Cos(KAKUDO2)

                XM2 = -X021 + ALF1
                YM2 = -Y021 * Cos(KAKUDO2) + Z021 * Sin(KAKUDO2)
                ZM2 = Y021 * Sin(KAKUDO2) + Z021 * Cos(KAKUDO2)

                XM3 = -X11BC + ALF1
                YM3 = -Y11BC * Cos(KAKUDO2) + Z11BC * Sin(KAKUDO2)
                ZM3 = Y11BC * Sin(KAKUDO2) + Z11BC * Cos(KAKUDO2)

                XM4 = -X21BC + ALF1
                YM4 = -Y21BC * Cos(KAKUDO2) + Z21BC * Sin(KAKUDO2)
                ZM4 = Y21BC * Sin(KAKUDO2) + Z21BC * Cos(KAKUDO2)

                ' The gear-frame points are copied here because the steps below overwrite
                ' X011…Z021, and the fourth group needs the originals.
                X011S = X011
                Y011S = Y011
                Z011S = Z011
                X021S = X021
                Y021S = Y021
                Z021S = Z021
                X11BCS = X11BC
                Y11BCS = Y11BC
                Z11BCS = Z11BC
                X21BCS = X21BC
                Y21BCS = Y21BC
                Z21BCS = Z21BC

                ' The design values are fetched again for every segment, and this array must reach
                ' index 19.
                ReDim ZZ(60)
                ZZ = 設計諸元設計.Instance.諸元設計()

                DSX = ZZ(17)
                DSY = ZZ(18)
                DSZ = ZZ(19)
                DSD = ZZ(13)
                TH1 = ZZ(14)
                TH2 = ZZ(15)
                TH3 = ZZ(16)

                ' The three angles TH1–TH3 build a 3×3 rotation matrix, replacing the values read
                ' earlier from the design results.
                XPP1 = Cos(TH2)
                XPP2 = Cos(TH1) * Sin(TH2)
                XPP3 = -Sin(TH1) * Sin(TH2)
                YPP1 = -Sin(TH2) * Cos(TH3)
                YPP2 = Cos(TH1) * Cos(TH2) * Cos(TH3) + Sin(TH1) * Sin(TH3)
                YPP3 = -Sin(TH1) * Cos(TH2) * Cos(TH3) + Cos(TH1) * Sin(TH3)
                ZPP1 = Sin(TH2) * Sin(TH3)
                ZPP2 = -Cos(TH1) * Cos(TH2) * Sin(TH3) + Sin(TH1) * Cos(TH3)
                ZPP3 = Sin(TH1) * Cos(TH2) * Sin(TH3) + Cos(TH1) * Cos(TH3)

                ' SATAKAB is the straight distance from (0, 0, DSD) to (DSX, DSY, DSZ). It is part
                ' of the X offset below and replaces the value read earlier.
                SATAKAB = Sqrt(Pow(DSX, 2) + Pow(DSY, 2) + Pow(DSZ - DSD, 2))

                ' The offset removes the DSD component along the matrix's third column and shifts
                ' X by a further SATAKAB.
                OX = -(XPP3 * DSD + SATAKAB)
                OY = -YPP3 * DSD
                OZ = -ZPP3 * DSD

                ' Each mirrored point is rotated by the matrix and then offset, giving positions
                ' in the second frame.
                X011 = XPP1 * XM1 + XPP2 * YM1 + XPP3 * ZM1 + OX
                Y011 = YPP1 * XM1 + YPP2 * YM1 + YPP3 * ZM1 + OY
                Z011 = ZPP1 * XM1 + ZPP2 * YM1 + ZPP3 * ZM1 + OZ

                X021 = XPP1 * XM2 + XPP2 * YM2 + XPP3 * ZM2 + OX
                Y021 = YPP1 * XM2 + YPP2 * YM2 + YPP3 * ZM2 + OY
                Z021 = ZPP1 * XM2 + ZPP2 * YM2 + ZPP3 * ZM2 + OZ

                ' The result takes the same T53 rotation as in the first groups, so the three
                ' orthogonal views line up.
                X11 = X011
                Y11 = Y011 * Cos(T53) - Z011 * Sin(T53)
                Z11 = Y011 * Sin(T53) + Z011 * Cos(T53)

                X21 = X021
                Y21 = Y021 * Cos(T53) - Z021 * Sin(T53)
                Z21 = Y021 * Sin(T53) + Z021 * Cos(T53)

                ' The oblique view of this group transforms the angle-shifted copy in the same
                ' way.
                X11BC = XPP1 * XM3 + XPP2 * YM3 + XPP3 * ZM3 + OX
                Y11BC = YPP1 * XM3 + YPP2 * YM3 + YPP3 * ZM3 + OY
                Z11BC = ZPP1 * XM3 + ZPP2 * YM3 + ZPP3 * ZM3 + OZ

                X21BC = XPP1 * XM4 + XPP2 * YM4 + XPP3 * ZM4 + OX
                Y21BC = YPP1 * XM4 + YPP2 * YM4 + YPP3 * ZM4 + OY
                Z21BC = ZPP1 * XM4 + ZPP2 * YM4 + ZPP3 * ZM4 + OZ

                XA11C = X11BC
                YA11C = Y11BC * Cos(T53) - Z11BC * Sin(T53)
                ZA11C = Y11BC * Sin(T53) + Z11BC * Cos(T53)

                XB11C = X21BC
                YB11C = Y21BC * Cos(T53) - Z21BC * Sin(T53)
                ZB11C = Y21BC * Sin(T53) + Z21BC * Cos(T53)

                XA11BC = XA11C * Sin(T51) + YA11C * Cos(T51)
                YA11BC = (XA11C * Cos(T51) - YA11C * Sin(T51)) * Sin(T52) + ZA11C * Cos(T52)

                XB11BC = XB11C * Sin(T51) + YB11C * Cos(T51)
                YB11BC = (XB11C * Cos(T51) - YB11C * Sin(T51)) * Sin(T52) + ZB11C * Cos(T52)

                ' The scale for the third group comes from its own text box and has the same
                ' nonzero requirement.
                SCALE3 = CDbl(図解析図.Instance.TextBox3.Text)
                SEN1 = SCALE3 * SEN1

                PX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                PY1 = CInt(TAN58 - SEN1 * (Y11 - Y1C))
                PX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                PY2 = CInt(TAN58 - SEN1 * (Y21 - Y1C) + SEN1 * (Y21 - Y11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr2.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                    Case 1
                        gr2.DrawLine(Pens.Blue, PX1, PY1, PX2, PY2)
                    Case 2
                        gr2.DrawLine(Pens.Green, PX1, PY1, PX2, PY2)
                    Case 3
                        gr2.DrawLine(Pens.Cyan, PX1, PY1, PX2, PY2)
                    Case 4
                        gr2.DrawLine(Pens.Red, PX1, PY1, PX2, PY2)
                    Case Else
                        gr2.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                End Select

                QX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                QY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                QX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                QY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr2r.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                    Case 1
                        gr2r.DrawLine(Pens.Blue, QX1, QY1, QX2, QY2)
                    Case 2
                        gr2r.DrawLine(Pens.Green, QX1, QY1, QX2, QY2)
                    Case 3
                        gr2r.DrawLine(Pens.Cyan, QX1, QY1, QX2, QY2)
                    Case 4
                        gr2r.DrawLine(Pens.Red, QX1, QY1, QX2, QY2)
                    Case Else
                        gr2r.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                End Select

                RX1 = CInt(TAN57 + SEN1 * (Y11 - Y1C))
                RY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                RX2 = CInt(TAN57 + SEN1 * (Y21 - Y1C) - SEN1 * (Y21 - Y11) * REIDTH1)
                RY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr2b.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                    Case 1
                        gr2b.DrawLine(Pens.Blue, RX1, RY1, RX2, RY2)
                    Case 2
                        gr2b.DrawLine(Pens.Green, RX1, RY1, RX2, RY2)
                    Case 3
                        gr2b.DrawLine(Pens.Cyan, RX1, RY1, RX2, RY2)
                    Case 4
                        gr2b.DrawLine(Pens.Red, RX1, RY1, RX2, RY2)
                    Case Else
                        gr2b.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                End Select

                SX1 = CInt(TAN57 + SEN1 * (XA11BC - XD))
                SY1 = CInt(TAN58 - SEN1 * (YA11BC - YD))
                SX2 = CInt(TAN57 + SEN1 * (XB11BC - XD) - SEN1 * (XB11BC - XA11BC) * REIDTH1)
                SY2 = CInt(TAN58 - SEN1 * (YB11BC - YD) + SEN1 * (YB11BC - YA11BC) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr2p.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                    Case 1
                        gr2p.DrawLine(Pens.Blue, SX1, SY1, SX2, SY2)
                    Case 2
                        gr2p.DrawLine(Pens.Green, SX1, SY1, SX2, SY2)
                    Case 3
                        gr2p.DrawLine(Pens.Cyan, SX1, SY1, SX2, SY2)
                    Case 4
                        gr2p.DrawLine(Pens.Red, SX1, SY1, SX2, SY2)
                    Case Else
                        gr2p.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                End Select

                SEN1 = SEN1 / SCALE3

                ' Restoring the gear-frame points makes the fourth group mirror the original cone
                ' points, not the output of the third group.
                X011 = X011S
                Y011 = Y011S
                Z011 = Z011S
                X021 = X021S
                Y021 = Y021S
                Z021 = Z021S

                ' The chosen centre is mirrored like the points. With RadioButton1, X0C = ALF1
                ' gives XC = 0. With RadioButton2, XC = ALF1 − T10; for example, 10 − 4 = 6.
                If 図解析図.Instance.RadioButton1.Checked Then
                    X0C = ALF1
                    Y0C = 0
                    Z0C = 0
                    XC = -X0C + ALF1
                    YC = -Y0C * Cos(KAKUDO2) + Z0C * Sin(KAKUDO2)
                    ZC = Y0C * Sin(KAKUDO2) + Z0C * Cos(KAKUDO2)
                End If

                If 図解析図.Instance.RadioButton2.Checked Then
                    X0C = T10
                    Y0C = 0
                    Z0C = 0
                    XC = -X0C + ALF1
                    YC = -Y0C * Cos(KAKUDO2) + Z0C * Sin(KAKUDO2)
                    ZC = Y0C * Sin(KAKUDO2) + Z0C * Cos(KAKUDO2)
                End If

                X1C = XC
                Y1C = YC * Cos(T53) - ZC * Sin(T53)
                Z1C = YC * Sin(T53) + ZC * Cos(T53)

                XD = X1C * Sin(T51) + Y1C * Cos(T51)
                YD = (X1C * Cos(T51) - Y1C * Sin(T51)) * Sin(T52) + Z1C * Cos(T52)

                TAN520 = 80 * T520
                TAN57 = TAN520
                TAN58 = 80 * T520
                ZOUHAB = TAN58

                ' The mirror about ALF1 with the KAKUDO2 turn is applied without the extra matrix,
                ' then followed by the T53 rotation.
                XN1 = -X011 + ALF1
                YN1 = -Y011 * Cos(KAKUDO2) + Z011 * Sin(KAKUDO2)
                ZN1 = Y011 * Sin(KAKUDO2) + Z011 * Cos(KAKUDO2)

                XN2 = -X021 + ALF1
                YN2 = -Y021 * Cos(KAKUDO2) + Z021 * Sin(KAKUDO2)
                ZN2 = Y021 * Sin(KAKUDO2) + Z021 * Cos(KAKUDO2)

                X11 = XN1
                Y11 = YN1 * Cos(T53) - ZN1 * Sin(T53)
                Z11 = YN1 * Sin(T53) + ZN1 * Cos(T53)

                X21 = XN2
                Y21 = YN2 * Cos(T53) - ZN2 * Sin(T53)
                Z21 = YN2 * Sin(T53) + ZN2 * Cos(T53)

                ' The oblique view of this group projects the mirrored original points directly,
                ' not the angle-shifted copy.
                XA11BC = X11 * Sin(T51) + Y11 * Cos(T51)
                YA11BC = (X11 * Cos(T51) - Y11 * Sin(T51)) * Sin(T52) + Z11 * Cos(T52)

                XB11BC = X21 * Sin(T51) + Y21 * Cos(T51)
                YB11BC = (X21 * Cos(T51) - Y21 * Sin(T51)) * Sin(T52) + Z21 * Cos(T52)

                ' The scale for the fourth group comes from its own text box. It is divided back
                ' below so the next segment starts from the base scale.
                SCALE4 = CDbl(図解析図.Instance.TextBox1.Text)
                SEN1 = SCALE4 * SEN1

                PX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                PY1 = CInt(TAN58 - SEN1 * (Y11 - Y1C))
                PX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                PY2 = CInt(TAN58 - SEN1 * (Y21 - Y1C) + SEN1 * (Y21 - Y11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        gr.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                    Case 1
                        gr.DrawLine(Pens.Blue, PX1, PY1, PX2, PY2)
                    Case 2
                        gr.DrawLine(Pens.Green, PX1, PY1, PX2, PY2)
                    Case 3
                        gr.DrawLine(Pens.Cyan, PX1, PY1, PX2, PY2)
                    Case 4
                        gr.DrawLine(Pens.Red, PX1, PY1, PX2, PY2)
                    Case Else
                        gr.DrawLine(Pens.Black, PX1, PY1, PX2, PY2)
                End Select

                QX1 = CInt(TAN520 + SEN1 * (X11 - X1C))
                QY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                QX2 = CInt(TAN520 + SEN1 * (X21 - X1C) - SEN1 * (X21 - X11) * REIDTH1)
                QY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        grr.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                    Case 1
                        grr.DrawLine(Pens.Blue, QX1, QY1, QX2, QY2)
                    Case 2
                        grr.DrawLine(Pens.Green, QX1, QY1, QX2, QY2)
                    Case 3
                        grr.DrawLine(Pens.Cyan, QX1, QY1, QX2, QY2)
                    Case 4
                        grr.DrawLine(Pens.Red, QX1, QY1, QX2, QY2)
                    Case Else
                        grr.DrawLine(Pens.Black, QX1, QY1, QX2, QY2)
                End Select

                RX1 = CInt(TAN57 + SEN1 * (Y11 - Y1C))
                RY1 = CInt(ZOUHAB - SEN1 * (Z11 - Z1C))
                RX2 = CInt(TAN57 + SEN1 * (Y21 - Y1C) - SEN1 * (Y21 - Y11) * REIDTH1)
                RY2 = CInt(ZOUHAB - SEN1 * (Z21 - Z1C) + SEN1 * (Z21 - Z11) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        grb.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                    Case 1
                        grb.DrawLine(Pens.Blue, RX1, RY1, RX2, RY2)
                    Case 2
                        grb.DrawLine(Pens.Green, RX1, RY1, RX2, RY2)
                    Case 3
                        grb.DrawLine(Pens.Cyan, RX1, RY1, RX2, RY2)
                    Case 4
                        grb.DrawLine(Pens.Red, RX1, RY1, RX2, RY2)
                    Case Else
                        grb.DrawLine(Pens.Black, RX1, RY1, RX2, RY2)
                End Select

                SX1 = CInt(TAN57 + SEN1 * (XA11BC - XD))
                SY1 = CInt(TAN58 - SEN1 * (YA11BC - YD))
                SX2 = CInt(TAN57 + SEN1 * (XB11BC - XD) - SEN1 * (XB11BC - XA11BC) * REIDTH1)
                SY2 = CInt(TAN58 - SEN1 * (YB11BC - YD) + SEN1 * (YB11BC - YA11BC) * REIDTH1)

                Select Case SYURUIKEISUU
                    Case 0
                        grp.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                    Case 1
                        grp.DrawLine(Pens.Blue, SX1, SY1, SX2, SY2)
                    Case 2
                        grp.DrawLine(Pens.Green, SX1, SY1, SX2, SY2)
                    Case 3
                        grp.DrawLine(Pens.Cyan, SX1, SY1, SX2, SY2)
                    Case 4
                        grp.DrawLine(Pens.Red, SX1, SY1, SX2, SY2)
                    Case Else
                        grp.DrawLine(Pens.Black, SX1, SY1, SX2, SY2)
                End Select

                SEN1 = SEN1 / SCALE4

            Next
        Next

        ' Each Graphics object made from an image is released once all segments are drawn, along
        ' with the font.
        gr0.Dispose()
        gr0r.Dispose()
        gr0b.Dispose()
        gr0p.Dispose()
        gr1.Dispose()
        gr1r.Dispose()
        gr1b.Dispose()
        gr1p.Dispose()
        gr2.Dispose()
        gr2r.Dispose()
        gr2b.Dispose()
        gr2p.Dispose()
        gr.Dispose()
        grr.Dispose()
        grb.Dispose()
        grp.Dispose()
        TEN1T.Dispose()

    End Sub

End Class
