' Draws reference geometry of a 3D view into two picture box images: an X-Y-Z axis triad, a circle
' and label at reference point P, circles given by center and radius, and circles swept around the
' X axis. Each drawing method reads the view angles, base scale and DO_X unit from 座標基準(), and
' reads P from design indices 17–19. It multiplies the scale by the zoom typed in
' DetailSettingsForm's TextBox12 and maps every 3D point as an offset from P, so P lands on the
' screen center 80 * DO_X. PictureBox4 gets an oblique projection built from all three view
' angles. In 円, 軸円 and 文字, PictureBox3 gets only the Y and Z left after the X-axis rotation, and
' is skipped when analysis setting 5 equals 42; 基準点 composes 円 and 文字 to mark P.
Option Strict Off
Option Explicit On
Partial Public Class 解析立体
    Inherits System.Windows.Forms.Form

#Region "DrawCoordinateAxes"
    ''' <summary>
    ''' Draws the X, Y and Z axes on PictureBox4 with letter labels, plus a segment labelled S2 that
    ''' starts at the X tip and runs parallel to the Y axis. The X tip sits at X = FI (design index
    ''' 11); the Y and Z tips lie 0.6 * 中心Y / S beyond P's own Y and Z coordinates.
    ''' </summary>
    Public Sub DrawCoordinateAxes()
        Dim 値53, 値54, 値55 As Double
        Dim 座標X(), M() As Double
        Dim 座標原点X, 座標原点Y, 座標原点Z, 値13, 値52, 値39, 値37, 値40, 値38, FI As Double
        Dim font, font1 As Font
        Dim 値31, 値33, 値34, 値32, 値35, 値36 As Double
        ' Graphics.FromImage needs an Image already assigned to each picture box; drawing goes
        ' into that bitmap, and the contexts are disposed at the end of the method.
        Dim g1 As Graphics = Graphics.FromImage(PictureBox3.Image) 'GDIオブジェクトの作成()
        Dim g2 As Graphics = Graphics.FromImage(PictureBox4.Image) 'GDIオブジェクトの作成()
        font = New Font("ＭＳ Ｐゴシック", 8)
        font1 = New Font("ＭＳ Ｐゴシック", 8)
        Dim 値3, 値4, 値58, 値59, 値60, 値61, 値62, 値63, 値64, 値65, 値66, 倍率, 値20, DO_X, S, 中心X, PITCH, 中心Y, 座標29, 値71, 値56, 値72, 値57, 値41, 値42, 値78, 値82, 値86, 値90, 値67 As Double
        ' These Single variables receive Double expressions; Option Strict Off lets those
        ' narrowing assignments compile without explicit CSng.
        Dim 原点1X, S2X, S1X, X軸1X, Y軸1X, Z軸1X As Single
        Dim P座標X, 点0X, 点1X, 点2X, 点3X, 点4X, 点0X_, 点1X_, 点2X_, 点4X_, 画面X1, 値79, 値83, 値87, 値91, 値68 As Double
        Dim 原点1Y, 原点2Y, 原点3X, S2_3X, S1_3X, X軸3X, Y軸3X, Z軸3X, S2Y, S1Y, S1_2Y, S2_2Y, X軸1Y, X軸2Y, Y軸1Y, Y軸2Y, Z軸1Y, Z軸2Y As Single
        Dim 投影0X, 投影1X, 投影2X, 投影4X, P座標Y, 点0Y, 点1Y, 点2Y, 点3Y, 点4Y, 回転0Y, 回転1Y, 回転2Y, 回転4Y, 画面Y1, 画面X2, 画面X3, 値80, 値84, 値88, 値92, 値69 As Double
        Dim 原点1Z, 原点3Y, S2_3Y, S1_3Y, X軸3Y, Y軸3Y, Z軸3Y, S2Z, S1Z, X軸1Z, Y軸1Z, Z軸1Z As Single
        Dim 投影0Y, 投影1Y, 投影2Y, 投影4Y, P座標Z, 点0Z, 点1Z, 点2Z, 点3Z, 点4Z, 回転0Z, 回転1Z, 回転2Z, 回転4Z, 画面Y2, 画面Y3, MN, 値77, 値81, 値85, 値89, 値45, 値46, 値73, 値14, 値16, 値43, 値44, 値12 As Double
        Dim PI As Double = 3.14159265358979 '円周率
        座標X = New Double(60) {}
        座標X = 座標基準()
        ' From 座標基準: index 25 is the screen unit DO_X, index 1 the base scale S, and indices 18,
        ' 19 and 21 are view angles in radians fed to Sin and Cos. The center values read from
        ' indices 26 and 28 are replaced by 80 * DO_X further down.
        DO_X = 座標X(25)
        S = 座標X(1)
        座標原点X = 座標X(18) '座標原点Ｘ()
        座標原点Y = 座標X(19) '座標原点Ｙ()
        座標原点Z = 座標X(21) '座標原点Ｚ()
        中心X = 座標X(26)
        PITCH = 座標X(27)
        中心Y = 座標X(28)
        座標29 = 座標X(29)
        M = New Double(300) {}
        ' From the design array, index 11 (FI) places the X-axis tip and indices 17–19 give
        ' reference point P.
        M = 設計諸元設計.Instance.諸元設計()
        FI = M(11)
        MN = M(1)
        値3 = M(3) : 値4 = M(4)
        値12 = M(12) : 値13 = M(13) : 値14 = M(14)
        Dim 値2 As Double
        Dim 値15 As Double = M(15)
        値16 = M(16)
        ' Every point, P included, goes through the same transform. Y and Z are rotated about the
        ' X axis by angle Z. Then screen X = x·sinα + y'·cosα and screen Y = (x·cosα −
        ' y'·sinα)·sinβ + z'·cosβ, where α and β are the X and Y view angles. With all angles 0
        ' this reduces to screen X = Y and screen Y = Z, a view looking along the X axis.
        P座標X = M(17)
        P座標Y = M(18)
        P座標Z = M(19)
        値20 = M(20)
        値2 = M(2)
        値31 = M(31) : 値32 = M(32) : 値33 = M(33) : 値34 = M(34) : 値35 = M(35) : 値36 = M(36) : 値37 = M(37) : 値38 = M(38)
        値41 = M(41) : 値42 = M(42) : 値43 = M(43) : 値44 = M(44) : 値45 = M(45) : 値46 = M(46)
        値39 = M(39) : 値40 = M(40)
        値52 = M(52) : 値53 = M(53) : 値54 = M(54) : 値55 = M(55)
        値58 = M(58) : 値59 = M(59) : 値60 = M(60) : 値61 = M(61) : 値62 = M(62) : 値63 = M(63) : 値64 = M(64) : 値65 = M(65) : 値66 = M(66)
        値67 = M(67) : 値68 = M(68) : 値69 = M(69) : 値73 = M(73) : 値71 = M(71) : 値72 = M(72) : 値56 = M(56) : 値57 = M(57)
        値77 = M(77) : 値78 = M(78) : 値79 = M(79) : 値80 = M(80) : 値81 = M(81) : 値82 = M(82) : 値83 = M(83) : 値84 = M(84)
        値85 = M(85) : 値86 = M(86) : 値87 = M(87) : 値88 = M(88) : 値89 = M(89) : 値90 = M(90) : 値91 = M(91) : 値92 = M(92)
        倍率 = CDbl(DetailSettingsForm.Instance.TextBox12.Text)
        ' The zoom multiplies the base scale, and CDbl raises an exception if TextBox12 holds
        ' non-numeric text. Both centers then become 80 * DO_X, so DO_X = 2 puts the center at
        ' (160, 160).
        S = 倍率 * S
        中心X = 80 * DO_X
        中心Y = 80 * DO_X
        点0X = P座標X
        点0Y = P座標Y
        点0Z = P座標Z
        点0X_ = 点0X
        回転0Y = 点0Y * Math.Cos(座標原点Z) - 点0Z * Math.Sin(座標原点Z)
        回転0Z = 点0Y * Math.Sin(座標原点Z) + 点0Z * Math.Cos(座標原点Z)
        投影0X = 点0X_ * Math.Sin(座標原点X) + 回転0Y * Math.Cos(座標原点X)
        投影0Y = (点0X_ * Math.Cos(座標原点X) - 回転0Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転0Z * Math.Cos(座標原点Y)
        点1X = FI
        点1Y = 0
        点1Z = 0
        点1X_ = 点1X
        回転1Y = 点1Y * Math.Cos(座標原点Z) - 点1Z * Math.Sin(座標原点Z)
        回転1Z = 点1Y * Math.Sin(座標原点Z) + 点1Z * Math.Cos(座標原点Z)
        投影1X = 点1X_ * Math.Sin(座標原点X) + 回転1Y * Math.Cos(座標原点X)
        投影1Y = (点1X_ * Math.Cos(座標原点X) - 回転1Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転1Z * Math.Cos(座標原点Y)
        点2X = 0
        点2Y = 点0Y + 0.6 * 中心Y / S
        点2Z = 0
        点2X_ = 点2X
        回転2Y = 点2Y * Math.Cos(座標原点Z) - 点2Z * Math.Sin(座標原点Z)
        回転2Z = 点2Y * Math.Sin(座標原点Z) + 点2Z * Math.Cos(座標原点Z)
        投影2X = 点2X_ * Math.Sin(座標原点X) + 回転2Y * Math.Cos(座標原点X)
        投影2Y = (点2X_ * Math.Cos(座標原点X) - 回転2Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転2Z * Math.Cos(座標原点Y)
        点3X = 0
        点3Y = 点0Y + 0.6 * 中心X / S
        点3Z = 0
        点4X = 0
        点4Y = 0
        点4Z = 点0Z + 0.6 * 中心Y / S
        点4X_ = 点4X
        回転4Y = 点4Y * Math.Cos(座標原点Z) - 点4Z * Math.Sin(座標原点Z)
        回転4Z = 点4Y * Math.Sin(座標原点Z) + 点4Z * Math.Cos(座標原点Z)
        投影4X = 点4X_ * Math.Sin(座標原点X) + 回転4Y * Math.Cos(座標原点X)
        投影4Y = (点4X_ * Math.Cos(座標原点X) - 回転4Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転4Z * Math.Cos(座標原点Y)
        画面X1 = 中心X
        画面Y1 = 中心Y
        画面X1 = 中心X
        画面Y2 = 中心Y
        画面X2 = 中心X
        画面Y2 = 中心Y
        画面X3 = 中心X
        画面Y3 = 中心Y
        原点1X = 画面X1 - S * 点0X
        原点1Y = 画面Y1 + S * 点0Y
        原点1X = 画面X1 - S * 点0X
        原点1Z = 画面Y2 + S * 点0Z
        原点2Y = 画面X2 - S * 点0Y
        原点1Z = 画面Y2 + S * 点0Z
        原点3X = 画面X3 - S * 投影0X
        原点3Y = 画面Y3 + S * 投影0Y
        X軸1X = 原点1X + S * 点1X
        X軸1Y = 原点1Y
        X軸1X = 原点1X + S * 点1X
        X軸1Z = 原点1Z
        X軸2Y = 原点2Y
        X軸1Z = 原点1Z
        ' Screen X is origin + S·projection and screen Y is origin − S·projection, because screen
        ' Y grows downward. The origin was placed at center − S·proj(P), so each tip ends up at
        ' center + S·(proj(tip) − proj(P)).
        X軸3X = 原点3X + S * 投影1X
        X軸3Y = 原点3Y - S * 投影1Y
        Y軸1X = 原点1X
        Y軸1Y = 原点1Y - S * 点2Y
        Y軸1X = 原点1X
        Y軸1Z = 原点1Z
        Y軸2Y = 原点2Y + S * 点3Y
        Y軸1Z = 原点1Z
        ' Example with all angles 0, DO_X = 2 and S = 4: the Y tip's projected X is P_y +
        ' 0.6·160/4 = P_y + 24. Its screen X is then 160 − 4·P_y + 4·(P_y + 24) = 256, which is 96
        ' pixels right of center whatever P_y is.
        Y軸3X = 原点3X + S * 投影2X
        Y軸3Y = 原点3Y - S * 投影2Y
        Z軸1X = 原点1X
        Z軸1Y = 原点1Y
        Z軸1X = 原点1X
        Z軸1Z = 原点1Z - S * 点4Z
        Z軸2Y = 原点2Y
        Z軸1Z = 原点1Z - S * 点4Z
        Z軸3X = 原点3X + S * 投影4X
        Z軸3Y = 原点3Y - S * 投影4Y
        ' S1 and S2 positions for PictureBox3 are computed alongside, but only the _3 projected
        ' values below reach a draw call.
        S1X = 原点1X + S * FI
        S1Y = 原点1Y
        S1X = 原点1X + S * FI
        S1Z = 原点1Z
        S1_2Y = 原点1Y
        S1Z = 原点1Z
        S1_3X = X軸3X
        S1_3Y = X軸3Y
        S2X = 原点1X + S * FI
        S2Y = Y軸1Y
        S2X = 原点1X + S * FI
        S2Z = 原点1Z
        S2_2Y = Y軸2Y
        S2Z = 原点1Z
        ' S2's end is the X tip plus the screen vector from origin to Y tip, so the S2 segment has
        ' the same length and direction as the drawn Y axis.
        S2_3X = X軸3X + (Y軸3X - 原点3X)
        S2_3Y = X軸3Y + (Y軸3Y - 原点3Y)
        g2.DrawLine(Pens.Black, 原点3X, 原点3Y, X軸3X, X軸3Y)
        g2.DrawString("X", font1, Brushes.Black, X軸3X, X軸3Y)
        g2.DrawLine(Pens.Black, 原点3X, 原点3Y, Y軸3X, Y軸3Y)
        g2.DrawString("Y", font1, Brushes.Black, Y軸3X, Y軸3Y)
        g2.DrawLine(Pens.Black, 原点3X, 原点3Y, Z軸3X, Z軸3Y)
        ' This single label names both Z and S1. It is moved DO_X pixels right of the Z tip so it
        ' does not sit on the line end.
        g2.DrawString("Z,S1", font1, Brushes.Black, CSng(Z軸3X + DO_X), Z軸3Y)
        g2.DrawLine(Pens.Black, S1_3X, S1_3Y, S2_3X, S2_3Y)
        g2.DrawString("S2", font1, Brushes.Black, S2_3X, S2_3Y)
        g1.Dispose()
        g2.Dispose()
        font.Dispose()
        font1.Dispose()
        S = S / 倍率
    End Sub
#End Region
#Region "基準点"
    ''' <summary>
    ''' Marks reference point P from design indices 17–19. It passes a radius of 1 at index 3 to 円,
    ''' then calls 文字 with the same coordinates; both calls go through Instance, so they draw on
    ''' that form's picture boxes. 文字 reads only the first three entries of BB, so the Ｐ stored at
    ''' index 3 does not change the letter it draws.
    ''' </summary>
    Public Sub 基準点()
        Dim 座標基準X() As Double
        Dim BB() As Object
        Dim M(300) As Double
        M = 設計諸元設計.Instance.諸元設計()
        Dim P座標X As Double = M(17)
        Dim P座標Y As Double = M(18)
        Dim P座標Z As Double = M(19)
        座標基準X = New Double(12) {}
        座標基準X(0) = P座標X
        座標基準X(1) = P座標Y
        座標基準X(2) = P座標Z
        座標基準X(3) = 1
        座標基準X(8) = 1
        Instance.円(座標基準X)
        BB = New Object(12) {}
        BB(0) = P座標X : BB(1) = P座標Y : BB(2) = P座標Z : BB(3) = "Ｐ" : BB(8) = 1
        Instance.文字(BB)
    End Sub
#End Region
#Region "円"
    ''' <summary>
    ''' Draws a circle centered on world point XEN(0..2) with radius XEN(3) on each view. The
    ''' position uses the zoomed scale, but the diameter uses the unzoomed scale times FI / 50, so
    ''' circle size follows FI and stays fixed as the TextBox12 zoom changes.
    ''' </summary>
    Public Sub 円(XEN() As Double)
        Dim 値53, 値54, 値55 As Double
        Dim 座標X(), M() As Double
        Dim 座標原点X, 座標原点Y, 座標原点Z, 値13, 値52, 値39, 値37, 値40, 値38, FI, 基準FI As Double
        Dim font As Font
        Dim 値31, 値33, 値34, 値32, 値35, 値36 As Double
        Dim g1, g2 As Graphics
        Dim 値3, 値4 As Double
        Dim 半径, 円幅 As Single
        Dim 値58, 値59, 値60, 値61, 値62, 値63, 値64, 値65, 値66 As Double
        Dim 解析X() As Double
        Dim 直径 As Integer
        Dim 倍率, 値20, 歯車11, 歯車21, DO_X, S, 円倍率, 中心X, 画面X, 中心Y, 画面Y, 値71, 値56, 値72, 値57, 表示設定, 値41, 値42, 値78, 値82, 円X_ As Double
        ' Coordinates are narrowed to Single on entry, keeping about seven significant digits
        ' before projection.
        Dim 円X As Single = XEN(0)
        Dim 値86, 値90 As Double
        Dim 歯車X() As Double
        Dim 値67, P座標X, 点0X, 点0X_, 値79, 値83, 回転Y As Double
        Dim 円Y As Single = XEN(1)
        Dim 値87, 値91, 投影X, 値68, 投影0X, P座標Y, 点0Y, 回転0Y, 値80, 値84, 回転Z As Double
        Dim 円Z As Single = XEN(2)
        半径 = XEN(3)
        円幅 = XEN(4)
        g1 = Graphics.FromImage(PictureBox3.Image) 'GDIオブジェクトの作成()
        g2 = Graphics.FromImage(PictureBox4.Image) 'GDIオブジェクトの作成()
        font = New Font("ＭＳ Ｐゴシック", 8)
        Dim 値88, 値92, 投影Y, 値69, 投影0Y, P座標Z, 点0Z, 回転0Z, MN, 値77, 値81, 値85, 値89, 値45, 値46, 値73, 値14, 値16, 値43, 値44, 値12 As Double
        Dim PI As Double = 3.14159265358979 '円周率
        解析X = New Double(60) {}
        解析X = ホーム.Instance.解析設定()
        表示設定 = 解析X(5)
        歯車X = New Double(60) {}
        歯車X = 設定歯車設定.Instance.歯車設定()
        歯車11 = 歯車X(11)
        歯車21 = 歯車X(21)
        座標X = New Double(60) {}
        座標X = 座標基準()
        DO_X = 座標X(25)
        S = 座標X(1)
        座標原点X = 座標X(18) '座標原点Ｘ()
        座標原点Y = 座標X(19) '座標原点Ｙ()
        座標原点Z = 座標X(21) '座標原点Ｚ()
        中心X = 座標X(26)
        画面X = 座標X(27)
        中心Y = 座標X(28)
        画面Y = 座標X(29)
        M = New Double(300) {}
        M = 設計諸元設計.Instance.諸元設計()
        FI = M(11)
        MN = M(1)
        値3 = M(3) : 値4 = M(4)
        値12 = M(12) : 値13 = M(13) : 値14 = M(14)
        Dim 値2 As Double
        Dim 値15 As Double = M(15)
        値16 = M(16)
        P座標X = M(17)
        P座標Y = M(18)
        P座標Z = M(19)
        値20 = M(20)
        値2 = M(2)
        値31 = M(31) : 値32 = M(32) : 値33 = M(33) : 値34 = M(34) : 値35 = M(35) : 値36 = M(36) : 値37 = M(37) : 値38 = M(38)
        値41 = M(41) : 値42 = M(42) : 値43 = M(43) : 値44 = M(44) : 値45 = M(45) : 値46 = M(46)
        値39 = M(39) : 値40 = M(40)
        値52 = M(52) : 値53 = M(53) : 値54 = M(54) : 値55 = M(55)
        値58 = M(58) : 値59 = M(59) : 値60 = M(60) : 値61 = M(61) : 値62 = M(62) : 値63 = M(63) : 値64 = M(64) : 値65 = M(65) : 値66 = M(66)
        値67 = M(67) : 値68 = M(68) : 値69 = M(69) : 値73 = M(73) : 値71 = M(71) : 値72 = M(72) : 値56 = M(56) : 値57 = M(57)
        値77 = M(77) : 値78 = M(78) : 値79 = M(79) : 値80 = M(80) : 値81 = M(81) : 値82 = M(82) : 値83 = M(83) : 値84 = M(84)
        値85 = M(85) : 値86 = M(86) : 値87 = M(87) : 値88 = M(88) : 値89 = M(89) : 値90 = M(90) : 値91 = M(91) : 値92 = M(92)
        点0X = P座標X
        点0Y = P座標Y
        点0Z = P座標Z
        点0X_ = 点0X
        回転0Y = 点0Y * Math.Cos(座標原点Z) - 点0Z * Math.Sin(座標原点Z)
        回転0Z = 点0Y * Math.Sin(座標原点Z) + 点0Z * Math.Cos(座標原点Z)
        投影0X = 点0X_ * Math.Sin(座標原点X) + 回転0Y * Math.Cos(座標原点X)
        投影0Y = (点0X_ * Math.Cos(座標原点X) - 回転0Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転0Z * Math.Cos(座標原点Y)
        中心X = 80 * DO_X
        画面X = 中心X
        中心Y = 80 * DO_X
        画面Y = 中心Y
        円X_ = 円X
        回転Y = 円Y * Math.Cos(座標原点Z) - 円Z * Math.Sin(座標原点Z)
        回転Z = 円Y * Math.Sin(座標原点Z) + 円Z * Math.Cos(座標原点Z)
        投影X = 円X_ * Math.Sin(座標原点X) + 回転Y * Math.Cos(座標原点X)
        投影Y = (円X_ * Math.Cos(座標原点X) - 回転Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転Z * Math.Cos(座標原点Y)
        倍率 = CDbl(DetailSettingsForm.Instance.TextBox12.Text)
        S = 倍率 * S
        円倍率 = S / 倍率
        基準FI = 50
        円倍率 = 円倍率 * FI / 基準FI
        直径 = CInt(円倍率 * 2 * 半径)
        Dim 円1X, 円1Y As Integer
        ' A value of 42 at analysis index 5 suppresses the PictureBox3 view; the projected view on
        ' PictureBox4 is drawn in every case.
        If 表示設定 = 42 Then
        Else
            円1X = CInt(画面X + S * (回転Y - 回転0Y) - 円倍率 * 半径)
            円1Y = CInt(画面Y - S * (回転Z - 回転0Z) - 円倍率 * 半径)
            ' DrawEllipse takes the bounding box's top-left corner, so 円倍率·半径 is subtracted on
            ' both axes. This view uses only the rotated Y and Z, so points differing only in X
            ' overlap here.
            g1.DrawEllipse(Pens.Black, 円1X, 円1Y, 直径, 直径)
        End If
        Dim 円2X As Integer = CInt(画面X + S * (投影X - 投影0X) - 円倍率 * 半径)
        ' Y uses 中心Y while X uses 画面X; both were set to 80 * DO_X above, so they match.
        Dim 円2Y As Integer = CInt(中心Y - S * (投影Y - 投影0Y) - 円倍率 * 半径)
        g2.DrawEllipse(Pens.Black, 円2X, 円2Y, 直径, 直径)
        S = S / 倍率
        g1.Dispose()
        g2.Dispose()
        font.Dispose()
    End Sub
#End Region
#Region "軸円"
    ''' <summary>
    ''' Draws a circle of radius XjikuEN(3) as 50 straight segments. Points start in a plane
    ''' parallel to X–Y at height XjikuEN(4), shift along X by XjikuEN(1), then tilt about the X
    ''' axis by XjikuEN(2) before the usual view transform. Index 0 of the array is not read.
    ''' </summary>
    Public Sub 軸円(XjikuEN() As Double)
        Dim 値53, 値54, 値55 As Double
        Dim 座標X(), M() As Double
        Dim 座標原点X, 座標原点Y, 座標原点Z, 値13, 値52, 値39, 値37, 値40, 値38, FI As Double
        Dim font As Font
        Dim 値31, 値33, 値34, 値32, 値35, 値36 As Double
        Dim g1, g2 As Graphics
        Dim 値3, 値4, 値58, 値59, 値60, 値61, 値62, 値63, 値64, 値65, 値66 As Double
        Dim 解析X() As Double
        Dim 補正 As Single
        Dim 値20, 歯車11, 歯車21 As Double
        Dim 分割数 As Single
        Dim DO_X, S, 中心X, 画面X, 中心Y, 画面Y, 値71, 値56, 値72, 値57 As Double
        Dim 刻み As Single
        Dim 表示設定 As Double
        Dim 半径, 軸Z, 開始角, 終了角, 次角, 始角, 終角 As Single
        ' 軸X is Single, and the checks against 0 and FI below use exact equality.
        Dim 軸X As Single = XjikuEN(1)
        Dim 値41, 値42, 値78, 値82, 値86, 値90 As Double
        Dim 歯車X() As Double
        Dim 値67, P座標X, 値79, 値83, 値87, 値91, 値68, P座標Y, 値80, 値84, 値88, 値92, 値69, P座標Z As Double
        Dim 軸角 As Single = XjikuEN(2)
        半径 = XjikuEN(3)
        軸Z = XjikuEN(4)
        補正 = 0
        g1 = Graphics.FromImage(PictureBox3.Image) 'GDIオブジェクトの作成()
        g2 = Graphics.FromImage(PictureBox4.Image) 'GDIオブジェクトの作成()
        font = New Font("ＭＳ Ｐゴシック", 8)
        Dim MN, 値77, 値81, 値85, 値89, 値45, 値46, 値73, 値14, 値16, 値43, 値44, 値12 As Double
        Dim PI As Double = 3.14159265358979 '円周率
        解析X = New Double(60) {}
        解析X = ホーム.Instance.解析設定()
        表示設定 = 解析X(5)
        歯車X = New Double(60) {}
        歯車X = 設定歯車設定.Instance.歯車設定()
        歯車11 = 歯車X(11)
        歯車21 = 歯車X(21)
        座標X = New Double(60) {}
        座標X = 座標基準()
        DO_X = 座標X(25)
        S = 座標X(1)
        座標原点X = 座標X(18) '座標原点Ｘ()
        座標原点Y = 座標X(19) '座標原点Ｙ()
        座標原点Z = 座標X(21) '座標原点Ｚ()
        中心X = 座標X(26)
        画面X = 座標X(27)
        中心Y = 座標X(28)
        画面Y = 座標X(29)
        M = New Double(300) {}
        M = 設計諸元設計.Instance.諸元設計()
        FI = M(11)
        MN = M(1)
        値3 = M(3) : 値4 = M(4)
        値12 = M(12) : 値13 = M(13) : 値14 = M(14)
        Dim 値2 As Double
        Dim 値15 As Double = M(15)
        値16 = M(16)
        P座標X = M(17)
        P座標Y = M(18)
        P座標Z = M(19)
        値20 = M(20)
        値2 = M(2)
        値31 = M(31) : 値32 = M(32) : 値33 = M(33) : 値34 = M(34) : 値35 = M(35) : 値36 = M(36) : 値37 = M(37) : 値38 = M(38)
        値41 = M(41) : 値42 = M(42) : 値43 = M(43) : 値44 = M(44) : 値45 = M(45) : 値46 = M(46)
        値39 = M(39) : 値40 = M(40)
        値52 = M(52) : 値53 = M(53) : 値54 = M(54) : 値55 = M(55)
        値58 = M(58) : 値59 = M(59) : 値60 = M(60) : 値61 = M(61) : 値62 = M(62) : 値63 = M(63) : 値64 = M(64) : 値65 = M(65) : 値66 = M(66)
        値67 = M(67) : 値68 = M(68) : 値69 = M(69) : 値73 = M(73) : 値71 = M(71) : 値72 = M(72) : 値56 = M(56) : 値57 = M(57)
        値77 = M(77) : 値78 = M(78) : 値79 = M(79) : 値80 = M(80) : 値81 = M(81) : 値82 = M(82) : 値83 = M(83) : 値84 = M(84)
        値85 = M(85) : 値86 = M(86) : 値87 = M(87) : 値88 = M(88) : 値89 = M(89) : 値90 = M(90) : 値91 = M(91) : 値92 = M(92)
        ' At X = 0 the tilt is forced to 0. At X exactly equal to FI it becomes MN (design index
        ' 1), overriding the caller's angle; any other X keeps XjikuEN(2). If FI is 0, both tests
        ' pass and MN wins.
        If 軸X = 0 Then
            軸角 = 0
        End If
        If 軸X = FI Then
            軸角 = MN
        End If
        分割数 = 50
        開始角 = 0
        終了角 = 6.28316
        刻み = (終了角 - 開始角) / 分割数
        Dim 倍率, 角度, 始X_, 終X_ As Double
        Dim 始X, 終X As Single
        Dim 終点X, 始点X, 点0X, 点0X_, 始回転Y, 終回転Y As Double
        Dim 始Y, 終Y As Single
        Dim 終点Y, 始点Y, 始投影X, 終投影X, 投影0X, 点0Y, 回転0Y, 始回転Z, 終回転Z As Double
        Dim 始Z, 終Z As Single
        Dim 終点Z, 始点Z, 始投影Y, 終投影Y, 投影0Y, 点0Z, 回転0Z As Double
        Dim 線1X1, 線1X2, 線1Y1, 線1Y2, 線2X1, 線2X2, 線2Y1, 線2Y2 As Integer
        ' The bound stops just short of 終了角 so floating drift cannot add a 51st segment. With 刻み ≈
        ' 0.12566 the bound is ≈ 6.1576: step 49 at ≈ 6.1575 runs and step 50 at ≈ 6.2832 does
        ' not. The last segment ends at 6.28316 radians, about 0.00003 short of a full turn.
        For 角度 = 開始角 To 終了角 - 刻み * 0.999 Step 刻み
            次角 = 角度 + 刻み
            始角 = 角度
            終角 = 次角
            始点X = 半径 * Math.Cos(始角)
            始点Y = 半径 * Math.Sin(始角)
            始点Z = 軸Z
            終点X = 半径 * Math.Cos(終角)
            終点Y = 半径 * Math.Sin(終角)
            終点Z = 軸Z
            始X = 軸X + 始点X
            始Y = 始点Y * Math.Cos(軸角) + 始点Z * Math.Sin(軸角)
            始Z = -始点Y * Math.Sin(軸角) + 始点Z * Math.Cos(軸角)
            終X = 軸X + 終点X
            終Y = 終点Y * Math.Cos(軸角) + 終点Z * Math.Sin(軸角)
            終Z = -終点Y * Math.Sin(軸角) + 終点Z * Math.Cos(軸角)
            点0X = P座標X
            点0Y = P座標Y
            点0Z = P座標Z
            点0X_ = 点0X
            回転0Y = 点0Y * Math.Cos(座標原点Z) - 点0Z * Math.Sin(座標原点Z)
            回転0Z = 点0Y * Math.Sin(座標原点Z) + 点0Z * Math.Cos(座標原点Z)
            投影0X = 点0X_ * Math.Sin(座標原点X) + 回転0Y * Math.Cos(座標原点X)
            投影0Y = (点0X_ * Math.Cos(座標原点X) - 回転0Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転0Z * Math.Cos(座標原点Y)
            中心X = 80 * DO_X
            画面X = 中心X
            中心Y = 80 * DO_X
            画面Y = 中心Y
            始X_ = 始X
            始回転Y = 始Y * Math.Cos(座標原点Z) - 始Z * Math.Sin(座標原点Z)
            始回転Z = 始Y * Math.Sin(座標原点Z) + 始Z * Math.Cos(座標原点Z)
            終X_ = 終X
            終回転Y = 終Y * Math.Cos(座標原点Z) - 終Z * Math.Sin(座標原点Z)
            終回転Z = 終Y * Math.Sin(座標原点Z) + 終Z * Math.Cos(座標原点Z)
            始投影X = 始X_ * Math.Sin(座標原点X) + 始回転Y * Math.Cos(座標原点X)
            始投影Y = (始X_ * Math.Cos(座標原点X) - 始回転Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 始回転Z * Math.Cos(座標原点Y)
            終投影X = 終X_ * Math.Sin(座標原点X) + 終回転Y * Math.Cos(座標原点X)
            終投影Y = (終X_ * Math.Cos(座標原点X) - 終回転Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 終回転Z * Math.Cos(座標原点Y)
            倍率 = CDbl(DetailSettingsForm.Instance.TextBox12.Text)
            ' The zoom is re-read from TextBox12 on every segment and multiplied into S before
            ' that segment's points are scaled.
            S = 倍率 * S
            If 表示設定 = 42 Then
            Else
                線1X1 = CInt(画面X + S * (始回転Y - 回転0Y))
                線1Y1 = CInt(画面Y - S * (始回転Z - 回転0Z))
                線1X2 = CInt(画面X + S * (終回転Y - 回転0Y) - S * (終回転Y - 始回転Y) * 補正)
                線1Y2 = CInt(画面Y - S * (終回転Z - 回転0Z) + S * (終回転Z - 始回転Z) * 補正)
                ' With 補正 at 0 the correction terms vanish and segments join end to end. A
                ' fraction f would pull each end back f of the way toward its start, so f = 0.5
                ' would draw half-length dashes.
                g1.DrawLine(Pens.Black, 線1X1, 線1Y1, 線1X2, 線1Y2)
            End If
            線2X1 = CInt(画面X + S * (始投影X - 投影0X))
            線2Y1 = CInt(中心Y - S * (始投影Y - 投影0Y))
            線2X2 = CInt(画面X + S * (終投影X - 投影0X) - S * (終投影X - 始投影X) * 補正)
            線2Y2 = CInt(中心Y - S * (終投影Y - 投影0Y) + S * (終投影Y - 始投影Y) * 補正)
            ' The projected view is drawn whatever 表示設定 holds, with Y measured from 中心Y.
            g2.DrawLine(Pens.Black, 線2X1, 線2Y1, 線2X2, 線2Y2)
            ' Restoring S here is required because the next pass multiplies again; without it a
            ' zoom of 2 would scale segments by 2, 4, 8 and so on around the circle.
            S = S / 倍率
        Next
        g1.Dispose()
        g2.Dispose()
        font.Dispose()
    End Sub
#End Region
#Region "文字"
    ''' <summary>
    ''' Draws the letter P at world point XMOJI(0..2) on both views, using the same transform and
    ''' P-centered offset as 円. The text is fixed, so other entries of XMOJI do not change it. Each
    ''' coordinate goes through CSng, so entries must be numbers or strings that convert to them.
    ''' </summary>
    Public Sub 文字(XMOJI() As Object)
        Dim 値53, 値54, 値55 As Double
        Dim 座標X(), M() As Double
        Dim 座標原点X, 座標原点Y, 座標原点Z, 値13, 値52, 値39, 値37, 値40, 値38, FI, 基準FI As Double
        Dim font As Font
        Dim 値31, 値33, 値34, 値32, 値35, 値36 As Double
        Dim g1, g2 As Graphics
        Dim 値3, 値4, 値58, 値59, 値60, 値61, 値62, 値63, 値64, 値65, 値66 As Double
        Dim 解析X() As Double
        Dim 倍率, 値20, 歯車11, 歯車21, DO_X, S, 文字倍率, 中心X, 画面X, 中心Y, 画面Y, 値71, 値56, 値72, 値57, 表示設定, 値41, 値42, 値78, 値82, 文字X_ As Double
        Dim 文字X As Single = CSng(XMOJI(0))
        Dim 値86, 値90 As Double
        Dim 歯車X() As Double
        Dim 値67, P座標X, 点0X, 点0X_, 値79, 値83, 回転Y As Double
        Dim 文字Y As Single = CSng(XMOJI(1))
        Dim 値87, 値91, 投影X, 値68, 投影0X, P座標Y, 点0Y, 回転0Y, 値80, 値84, 回転Z As Double
        Dim 文字Z As Single = CSng(XMOJI(2))
        g1 = Graphics.FromImage(PictureBox3.Image) 'GDIオブジェクトの作成()
        g2 = Graphics.FromImage(PictureBox4.Image) 'GDIオブジェクトの作成()
        font = New Font("ＭＳ Ｐゴシック", 8)
        Dim 値88, 値92, 投影Y, 値69, 投影0Y, P座標Z, 点0Z, 回転0Z, MN, 値77, 値81, 値85, 値89, 値45, 値46, 値73, 値14, 値16, 値43, 値44, 値12 As Double
        Dim PI As Double = 3.14159265358979 '円周率
        解析X = New Double(60) {}
        解析X = ホーム.Instance.解析設定()
        表示設定 = 解析X(5)
        歯車X = New Double(60) {}
        歯車X = 設定歯車設定.Instance.歯車設定()
        歯車11 = 歯車X(11)
        歯車21 = 歯車X(21)
        座標X = New Double(60) {}
        座標X = 座標基準()
        DO_X = 座標X(25)
        S = 座標X(1)
        座標原点X = 座標X(18) '座標原点Ｘ()
        座標原点Y = 座標X(19) '座標原点Ｙ()
        座標原点Z = 座標X(21) '座標原点Ｚ()
        中心X = 座標X(26)
        画面X = 座標X(27)
        中心Y = 座標X(28)
        画面Y = 座標X(29)
        M = New Double(300) {}
        M = 設計諸元設計.Instance.諸元設計()
        FI = M(11)
        MN = M(1)
        値3 = M(3) : 値4 = M(4)
        値12 = M(12) : 値13 = M(13) : 値14 = M(14)
        Dim 値2 As Double
        Dim 値15 As Double = M(15)
        値16 = M(16)
        P座標X = M(17)
        P座標Y = M(18)
        P座標Z = M(19)
        値20 = M(20)
        値2 = M(2)
        値31 = M(31) : 値32 = M(32) : 値33 = M(33) : 値34 = M(34) : 値35 = M(35) : 値36 = M(36) : 値37 = M(37) : 値38 = M(38)
        値41 = M(41) : 値42 = M(42) : 値43 = M(43) : 値44 = M(44) : 値45 = M(45) : 値46 = M(46)
        値39 = M(39) : 値40 = M(40)
        値52 = M(52) : 値53 = M(53) : 値54 = M(54) : 値55 = M(55)
        値58 = M(58) : 値59 = M(59) : 値60 = M(60) : 値61 = M(61) : 値62 = M(62) : 値63 = M(63) : 値64 = M(64) : 値65 = M(65) : 値66 = M(66)
        値67 = M(67) : 値68 = M(68) : 値69 = M(69) : 値73 = M(73) : 値71 = M(71) : 値72 = M(72) : 値56 = M(56) : 値57 = M(57)
        値77 = M(77) : 値78 = M(78) : 値79 = M(79) : 値80 = M(80) : 値81 = M(81) : 値82 = M(82) : 値83 = M(83) : 値84 = M(84)
        値85 = M(85) : 値86 = M(86) : 値87 = M(87) : 値88 = M(88) : 値89 = M(89) : 値90 = M(90) : 値91 = M(91) : 値92 = M(92)
        点0X = P座標X
        点0Y = P座標Y
        点0Z = P座標Z
        点0X_ = 点0X
        回転0Y = 点0Y * Math.Cos(座標原点Z) - 点0Z * Math.Sin(座標原点Z)
        回転0Z = 点0Y * Math.Sin(座標原点Z) + 点0Z * Math.Cos(座標原点Z)
        投影0X = 点0X_ * Math.Sin(座標原点X) + 回転0Y * Math.Cos(座標原点X)
        投影0Y = (点0X_ * Math.Cos(座標原点X) - 回転0Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転0Z * Math.Cos(座標原点Y)
        中心X = 80 * DO_X
        画面X = 中心X
        中心Y = 80 * DO_X
        画面Y = 中心Y
        文字X_ = 文字X
        回転Y = 文字Y * Math.Cos(座標原点Z) - 文字Z * Math.Sin(座標原点Z)
        回転Z = 文字Y * Math.Sin(座標原点Z) + 文字Z * Math.Cos(座標原点Z)
        投影X = 文字X_ * Math.Sin(座標原点X) + 回転Y * Math.Cos(座標原点X)
        投影Y = (文字X_ * Math.Cos(座標原点X) - 回転Y * Math.Sin(座標原点X)) * Math.Sin(座標原点Y) + 回転Z * Math.Cos(座標原点Y)
        倍率 = CDbl(DetailSettingsForm.Instance.TextBox12.Text)
        S = 倍率 * S
        文字倍率 = S / 倍率
        基準FI = 50
        文字倍率 = 文字倍率 * FI / 基準FI
        Dim 文字1X, 文字1Y As Integer
        If 表示設定 = 42 Then
        Else
            文字1X = CInt(画面X + S * (回転Y - 回転0Y))
            文字1Y = CInt(画面Y - S * (回転Z - 回転0Z))
            ' DrawString places the text box's top-left corner at the given point; adding DO_X
            ' moves the letter down by that many pixels, below the marked point.
            g1.DrawString("P", font, Brushes.Black, 文字1X, CSng(文字1Y + DO_X))
        End If
        Dim 文字2X As Integer = CInt(画面X + S * (投影X - 投影0X))
        Dim 文字2Y As Integer = CInt(中心Y - S * (投影Y - 投影0Y))
        ' The projected label gets the same DO_X drop and is drawn regardless of 表示設定.
        g2.DrawString("P", font, Brushes.Black, 文字2X, CSng(文字2Y + DO_X))
        S = S / 倍率
        g1.Dispose()
        g2.Dispose()
        font.Dispose()
    End Sub
#End Region
End Class
