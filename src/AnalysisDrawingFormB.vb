' Draws coordinate-axis diagrams for four views into the bitmaps of the 図解析図.Instance form. 座標基準Ｂ
' turns text-box settings into a 61-slot array holding a module, a pixel scale, three rotation
' angles in radians and four anchor coordinates. 座標Ｂ reads that array and arrays from ホーム, 設定歯車設定
' and 設計諸元設計, projects the axis end points, and paints four views into the images of PictureBox9
' to PictureBox12: X–Y, X–Z, Y–Z and an oblique projection, each with a three-step ruler.
' 座標コントロールＢ shows the form and runs 座標Ｂ, then DrawCoordinates, then UpdateReferencePoint.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AnalysisDrawingFormB
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Owned components are released only on an explicit Dispose, when disposing is True.
            ' The Finally still disposes the base Form if releasing them throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "図解析図Ｂ"
    End Sub


    ''' <summary>
    ''' Each call builds a new array with indices 0 to 60. Only slots 1, 2, 18, 19, 21 and 25 to 29
    ''' are set; the rest stay 0. Text that is not a number makes a conversion throw. A tooth count
    ''' of 0 gives an infinite 中心間距離 rather than an exception, because the division is on Doubles.
    ''' </summary>
    Public Function 座標基準Ｂ() As Double()
        Dim x軸, y軸, z軸 As Double, 設定補正係数距離 As Double, 中心間距離 As Double, 座標() As Double _
           , 設定歯数 As Double, 設定モジュール As Double, 基準線 As Double _
           , 設定開始角度 As Double, 設定切削角度 As Double _
           , XⅡ中心座標 As Double, YⅡ始点座標 As Double, YⅡ停止座標 As Double, YⅡ切削座標 As Double
        ' 設定補正係数距離 is forced to 1 below, so ねじれ角度 stays 1 and 設定モジュール is always 2 × 1 = 2. Only
        ' the pixel scale and the angles depend on the text boxes.
        Dim 設定倍数 As Double = 2
        Dim ねじれ角度 As Double = 1


        設定補正係数距離 = 1

        ねじれ角度 = 設定補正係数距離 * ねじれ角度

        設定モジュール = 設定倍数 * ねじれ角度

        基準線 = 50

        設定歯数 = 設計基本諸元設計.TextBox4.Text

        中心間距離 = 設定モジュール * 基準線 / 設定歯数

        設定開始角度 = CType(設定表示設定.TextBox8.Text, Double)
        設定切削角度 = CType(設定表示設定.TextBox13.Text, Double)

        ' 1.57079 / 90 is about π/180, so degrees become radians: 90 gives 1.57079 and 45 gives
        ' about 0.7854. The cutting angle is negated, so 30 becomes about −0.5236. TextBox9 feeds
        ' the third angle the same way.
        x軸 = 1.57079 * 設定開始角度 / 90
        y軸 = -1.57079 * 設定切削角度 / 90
        z軸 = 1.57079 * CType(設定表示設定.TextBox9.Text, Double) / 90

        ' With the module fixed at 2, each anchor is 80 × 2 = 160. The start and cutting
        ' coordinates add another 160, giving 320.
        XⅡ中心座標 = 80 * 設定モジュール
        YⅡ始点座標 = XⅡ中心座標 + 80 * 設定モジュール
        YⅡ停止座標 = 80 * 設定モジュール
        YⅡ切削座標 = YⅡ停止座標 + 80 * 設定モジュール


        ' 座標Ｂ reads this array by fixed index. Moving a value to another slot must be matched
        ' there.
        ReDim 座標(60)

        座標(25) = 設定倍数
        座標(2) = 設定補正係数距離
        座標(1) = 中心間距離
        座標(18) = x軸
        座標(19) = y軸

        座標(21) = z軸
        座標(26) = XⅡ中心座標
        座標(27) = YⅡ始点座標
        座標(28) = YⅡ停止座標
        座標(29) = YⅡ切削座標

        Return 座標
    End Function

    ''' <summary>
    ''' The form is shown before each of the first three steps. 座標Ｂ paints the axes and rulers
    ''' first, then DrawCoordinates and UpdateReferencePoint run in that order.
    ''' </summary>
    Public Sub 座標コントロールＢ()
        図解析図.Instance.Show()
        座標Ｂ()
        図解析図.Instance.Show()
        DrawCoordinates()
        図解析図.Instance.Show()
        UpdateReferencePoint()


    End Sub


    ''' <summary>
    ''' Zoom text in 図解析図.TextBox5 that is not a number throws. So does an empty image in any of
    ''' PictureBox9 to PictureBox12, because Graphics.FromImage fails before anything is drawn.
    ''' </summary>
    Public Sub 座標Ｂ()
        Dim 座標 As Double(), 設計諸元 As Double(), 解析諸元 As Double(), 歯車設定 As Double()

        Dim fnt, fnt1, fnt2, fnt3 As System.Drawing.Font

        Dim 座標Y1, 座標Y2, 座標X1Ⅱ始, 座標Z1, 座標X1, 座標X2 As Double
        Dim X軸, Y軸, Z軸, モジュール, 設定寸法, 干渉, 歯幅, 設計中心間距離, 倍率, 設計ねじれ角度 As Double
        Dim 傾斜補正, 設置中心, 傾斜機体, 軸角度, 設定開始角度, 設定停止角度, 基準中心間距離 As Double
        Dim 設定基準座標X, 設定基準座標Y, 設定基準座標Z As Double
        Dim 設定始点X, 設定始点Y, 設定始点Z, 設定停止X, 設定停止Y As Double
        Dim 設定XⅡ始点, 設定YⅡ始点, 設定ZⅡ始点, 設定XⅡ停止, 設定YⅡ停止, 設定ZⅡ停止 As Double
        Dim 座標Y1Ⅱ停, 座標Z1Ⅱ始, 座標Z1Ⅱ停, 座標Z2Ⅱ始, 座標Z2Ⅱ停 As Double
        Dim 右X1Ⅱ始, 右X1Ⅱ停, 右Z2Ⅱ始 As Double
        Dim ZⅠ底部, ZⅡ底部, 中心Z底部, Z干渉底部 As Double
        Dim YⅡ始点, YⅡ停止, ZⅡ始点, ZⅡ停止, YⅡ切削 As Double
        Dim X_始点底部, Y_始点底部, Z_始点底部, 始点底部補正 As Double
        Dim X_停止底部, Y_停止底部, Z_停止底部, 停止底部補正 As Double
        Dim X_始点Ⅰ, Y_始点Ⅰ, Z_始点Ⅰ, 始点補正Ⅰ As Double
        Dim X_停止Ⅰ, Y_停止Ⅰ, Z_停止Ⅰ, 停止補正Ⅰ As Double

        Dim 解析倍率, 拡大率, 設定歯数, ねじれ角度, 設定モジュール, 中心間距離, 設定補正係数距離, 基準線長さ As Double
        Dim XⅡ中心座標, YⅡ始点座標, YⅡ停止座標, YⅡ切削座標 As Double

        Dim 傾斜, 作業面Y, 作業面Z As Double
        Dim X軸端X, X軸端Y, X軸端Z, Y軸端X, Y軸端Y, Y軸端Z As Double
        Dim 平面端X, 平面端Y, 平面端Z, Z軸端X, Z軸端Y, Z軸端Z As Double
        Dim 定点X0, 定点Y0, 定点Z0, 投影X0, 投影Y0 As Double
        Dim 定点X1, 定点Y1, 定点Z1, 投影X1, 投影Y1 As Double
        Dim 定点X2, 定点Y2, 定点Z2, 投影X2, 投影Y2 As Double
        Dim 定点X3, 定点Y3, 定点Z3, 投影X3, 投影Y3 As Double
        Dim 基準中心X, 基準中心Y, 基準中心Z, 側面中心Y, 斜視中心X, 斜視中心Y As Double

        Dim 原点X, 原点Y, 原点Z, 側面原点Y, 斜視原点X, 斜視原点Y As Single
        Dim X軸端点X, X軸端点Y, X軸端点Z, 側面X軸端点Y, 斜視X軸端X, 斜視X軸端Y As Single
        Dim Y軸端点X, Y軸端点Y, Y軸端点Z, 側面Y軸端点Y, 斜視Y軸端X, 斜視Y軸端Y As Single
        Dim Z軸端点X, Z軸端点Y, Z軸端点Z, 側面Z軸端点Y, 斜視Z軸端X, 斜視Z軸端Y As Single
        Dim S1始点X, S1始点Y, S1始点Z, 側面S1始点Y, 斜視S1始点X, 斜視S1始点Y As Single
        Dim S1終点X, S1終点Y, S1終点Z, 側面S1終点Y, 斜視S1終点X, 斜視S1終点Y As Single

        Dim 目盛位置, 目盛間隔, 目盛値, 目盛整数, abc As Single

        ' Drawing goes into the bitmaps held by the four PictureBoxes. Each Graphics and its font
        ' are disposed once their own view is finished, in order from g1 to g4.
        Dim g1 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox9.Image)
        Dim g2 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox10.Image)
        Dim g3 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox11.Image)
        Dim g4 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox12.Image)

        fnt = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        fnt1 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        fnt2 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        fnt3 = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979

        ' The ReDim is replaced at once by the array that 解析設定 returns. The same holds for 歯車設定
        ' and 設計諸元 below, so their lengths come from the called methods.
        ReDim 解析諸元(60)
        解析諸元 = ホーム.Instance.解析設定()
        解析倍率 = 解析諸元(5)

        ReDim 歯車設定(60)
        歯車設定 = 設定歯車設定.Instance.歯車設定()
        設定歯数 = 歯車設定(11)
        ねじれ角度 = 歯車設定(21)

        座標 = New Double(60) {}
        座標 = 座標基準Ｂ()

        設定モジュール = 座標(25)
        設定補正係数距離 = 座標(2)
        中心間距離 = 座標(1)


        ' The angles are taken crosswise. Z軸 reads slot 18 (the start angle), Y軸 reads slot 19
        ' (the negated cutting angle) and X軸 reads slot 21 (the TextBox9 angle).
        Z軸 = 座標(18)
        Y軸 = 座標(19)
        X軸 = 座標(21)


        XⅡ中心座標 = 座標(26)
        YⅡ始点座標 = 座標(27)
        YⅡ停止座標 = 座標(28)
        YⅡ切削座標 = 座標(29)

        ' Indices up to 92 are read. The array from ComputeGearDesignResults must therefore have
        ' at least 93 elements, or an IndexOutOfRangeException is thrown.
        ReDim 設計諸元(300)

        設計諸元 = 設計諸元設計.Instance.ComputeGearDesignResults()


        設定寸法 = 設計諸元(11)
        干渉 = 設計諸元(1)
        歯幅 = 設計諸元(3)

        設計中心間距離 = 設計諸元(4)

        倍率 = 設計諸元(12)
        モジュール = 設計諸元(13)
        設計ねじれ角度 = 設計諸元(14)
        傾斜補正 = 設計諸元(15)
        設置中心 = 設計諸元(16)

        傾斜機体 = 設計諸元(17)
        軸角度 = 設計諸元(18)

        設定開始角度 = 設計諸元(19)
        設定停止角度 = 設計諸元(20)
        基準中心間距離 = 設計諸元(2)

        設定基準座標X = 設計諸元(31)
        設定基準座標Y = 設計諸元(32)
        設定基準座標Z = 設計諸元(33)


        設定始点X = 設計諸元(34)
        設定始点Y = 設計諸元(35)
        設定始点Z = 設計諸元(36)


        設定停止X = 設計諸元(37)
        設定停止Y = 設計諸元(38)


        設定XⅡ始点 = 設計諸元(41)
        設定YⅡ始点 = 設計諸元(42)
        設定ZⅡ始点 = 設計諸元(43)

        設定XⅡ停止 = 設計諸元(44)
        設定YⅡ停止 = 設計諸元(45)
        設定ZⅡ停止 = 設計諸元(46)


        座標X1 = 設計諸元(39)
        座標X2 = 設計諸元(40)

        座標Z1 = 設計諸元(52)
        座標Y1 = 設計諸元(53)
        座標Y2 = 設計諸元(54)
        座標X1Ⅱ始 = 設計諸元(55)

        座標Y1Ⅱ停 = 設計諸元(58)

        座標Z1Ⅱ始 = 設計諸元(59)
        座標Z1Ⅱ停 = 設計諸元(60)
        座標Z2Ⅱ始 = 設計諸元(61)
        座標Z2Ⅱ停 = 設計諸元(62)


        右X1Ⅱ始 = 設計諸元(63)
        右X1Ⅱ停 = 設計諸元(64)

        ZⅠ底部 = 設計諸元(65)
        ZⅡ底部 = 設計諸元(66)

        右Z2Ⅱ始 = 設計諸元(67)

        中心Z底部 = 設計諸元(68)
        Z干渉底部 = 設計諸元(69)

        YⅡ切削 = 設計諸元(73)


        YⅡ始点 = 設計諸元(71)
        YⅡ停止 = 設計諸元(72)
        ZⅡ始点 = 設計諸元(56)
        ZⅡ停止 = 設計諸元(57)

        X_始点底部 = 設計諸元(77)
        Y_始点底部 = 設計諸元(78)
        Z_始点底部 = 設計諸元(79)
        始点底部補正 = 設計諸元(80)

        X_停止底部 = 設計諸元(81)
        Y_停止底部 = 設計諸元(82)
        Z_停止底部 = 設計諸元(83)
        停止底部補正 = 設計諸元(84)

        X_始点Ⅰ = 設計諸元(85)
        Y_始点Ⅰ = 設計諸元(86)
        Z_始点Ⅰ = 設計諸元(87)
        始点補正Ⅰ = 設計諸元(88)

        X_停止Ⅰ = 設計諸元(89)
        Y_停止Ⅰ = 設計諸元(90)
        Z_停止Ⅰ = 設計諸元(91)
        停止補正Ⅰ = 設計諸元(92)

        拡大率 = CType(図解析図.Instance.TextBox5.Text, Double)

        中心間距離 = 拡大率 * 中心間距離

        ' Both anchors are recomputed as 80 × 設定モジュール. That places every view's centre at (160,
        ' 160).
        XⅡ中心座標 = 80 * 設定モジュール
        YⅡ停止座標 = 80 * 設定モジュール


        ' RadioButton6 puts the origin on the anchor. RadioButton5 shifts it left by 中心間距離 × 傾斜機体.
        ' If neither is checked, the Double locals keep their default 0, which matches
        ' RadioButton6. If both are checked, the later block wins. 作業面Y and 作業面Z are 0 in every
        ' case.
        If 図解析図.Instance.RadioButton6.Checked Then
            傾斜 = 0
            作業面Y = 0
            作業面Z = 0
        End If

        If 図解析図.Instance.RadioButton5.Checked Then
            傾斜 = 傾斜機体
            作業面Y = 0
            作業面Z = 0
        End If


        定点X0 = 傾斜
        定点Y0 = 作業面Y * Math.Cos(X軸) - 作業面Z * Math.Sin(X軸)
        定点Z0 = 作業面Y * Math.Sin(X軸) + 作業面Z * Math.Cos(X軸)
        投影X0 = 定点X0 * Math.Sin(Z軸) + 定点Y0 * Math.Cos(Z軸)
        投影Y0 = (定点X0 * Math.Cos(Z軸) - 定点Y0 * Math.Sin(Z軸)) * Math.Sin(Y軸) + 定点Z0 * Math.Cos(Y軸)

        ' Each end point takes two steps. First it is rotated about the X axis by X軸 (Y' = Y cos −
        ' Z sin, Z' = Y sin + Z cos). Then a projection mixes in Z軸 and tilts by Y軸, giving the
        ' oblique offsets 投影X and 投影Y. With all three angles at 0, this reduces to 投影X = Y' and
        ' 投影Y = Z'. The X axis end (設定寸法, 0, 0) then projects to (0, 0), so that axis collapses to
        ' a point in the oblique view.
        X軸端X = 設定寸法
        X軸端Y = 0
        X軸端Z = 0
        定点X1 = X軸端X
        定点Y1 = X軸端Y * Math.Cos(X軸) - X軸端Z * Math.Sin(X軸)
        定点Z1 = X軸端Y * Math.Sin(X軸) + X軸端Z * Math.Cos(X軸)
        投影X1 = 定点X1 * Math.Sin(Z軸) + 定点Y1 * Math.Cos(Z軸)
        投影Y1 = (定点X1 * Math.Cos(Z軸) - 定点Y1 * Math.Sin(Z軸)) * Math.Sin(Y軸) + 定点Z1 * Math.Cos(Y軸)

        Y軸端X = 0
        ' The length is divided by 中心間距離 here and multiplied back by it when converted to pixels.
        ' With 作業面Y at 0, the drawn axis is 0.6 × 160 = 96 pixels for any finite, nonzero 中心間距離.
        ' For example, a distance of 5 gives 19.2, and 5 × 19.2 = 96.
        Y軸端Y = 作業面Y + 0.6 * YⅡ停止座標 / 中心間距離
        Y軸端Z = 0
        定点X2 = Y軸端X
        定点Y2 = Y軸端Y * Math.Cos(X軸) - Y軸端Z * Math.Sin(X軸)
        定点Z2 = Y軸端Y * Math.Sin(X軸) + Y軸端Z * Math.Cos(X軸)
        投影X2 = 定点X2 * Math.Sin(Z軸) + 定点Y2 * Math.Cos(Z軸)
        投影Y2 = (定点X2 * Math.Cos(Z軸) - 定点Y2 * Math.Sin(Z軸)) * Math.Sin(Y軸) + 定点Z2 * Math.Cos(Y軸)

        平面端X = 0
        平面端Y = 作業面Y + 0.6 * XⅡ中心座標 / 中心間距離
        平面端Z = 0

        Z軸端X = 0
        Z軸端Y = 0
        ' The Z axis follows the same rule: 0.6 × 160 / 中心間距離, which becomes 96 pixels once scaled
        ' back.
        Z軸端Z = 作業面Z + 0.6 * YⅡ停止座標 / 中心間距離
        定点X3 = Z軸端X
        定点Y3 = Z軸端Y * Math.Cos(X軸) - Z軸端Z * Math.Sin(X軸)
        定点Z3 = Z軸端Y * Math.Sin(X軸) + Z軸端Z * Math.Cos(X軸)
        投影X3 = 定点X3 * Math.Sin(Z軸) + 定点Y3 * Math.Cos(Z軸)
        投影Y3 = (定点X3 * Math.Cos(Z軸) - 定点Y3 * Math.Sin(Z軸)) * Math.Sin(Y軸) + 定点Z3 * Math.Cos(Y軸)

        基準中心X = XⅡ中心座標
        基準中心Y = YⅡ停止座標
        基準中心X = XⅡ中心座標
        基準中心Z = YⅡ停止座標
        側面中心Y = XⅡ中心座標
        基準中心Z = YⅡ停止座標
        斜視中心X = XⅡ中心座標
        斜視中心Y = YⅡ停止座標

        原点X = 基準中心X - 中心間距離 * 傾斜
        原点Y = 基準中心Y + 中心間距離 * 作業面Y
        原点X = 基準中心X - 中心間距離 * 傾斜
        原点Z = 基準中心Z + 中心間距離 * 作業面Z
        側面原点Y = 側面中心Y - 中心間距離 * 作業面Y
        原点Z = 基準中心Z + 中心間距離 * 作業面Z
        斜視原点X = 斜視中心X - 中心間距離 * 投影X0
        斜視原点Y = 斜視中心Y + 中心間距離 * 投影Y0

        ' The X axis end lies 中心間距離 × 設定寸法 pixels right of the origin. This is the same
        ' pixels-per-unit factor the rulers use, so the rulers measure 設定寸法 directly.
        X軸端点X = 原点X + 中心間距離 * X軸端X
        X軸端点Y = 原点Y
        X軸端点X = 原点X + 中心間距離 * X軸端X
        X軸端点Z = 原点Z
        側面X軸端点Y = 側面原点Y
        X軸端点Z = 原点Z
        斜視X軸端X = 斜視原点X + 中心間距離 * 投影X1
        斜視X軸端Y = 斜視原点Y - 中心間距離 * 投影Y1

        ' Screen y grows downward, so subtracting draws the Y axis upward. An origin at (160, 160)
        ' gives an end at (160, 64). In the side view the Y axis runs right instead, from 160 to
        ' 256.
        Y軸端点X = 原点X
        Y軸端点Y = 原点Y - 中心間距離 * Y軸端Y
        Y軸端点X = 原点X
        Y軸端点Z = 原点Z
        側面Y軸端点Y = 側面原点Y + 中心間距離 * 平面端Y
        Y軸端点Z = 原点Z
        斜視Y軸端X = 斜視原点X + 中心間距離 * 投影X2
        斜視Y軸端Y = 斜視原点Y - 中心間距離 * 投影Y2

        ' The Z axis is drawn upward in the same way: 原点Z minus 96 pixels.
        Z軸端点X = 原点X
        Z軸端点Y = 原点Y
        Z軸端点X = 原点X
        Z軸端点Z = 原点Z - 中心間距離 * Z軸端Z
        側面Z軸端点Y = 側面原点Y
        Z軸端点Z = 原点Z - 中心間距離 * Z軸端Z
        斜視Z軸端X = 斜視原点X + 中心間距離 * 投影X3
        斜視Z軸端Y = 斜視原点Y - 中心間距離 * 投影Y3

        ' S1 is the side opposite the Y axis. It has the X axis end's X and runs from the origin's
        ' Y to the Y axis end's Y.
        S1始点X = 原点X + 中心間距離 * 設定寸法
        S1始点Y = 原点Y
        S1始点X = 原点X + 中心間距離 * 設定寸法
        S1始点Z = 原点Z
        側面S1始点Y = 原点Y
        S1始点Z = 原点Z
        斜視S1始点X = 斜視X軸端X
        斜視S1始点Y = 斜視X軸端Y

        S1終点X = 原点X + 中心間距離 * 設定寸法
        S1終点Y = Y軸端点Y
        S1終点X = 原点X + 中心間距離 * 設定寸法
        S1終点Z = 原点Z
        側面S1終点Y = 側面Y軸端点Y
        S1終点Z = 原点Z
        斜視S1終点X = 斜視X軸端X + (斜視Y軸端X - 斜視原点X)
        斜視S1終点Y = 斜視X軸端Y + (斜視Y軸端Y - 斜視原点Y)


        ' Labels are offset by 設定モジュール, which is 2 pixels, from the axis ends.
        g1.DrawLine(Pens.Black, 原点X, 原点Y, X軸端点X, 原点Y)
        g1.DrawString("XⅡ", fnt, Brushes.Black, X軸端点X, 原点Y + 設定モジュール)
        g1.DrawLine(Pens.Black, 原点X, 原点Y, 原点X, Y軸端点Y)
        g1.DrawString("YⅡ", fnt, Brushes.Black, 原点X + 設定モジュール, Y軸端点Y - 設定モジュール)
        g1.DrawLine(Pens.Black, S1始点X, S1始点Y, S1始点X, S1終点Y)
        g1.DrawString("S1", fnt, Brushes.Black, S1始点X + 設定モジュール, S1終点Y + 設定モジュール)


        基準線長さ = 1

        目盛位置 = 2 * 設定モジュール
        目盛間隔 = 50 * 中心間距離 / (拡大率 * 基準線長さ * 設定補正係数距離)

        目盛値 = 50 / (拡大率 * 基準線長さ * 設定補正係数距離)


        ' The tick spacing divided by the tick value equals 中心間距離, so a label v sits v × 中心間距離
        ' pixels from the ruler start. This matches the scaling of the axis points. abc = 100 sets
        ' the rounding to two decimals.
        abc = 100

        目盛値 = 目盛値 * abc

        目盛整数 = Int(目盛値)
        ' Int truncates, and 1 is added only when the remainder exceeds 0.5, so exactly half
        ' rounds down. For example, 拡大率 3 gives 50 / 3 = 16.6667, then 1666.67, then 1667, so the
        ' tick value is 16.67.
        If 目盛値 - 目盛整数 > 0.5 Then

            目盛整数 = 目盛整数 + 1
        End If

        目盛値 = 目盛整数 / abc


        'マス目
        g1.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔, 目盛位置)
        ' Ticks drop from y = 4 to y = 8, which is 2 × 目盛位置, at one, two and three spacings along
        ' the horizontal ruler.
        g1.DrawLine(Pens.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g1.DrawLine(Pens.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g1.DrawLine(Pens.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        ' DrawString takes a string. Passing 0 and Single products depends on implicit
        ' number-to-string conversion, which needs Option Strict Off.
        g1.DrawString(0, fnt, Brushes.Black, 目盛位置, 目盛位置)
        g1.DrawString(1 * 目盛値, fnt, Brushes.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置)
        g1.DrawString(2 * 目盛値, fnt, Brushes.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置)
        g1.DrawString(3 * 目盛値, fnt, Brushes.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置)

        ' The vertical ruler mirrors the horizontal one, with ticks running right to x = 8.
        g1.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔)
        g1.DrawLine(Pens.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g1.DrawLine(Pens.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g1.DrawLine(Pens.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 3 * 目盛間隔 + 目盛位置)

        g1.DrawString(0, fnt, Brushes.Black, 目盛位置, 目盛位置)
        g1.DrawString(1 * 目盛値, fnt, Brushes.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g1.DrawString(2 * 目盛値, fnt, Brushes.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g1.DrawString(3 * 目盛値, fnt, Brushes.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置)

        ' g1 is disposed here, so later views must draw with their own Graphics and fonts.
        g1.Dispose()

        fnt.Dispose()


        ' The X–Z view keeps the X–Y view's horizontal positions and uses 原点Z vertically.
        g2.DrawLine(Pens.Black, 原点X, 原点Z, X軸端点X, 原点Z)
        g2.DrawString("XⅡ", fnt1, Brushes.Black, X軸端点X, 原点Z + 設定モジュール)
        g2.DrawLine(Pens.Black, 原点X, 原点Z, 原点X, Z軸端点Z)
        g2.DrawString("ZⅡ, S2", fnt1, Brushes.Black, 原点X + 設定モジュール, Z軸端点Z - 設定モジュール)

        目盛位置 = 2 * 設定モジュール

        目盛間隔 = 50 * 中心間距離 / (拡大率 * 基準線長さ * 設定補正係数距離)

        目盛値 = 50 / (拡大率 * 基準線長さ * 設定補正係数距離)

        ' This repeats the first ruler's calculation. Nothing in between changes its inputs, so
        ' the values are identical.
        abc = 100

        目盛値 = 目盛値 * abc

        目盛整数 = Int(目盛値)
        If 目盛値 - 目盛整数 > 0.5 Then

            目盛整数 = 目盛整数 + 1
        End If

        目盛値 = 目盛整数 / abc

        'マス目
        g2.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔, 目盛位置)
        g2.DrawLine(Pens.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g2.DrawLine(Pens.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g2.DrawLine(Pens.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g2.DrawString(0, fnt1, Brushes.Black, 目盛位置, 目盛位置)
        g2.DrawString(1 * 目盛値, fnt1, Brushes.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置)
        g2.DrawString(2 * 目盛値, fnt1, Brushes.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置)
        g2.DrawString(3 * 目盛値, fnt1, Brushes.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置)


        g2.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔)
        g2.DrawLine(Pens.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g2.DrawLine(Pens.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g2.DrawLine(Pens.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 3 * 目盛間隔 + 目盛位置)

        g2.DrawString(0, fnt1, Brushes.Black, 目盛位置, 目盛位置)
        g2.DrawString(1 * 目盛値, fnt1, Brushes.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g2.DrawString(2 * 目盛値, fnt1, Brushes.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g2.DrawString(3 * 目盛値, fnt1, Brushes.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置)


        g2.Dispose()

        fnt1.Dispose()

        ' The Y–Z view uses 側面原点Y as its horizontal origin. The label sits 4 × 2 = 8 pixels past
        ' the axis end.
        g3.DrawLine(Pens.Black, 側面原点Y, 原点Z, 側面Y軸端点Y, 原点Z)
        g3.DrawString("YⅡ", fnt2, Brushes.Black, 側面Y軸端点Y + 4 * 設定モジュール, 原点Z)

        g3.DrawLine(Pens.Black, 側面原点Y, 原点Z, 側面原点Y, Z軸端点Z)
        g3.DrawString("ZⅡ,S2", fnt2, Brushes.Black, 側面原点Y + 設定モジュール, Z軸端点Z - 4 * 設定モジュール)

        ' S1 is horizontal here at 原点Z. It starts at 原点Y, the X–Y view's origin Y, and ends at the
        ' side view's Y axis end.
        g3.DrawLine(Pens.Black, 側面S1始点Y, S1始点Z, 側面S1終点Y, S1始点Z)
        g3.DrawString("S1", fnt2, Brushes.Black, 側面S1終点Y - 4 * 設定モジュール, S1始点Z + 設定モジュール)

        目盛位置 = 2 * 設定モジュール

        目盛間隔 = 50 * 中心間距離 / (拡大率 * 基準線長さ * 設定補正係数距離)

        目盛値 = 50 / (拡大率 * 基準線長さ * 設定補正係数距離)

        abc = 100

        目盛値 = 目盛値 * abc

        目盛整数 = Int(目盛値)
        If 目盛値 - 目盛整数 > 0.5 Then

            目盛整数 = 目盛整数 + 1
        End If

        目盛値 = 目盛整数 / abc
        'マス目
        g3.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔, 目盛位置)
        g3.DrawLine(Pens.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g3.DrawLine(Pens.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g3.DrawLine(Pens.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g3.DrawString(0, fnt2, Brushes.Black, 目盛位置, 目盛位置)
        g3.DrawString(1 * 目盛値, fnt2, Brushes.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置)
        g3.DrawString(2 * 目盛値, fnt2, Brushes.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置)
        g3.DrawString(3 * 目盛値, fnt2, Brushes.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置)


        g3.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔)
        g3.DrawLine(Pens.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g3.DrawLine(Pens.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g3.DrawLine(Pens.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 3 * 目盛間隔 + 目盛位置)

        g3.DrawString(0, fnt2, Brushes.Black, 目盛位置, 目盛位置)
        g3.DrawString(1 * 目盛値, fnt2, Brushes.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g3.DrawString(2 * 目盛値, fnt2, Brushes.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g3.DrawString(3 * 目盛値, fnt2, Brushes.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置)

        g3.Dispose()

        fnt2.Dispose()

        ' Each oblique point is the oblique origin plus 中心間距離 × its projected offset. The vertical
        ' offset is subtracted, so a positive 投影Y points up on screen.
        g4.DrawLine(Pens.Black, 斜視原点X, 斜視原点Y, 斜視X軸端X, 斜視X軸端Y)
        g4.DrawString("XⅡ", fnt3, Brushes.Black, 斜視X軸端X, 斜視X軸端Y)

        g4.DrawLine(Pens.Black, 斜視原点X, 斜視原点Y, 斜視Y軸端X, 斜視Y軸端Y)
        g4.DrawString("YⅡ", fnt3, Brushes.Black, 斜視Y軸端X, 斜視Y軸端Y)

        g4.DrawLine(Pens.Black, 斜視原点X, 斜視原点Y, 斜視Z軸端X, 斜視Z軸端Y)
        g4.DrawString("ZⅡ,S2", fnt3, Brushes.Black, 斜視Z軸端X + 設定モジュール, 斜視Z軸端Y)

        ' S1 runs from the X axis end to that end plus the Y axis vector. This closes the far side
        ' of the parallelogram spanned by the X and Y axes.
        g4.DrawLine(Pens.Black, 斜視S1始点X, 斜視S1始点Y, 斜視S1終点X, 斜視S1終点Y)
        g4.DrawString("S1", fnt3, Brushes.Black, 斜視S1終点X, 斜視S1終点Y)

        目盛位置 = 2 * 設定モジュール

        目盛間隔 = 50 * 中心間距離 / (拡大率 * 基準線長さ * 設定補正係数距離)

        目盛値 = 50 / (拡大率 * 基準線長さ * 設定補正係数距離)

        abc = 100

        目盛値 = 目盛値 * abc

        目盛整数 = Int(目盛値)
        If 目盛値 - 目盛整数 > 0.5 Then

            目盛整数 = 目盛整数 + 1
        End If

        目盛値 = 目盛整数 / abc
        'マス目
        g4.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔, 目盛位置)
        g4.DrawLine(Pens.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g4.DrawLine(Pens.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g4.DrawLine(Pens.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置)
        g4.DrawString(0, fnt3, Brushes.Black, 目盛位置, 目盛位置)
        g4.DrawString(1 * 目盛値, fnt3, Brushes.Black, 1 * 目盛間隔 + 目盛位置, 目盛位置)
        g4.DrawString(2 * 目盛値, fnt3, Brushes.Black, 2 * 目盛間隔 + 目盛位置, 目盛位置)
        g4.DrawString(3 * 目盛値, fnt3, Brushes.Black, 3 * 目盛間隔 + 目盛位置, 目盛位置)


        g4.DrawLine(Pens.Black, 目盛位置, 目盛位置, 目盛位置, 目盛位置 + 3 * 目盛間隔)
        g4.DrawLine(Pens.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g4.DrawLine(Pens.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g4.DrawLine(Pens.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置, 2 * 目盛位置, 3 * 目盛間隔 + 目盛位置)

        g4.DrawString(0, fnt3, Brushes.Black, 目盛位置, 目盛位置)
        g4.DrawString(1 * 目盛値, fnt3, Brushes.Black, 目盛位置, 1 * 目盛間隔 + 目盛位置)
        g4.DrawString(2 * 目盛値, fnt3, Brushes.Black, 目盛位置, 2 * 目盛間隔 + 目盛位置)
        g4.DrawString(3 * 目盛値, fnt3, Brushes.Black, 目盛位置, 3 * 目盛間隔 + 目盛位置)

        ' The last Graphics and font are released here.
        g4.Dispose()

        fnt3.Dispose()

        中心間距離 = 中心間距離 / 拡大率

    End Sub


End Class
