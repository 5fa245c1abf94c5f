' Draws four scaled diagrams onto the existing images of PictureBox5 to PictureBox8: three flat
' views (xs–ys, xs–zs, ys–zs) and one oblique projection. Each diagram shows the coordinate axes,
' two segments labelled S1 and S2, and a pair of scale bars. Geometry comes from the arrays
' returned by 座標基準 and 設計諸元設計.Instance.諸元設計, and the magnification comes from TextBox3. Model
' points pass through an optional matrix-plus-offset transform, a rotation about x by Lambda and a
' Chi/Mu projection, then are multiplied by Theta (pixels per unit) and placed relative to an
' origin at (80*Scl, 80*Scl). Each panel's Graphics and font are disposed as soon as that panel is
' finished.
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Magnification factor as text; DrawCoordinateDiagrams reads it through Instance.TextBox3, not
    ''' Me, and converts it implicitly to Double, so non-numeric text throws at conversion.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Computes every screen point first and then draws the panels one after another, each on its
    ''' own Graphics; the PictureBox images must already exist, because Graphics.FromImage needs an
    ''' image to draw on.
    ''' </summary>
    Public Sub DrawCoordinateDiagrams()
        Dim G As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Me.PictureBox5.Image)
        Dim G1 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Me.PictureBox6.Image)
        Dim G2 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Me.PictureBox7.Image)
        Dim G3 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(Me.PictureBox8.Image)
        ' Four identical fonts are made so that each panel can dispose of its own font right after
        ' drawing.
        Dim Font1 As Font = New Font("ＭＳ Ｐゴシック", 8)
        Dim Font2 As Font = New Font("ＭＳ Ｐゴシック", 8)
        Dim Font3 As Font = New Font("ＭＳ Ｐゴシック", 8)         '22.08.07,
        Dim Font4 As Font = New Font("ＭＳ Ｐゴシック", 8)         '22.08.07,
        Dim Xm, Ym, Zm As Double
        Dim Zm1, Chi2, Chi4, Chi5, Phi2, Phi3, Phi4, Phi5, Theta2, Theta4, Theta5, Mu2, Nu2, Lambda2 As Double
        Dim X2, Y2, Z2, X3, Y3, Z3, X4, Y4, X5, Y5, X6, Y6, Z6, X7, X9, X10, Z10, X11, Z11, X12 As Double
        Dim Y13, Y14, Z15, Y16, X25, Y25, Z25, X26, Y26, Z26, X27, Y27, Z27, X28, X29, X30, X31, X32, X34, X35 As Double
        Dim Z38, Z42, Z44, Z45, Z46, Z47, Z50, Z51, Z52, Z53, Z54, Z55, Z56 As Double
        Dim P2, Q2, R2 As Double
        Dim Px1, Py1, Pz1, Px2, Py2, Pz2, Px3, Py3, Pz3, Px4, Py4, Pz4, Px5, Py5, Pz5, Px6, Py6, Pz6, Px7, Py7, Pz7, Px8, Py8, Pz8, Px9, Py9, Pz9 As Double
        Dim Tx6, Ty6, Tz6, Tx7, Ty7, Tz7, Tx8, Ty8, Tz8, Tx9, Ty9, Tz9 As Double
        Dim Qx1, Qy1, Qz1, Qx2, Qy2, Qz2, Qx3, Qy3, Qz3, Qx5, Qy5, Qz5, Qx6, Qy6, Qz6, Qx7, Qy7, Qz7, Qx8, Qy8, Qz8, Qx9, Qy9, Qz9 As Double
        Dim Ix1, Iy1, Ix2, Iy2, Ix3, Iy3, Ix5, Iy5, Ix6, Iy6, Ix7, Iy7, Ix8, Iy8, Ix9, Iy9 As Double
        Dim Ox1, Oy1, Oy2, Ox3, Ox4, Oy4 As Double
        Dim Ax1, Ay1, Ax2, Ay2, Ax3, Ay3, Ax5, Ay5, Ax6, Ay6, Ax7, Ay7, Ax8, Ay8, Ax9, Ay9 As Single
        Dim By1, By2, By3, By5, By6, By7, By8, By9 As Single
        Dim Cx1, Cx2, Cx3, Cx5, Cx6, Cx7, Cx8, Cx9 As Single
        Dim Dx1, Dy1, Dx2, Dy2, Dx3, Dy3, Dx5, Dy5, Dx6, Dy6, Dx7, Dy7, Dx8, Dy8, Dx9, Dy9 As Single
        Dim Chi, Theta, Phi, Mu, Lambda, Scl, Mag, Ratio As Double
        Dim Saiz, Abit, Abitd, PS, Dir As Single
        Dim S As Double
        Dim Pi As Double = 3.14159265358979
        Dim V() As Double
        ReDim V(60)
        ' The returned array replaces the one sized by ReDim, so every index read below must exist
        ' in what 座標基準 returns; Xm and Zm taken here are overwritten further down.
        V = 座標基準()
        Scl = V(25)
        Phi = V(2)
        Theta = V(1)
        Chi = V(18)
        Mu = V(19)
        Lambda = V(21)
        Xm = V(26)
        Ym = V(27)
        Zm = V(28)
        S = V(29)
        Dim U() As Double
        ReDim U(300)
        ' Only indices 1 to 92 of the returned design array are read; the rows X25..Z27 form a 3x3
        ' matrix applied to the S1/S2 points.
        U = 設計諸元設計.Instance.諸元設計()
        Zm1 = U(11)
        Chi4 = U(1)
        Phi2 = U(3)
        Phi3 = U(4)
        Theta4 = U(12)
        Theta5 = U(13)
        Theta2 = U(14)
        Mu2 = U(15)
        Nu2 = U(16)
        Lambda2 = U(17)
        Phi4 = U(18)
        Phi5 = U(19)
        Chi5 = U(20)
        Chi2 = U(2)
        X2 = U(31)
        Y2 = U(32)
        Z2 = U(33)
        X3 = U(34)
        Y3 = U(35)
        Z3 = U(36)
        Y6 = U(37)
        Z6 = U(38)
        X9 = U(41)
        X10 = U(42)
        Z10 = U(43)
        Z11 = U(44)
        X11 = U(45)
        X12 = U(46)
        Y4 = U(39)
        Y5 = U(40)
        X4 = U(52)
        X5 = U(53)
        X6 = U(54)
        X7 = U(55)
        X25 = U(58)
        Y25 = U(59)
        Z25 = U(60)
        X26 = U(61)
        Y26 = U(62)
        Z26 = U(63)
        X27 = U(64)
        Y27 = U(65)
        Z27 = U(66)
        X28 = U(67)
        X30 = U(68)
        X31 = U(69)
        Z38 = U(73)
        X34 = U(71)
        X35 = U(72)
        X29 = U(56)
        X32 = U(57)
        Z42 = U(77)
        Z45 = U(78)
        Y13 = U(79)
        Z44 = U(80)
        Z46 = U(81)
        Z47 = U(82)
        Z50 = U(83)
        Y14 = U(84)
        Z51 = U(85)
        Z52 = U(86)
        Z15 = U(87)
        Y16 = U(88)
        Z53 = U(89)
        Z54 = U(90)
        Z55 = U(91)
        Z56 = U(92)
        ' The magnified Theta is used for every pixel conversion below. A Mag of zero makes Theta
        ' zero, which makes the 0.6*Zm/Theta axis lengths infinite.
        Mag = Instance.TextBox3.Text
        Theta = Mag * Theta
        ' Fixes the drawing origin at 80*Scl pixels in both directions, discarding V(26) and
        ' V(28); for example Scl = 2 puts the origin at (160, 160).
        Xm = 80 * Scl
        Zm = 80 * Scl
        Px1 = 0
        Py1 = 0
        Pz1 = 0
        Qx1 = Px1
        ' Rotation about the x axis by Lambda; x passes through unchanged, y and z mix.
        Qy1 = Py1 * Math.Cos(Lambda) - Pz1 * Math.Sin(Lambda)
        Qz1 = Py1 * Math.Sin(Lambda) + Pz1 * Math.Cos(Lambda)
        ' Oblique projection: Chi turns the rotated x/y pair in plane, and Mu tilts the result
        ' against z to give the vertical image coordinate. The origin point projects to (0, 0).
        Ix1 = Qx1 * Math.Sin(Chi) + Qy1 * Math.Cos(Chi)
        Iy1 = (Qx1 * Math.Cos(Chi) - Qy1 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz1 * Math.Cos(Mu)
        ' Offset chosen so that the transform maps (0, 0, Theta5) onto (-X34, 0, 0). For example
        ' Tx6 = Z25*Theta5 - Z25*Theta5 - X34, so S1 starts on the xs axis at -X34.
        P2 = -(Z25 * Theta5 + X34)
        Q2 = -Z26 * Theta5
        R2 = -Z27 * Theta5
        ' End of the drawn xs axis, in model units.
        Px2 = Zm1 - Lambda2
        Py2 = 0
        Pz2 = 0
        Qx2 = Px2
        Qy2 = Py2 * Math.Cos(Lambda) - Pz2 * Math.Sin(Lambda)
        Qz2 = Py2 * Math.Sin(Lambda) + Pz2 * Math.Cos(Lambda)
        Ix2 = Qx2 * Math.Sin(Chi) + Qy2 * Math.Cos(Chi)
        Iy2 = (Qx2 * Math.Cos(Chi) - Qy2 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz2 * Math.Cos(Mu)
        Px3 = 0
        ' Axis length in model units; multiplied later by Theta it becomes 0.6*Zm pixels. For
        ' example Scl = 2 gives Zm = 160, so the axis is 96 pixels long whatever Theta is.
        Py3 = Py1 + 0.6 * Zm / Theta
        Pz3 = 0
        Qx3 = Px3
        Qy3 = Py3 * Math.Cos(Lambda) - Pz3 * Math.Sin(Lambda)
        Qz3 = Py3 * Math.Sin(Lambda) + Pz3 * Math.Cos(Lambda)
        Ix3 = Qx3 * Math.Sin(Chi) + Qy3 * Math.Cos(Chi)
        Iy3 = (Qx3 * Math.Cos(Chi) - Qy3 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz3 * Math.Cos(Mu)
        Px4 = 0
        ' Used only for the ys axis in the ys–zs view; with Xm equal to Zm it has the same length
        ' as Py3.
        Py4 = Py1 + 0.6 * Xm / Theta
        Pz4 = 0
        Px5 = 0
        Py5 = 0
        Pz5 = Pz1 + 0.6 * Zm / Theta
        Qx5 = Px5
        Qy5 = Py5 * Math.Cos(Lambda) - Pz5 * Math.Sin(Lambda)
        Qz5 = Py5 * Math.Sin(Lambda) + Pz5 * Math.Cos(Lambda)
        Ix5 = Qx5 * Math.Sin(Chi) + Qy5 * Math.Cos(Chi)
        Iy5 = (Qx5 * Math.Cos(Chi) - Qy5 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz5 * Math.Cos(Mu)
        Px6 = 0
        Py6 = 0
        ' S1 runs from (0, 0, Theta5) to 0.6*Zm/Theta further along z, in the frame before the
        ' matrix transform.
        Pz6 = Theta5
        ' Matrix product with rows (X25, Y25, Z25), (X26, Y26, Z26), (X27, Y27, Z27) plus the
        ' offset (P2, Q2, R2); the same transform is used for points 6 to 9.
        Tx6 = X25 * Px6 + Y25 * Py6 + Z25 * Pz6 + P2
        Ty6 = X26 * Px6 + Y26 * Py6 + Z26 * Pz6 + Q2
        Tz6 = X27 * Px6 + Y27 * Py6 + Z27 * Pz6 + R2
        Qx6 = Tx6
        Qy6 = Ty6 * Math.Cos(Lambda) - Tz6 * Math.Sin(Lambda)
        Qz6 = Ty6 * Math.Sin(Lambda) + Tz6 * Math.Cos(Lambda)
        Ix6 = Qx6 * Math.Sin(Chi) + Qy6 * Math.Cos(Chi)
        Iy6 = (Qx6 * Math.Cos(Chi) - Qy6 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz6 * Math.Cos(Mu)
        Px7 = 0
        Py7 = 0
        Pz7 = Theta5 + 0.6 * Zm / Theta
        Tx7 = X25 * Px7 + Y25 * Py7 + Z25 * Pz7 + P2
        Ty7 = X26 * Px7 + Y26 * Py7 + Z26 * Pz7 + Q2
        Tz7 = X27 * Px7 + Y27 * Py7 + Z27 * Pz7 + R2
        Qx7 = Tx7
        Qy7 = Ty7 * Math.Cos(Lambda) - Tz7 * Math.Sin(Lambda)
        Qz7 = Ty7 * Math.Sin(Lambda) + Tz7 * Math.Cos(Lambda)
        Ix7 = Qx7 * Math.Sin(Chi) + Qy7 * Math.Cos(Chi)
        Iy7 = (Qx7 * Math.Cos(Chi) - Qy7 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz7 * Math.Cos(Mu)
        ' S2 starts at x = Zm1, with y scaled by Phi4*Zm1/Lambda2, and extends in the +y direction
        ' by the same axis length as the others; a Lambda2 of zero makes these y values infinite
        ' or NaN.
        Px8 = Zm1
        Py8 = Phi4 * (Zm1 / Lambda2)
        Pz8 = 0
        Tx8 = X25 * Px8 + Y25 * Py8 + Z25 * Pz8 + P2
        Ty8 = X26 * Px8 + Y26 * Py8 + Z26 * Pz8 + Q2
        Tz8 = X27 * Px8 + Y27 * Py8 + Z27 * Pz8 + R2
        Qx8 = Tx8
        Qy8 = Ty8 * Math.Cos(Lambda) - Tz8 * Math.Sin(Lambda)
        Qz8 = Ty8 * Math.Sin(Lambda) + Tz8 * Math.Cos(Lambda)
        Ix8 = Qx8 * Math.Sin(Chi) + Qy8 * Math.Cos(Chi)
        Iy8 = (Qx8 * Math.Cos(Chi) - Qy8 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz8 * Math.Cos(Mu)
        Px9 = Zm1
        Py9 = Phi4 * (Zm1 / Lambda2) + 0.6 * Zm / Theta
        Pz9 = 0
        Tx9 = X25 * Px9 + Y25 * Py9 + Z25 * Pz9 + P2
        Ty9 = X26 * Px9 + Y26 * Py9 + Z26 * Pz9 + Q2
        Tz9 = X27 * Px9 + Y27 * Py9 + Z27 * Pz9 + R2
        Qx9 = Tx9
        Qy9 = Ty9 * Math.Cos(Lambda) - Tz9 * Math.Sin(Lambda)
        Qz9 = Ty9 * Math.Sin(Lambda) + Tz9 * Math.Cos(Lambda)
        Ix9 = Qx9 * Math.Sin(Chi) + Qy9 * Math.Cos(Chi)
        Iy9 = (Qx9 * Math.Cos(Chi) - Qy9 * Math.Sin(Chi)) * Math.Sin(Mu) + Qz9 * Math.Cos(Mu)
        ' All four panels share the same origin: Ox1, Oy1, Oy2, Ox3, Ox4 and Oy4 all equal 80*Scl.
        ' Oy1 and Oy2 are each set twice, with the same value.
        Ox1 = Xm
        Oy1 = Zm
        Ox1 = Xm
        Oy2 = Zm
        Ox3 = Xm
        Oy2 = Zm
        Ox4 = Xm
        Oy4 = Zm
        ' Because Px1, Py1 and Pz1 are zero, Ax1, Ay1, By1, Cx1, Dx1 and Dy1 all come out at the
        ' origin; the paired repeated assignments below only store the same value again.
        Ax1 = CSng(Ox1 - Theta * Px1)
        Ay1 = CSng(Oy1 + Theta * Py1)
        Ax1 = CSng(Ox1 - Theta * Px1)
        By1 = CSng(Oy2 + Theta * Pz1)
        Cx1 = CSng(Ox3 - Theta * Py1)
        By1 = CSng(Oy2 + Theta * Pz1)
        ' Ix1 and Iy1 are zero for the origin, so the oblique panel's origin also sits at (80*Scl,
        ' 80*Scl).
        Dx1 = CSng(Ox4 - Theta * Ix1)
        Dy1 = CSng(Oy4 + Theta * Iy1)
        ' Screen x grows with model x, while screen y (Ay, By, Dy) is origin minus Theta times the
        ' value, because image y increases downward.
        Ax2 = CSng(Ax1 + Theta * Px2)
        Ay2 = Ay1
        Ax2 = CSng(Ax1 + Theta * Px2)
        By2 = By1
        Cx2 = Cx1
        By2 = By1
        Dx2 = CSng(Dx1 + Theta * Ix2)
        Dy2 = CSng(Dy1 - Theta * Iy2)
        Ax3 = Ax1
        ' The ys axis ends Theta*Py3 = 0.6*Zm pixels above the origin in the xs–ys view.
        Ay3 = CSng(Ay1 - Theta * Py3)
        Ax3 = Ax1
        By3 = By1
        Cx3 = CSng(Cx1 + Theta * Py4)
        By3 = By1
        Dx3 = CSng(Dx1 + Theta * Ix3)
        Dy3 = CSng(Dy1 - Theta * Iy3)
        Ax5 = Ax1
        Ay5 = Ay1
        Ax5 = Ax1
        ' In the xs–zs and ys–zs views the vertical screen coordinate comes from z, so the zs axis
        ' points upward.
        By5 = CSng(By1 - Theta * Pz5)
        Cx5 = Cx1
        By5 = CSng(By1 - Theta * Pz5)
        Dx5 = CSng(Dx1 + Theta * Ix5)
        Dy5 = CSng(Dy1 - Theta * Iy5)
        ' Points 6 and 8 use the transformed coordinates T, not the raw P values; Ay6 stays at Ay1
        ' because Ty6 is zero.
        Ax6 = CSng(Ax1 + Theta * Tx6)
        Ay6 = Ay1
        Ax6 = CSng(Ax1 + Theta * Tx6)
        By6 = By1
        Cx6 = Cx1
        By6 = By1
        Dx6 = CSng(Dx1 + Theta * Ix6)
        Dy6 = CSng(Dy1 - Theta * Iy6)
        Ax7 = CSng(Ax1 + Theta * Tx7)
        Ay7 = CSng(Ay1 - Theta * Ty7)
        Ax7 = CSng(Ax1 + Theta * Tx7)
        By7 = CSng(By1 - Theta * Tz7)
        ' In the ys–zs view the horizontal coordinate is model y; Cx6 and Cx8 stay at Cx1 because
        ' their transformed y is zero.
        Cx7 = CSng(Cx1 + Theta * Ty7)
        By7 = CSng(By1 - Theta * Tz7)
        Dx7 = CSng(Dx1 + Theta * Ix7)
        Dy7 = CSng(Dy1 - Theta * Iy7)
        Ax8 = CSng(Ax1 + Theta * Tx8)
        Ay8 = Ay1
        Ax8 = CSng(Ax1 + Theta * Tx8)
        By8 = By1
        Cx8 = Cx1
        By8 = By1
        Dx8 = CSng(Dx1 + Theta * Ix8)
        Dy8 = CSng(Dy1 - Theta * Iy8)
        Ax9 = CSng(Ax1 + Theta * Tx9)
        Ay9 = CSng(Ay1 - Theta * Ty9)
        Ax9 = CSng(Ax1 + Theta * Tx9)
        By9 = CSng(By1 - Theta * Tz9)
        Cx9 = CSng(Cx1 + Theta * Ty9)
        By9 = CSng(By1 - Theta * Tz9)
        Dx9 = CSng(Dx1 + Theta * Ix9)
        Dy9 = CSng(Dy1 - Theta * Iy9)
        ' The xs axis is drawn from Ax6 (at -X34) to Ax2, so it reaches behind the origin when X34
        ' is positive.
        G.DrawLine(Pens.Black, Ax6, Ay1, Ax2, Ay1)
        G.DrawString("ｘs", Font1, Brushes.Black, Ax2, Ay1 + Scl)
        G.DrawLine(Pens.Black, Ax1, Ay1, Ax1, Ay3)
        G.DrawString("ｙs", Font1, Brushes.Black, Ax1 + Scl, Ay3 - Scl)
        ' S1 and S2 are drawn as single straight segments between each pair of transformed end
        ' points.
        G.DrawLine(Pens.Black, Ax6, Ay6, Ax7, Ay7)
        G.DrawString("S1", Font1, Brushes.Black, Ax7 + Scl, Ay7 + Scl)
        G.DrawLine(Pens.Black, Ax8, Ay8, Ax9, Ay9)
        G.DrawString("S2", Font1, Brushes.Black, Ax9 + Scl, Ay9 - Scl)
        ' Ratio is fixed at 1 and only enters the scale-bar arithmetic below.
        Ratio = 1
        '図縮小用・黒ずみ対策20161031，
        Saiz = 2 * Scl
        ' Tick spacing in pixels. Because Theta already contains Mag, this equals 50*(unmagnified
        ' Theta)/Phi, so the bar keeps the same pixel length when Mag changes and only the labels
        ' change.
        Abit = 50 * Theta / (Mag * Ratio * Phi)
        Abitd = 50 / (Mag * Ratio * Phi)
        PS = 100        '別紙　メモリ計算根拠参照　赤線　ソフトテスト　PS=100　少数２桁
        ' Rounds the tick label to two decimals by hand. For example Mag = 3 and Phi = 1 give
        ' 16.6667, then 1666.67, which has a fraction above 0.5 and so becomes 1667, giving 16.67;
        ' an exact .5 fraction rounds down.
        Abitd = Abitd * PS
        Dir = Int(Abitd)
        If (Abitd - Dir) > 0.5 Then
            Dir = Dir + 1
        End If
        Abitd = Dir / PS
        ' Horizontal scale bar three ticks long, starting at (Saiz, Saiz), with tick marks hanging
        ' down to 2*Saiz at each multiple of Abit.
        G.DrawLine(Pens.Black, Saiz, Saiz, Saiz + 3 * Abit, Saiz)
        G.DrawLine(Pens.Black, 1 * Abit + Saiz, Saiz, 1 * Abit + Saiz, 2 * Saiz)
        G.DrawLine(Pens.Black, 2 * Abit + Saiz, Saiz, 2 * Abit + Saiz, 2 * Saiz)
        G.DrawLine(Pens.Black, 3 * Abit + Saiz, Saiz, 3 * Abit + Saiz, 2 * Saiz)
        ' Numbers are converted implicitly to strings for DrawString; the labels show multiples of
        ' the rounded Abitd, so 3*16.67 may print with floating-point digits beyond two decimals.
        G.DrawString(0, Font1, Brushes.Black, Saiz, Saiz)
        G.DrawString(1 * Abitd, Font1, Brushes.Black, 1 * Abit + Saiz, Saiz)
        G.DrawString(2 * Abitd, Font1, Brushes.Black, 2 * Abit + Saiz, Saiz)
        G.DrawString(3 * Abitd, Font1, Brushes.Black, 3 * Abit + Saiz, Saiz)
        ' Vertical scale bar from the same corner, with ticks extending right to 2*Saiz; its 0
        ' label lands on the same spot as the horizontal bar's.
        G.DrawLine(Pens.Black, Saiz, Saiz, Saiz, Saiz + 3 * Abit)
        G.DrawLine(Pens.Black, Saiz, 1 * Abit + Saiz, 2 * Saiz, 1 * Abit + Saiz)
        G.DrawLine(Pens.Black, Saiz, 2 * Abit + Saiz, 2 * Saiz, 2 * Abit + Saiz)
        G.DrawLine(Pens.Black, Saiz, 3 * Abit + Saiz, 2 * Saiz, 3 * Abit + Saiz)
        G.DrawString(0, Font1, Brushes.Black, Saiz, Saiz)
        G.DrawString(1 * Abitd, Font1, Brushes.Black, Saiz, 1 * Abit + Saiz)
        G.DrawString(2 * Abitd, Font1, Brushes.Black, Saiz, 2 * Abit + Saiz)
        G.DrawString(3 * Abitd, Font1, Brushes.Black, Saiz, 3 * Abit + Saiz)
        ' G and Font1 are disposed only after everything for this panel is drawn; the next panels
        ' use their own Graphics and font.
        G.Dispose()
        Font1.Dispose()
        ' The xs–zs view uses the same screen x as the first panel and By, derived from z, for the
        ' vertical.
        G1.DrawLine(Pens.Black, Ax6, By1, Ax2, By1)
        G1.DrawString("ｘs", Font2, Brushes.Black, Ax2, By1 + Scl)
        G1.DrawLine(Pens.Black, Ax1, By1, Ax1, By5)
        G1.DrawString("ｚs", Font2, Brushes.Black, Ax1 + Scl, By5 - Scl)
        G1.DrawLine(Pens.Black, Ax6, By6, Ax7, By7)
        G1.DrawString("S1", Font2, Brushes.Black, Ax7, By7 - 4 * Scl)
        G1.DrawLine(Pens.Black, Ax8, By8, Ax9, By9)
        G1.DrawString("S2", Font2, Brushes.Black, Ax9, By9 - 4 * Scl)
        ' The scale-bar values are recomputed from the same inputs and give the same results as
        ' for the first panel.
        Saiz = 2 * Scl
        Abit = 50 * Theta / (Mag * Ratio * Phi)
        Abitd = 50 / (Mag * Ratio * Phi)
        PS = 100        '別紙　メモリ計算根拠参照　赤線　ソフトテスト　PS=100　少数２桁
        Abitd = Abitd * PS
        Dir = Int(Abitd)
        If (Abitd - Dir) > 0.5 Then
            Dir = Dir + 1
        End If
        Abitd = Dir / PS
        G1.DrawLine(Pens.Black, Saiz, Saiz, Saiz + 3 * Abit, Saiz)
        G1.DrawLine(Pens.Black, 1 * Abit + Saiz, Saiz, 1 * Abit + Saiz, 2 * Saiz)
        G1.DrawLine(Pens.Black, 2 * Abit + Saiz, Saiz, 2 * Abit + Saiz, 2 * Saiz)
        G1.DrawLine(Pens.Black, 3 * Abit + Saiz, Saiz, 3 * Abit + Saiz, 2 * Saiz)
        G1.DrawString(0, Font2, Brushes.Black, Saiz, Saiz)
        G1.DrawString(1 * Abitd, Font2, Brushes.Black, 1 * Abit + Saiz, Saiz)
        G1.DrawString(2 * Abitd, Font2, Brushes.Black, 2 * Abit + Saiz, Saiz)
        G1.DrawString(3 * Abitd, Font2, Brushes.Black, 3 * Abit + Saiz, Saiz)
        G1.DrawLine(Pens.Black, Saiz, Saiz, Saiz, Saiz + 3 * Abit)
        G1.DrawLine(Pens.Black, Saiz, 1 * Abit + Saiz, 2 * Saiz, 1 * Abit + Saiz)
        G1.DrawLine(Pens.Black, Saiz, 2 * Abit + Saiz, 2 * Saiz, 2 * Abit + Saiz)
        G1.DrawLine(Pens.Black, Saiz, 3 * Abit + Saiz, 2 * Saiz, 3 * Abit + Saiz)
        G1.DrawString(0, Font2, Brushes.Black, Saiz, Saiz)
        G1.DrawString(1 * Abitd, Font2, Brushes.Black, Saiz, 1 * Abit + Saiz)
        G1.DrawString(2 * Abitd, Font2, Brushes.Black, Saiz, 2 * Abit + Saiz)
        G1.DrawString(3 * Abitd, Font2, Brushes.Black, Saiz, 3 * Abit + Saiz)
        G1.Dispose()
        Font2.Dispose()
        ' The ys–zs view uses Cx, derived from model y, horizontally and By vertically; the ys
        ' axis length comes from Py4.
        G2.DrawLine(Pens.Black, Cx1, By1, Cx3, By1)
        G2.DrawString("ｙs", Font3, Brushes.Black, Cx3 + 4 * Scl, By1)
        G2.DrawLine(Pens.Black, Cx1, By1, Cx1, By5)
        G2.DrawString("ｚs", Font3, Brushes.Black, Cx1 + Scl, By5 - 4 * Scl)
        G2.DrawLine(Pens.Black, Cx6, By6, Cx7, By7)
        G2.DrawString("S1", Font3, Brushes.Black, Cx7 - 4 * Scl, By7 + Scl)
        G2.DrawLine(Pens.Black, Cx8, By8, Cx9, By9)
        G2.DrawString("S2", Font3, Brushes.Black, Cx9 + Scl, By9 + Scl)
        Saiz = 2 * Scl
        Abit = 50 * Theta / (Mag * Ratio * Phi)
        Abitd = 50 / (Mag * Ratio * Phi)
        PS = 100        '別紙　メモリ計算根拠参照　赤線　ソフトテスト　PS=100　少数２桁
        Abitd = Abitd * PS
        Dir = Int(Abitd)
        If (Abitd - Dir) > 0.5 Then
            Dir = Dir + 1
        End If
        Abitd = Dir / PS
        G2.DrawLine(Pens.Black, Saiz, Saiz, Saiz + 3 * Abit, Saiz)
        G2.DrawLine(Pens.Black, 1 * Abit + Saiz, Saiz, 1 * Abit + Saiz, 2 * Saiz)
        G2.DrawLine(Pens.Black, 2 * Abit + Saiz, Saiz, 2 * Abit + Saiz, 2 * Saiz)
        G2.DrawLine(Pens.Black, 3 * Abit + Saiz, Saiz, 3 * Abit + Saiz, 2 * Saiz)
        G2.DrawString(0, Font3, Brushes.Black, Saiz, Saiz)
        G2.DrawString(1 * Abitd, Font3, Brushes.Black, 1 * Abit + Saiz, Saiz)
        G2.DrawString(2 * Abitd, Font3, Brushes.Black, 2 * Abit + Saiz, Saiz)
        G2.DrawString(3 * Abitd, Font3, Brushes.Black, 3 * Abit + Saiz, Saiz)
        G2.DrawLine(Pens.Black, Saiz, Saiz, Saiz, Saiz + 3 * Abit)
        G2.DrawLine(Pens.Black, Saiz, 1 * Abit + Saiz, 2 * Saiz, 1 * Abit + Saiz)
        G2.DrawLine(Pens.Black, Saiz, 2 * Abit + Saiz, 2 * Saiz, 2 * Abit + Saiz)
        G2.DrawLine(Pens.Black, Saiz, 3 * Abit + Saiz, 2 * Saiz, 3 * Abit + Saiz)
        G2.DrawString(0, Font3, Brushes.Black, Saiz, Saiz)
        G2.DrawString(1 * Abitd, Font3, Brushes.Black, Saiz, 1 * Abit + Saiz)
        G2.DrawString(2 * Abitd, Font3, Brushes.Black, Saiz, 2 * Abit + Saiz)
        G2.DrawString(3 * Abitd, Font3, Brushes.Black, Saiz, 3 * Abit + Saiz)
        G2.Dispose()
        Font3.Dispose()
        ' The oblique panel connects projected points, so the axes appear at angles set by Chi, Mu
        ' and Lambda rather than at right angles.
        G3.DrawLine(Pens.Black, Dx6, Dy6, Dx2, Dy2)
        G3.DrawString("ｘs", Font4, Brushes.Black, Dx2, Dy2)
        G3.DrawLine(Pens.Black, Dx1, Dy1, Dx3, Dy3)
        G3.DrawString("ｙs", Font4, Brushes.Black, Dx3, Dy3)
        G3.DrawLine(Pens.Black, Dx1, Dy1, Dx5, Dy5)
        G3.DrawString("ｚs", Font4, Brushes.Black, Dx5 + Scl, Dy5)
        G3.DrawLine(Pens.Black, Dx6, Dy6, Dx7, Dy7)
        G3.DrawString("S1", Font4, Brushes.Black, Dx7, Dy7)
        G3.DrawLine(Pens.Black, Dx8, Dy8, Dx9, Dy9)
        G3.DrawString("S2", Font4, Brushes.Black, Dx9, Dy9)
        Saiz = 2 * Scl
        Abit = 50 * Theta / (Mag * Ratio * Phi)
        Abitd = 50 / (Mag * Ratio * Phi)
        PS = 100        '別紙　メモリ計算根拠参照　赤線　ソフトテスト　PS=100　少数２桁
        Abitd = Abitd * PS
        Dir = Int(Abitd)
        If (Abitd - Dir) > 0.5 Then
            Dir = Dir + 1
        End If
        Abitd = Dir / PS
        G3.DrawLine(Pens.Black, Saiz, Saiz, Saiz + 3 * Abit, Saiz)
        G3.DrawLine(Pens.Black, 1 * Abit + Saiz, Saiz, 1 * Abit + Saiz, 2 * Saiz)
        G3.DrawLine(Pens.Black, 2 * Abit + Saiz, Saiz, 2 * Abit + Saiz, 2 * Saiz)
        G3.DrawLine(Pens.Black, 3 * Abit + Saiz, Saiz, 3 * Abit + Saiz, 2 * Saiz)
        G3.DrawString(0, Font4, Brushes.Black, Saiz, Saiz)
        G3.DrawString(1 * Abitd, Font4, Brushes.Black, 1 * Abit + Saiz, Saiz)
        G3.DrawString(2 * Abitd, Font4, Brushes.Black, 2 * Abit + Saiz, Saiz)
        G3.DrawString(3 * Abitd, Font4, Brushes.Black, 3 * Abit + Saiz, Saiz)
        G3.DrawLine(Pens.Black, Saiz, Saiz, Saiz, Saiz + 3 * Abit)
        G3.DrawLine(Pens.Black, Saiz, 1 * Abit + Saiz, 2 * Saiz, 1 * Abit + Saiz)
        G3.DrawLine(Pens.Black, Saiz, 2 * Abit + Saiz, 2 * Saiz, 2 * Abit + Saiz)
        G3.DrawLine(Pens.Black, Saiz, 3 * Abit + Saiz, 2 * Saiz, 3 * Abit + Saiz)
        G3.DrawString(0, Font4, Brushes.Black, Saiz, Saiz)
        G3.DrawString(1 * Abitd, Font4, Brushes.Black, Saiz, 1 * Abit + Saiz)
        G3.DrawString(2 * Abitd, Font4, Brushes.Black, Saiz, 2 * Abit + Saiz)
        G3.DrawString(3 * Abitd, Font4, Brushes.Black, Saiz, 3 * Abit + Saiz)
        ' Once this last panel is finished, all four Graphics objects and fonts created at the top
        ' of the method have been disposed.
        G3.Dispose()
        Font4.Dispose()
        Theta = Theta / Mag
    End Sub
End Class
