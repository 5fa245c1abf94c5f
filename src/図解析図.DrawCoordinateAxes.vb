' Draws labelled coordinate axes and matching scale bars into the images of four picture boxes.
' Each picture box shows a different view of the same axis set. DrawCoordinateAxes reads angles,
' scales and offsets by position from the arrays returned by 座標基準 and 設計諸元設計.Instance.諸元設計. It
' also reads a magnification from a text box and an origin choice from two radio buttons, then
' computes the screen points once and reuses them across the views. Three views are plain axis
' pairs (x–y, x–z, z–y), while the fourth projects rotated 3D points through two angles.
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the magnification as text. DrawCoordinateAxes reads it through Instance and converts
    ''' it to Double implicitly, so text that is not a number fails at that conversion.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Together with RadioButton1, this chooses where the axis origin sits along X before drawing.
    ''' If neither is checked, the origin stays at model zero.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Draws onto the existing bitmaps without refreshing the picture boxes, so the caller decides
    ''' when the new strokes appear. Nothing clears the images first, so a second call draws over
    ''' the earlier strokes.
    ''' </summary>
    Public Sub DrawCoordinateAxes()
        Dim g, gB, gC As Graphics
        ' Graphics.FromImage throws if the picture box has no image or holds an indexed-format
        ' image, so all four images must be set before this runs.
        g = Graphics.FromImage(PictureBox1.Image)
        gB = Graphics.FromImage(PictureBox2.Image)
        gC = Graphics.FromImage(PictureBox3.Image)
        Dim gD As Graphics = Graphics.FromImage(PictureBox4.Image)
        ' In Visual Basic, As New with several names creates a separate Font for each. Disposing
        ' one view's font after its drawing therefore leaves the other fonts usable.
        Dim fnt, fnt2, fnt3, fnt4 As New Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979
        Dim m2(), m3() As Double
        Dim xO, yO, Zo, YO2, ZO2, beta, beta2, alfa0, alfa2, e, e2 As Double
        Dim psi, psi2, fai, theta, theta0, phi As Double
        Dim Z1, Z2, YA, ZA, YB, YC, YE, XG, YG As Double
        Dim ZA2, XB2, YB2, XC2, YC2, XD2, YD2, YE2, XE1, XE2, XF1, XF2, YF1, YF2, ZG1, ZG2 As Double
        Dim xxO1, yyO1, zzO1, yyO2, zzO2, yyO3, xxA1, yyA1, zzA1, zzA3, xxB1, yyB1 As Double
        Dim xxO, yyO, zzo As Double
        Dim xxA2, yyA2, zzA2, xxB, yyB, zzB, xxB2, yyB2, zzB2 As Double
        Dim xxC, yyC, zzC, xxC2, yyC2, zzC2, xxD, yyD, zzD As Double
        Dim xxE, yyE, zzE, xxE2, yyE2, zzE2 As Double
        Dim pxA2, pzA2, pxB2, pzB2, pxC2, pzC2, pxE2, pzE2 As Double
        Dim pxO, pyO, pzO, pxA, pyA, pxB, pyB, pyG As Double
        Dim pL1, pL2, pL3, pL4, pL5 As Double
        Dim L1, L5, L7, L11, L13, L14, L17, L18, L30 As Double
        Dim j1 As Double
        Dim ox1, oy1, oz2, ox3, ox4, oy4 As Double
        Dim pxO1, pyO1, pzO1, pyO3, pxO4, pyO4 As Single
        Dim pxB1, pyB1, pzB1, pyB3, pxB4, pyB4 As Single
        Dim pxC1, pyC1, pzC1, pyC3, pxC4, pyC4 As Single
        Dim pxE1, pyE1, pzE1, pyE3, pxE4, pyE4 As Single
        Dim pxS1, pyS1, pzS1, pyS3, pxS4, pyS4 As Single
        Dim pxT1, pyT1, pzT1, pyT3, pxT4, pyT4 As Single

        ReDim m2(60)
        ' Values are picked from m2 and m3 by fixed index, so any change to the layout of either
        ' returned array shifts every value read here.
        m2 = 座標基準()
        e = m2(25)
        alfa0 = m2(2)
        beta = m2(1)
        theta0 = m2(18)
        xO = m2(19)
        yO = m2(21)
        YO2 = m2(26)
        ZO2 = m2(27)
        beta2 = m2(28)
        YA = m2(29)

        ReDim m3(300)
        m3 = 設計諸元設計.Instance.諸元設計()
        Zo = m3(11)
        Z1 = m3(1)
        psi = m3(3)
        psi2 = m3(4)
        phi = m3(12)
        fai = m3(13)
        theta = m3(14)
        YE = m3(15)
        ZG1 = m3(16)
        j1 = m3(17)
        L30 = m3(18)
        YF1 = m3(19)
        e2 = m3(20)
        Z2 = m3(2)
        xxO1 = m3(31)
        yyO1 = m3(32)
        zzO1 = m3(33)
        yyO2 = m3(34)
        zzO2 = m3(35)
        alfa2 = m3(36)
        L13 = m3(37)
        L18 = m3(38)
        XE1 = m3(41)
        XF1 = m3(42)
        ZA = m3(43)
        YC = m3(44)
        XG = m3(45)
        YG = m3(46)
        L11 = m3(39)
        L17 = m3(40)
        yyA1 = m3(52)
        zzA1 = m3(53)
        xxB1 = m3(54)
        yyB1 = m3(55)
        pxO = m3(58)
        pyO = m3(59)
        pzO = m3(60)
        pxA = m3(61)
        pyA = m3(62)
        pxB = m3(63)
        pyB = m3(64)
        pyG = m3(65)
        pL5 = m3(66)
        L5 = m3(67)
        yyO3 = m3(68)
        L14 = m3(69)
        YB = m3(73)
        xxA1 = m3(71)
        zzA3 = m3(72)
        L1 = m3(56)
        L7 = m3(57)
        pL1 = m3(77)
        ZA2 = m3(78)
        XB2 = m3(79)
        YE2 = m3(80)
        XC2 = m3(81)
        pL2 = m3(82)
        YB2 = m3(83)
        XD2 = m3(84)
        ZG2 = m3(85)
        pL3 = m3(86)
        YC2 = m3(87)
        XE2 = m3(88)
        YF2 = m3(89)
        XF2 = m3(90)
        pL4 = m3(91)
        YD2 = m3(92)

        '座標　部分拡大図　　１
        Dim kakudai3, a1 As Double
        Dim rbit, spc, dvsn_x, r_int As Single
        Dim scl_x As Single

        ' The value comes from the text box on Instance, not necessarily this form's own. A zero
        ' value makes the later divisions by kakudai3 produce infinite or undefined coordinates.
        kakudai3 = Instance.TextBox1.Text
        ' beta becomes the pixels-per-model-unit factor for the magnified view, and every screen
        ' offset below is beta times a model length. For example, beta 4 with kakudai3 2.5 gives
        ' 10 pixels per unit.
        beta = kakudai3 * beta
        ' Both assignments replace the values just read from m2, which places the origin 80*e
        ' pixels right of and below the top-left corner in every view.
        YO2 = 80 * e
        beta2 = 80 * e
        ' RadioButton1 keeps the origin at model zero, while the RadioButton2 case below moves it
        ' to x = j1.
        If RadioButton1.Checked = True Then
            xxO = 0
            yyO = 0
            zzo = 0
        End If
        If RadioButton2.Checked = True Then
            xxO = j1
            yyO = 0
            zzo = 0
        End If

        ' Rotates the origin about the X axis by the angle yO: x is unchanged while y and z turn.
        ' Points B, C and E get the same rotation below.
        xxA2 = xxO
        yyA2 = yyO * Math.Cos(yO) - zzo * Math.Sin(yO)
        zzA2 = yyO * Math.Sin(yO) + zzo * Math.Cos(yO)

        ' Projects the rotated point for the fourth view. theta0 turns it within the x–y plane,
        ' and xO tilts it so that z and the turned x part share the vertical screen direction.
        pxA2 = xxA2 * Math.Sin(theta0) + yyA2 * Math.Cos(theta0)
        pzA2 = (xxA2 * Math.Cos(theta0) - yyA2 * Math.Sin(theta0)) * Math.Sin(xO) + zzA2 * Math.Cos(xO)

        ' Point B is the end of the X axis, Zo model units from the origin.
        xxB = Zo
        yyB = 0
        zzB = 0
        xxB2 = xxB
        yyB2 = yyB * Math.Cos(yO) - zzB * Math.Sin(yO)
        zzB2 = yyB * Math.Sin(yO) + zzB * Math.Cos(yO)

        pxB2 = xxB2 * Math.Sin(theta0) + yyB2 * Math.Cos(theta0)
        pzB2 = (xxB2 * Math.Cos(theta0) - yyB2 * Math.Sin(theta0)) * Math.Sin(xO) + zzB2 * Math.Cos(xO)

        xxC = 0
        ' The length is divided by beta so that, once multiplied back by beta, the Y axis is
        ' 0.6*beta2 = 48*e pixels long at any magnification. For example, e = 1.5 gives a 72-pixel
        ' axis.
        yyC = yyO + 0.6 * beta2 / beta
        zzC = 0
        xxC2 = xxC
        yyC2 = yyC * Math.Cos(yO) - zzC * Math.Sin(yO)
        zzC2 = yyC * Math.Sin(yO) + zzC * Math.Cos(yO)

        pxC2 = xxC2 * Math.Sin(theta0) + yyC2 * Math.Cos(theta0)
        pzC2 = (xxC2 * Math.Cos(theta0) - yyC2 * Math.Sin(theta0)) * Math.Sin(xO) + zzC2 * Math.Cos(xO)

        xxD = 0
        ' D is the Y-axis end used only by the z–y view. Since YO2 equals beta2 here, it has the
        ' same length as C.
        yyD = yyO + 0.6 * YO2 / beta
        zzD = 0

        xxE = 0
        yyE = 0
        zzE = zzo + 0.6 * beta2 / beta
        xxE2 = xxE
        yyE2 = yyE * Math.Cos(yO) - zzE * Math.Sin(yO)
        zzE2 = yyE * Math.Sin(yO) + zzE * Math.Cos(yO)

        pxE2 = xxE2 * Math.Sin(theta0) + yyE2 * Math.Cos(theta0)
        pzE2 = (xxE2 * Math.Cos(theta0) - yyE2 * Math.Sin(theta0)) * Math.Sin(xO) + zzE2 * Math.Cos(xO)

        ' All four views share the same 80*e origin offset, and the names assigned twice end up
        ' with identical values.
        ox1 = YO2
        oy1 = beta2
        ox1 = YO2
        oz2 = beta2
        ox3 = YO2
        oz2 = beta2
        ox4 = YO2
        oy4 = beta2

        'dimension
        pxO1 = ox1 - beta * xxO
        pyO1 = oy1 + beta * yyO
        pxO1 = ox1 - beta * xxO
        pzO1 = oz2 + beta * zzo
        pyO3 = ox3 - beta * yyO
        pzO1 = oz2 + beta * zzo
        ' The fourth view starts from the projected origin, so a nonzero j1 moves it by -beta*pxA2
        ' horizontally and +beta*pzA2 vertically.
        pxO4 = ox4 - beta * pxA2
        pyO4 = oy4 + beta * pzA2

        pxB1 = pxO1 + beta * xxB
        pyB1 = pyO1
        pxB1 = pxO1 + beta * xxB
        pzB1 = pzO1
        pyB3 = pyO3
        pzB1 = pzO1
        pxB4 = pxO4 + beta * pxB2
        pyB4 = pyO4 - beta * pzB2

        pxC1 = pxO1
        pyC1 = pyO1 - beta * yyC
        pxC1 = pxO1
        pzC1 = pzO1
        pyC3 = pyO3 + beta * yyD
        pzC1 = pzO1
        pxC4 = pxO4 + beta * pxC2
        pyC4 = pyO4 - beta * pzC2

        pxE1 = pxO1
        pyE1 = pyO1
        pxE1 = pxO1
        pzE1 = pzO1 - beta * zzE
        pyE3 = pyO3
        pzE1 = pzO1 - beta * zzE
        pxE4 = pxO4 + beta * pxE2
        pyE4 = pyO4 - beta * pzE2

        ' In the first view, S2 is a vertical line at the X-axis end that spans the same rows as
        ' the Y axis.
        pxS1 = pxO1 + beta * Zo
        pyS1 = pyO1
        pxS1 = pxO1 + beta * Zo
        pzS1 = pzO1
        ' The z–y view's horizontal start reuses the first view's origin row. Both equal 80*e when
        ' yyO is zero, so the S2 line there lies along the Y axis.
        pyS3 = pyO1
        pzS1 = pzO1
        pxS4 = pxB4
        pyS4 = pyB4

        pxT1 = pxO1 + beta * Zo
        pyT1 = pyC1
        pxT1 = pxO1 + beta * Zo
        pzT1 = pzO1
        pyT3 = pyC3
        pzT1 = pzO1
        ' In the fourth view, S2 is the projected Y axis moved to the X-axis end by adding C's
        ' offset from the origin to B.
        pxT4 = pxB4 + (pxC4 - pxO4)
        pyT4 = pyB4 + (pyC4 - pyO4)

        '座標　部分拡大図　上段　x－y　Ａ１
        g.DrawLine(Pens.Black, pxO1, pyO1, pxB1, pyO1)
        g.DrawString("X", fnt, Brushes.Black, pxB1, pyO1 + e)
        g.DrawLine(Pens.Black, pxO1, pyO1, pxO1, pyC1)
        g.DrawString("Y", fnt, Brushes.Black, pxO1 + e, pyC1 - e)
        g.DrawLine(Pens.Black, pxS1, pyS1, pxS1, pyT1)
        g.DrawString("S2", fnt, Brushes.Black, pxS1 + e, pyT1 + e)
        '目盛り
        '目盛り作成
        a1 = 1
        ' rbit is both the margin and the tick length, and spc is the pixel gap between ticks.
        ' Because beta already includes kakudai3, spc works out to 50 times the original beta over
        ' alfa0 and does not change with magnification.
        rbit = 2 * e
        spc = 50 * beta / (kakudai3 * a1 * alfa0)
        ' dvsn_x is the model length one tick gap stands for, 50/(kakudai3*alfa0). Before
        ' rounding, this equals spc divided by beta, so the labels match the drawn scale.
        dvsn_x = 50 / (kakudai3 * a1 * alfa0)
        scl_x = 100 '倍率
        ' Rounds dvsn_x to two decimals, with an exact .5 rounding down. For example, kakudai3 3
        ' and alfa0 10 give 1.6667, which scales to 166.67; Int gives 166, the 0.67 fraction
        ' raises it to 167, and the label reads 1.67.
        dvsn_x *= scl_x
        r_int = Int(dvsn_x)
        If (dvsn_x - r_int > 0.5) Then
            r_int += 1
        End If
        dvsn_x = r_int / scl_x
        'x+
        g.DrawLine(Pens.Black, rbit, rbit, rbit + 3 * spc, rbit)
        g.DrawLine(Pens.Black, 1 * spc + rbit, rbit, 1 * spc + rbit, 2 * rbit)
        g.DrawLine(Pens.Black, 2 * spc + rbit, rbit, 2 * spc + rbit, 2 * rbit)
        g.DrawLine(Pens.Black, 3 * spc + rbit, rbit, 3 * spc + rbit, 2 * rbit)
        g.DrawString(0, fnt, Brushes.Black, rbit, rbit)
        g.DrawString(1 * dvsn_x, fnt, Brushes.Black, 1 * spc + rbit, rbit)
        g.DrawString(2 * dvsn_x, fnt, Brushes.Black, 2 * spc + rbit, rbit)
        g.DrawString(3 * dvsn_x, fnt, Brushes.Black, 3 * spc + rbit, rbit)
        'y+
        g.DrawLine(Pens.Black, rbit, rbit, rbit, rbit + 3 * spc)
        g.DrawLine(Pens.Black, rbit, 1 * spc + rbit, 2 * rbit, 1 * spc + rbit)
        g.DrawLine(Pens.Black, rbit, 2 * spc + rbit, 2 * rbit, 2 * spc + rbit)
        g.DrawLine(Pens.Black, rbit, 3 * spc + rbit, 2 * rbit, 3 * spc + rbit)
        g.DrawString(0, fnt, Brushes.Black, rbit, rbit)
        g.DrawString(1 * dvsn_x, fnt, Brushes.Black, rbit, 1 * spc + rbit)
        g.DrawString(2 * dvsn_x, fnt, Brushes.Black, rbit, 2 * spc + rbit)
        g.DrawString(3 * dvsn_x, fnt, Brushes.Black, rbit, 3 * spc + rbit)


        ' Each Graphics and its font are disposed as soon as their view is finished, so later
        ' views must use their own objects.
        g.Dispose()
        fnt.Dispose()

        '座標　部分拡大図　上段　x－z　Ａ１
        gB.DrawLine(Pens.Black, pxO1, pzO1, pxB1, pzO1)
        gB.DrawString("X", fnt2, Brushes.Black, pxB1, pzO1 + e)
        gB.DrawLine(Pens.Black, pxO1, pzO1, pxO1, pzE1)
        gB.DrawString("Z", fnt2, Brushes.Black, pxO1 + e, pzE1 - e)

        '目盛り
        '目盛り作成
        rbit = 2 * e
        spc = 50 * beta / (kakudai3 * a1 * alfa0)
        dvsn_x = 50 / (kakudai3 * a1 * alfa0)
        scl_x = 100 '倍率
        dvsn_x *= scl_x
        r_int = Int(dvsn_x)
        If (dvsn_x - r_int > 0.5) Then
            r_int += 1
        End If
        dvsn_x = r_int / scl_x
        'x+
        gB.DrawLine(Pens.Black, rbit, rbit, rbit + 3 * spc, rbit)
        gB.DrawLine(Pens.Black, 1 * spc + rbit, rbit, 1 * spc + rbit, 2 * rbit)
        gB.DrawLine(Pens.Black, 2 * spc + rbit, rbit, 2 * spc + rbit, 2 * rbit)
        gB.DrawLine(Pens.Black, 3 * spc + rbit, rbit, 3 * spc + rbit, 2 * rbit)
        gB.DrawString(0, fnt2, Brushes.Black, rbit, rbit)
        gB.DrawString(1 * dvsn_x, fnt2, Brushes.Black, 1 * spc + rbit, rbit)
        gB.DrawString(2 * dvsn_x, fnt2, Brushes.Black, 2 * spc + rbit, rbit)
        gB.DrawString(3 * dvsn_x, fnt2, Brushes.Black, 3 * spc + rbit, rbit)
        'y+
        gB.DrawLine(Pens.Black, rbit, rbit, rbit, rbit + 3 * spc)
        gB.DrawLine(Pens.Black, rbit, 1 * spc + rbit, 2 * rbit, 1 * spc + rbit)
        gB.DrawLine(Pens.Black, rbit, 2 * spc + rbit, 2 * rbit, 2 * spc + rbit)
        gB.DrawLine(Pens.Black, rbit, 3 * spc + rbit, 2 * rbit, 3 * spc + rbit)
        gB.DrawString(0, fnt2, Brushes.Black, rbit, rbit)
        gB.DrawString(1 * dvsn_x, fnt2, Brushes.Black, rbit, 1 * spc + rbit)
        gB.DrawString(2 * dvsn_x, fnt2, Brushes.Black, rbit, 2 * spc + rbit)
        gB.DrawString(3 * dvsn_x, fnt2, Brushes.Black, rbit, 3 * spc + rbit)
        gB.Dispose()
        fnt2.Dispose()

        '座標　部分拡大図　下段　z－y　Ａ1
        gC.DrawLine(Pens.Black, pyO3, pzO1, pyC3, pzO1)
        gC.DrawString("Y", fnt3, Brushes.Black, pyC3 + 4 * e, pzO1)
        gC.DrawLine(Pens.Black, pyO3, pzO1, pyO3, pzE1)
        gC.DrawString("Z,S1", fnt3, Brushes.Black, pyO3 + e, pzE1 - 4 * e)
        gC.DrawLine(Pens.Black, pyS3, pzS1, pyT3, pzS1)
        gC.DrawString("S2", fnt3, Brushes.Black, pyT3 - 4 * e, pzS1 + e)
        '目盛り
        '目盛り作成
        rbit = 2 * e
        spc = 50 * beta / (kakudai3 * a1 * alfa0)
        dvsn_x = 50 / (kakudai3 * a1 * alfa0)
        scl_x = 100 '倍率
        dvsn_x *= scl_x
        r_int = Int(dvsn_x)
        If (dvsn_x - r_int > 0.5) Then
            r_int += 1
        End If
        dvsn_x = r_int / scl_x
        'x+
        gC.DrawLine(Pens.Black, rbit, rbit, rbit + 3 * spc, rbit)
        gC.DrawLine(Pens.Black, 1 * spc + rbit, rbit, 1 * spc + rbit, 2 * rbit)
        gC.DrawLine(Pens.Black, 2 * spc + rbit, rbit, 2 * spc + rbit, 2 * rbit)
        gC.DrawLine(Pens.Black, 3 * spc + rbit, rbit, 3 * spc + rbit, 2 * rbit)
        gC.DrawString(0, fnt3, Brushes.Black, rbit, rbit)
        gC.DrawString(1 * dvsn_x, fnt3, Brushes.Black, 1 * spc + rbit, rbit)
        gC.DrawString(2 * dvsn_x, fnt3, Brushes.Black, 2 * spc + rbit, rbit)
        gC.DrawString(3 * dvsn_x, fnt3, Brushes.Black, 3 * spc + rbit, rbit)
        'y+
        gC.DrawLine(Pens.Black, rbit, rbit, rbit, rbit + 3 * spc)
        gC.DrawLine(Pens.Black, rbit, 1 * spc + rbit, 2 * rbit, 1 * spc + rbit)
        gC.DrawLine(Pens.Black, rbit, 2 * spc + rbit, 2 * rbit, 2 * spc + rbit)
        gC.DrawLine(Pens.Black, rbit, 3 * spc + rbit, 2 * rbit, 3 * spc + rbit)
        gC.DrawString(0, fnt3, Brushes.Black, rbit, rbit)
        gC.DrawString(1 * dvsn_x, fnt3, Brushes.Black, rbit, 1 * spc + rbit)
        gC.DrawString(2 * dvsn_x, fnt3, Brushes.Black, rbit, 2 * spc + rbit)
        gC.DrawString(3 * dvsn_x, fnt3, Brushes.Black, rbit, 3 * spc + rbit)
        gC.Dispose()
        fnt3.Dispose()


        '座標　部分拡大図　下段　y－x　Ａ2
        gD.DrawLine(Pens.Black, pxO4, pyO4, pxB4, pyB4)
        gD.DrawString("X", fnt4, Brushes.Black, pxB4, pyB4)
        gD.DrawLine(Pens.Black, pxO4, pyO4, pxC4, pyC4)
        gD.DrawString("Y", fnt4, Brushes.Black, pxC4, pyC4)
        gD.DrawLine(Pens.Black, pxO4, pyO4, pxE4, pyE4)
        gD.DrawString("Z,S1", fnt4, Brushes.Black, pxE4 + e, pyE4)
        gD.DrawLine(Pens.Black, pxS4, pyS4, pxT4, pyT4)
        gD.DrawString("S2", fnt4, Brushes.Black, pxT4, pyT4)
        '目盛り
        '目盛り作成
        rbit = 2 * e
        spc = 50 * beta / (kakudai3 * a1 * alfa0)
        dvsn_x = 50 / (kakudai3 * a1 * alfa0)
        scl_x = 100 '倍率
        dvsn_x *= scl_x
        r_int = Int(dvsn_x)
        If (dvsn_x - r_int > 0.5) Then
            r_int += 1
        End If
        dvsn_x = r_int / scl_x
        'x+
        gD.DrawLine(Pens.Black, rbit, rbit, rbit + 3 * spc, rbit)
        gD.DrawLine(Pens.Black, 1 * spc + rbit, rbit, 1 * spc + rbit, 2 * rbit)
        gD.DrawLine(Pens.Black, 2 * spc + rbit, rbit, 2 * spc + rbit, 2 * rbit)
        gD.DrawLine(Pens.Black, 3 * spc + rbit, rbit, 3 * spc + rbit, 2 * rbit)
        gD.DrawString(0, fnt4, Brushes.Black, rbit, rbit)
        gD.DrawString(1 * dvsn_x, fnt4, Brushes.Black, 1 * spc + rbit, rbit)
        gD.DrawString(2 * dvsn_x, fnt4, Brushes.Black, 2 * spc + rbit, rbit)
        gD.DrawString(3 * dvsn_x, fnt4, Brushes.Black, 3 * spc + rbit, rbit)
        'y+
        gD.DrawLine(Pens.Black, rbit, rbit, rbit, rbit + 3 * spc)
        gD.DrawLine(Pens.Black, rbit, 1 * spc + rbit, 2 * rbit, 1 * spc + rbit)
        gD.DrawLine(Pens.Black, rbit, 2 * spc + rbit, 2 * rbit, 2 * spc + rbit)
        gD.DrawLine(Pens.Black, rbit, 3 * spc + rbit, 2 * rbit, 3 * spc + rbit)
        gD.DrawString(0, fnt4, Brushes.Black, rbit, rbit)
        gD.DrawString(1 * dvsn_x, fnt4, Brushes.Black, rbit, 1 * spc + rbit)
        gD.DrawString(2 * dvsn_x, fnt4, Brushes.Black, rbit, 2 * spc + rbit)
        gD.DrawString(3 * dvsn_x, fnt4, Brushes.Black, rbit, 3 * spc + rbit)
        gD.Dispose()
        fnt4.Dispose()
        beta /= kakudai3
    End Sub
End Class
