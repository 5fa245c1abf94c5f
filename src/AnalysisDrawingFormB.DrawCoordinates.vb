' Draws reference axes and scale bars into four views of a gear analysis figure, and marks one
' design point with circles in two sets of those views. DrawCoordinates reads the coordinate,
' setting and design arrays from the shared form instances, then draws into the bitmaps of
' PictureBox17–20. UpdateReferencePoint builds the XEN array from design results S(17..19) and
' passes it to DrawCircles. DrawCircles draws its first pass onto PictureBox9–12 and its second
' pass onto PictureBox17–20, so it overlays the axes drawn by DrawCoordinates. Both routines map a
' model point p to the screen as center + k1 × (p − reference), so circles land on the axes.
' UpdateReferencePoint briefly swaps the RadioButton35/36 selection around its drawing calls and
' then restores it.
Imports System.Math

Partial Public Class AnalysisDrawingFormB
    Inherits Form
    '
    '２．座標系 描画ルーチン
    Sub DrawCoordinates()
        Dim PB1 As Graphics
        Dim PB2 As Graphics
        Dim PB3 As Graphics
        Dim PB4 As Graphics
        ' Each Graphics draws straight into the Image bitmap held by its PictureBox, so the
        ' drawing stays in the image after the Graphics is disposed. Graphics.FromImage raises an
        ' exception if a box has no Image.
        PB1 = Graphics.FromImage(図解析図.Instance.PictureBox17.Image)
        PB2 = Graphics.FromImage(図解析図.Instance.PictureBox18.Image)
        PB3 = Graphics.FromImage(図解析図.Instance.PictureBox19.Image)
        PB4 = Graphics.FromImage(図解析図.Instance.PictureBox20.Image)
        Dim f1, f2, f3, f4 As Font
        f1 = New Font("ＭＳ Ｐゴシック", 8)
        f2 = New Font("ＭＳ Ｐゴシック", 8)
        f3 = New Font("ＭＳ Ｐゴシック", 8)
        f4 = New Font("ＭＳ Ｐゴシック", 8)
        Dim pai As Double
        pai = 3.14159265358979
        '変数
        Dim KA0(60) As Double
        '
        KA0 = ホーム.Instance.解析設定()
        Dim DZ As Double
        DZ = KA0(5)
        '
        Dim WA0(60) As Double 'Web入力計算用　入力選択寸法データー
        WA0 = 設定歯車設定.Instance.歯車設定()
        Dim n1, n2 As Double
        n1 = WA0(11) '歯数 W1
        n2 = WA0(21) '歯数 W2
        'Web入力計算用
        Dim D(60) As Double '座標基準データー
        ' From this array, K (D(25)) is the pixel unit for margins, label offsets and the canvas
        ' center. k1 (D(1)) is the model-to-pixel scale before zoom, and Seta1, Seta2 and Psai are
        ' the angles used by the projection below.
        D = 座標基準Ｂ()
        Dim K As Double
        K = D(25)
        Dim mn As Double 'モジュール
        mn = D(2)
        Dim k1 As Double '歯車モジュール
        k1 = D(1)
        'Web入力計算用
        Dim Seta1, Seta2, Psai As Double
        Seta1 = D(18) '軸角度
        Seta2 = D(19) '軸角度
        Psai = D(21) '軸直交時の傾斜角度
        Dim PSO1X, PSO1Y, PSO2X, PSO2Y As Double
        PSO1X = D(26) 'ピッチ点の座標値
        PSO1Y = D(27)
        PSO2X = D(28)
        PSO2Y = D(29)
        'Web入力計算用
        Dim S(300) As Double '設計 諸元データー入力
        ' Of these results, only a few are drawn here: s11 sets the length of the X axis, and
        ' so1pix becomes the shifted origin when RadioButton7 is checked.
        S = 設計諸元設計.Instance.ComputeGearDesignResults()
        Dim s1, s2, s3, s4, s11, s12 As Double
        Dim l0, r1, BA1, gm1 As Double
        Dim so1pix, so1piy, so2pix, so2piy As Double
        Dim Ａ11, Ａ12, Ａ13, Ａ14, Ａ21, Ａ22, Ａ23, Ａ24 As Double
        Dim RZ11, RZ12, RZ13, RZ14, RZ21, RZ22, RZ31, RZ32 As Double
        Dim aw1, aw2 As Double
        Dim Da10, Da20, Da30, Da201, Da202 As Double
        Dim da, do3, do4, do5, di5, di6, de5, de6, dp4 As Double
        Dim Gr00, Gr10, Gr20, kr1, kr2 As Double
        Dim A100, A101, A111, R0001 As Double
        Dim x01, y01, z01, x02, y02, z02, x11, y11, z11, x12, y12, z12 As Double
        '
        s11 = S(11)
        s1 = S(1)
        s3 = S(3)
        s4 = S(4)
        s12 = S(12)
        l0 = S(13) 'l0 直列長さ
        r1 = S(14) ' Gr W1
        BA1 = S(15) '歯幅 W1
        gm1 = S(16) '歯先とがり幅 W1
        so1pix = S(17)
        so1piy = S(18)
        so2pix = S(19)
        so2piy = S(20)
        s2 = S(2)
        '
        Ａ11 = S(31)
        Ａ12 = S(32)
        Ａ13 = S(33)
        Ａ14 = S(34)
        RZ11 = S(35)
        RZ12 = S(36)
        RZ13 = S(37)
        RZ14 = S(38)
        '
        Ａ21 = S(41)
        Ａ22 = S(42)
        Ａ23 = S(43)
        Ａ24 = S(44)
        RZ21 = S(45)
        RZ22 = S(46)
        RZ31 = S(39)
        RZ32 = S(40)
        aw1 = S(52)
        Da10 = S(53)
        Da20 = S(54)
        Da30 = S(55)
        aw2 = S(58)
        da = S(59)
        do3 = S(60)
        do4 = S(61)
        do5 = S(62)
        di5 = S(63)
        di6 = S(64)
        de5 = S(65)
        de6 = S(66)
        dp4 = S(67)
        Gr00 = S(68)
        Gr10 = S(69)
        Gr20 = S(73)
        kr1 = S(71)
        kr2 = S(72)
        Da201 = S(56)
        Da202 = S(57)
        '
        A100 = S(77)
        x01 = S(78)
        y01 = S(79)
        z01 = S(80)
        A101 = S(81)
        x02 = S(82)
        y02 = S(83)
        z02 = S(84)
        R0001 = S(85)
        x11 = S(86)
        y11 = S(87)
        z11 = S(88)
        A111 = S(89)
        x12 = S(90)
        y12 = S(91)
        z12 = S(92)
        '
        '【ＩN--DATAA】
        Dim WEBGG100 As Double
        ' The text is converted to Double implicitly, so non-numeric text raises
        ' InvalidCastException. The zoom factor is multiplied into k1, which then scales every
        ' model distance drawn below. A value of zero makes the scale bar divisions non-finite.
        WEBGG100 = 図解析図.Instance.TextBox9.Text
        k1 = WEBGG100 * k1
        '
        PSO1X = 80 * K
        PSO2X = 80 * K
        '
        '=0--------------------------------------------
        Dim X0, Y0, Z0 As Double
        ' The reference point is chosen here. If neither button is checked, X0, Y0 and Z0 keep the
        ' Double default of 0, which gives the same result as RadioButton8.
        If 図解析図.Instance.RadioButton8.Checked = True Then
            X0 = 0
            Y0 = 0
            Z0 = 0
        End If
        If 図解析図.Instance.RadioButton7.Checked = True Then
            X0 = so1pix
            Y0 = 0
            Z0 = 0
        End If
        '===========================================================
        '座標変換
        Dim x1, y1, z1, ay0, az0 As Double
        ' The point is first rotated about X by Psai, then projected with Seta1 and Seta2 into the
        ' 2-D plane of the fourth view, with ay horizontal and az vertical. The same formula is
        ' repeated for every axis endpoint here and in DrawCircles, so all copies must change
        ' together.
        x1 = X0
        y1 = Y0 * Cos(Psai) - Z0 * Sin(Psai)
        z1 = Y0 * Sin(Psai) + Z0 * Cos(Psai)
        'y0,z0-----------------------------
        ay0 = x1 * Sin(Seta1) + y1 * Cos(Seta1)
        az0 = (x1 * Cos(Seta1) - y1 * Sin(Seta1)) * Sin(Seta2) + z1 * Cos(Seta2)
        '===========================================================
        Dim X10, Y10, Z10, x2, y2, z2, ay10, az10 As Double
        X10 = s11
        Y10 = 0
        Z10 = 0
        '座標変換
        x2 = X10
        y2 = Y10 * Cos(Psai) - Z10 * Sin(Psai)
        z2 = Y10 * Sin(Psai) + Z10 * Cos(Psai)
        ay10 = x2 * Sin(Seta1) + y2 * Cos(Seta1)
        az10 = (x2 * Cos(Seta1) - y2 * Sin(Seta1)) * Sin(Seta2) + z2 * Cos(Seta2)
        '===========================================================
        '上
        Dim X20, Y20, Z20, x3, y3, z3, ay20, az20 As Double
        X20 = 0
        ' Dividing by k1 keeps the drawn axis length fixed at 0.6 × PSO2X pixels whatever the
        ' zoom. With Y0 = 0, k1 × Y20 = 0.6 × 80K = 48K; for example, 48 pixels when K = 1.
        Y20 = Y0 + 0.6 * PSO2X / k1
        Z20 = 0
        '座標変換
        x3 = X20
        y3 = Y20 * Cos(Psai) - Z20 * Sin(Psai)
        z3 = Y20 * Sin(Psai) + Z20 * Cos(Psai)
        ay20 = x3 * Sin(Seta1) + y3 * Cos(Seta1)
        az20 = (x3 * Cos(Seta1) - y3 * Sin(Seta1)) * Sin(Seta2) + z3 * Cos(Seta2)
        '===========================================================
        Dim X30, Y30, Z30 As Double
        X30 = 0
        ' Y30 uses PSO1X while Y20 uses PSO2X, but both hold 80 × K, so the Y axis has the same
        ' length in every view.
        Y30 = Y0 + 0.6 * PSO1X / k1
        Z30 = 0
        '===========================================================
        '下
        Dim X40, Y40, Z40, x4, y4, z4, ay40, az40 As Double
        X40 = 0
        Y40 = 0
        Z40 = Z0 + 0.6 * PSO2X / k1
        '座標変換
        x4 = X40
        y4 = Y40 * Cos(Psai) - Z40 * Sin(Psai)
        z4 = Y40 * Sin(Psai) + Z40 * Cos(Psai)
        ay40 = x4 * Sin(Seta1) + y4 * Cos(Seta1)
        az40 = (x4 * Cos(Seta1) - y4 * Sin(Seta1)) * Sin(Seta2) + z4 * Cos(Seta2)
        '===========================================================
        Dim CX1, CY1, CY2, CX3, CX4, CY4 As Double
        Dim ax, ax10, ax11, ax111, ax12, ax13, ax14, ax15, ax20, ax30 As Single
        Dim ry0, ry01, ry10, ry11, ry111, ry12, ry13, ry14, ry15, ry30 As Single
        Dim ay5, ay50, ay51, ay6, ay60, ay62, ay64, ay7 As Single
        Dim fz02, fz021, fz021a, fz0211, fz10, fz12, fz14, fz20 As Single
        CX1 = PSO1X
        CY1 = PSO2X
        CX1 = PSO1X
        CY2 = PSO2X
        CX3 = PSO1X
        CY2 = PSO2X
        CX4 = PSO1X
        CY4 = PSO2X
        '
        ax = CX1 - k1 * X0
        ry0 = CY1 + k1 * Y0
        ax = CX1 - k1 * X0
        fz02 = CY2 + k1 * Z0
        ay5 = CX3 - k1 * Y0
        fz02 = CY2 + k1 * Z0
        ' This is the origin of the fourth view. Because ay50 = 80K − k1·ay0 and fz021a = 80K +
        ' k1·az0, any point p lands at (80K + k1(ay_p − ay0), 80K − k1(az_p − az0)), which is the
        ' same mapping DrawCircles uses for i3 and j3.
        ay50 = CX4 - k1 * ay0
        fz021a = CY4 + k1 * az0
        '
        ax10 = ax + k1 * X10
        ry10 = ry0
        ax10 = ax + k1 * X10
        fz10 = fz02
        ay60 = ay5
        fz10 = fz02
        ax11 = ay50 + k1 * ay10
        ry11 = fz021a - k1 * az10
        '
        ax20 = ax
        ' Vertical endpoints subtract k1 × length, so the Y and Z axes point up on the screen.
        ry01 = ry0 - k1 * Y20
        ax20 = ax
        fz20 = fz02
        ay6 = ay5 + k1 * Y30
        fz20 = fz02
        ax111 = ay50 + k1 * ay20
        ry111 = fz021a - k1 * az20
        '
        ax30 = ax
        ry30 = ry0
        ax30 = ax
        fz021 = fz02 - k1 * Z40
        ay7 = ay5
        fz021 = fz02 - k1 * Z40
        ay51 = ay50 + k1 * ay40
        fz0211 = fz021a - k1 * az40
        '
        ax12 = ax + k1 * s11
        ry12 = ry0
        ax12 = ax + k1 * s11
        fz12 = fz02
        ay62 = ay5
        fz12 = fz02
        ax13 = ax11
        ry13 = ry11
        '
        ax14 = ax + k1 * s11
        ry14 = ry01
        ax14 = ax + k1 * s11
        fz14 = fz02
        ay64 = ay6
        fz14 = fz02
        ax15 = ax11 + (ax111 - ay50)
        ry15 = ry11 + (ry111 - fz021a)
        '
        PB1.DrawLine(Pens.Black, ax, ry0, ax10, ry0)
        PB1.DrawString("XⅡ", f1, Brushes.Black, ax10, ry0 + K)
        PB1.DrawLine(Pens.Black, ax, ry0, ax, ry01)
        PB1.DrawString("YⅡ", f1, Brushes.Black, ax + K, ry01 - K)
        '
        Dim gza15 As Double
        Dim 座幅, 座厚 As Single
        Dim aYA As Single
        Dim 桁 As Single
        Dim Str As Single
        gza15 = 1
        座幅 = 2 * K
        座厚 = 50 * k1 / (WEBGG100 * gza15 * mn)
        aYA = 50 / (WEBGG100 * gza15 * mn)
        桁 = 100
        ' The tick value is rounded to two decimals. For example, zoom 2 and mn 3 give 8.3333,
        ' then 833.33, then Str = 833, then aYA = 8.33. A fraction of exactly 0.5 is not rounded
        ' up, because the test is strictly greater than 0.5.
        aYA = aYA * 桁
        Str = Int(aYA)
        If (aYA - Str > 0.5) Then
            Str = Str + 1
        End If
        aYA = Str / 桁
        '
        PB1.DrawLine(Pens.Black, 座幅, 座幅, 座幅 + 3 * 座厚, 座幅)
        PB1.DrawLine(Pens.Black, 1 * 座厚 + 座幅, 座幅, 1 * 座厚 + 座幅, 2 * 座幅)
        PB1.DrawLine(Pens.Black, 2 * 座厚 + 座幅, 座幅, 2 * 座厚 + 座幅, 2 * 座幅)
        PB1.DrawLine(Pens.Black, 3 * 座厚 + 座幅, 座幅, 3 * 座厚 + 座幅, 2 * 座幅)
        ''
        PB1.DrawString(0, f1, Brushes.Black, 座幅, 座幅)
        PB1.DrawString(1 * aYA, f1, Brushes.Black, 1 * 座厚 + 座幅, 座幅)
        PB1.DrawString(2 * aYA, f1, Brushes.Black, 2 * 座厚 + 座幅, 座幅)
        PB1.DrawString(3 * aYA, f1, Brushes.Black, 3 * 座厚 + 座幅, 座幅)
        '
        PB1.DrawLine(Pens.Black, 座幅, 座幅, 座幅, 座幅 + 3 * 座厚)
        PB1.DrawLine(Pens.Black, 座幅, 1 * 座厚 + 座幅, 2 * 座幅, 1 * 座厚 + 座幅)
        PB1.DrawLine(Pens.Black, 座幅, 2 * 座厚 + 座幅, 2 * 座幅, 2 * 座厚 + 座幅)
        PB1.DrawLine(Pens.Black, 座幅, 3 * 座厚 + 座幅, 2 * 座幅, 3 * 座厚 + 座幅)
        '
        PB1.DrawString(0, f1, Brushes.Black, 座幅, 座幅)
        PB1.DrawString(1 * aYA, f1, Brushes.Black, 座幅, 1 * 座厚 + 座幅)
        PB1.DrawString(2 * aYA, f1, Brushes.Black, 座幅, 2 * 座厚 + 座幅)
        PB1.DrawString(3 * aYA, f1, Brushes.Black, 座幅, 3 * 座厚 + 座幅)
        ' Each Graphics and font is disposed as soon as its view is finished.
        PB1.Dispose()
        f1.Dispose()
        '
        '下
        '
        PB2.DrawLine(Pens.Black, ax, fz02, ax10, fz02)
        PB2.DrawString("XⅡ", f2, Brushes.Black, ax10, fz02 + K)
        PB2.DrawLine(Pens.Black, ax, fz02, ax, fz021)
        PB2.DrawString("ZⅡ, S2", f2, Brushes.Black, ax + K, fz021 - K)
        '
        座幅 = 2 * K
        座厚 = 50 * k1 / (WEBGG100 * gza15 * mn)
        aYA = 50 / (WEBGG100 * gza15 * mn)
        桁 = 100
        aYA = aYA * 桁
        Str = Int(aYA)
        If (aYA - Str > 0.5) Then
            Str = Str + 1
        End If
        aYA = Str / 桁
        '
        PB2.DrawLine(Pens.Black, 座幅, 座幅, 座幅 + 3 * 座厚, 座幅)
        PB2.DrawLine(Pens.Black, 1 * 座厚 + 座幅, 座幅, 1 * 座厚 + 座幅, 2 * 座幅)
        PB2.DrawLine(Pens.Black, 2 * 座厚 + 座幅, 座幅, 2 * 座厚 + 座幅, 2 * 座幅)
        PB2.DrawLine(Pens.Black, 3 * 座厚 + 座幅, 座幅, 3 * 座厚 + 座幅, 2 * 座幅)
        '
        PB2.DrawString(0, f2, Brushes.Black, 座幅, 座幅)
        PB2.DrawString(1 * aYA, f2, Brushes.Black, 1 * 座厚 + 座幅, 座幅)
        PB2.DrawString(2 * aYA, f2, Brushes.Black, 2 * 座厚 + 座幅, 座幅)
        PB2.DrawString(3 * aYA, f2, Brushes.Black, 3 * 座厚 + 座幅, 座幅)
        '
        PB2.DrawLine(Pens.Black, 座幅, 座幅, 座幅, 座幅 + 3 * 座厚)
        PB2.DrawLine(Pens.Black, 座幅, 1 * 座厚 + 座幅, 2 * 座幅, 1 * 座厚 + 座幅)
        PB2.DrawLine(Pens.Black, 座幅, 2 * 座厚 + 座幅, 2 * 座幅, 2 * 座厚 + 座幅)
        PB2.DrawLine(Pens.Black, 座幅, 3 * 座厚 + 座幅, 2 * 座幅, 3 * 座厚 + 座幅)
        '
        PB2.DrawString(0, f2, Brushes.Black, 座幅, 座幅)
        PB2.DrawString(1 * aYA, f2, Brushes.Black, 座幅, 1 * 座厚 + 座幅)
        PB2.DrawString(2 * aYA, f2, Brushes.Black, 座幅, 2 * 座厚 + 座幅)
        PB2.DrawString(3 * aYA, f2, Brushes.Black, 座幅, 3 * 座厚 + 座幅)
        PB2.Dispose()
        f2.Dispose()
        '
        PB3.DrawLine(Pens.Black, ay5, fz02, ay6, fz02)
        PB3.DrawString("YⅡ", f3, Brushes.Black, ay6 + 4 * K, fz02)
        PB3.DrawLine(Pens.Black, ay5, fz02, ay5, fz021)
        PB3.DrawString("ZⅡ,S2", f3, Brushes.Black, ay5 + K, fz021 - 4 * K)
        '
        座幅 = 2 * K
        座厚 = 50 * k1 / (WEBGG100 * gza15 * mn)
        aYA = 50 / (WEBGG100 * gza15 * mn)
        桁 = 100
        aYA = aYA * 桁
        Str = Int(aYA)
        If (aYA - Str > 0.5) Then
            Str = Str + 1
        End If
        aYA = Str / 桁
        '
        PB3.DrawLine(Pens.Black, 座幅, 座幅, 座幅 + 3 * 座厚, 座幅)
        PB3.DrawLine(Pens.Black, 1 * 座厚 + 座幅, 座幅, 1 * 座厚 + 座幅, 2 * 座幅)
        PB3.DrawLine(Pens.Black, 2 * 座厚 + 座幅, 座幅, 2 * 座厚 + 座幅, 2 * 座幅)
        PB3.DrawLine(Pens.Black, 3 * 座厚 + 座幅, 座幅, 3 * 座厚 + 座幅, 2 * 座幅)
        '
        PB3.DrawString(0, f3, Brushes.Black, 座幅, 座幅)
        PB3.DrawString(1 * aYA, f3, Brushes.Black, 1 * 座厚 + 座幅, 座幅)
        PB3.DrawString(2 * aYA, f3, Brushes.Black, 2 * 座厚 + 座幅, 座幅)
        PB3.DrawString(3 * aYA, f3, Brushes.Black, 3 * 座厚 + 座幅, 座幅)
        PB3.DrawLine(Pens.Black, 座幅, 座幅, 座幅, 座幅 + 3 * 座厚)
        PB3.DrawLine(Pens.Black, 座幅, 1 * 座厚 + 座幅, 2 * 座幅, 1 * 座厚 + 座幅)
        PB3.DrawLine(Pens.Black, 座幅, 2 * 座厚 + 座幅, 2 * 座幅, 2 * 座厚 + 座幅)
        PB3.DrawLine(Pens.Black, 座幅, 3 * 座厚 + 座幅, 2 * 座幅, 3 * 座厚 + 座幅)
        '
        PB3.DrawString(0, f3, Brushes.Black, 座幅, 座幅)
        PB3.DrawString(1 * aYA, f3, Brushes.Black, 座幅, 1 * 座厚 + 座幅)
        PB3.DrawString(2 * aYA, f3, Brushes.Black, 座幅, 2 * 座厚 + 座幅)
        PB3.DrawString(3 * aYA, f3, Brushes.Black, 座幅, 3 * 座厚 + 座幅)
        PB3.Dispose()
        f3.Dispose()
        '===========================================================
        '
        PB4.DrawLine(Pens.Black, ay50, fz021a, ax11, ry11)
        PB4.DrawString("XⅡ", f4, Brushes.Black, ax11, ry11)
        PB4.DrawLine(Pens.Black, ay50, fz021a, ax111, ry111)
        PB4.DrawString("YⅡ", f4, Brushes.Black, ax111, ry111)
        PB4.DrawLine(Pens.Black, ay50, fz021a, ay51, fz0211)
        PB4.DrawString("ZⅡ,S2", f4, Brushes.Black, ay51 + K, fz0211)
        '
        座幅 = 2 * K
        座厚 = 50 * k1 / (WEBGG100 * gza15 * mn)
        aYA = 50 / (WEBGG100 * gza15 * mn)
        桁 = 100
        aYA = aYA * 桁
        Str = Int(aYA)
        If (aYA - Str > 0.5) Then
            Str = Str + 1
        End If
        aYA = Str / 桁
        '
        PB4.DrawLine(Pens.Black, 座幅, 座幅, 座幅 + 3 * 座厚, 座幅)
        PB4.DrawLine(Pens.Black, 1 * 座厚 + 座幅, 座幅, 1 * 座厚 + 座幅, 2 * 座幅)
        PB4.DrawLine(Pens.Black, 2 * 座厚 + 座幅, 座幅, 2 * 座厚 + 座幅, 2 * 座幅)
        PB4.DrawLine(Pens.Black, 3 * 座厚 + 座幅, 座幅, 3 * 座厚 + 座幅, 2 * 座幅)
        '
        PB4.DrawString(0, f4, Brushes.Black, 座幅, 座幅)
        PB4.DrawString(1 * aYA, f4, Brushes.Black, 1 * 座厚 + 座幅, 座幅)
        PB4.DrawString(2 * aYA, f4, Brushes.Black, 2 * 座厚 + 座幅, 座幅)
        PB4.DrawString(3 * aYA, f4, Brushes.Black, 3 * 座厚 + 座幅, 座幅)
        PB4.DrawLine(Pens.Black, 座幅, 座幅, 座幅, 座幅 + 3 * 座厚)
        PB4.DrawLine(Pens.Black, 座幅, 1 * 座厚 + 座幅, 2 * 座幅, 1 * 座厚 + 座幅)
        PB4.DrawLine(Pens.Black, 座幅, 2 * 座厚 + 座幅, 2 * 座幅, 2 * 座厚 + 座幅)
        PB4.DrawLine(Pens.Black, 座幅, 3 * 座厚 + 座幅, 2 * 座幅, 3 * 座厚 + 座幅)
        '
        PB4.DrawString(0, f4, Brushes.Black, 座幅, 座幅)
        PB4.DrawString(1 * aYA, f4, Brushes.Black, 座幅, 1 * 座厚 + 座幅)
        PB4.DrawString(2 * aYA, f4, Brushes.Black, 座幅, 2 * 座厚 + 座幅)
        PB4.DrawString(3 * aYA, f4, Brushes.Black, 座幅, 3 * 座厚 + 座幅)
        PB4.Dispose()
        f4.Dispose()
        '
        k1 = k1 / WEBGG100
        '
    End Sub
    '
    '--------------------------------------------------------------------------------
    Sub UpdateReferencePoint()
        ' UpdateReferencePoint marks the design point S(17..19) with a circle through DrawCircles
        ' and a "Ｐ" label through 文字Ｂ. When RadioButton55 is checked, it swaps the
        ' RadioButton35/36 selection for the duration of both calls.
        Dim XEN() As Double
        Dim Xzyo1 As Double
        Dim Xzyo2 As Double
        Dim Xzyo3 As Double
        Dim RAD As Double
        Dim iRAD As Double
        Dim HS As Double
        Dim KB() As Object
        '
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            iRAD = 1
        End If
        '
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            RAD = 1
        End If
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then
            HS = 1
        End If
        '
        If iRAD = 1 And RAD = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        If iRAD = 1 And HS = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        Dim S(300) As Double '設計諸元データー入力
        S = 設計諸元設計.Instance.ComputeGearDesignResults()
        ' These are the same S slots that DrawCoordinates reads as so1pix, so1piy and so2pix. They
        ' are passed on as x, y and z.
        Xzyo1 = S(17)
        Xzyo2 = S(18)
        Xzyo3 = S(19)
        ReDim XEN(12)
        XEN(0) = Xzyo1
        XEN(1) = Xzyo2
        XEN(2) = Xzyo3
        ' XEN(3) = 1 is the radius factor Gr11a. XEN(10) = 1 makes DrawCircles size the circle
        ' from K rather than from the zoomed k1, so the circle diameter is 2K pixels at any zoom.
        XEN(3) = 1
        XEN(8) = 1
        XEN(10) = 1
        DrawCircles(XEN)
        ' KB is declared As Object because it holds both numbers and the label string.
        ReDim KB(12)
        KB(0) = Xzyo1
        KB(1) = Xzyo2
        KB(2) = Xzyo3
        KB(3) = "Ｐ"
        KB(8) = 1 '大小指定
        文字Ｂ(KB)
        ' This restore must come after DrawCircles and 文字Ｂ, which run while the
        ' RadioButton35/36 selection is swapped.
        If iRAD = 1 And RAD = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        If iRAD = 1 And HS = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' DrawCircles reads XEN(0..2) as the point's x, y and z, XEN(3) as the radius factor and
    ''' XEN(10) as the size mode. It draws the point in four views twice, once per zoom and origin
    ''' setting.
    ''' </summary>
    Sub DrawCircles(ByVal XEN() As Double)
        'DATA INPUT
        Dim R0 As Single
        R0 = XEN(0)
        Dim r11 As Single
        r11 = XEN(1)
        Dim r2 As Single
        r2 = XEN(2)
        Dim Gr11a As Single
        Gr11a = XEN(3)
        Dim Gr111 As Single
        Gr111 = XEN(4)
        Dim CZR As Single
        CZR = XEN(10)
        '
        Dim PB1 As Graphics
        Dim PB2 As Graphics
        Dim PB3 As Graphics
        Dim PB4 As Graphics
        ' The first pass draws onto PictureBox9–12. The second pass uses P1–P4 on PictureBox17–20,
        ' the same bitmaps DrawCoordinates draws its axes into.
        PB1 = Graphics.FromImage(図解析図.Instance.PictureBox9.Image)
        PB2 = Graphics.FromImage(図解析図.Instance.PictureBox10.Image)
        PB3 = Graphics.FromImage(図解析図.Instance.PictureBox11.Image)
        PB4 = Graphics.FromImage(図解析図.Instance.PictureBox12.Image)
        '
        Dim P1 As Graphics
        Dim P2 As Graphics
        Dim P3 As Graphics
        Dim P4 As Graphics
        P1 = Graphics.FromImage(図解析図.Instance.PictureBox17.Image)
        P2 = Graphics.FromImage(図解析図.Instance.PictureBox18.Image)
        P3 = Graphics.FromImage(図解析図.Instance.PictureBox19.Image)
        P4 = Graphics.FromImage(図解析図.Instance.PictureBox20.Image)
        'フォントとブラシの作成
        Dim f As Font
        f = New Font("ＭＳ Ｐゴシック", 8)
        Dim pai As Double
        pai = 3.14159265358979
        '変数
        Dim KA0(60) As Double
        '
        KA0 = ホーム.Instance.解析設定()
        Dim DZ As Double
        ' DZ decides which views are drawn; see the jumps to labels 200 and 100.
        DZ = KA0(5)
        Dim WA0(60) As Double 'Web入力計算用　入力選択寸法データー
        WA0 = 設定歯車設定.Instance.歯車設定()
        Dim n1, n2 As Double
        n1 = WA0(11) '歯数 W1
        n2 = WA0(21) '歯数 W2
        'Web入力計算用  座標基準データー
        Dim D(60) As Double '座標寸法データー
        D = 座標基準Ｂ()
        Dim K As Double
        K = D(25)
        Dim k1 As Double '歯車モジュール
        k1 = D(1)
        'Web入力計算用
        Dim Seta1, Seta2, Psai As Double
        Seta1 = D(18) '軸角度
        Seta2 = D(19) '軸角度
        Psai = D(21) '軸直交時の傾斜角度
        Dim PSO1X, PSO1Y, PSO2X, PSO2Y As Double
        PSO1X = D(26) 'ピッチ点の座標値
        PSO1Y = D(27)
        PSO2X = D(28)
        PSO2Y = D(29)
        'Web入力計算用 　設計 諸元データー
        Dim S(300) As Double
        S = 設計諸元設計.Instance.ComputeGearDesignResults()
        Dim s1, s2, s3, s4, s11, s12 As Double
        Dim l0, r1, BA1, gm1 As Double
        Dim so1pix, so1piy, so2pix, so2piy As Double
        Dim Ａ11, Ａ12, Ａ13, Ａ14, Ａ21, Ａ22, Ａ23, Ａ24 As Double
        Dim RZ11, RZ12, RZ13, RZ14, RZ21, RZ22, RZ31, RZ32 As Double
        Dim aw1, aw2 As Double
        Dim Da10, Da20, Da30, Da201, Da202 As Double
        Dim da, do3, do4, do5, di5, di6, de5, de6, dp4 As Double
        Dim Gr00, Gr10, Gr20, kr1, kr2 As Double
        Dim A100, A101, A111, R0001 As Double
        Dim x01, y01, z01, x02, y02, z02, x11, y11, z11, x12, y12, z12 As Double
        '
        s11 = S(11)
        s1 = S(1)
        s3 = S(3)
        s4 = S(4)
        s12 = S(12)
        l0 = S(13)
        r1 = S(14)
        BA1 = S(15)
        gm1 = S(16)
        so1pix = S(17)
        so1piy = S(18)
        so2pix = S(19)
        so2piy = S(20)
        s2 = S(2)
        Ａ11 = S(31)
        Ａ12 = S(32)
        Ａ13 = S(33)
        Ａ14 = S(34)
        RZ11 = S(35)
        RZ12 = S(36)
        RZ13 = S(37)
        RZ14 = S(38)
        Ａ21 = S(41)
        Ａ22 = S(42)
        Ａ23 = S(43)
        Ａ24 = S(44)
        RZ21 = S(45)
        RZ22 = S(46)
        RZ31 = S(39)
        RZ32 = S(40)
        aw1 = S(52)
        Da10 = S(53)
        Da20 = S(54)
        Da30 = S(55)
        aw2 = S(58)
        da = S(59)
        do3 = S(60)
        do4 = S(61)
        do5 = S(62)
        di5 = S(63)
        di6 = S(64)
        de5 = S(65)
        de6 = S(66)
        dp4 = S(67)
        Gr00 = S(68)
        Gr10 = S(69)
        Gr20 = S(73)
        kr1 = S(71)
        kr2 = S(72)
        Da201 = S(56)
        Da202 = S(57)
        A100 = S(77)
        x01 = S(78)
        y01 = S(79)
        z01 = S(80)
        A101 = S(81)
        x02 = S(82)
        y02 = S(83)
        z02 = S(84)
        R0001 = S(85)
        x11 = S(86)
        y11 = S(87)
        z11 = S(88)
        A111 = S(89)
        x12 = S(90)
        y12 = S(91)
        z12 = S(92)
        '
        Dim X0, Y0, Z0 As Double
        ' The first pass takes its origin from RadioButton6/5 and its zoom from TextBox5. The
        ' second pass uses RadioButton8/7 and TextBox9, matching DrawCoordinates so the circle
        ' lines up with those axes.
        If 図解析図.Instance.RadioButton6.Checked = True Then
            X0 = 0
            Y0 = 0
            Z0 = 0
        End If
        If 図解析図.Instance.RadioButton5.Checked = True Then
            X0 = so1pix
            Y0 = 0
            Z0 = 0
        End If
        '座標変換
        Dim x1, y1, z1, ay0, az0 As Double
        x1 = X0
        y1 = Y0 * Cos(Psai) - Z0 * Sin(Psai)
        z1 = Y0 * Sin(Psai) + Z0 * Cos(Psai)
        ay0 = x1 * Sin(Seta1) + y1 * Cos(Seta1)
        az0 = (x1 * Cos(Seta1) - y1 * Sin(Seta1)) * Sin(Seta2) + z1 * Cos(Seta2)
        '
        PSO1X = 80 * K
        PSO1Y = PSO1X
        PSO2X = 80 * K
        PSO2Y = PSO2X
        '===========================================================
        '座標変換
        Dim x2, y2, z2, ay1, az1 As Double
        ' The point is rotated and projected with the same formulas as the reference point, so the
        ' differences x2 − x1 and ay1 − ay0 are measured in one frame.
        x2 = R0
        y2 = r11 * Cos(Psai) - r2 * Sin(Psai)
        z2 = r11 * Sin(Psai) + r2 * Cos(Psai)
        ay1 = x2 * Sin(Seta1) + y2 * Cos(Seta1)
        az1 = (x2 * Cos(Seta1) - y2 * Sin(Seta1)) * Sin(Seta2) + z2 * Cos(Seta2)
        '【ＩN--DATAA】
        Dim WEBGG100 As Double
        WEBGG100 = 図解析図.Instance.TextBox5.Text
        k1 = WEBGG100 * k1
        Dim sw02 As Double
        ' With CZR = 1, the circle keeps a constant pixel size. Otherwise its size follows the
        ' zoomed scale k1.
        If CZR = 1 Then
            sw02 = K
        Else
            sw02 = k1
        End If
        Dim i0, j0, i2, j2, i21, j21, i3, j3 As Integer
        Dim K0 As Integer
        ' K0 is the diameter and is stored as an Integer. Subtracting sw02 × Gr11a from each
        ' center coordinate gives the bounding box's top-left corner, which centers the circle on
        ' the point. For example, K = 1 and Gr11a = 1 give K0 = 2 with an offset of 1. K0 is
        ' computed once and reused by the second pass.
        K0 = sw02 * 2 * Gr11a
        ' When DZ is 40, the three orthogonal views of the first pass are skipped and only the
        ' projected view at label 200 is drawn. The whole second pass is then skipped at the jump
        ' to label 100.
        If DZ = 40 Then GoTo 200
        ' For example, K = 1, k1 = 4, x2 − x1 = 10 and CZR = 1 give i21 = 80 + 40 − 1 = 119.
        ' Assigning a Double to an Integer rounds to the nearest whole number, with ties going to
        ' the even value.
        i21 = PSO1X + k1 * (x2 - x1) - sw02 * Gr11a
        j21 = PSO2X - k1 * (y2 - y1) - sw02 * Gr11a
        PB1.DrawEllipse(Pens.Black, i21, j21, K0, K0)
        '
        i2 = PSO1X + k1 * (x2 - x1) - sw02 * Gr11a
        j2 = PSO2Y - k1 * (z2 - z1) - sw02 * Gr11a
        PB2.DrawEllipse(Pens.Black, i2, j2, K0, K0)
        '
        i0 = PSO1Y + k1 * (y2 - y1) - sw02 * Gr11a
        j0 = PSO2Y - k1 * (z2 - z1) - sw02 * Gr11a
        PB3.DrawEllipse(Pens.Black, i0, j0, K0, K0)
        '
200:        i3 = PSO1Y + k1 * (ay1 - ay0) - sw02 * Gr11a
        j3 = PSO2X - k1 * (az1 - az0) - sw02 * Gr11a
        PB4.DrawEllipse(Pens.Black, i3, j3, K0, K0)
        ' Dividing restores the unzoomed scale, so the second pass multiplies D(1) by the TextBox9
        ' zoom instead of compounding both zooms.
        k1 = k1 / WEBGG100
        '=========================================================================================================================================================================================================================
        '反対側
        If DZ = 40 Then GoTo 100
        If 図解析図.Instance.RadioButton8.Checked = True Then
            X0 = 0
            Y0 = 0
            Z0 = 0
        End If
        If 図解析図.Instance.RadioButton7.Checked = True Then
            X0 = so1pix
            Y0 = 0
            Z0 = 0
        End If
        '座標変換
        x1 = X0
        y1 = Y0 * Cos(Psai) - Z0 * Sin(Psai)
        z1 = Y0 * Sin(Psai) + Z0 * Cos(Psai)
        ay0 = x1 * Sin(Seta1) + y1 * Cos(Seta1)
        az0 = (x1 * Cos(Seta1) - y1 * Sin(Seta1)) * Sin(Seta2) + z1 * Cos(Seta2)
        '
        PSO1X = 80 * K
        PSO1Y = PSO1X
        PSO2X = 80 * K
        PSO2Y = PSO2X
        '【ＩN--DATAA】
        Dim WEBGG110 As Double
        WEBGG110 = 図解析図.Instance.TextBox9.Text
        ' As with TextBox5, the text is converted to Double implicitly, so non-numeric text raises
        ' InvalidCastException.
        k1 = WEBGG110 * k1
        If CZR = 1 Then
            sw02 = K
        Else
            sw02 = k1
        End If
        i21 = PSO1X + k1 * (x2 - x1) - sw02 * Gr11a
        j21 = PSO2X - k1 * (y2 - y1) - sw02 * Gr11a
        P1.DrawEllipse(Pens.Black, i21, j21, K0, K0)
        '
        i2 = PSO1X + k1 * (x2 - x1) - sw02 * Gr11a
        j2 = PSO2Y - k1 * (z2 - z1) - sw02 * Gr11a
        P2.DrawEllipse(Pens.Black, i2, j2, K0, K0)
        '
        i0 = PSO1Y + k1 * (y2 - y1) - sw02 * Gr11a
        j0 = PSO2Y - k1 * (z2 - z1) - sw02 * Gr11a
        P3.DrawEllipse(Pens.Black, i0, j0, K0, K0)
        '
        i3 = PSO1Y + k1 * (ay1 - ay0) - sw02 * Gr11a
        j3 = PSO2X - k1 * (az1 - az0) - sw02 * Gr11a
        P4.DrawEllipse(Pens.Black, i3, j3, K0, K0)
        k1 = k1 / WEBGG110
        '===========================================================
100:        PB1.Dispose()
        PB2.Dispose()
        PB3.Dispose()
        PB4.Dispose()
        P1.Dispose()
        P2.Dispose()
        P3.Dispose()
        P4.Dispose()
        f.Dispose()
    End Sub
End Class
