' Two methods on this form turn numbers read from other forms' Instance objects into packed Double
' arrays that callers read back by fixed slot. The inputs are analysis settings, gear settings,
' the design-result array, some text boxes and some radio buttons. ComputeContactGeometry builds a
' 3D line from a base point and a direction vector and intersects it with circles, both in its own
' frame and in a second frame that is mirrored, shifted and rotated. From those intersections it
' keeps one point B and one point D, then derives distances to a fixed point C, a ratio, centred
' spans, sign-adjusted quantities and angles. ComputeContactGeometry calls 歯面諸元 partway through,
' so the radio-button changes and design-result fetches inside 歯面諸元 happen during that call. Both
' methods depend on fixed slot positions in the arrays they read and return, so a slot change in a
' producer or a consumer has to be mirrored here.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every input is read again from the other forms on each call. TextBox2 of 設計基本諸元設計 is always
    ''' parsed with CDbl, and TextBox4, 7, 25 and 37 of 設計諸元設計 are parsed when RadioButton21 is
    ''' unchecked. Non-numeric text in any of these throws InvalidCastException, and no array is
    ''' returned.
    ''' </summary>
    Public Function ComputeContactGeometry() As Double()
        Dim pi As Double = 3.14159265358979 '円周率
        Dim count_モジュール初期値 As Double = 2

        ' Only slot 5 of the analysis settings is used here; when it equals 5, it switches on the
        ' YF1/YF2 override near the end of the method.
        Dim data_Ｘ() As Double = New Double(60) {}
        data_Ｘ = ホーム.Instance.解析設定()
        Dim RN_計算係数_かみ合い率 As Double = data_Ｘ(5)

        Dim dgle_ねじれ角() As Double = New Double(60) {}
        ' Of the gear settings, only slot 11 (RN_ねじれ角正逆１, tested for 1 and 2) and slot 12
        ' (RN_歯数増減１, tested for -1 and 1) steer the calculation below. They flip the signs of the
        ' つまり quantities and choose between the 順変換 and 逆変換 angle forms.
        dgle_ねじれ角 = 設定歯車設定.Instance.歯車設定()
        Dim RN_かみあい率測定時の歯数1 As Double = dgle_ねじれ角(1)
        Dim RN_ねじれ角正逆１ As Double = dgle_ねじれ角(11)
        Dim RN_歯数増減１ As Double = dgle_ねじれ角(12)
        Dim コントロールパネル表示装置 As Double = dgle_ねじれ角(13)
        Dim 基礎円定義点番号１個目 As Double = dgle_ねじれ角(14)
        Dim RN_かみあい率測定時の歯数2 As Double = dgle_ねじれ角(21)
        Dim RN_ねじれ角正逆２ As Double = dgle_ねじれ角(22)
        Dim RN_歯数増減２ As Double = dgle_ねじれ角(23)
        Dim 基礎円定義点番号２個目 As Double = dgle_ねじれ角(24)

        Dim TH_mm() As Double = New Double(300) {}
        ' The array's length comes from ComputeGearDesignResults, not from the allocation above.
        ' It must reach index 268, the highest slot read here, or these reads throw
        ' IndexOutOfRangeException.
        TH_mm = 設計諸元設計.Instance.ComputeGearDesignResults()
        Dim count_歯丈h1_mmＢ As Double = TH_mm(11)
        Dim count_モジュールＢ As Double = TH_mm(1)
        Dim count_軸角度度Ｂ As Double = TH_mm(3)
        Dim count_歯直角圧力角度Ｂ As Double = TH_mm(4)
        Dim count_ねじれ角Ｂ As Double = TH_mm(12)
        Dim count_歯戻Ｂ As Double = TH_mm(13)
        Dim count_歯数Ｂ As Double = TH_mm(14)
        Dim count_歯幅1_mmＢ As Double = TH_mm(15)
        Dim count_基礎円Ｂ As Double = TH_mm(16)
        Dim count_節円Ｂ As Double = TH_mm(17)
        Dim count_歯先円Ｂ As Double = TH_mm(18)
        Dim count_歯底円Ｂ As Double = TH_mm(19)
        Dim count_歯厚Ｂ As Double = TH_mm(20)
        Dim FW_前方ねじれ角度_radian As Double = TH_mm(2)
        Dim RN_歯直角圧力角1 As Double = TH_mm(31)
        Dim RN_歯先R1_mm As Double = TH_mm(32)
        Dim RN_歯先丈1_mm As Double = TH_mm(33)
        Dim RN_歯元R1_mm As Double = TH_mm(34)
        Dim RN_歯先頂隙1_mm As Double = TH_mm(35)
        Dim RN_径方向隙間δ0_mm As Double = TH_mm(36)
        Dim RN_歯車枚数1 As Double = TH_mm(37)
        Dim RN_歯車長さ1_mm As Double = TH_mm(38)
        Dim RN_転位量1_mm As Double = TH_mm(41)
        Dim RN_噛合い歯幅1_mm As Double = TH_mm(42)
        Dim RN_有効かみ合い率xyz自動0手動1 As Double = TH_mm(43)
        Dim RN_有効かみあい率1 As Double = TH_mm(44)
        Dim RN_計算係数_かみ合い率1 As Double = TH_mm(45)
        Dim RN_計算係数_無効歯先 As Double = TH_mm(46)
        Dim RN_かみ合い率 As Double = TH_mm(39)
        Dim RN_かみ合い率1 As Double = TH_mm(40)
        Dim RN_試験設定_AX_cos1_角度degree As Double = TH_mm(52)
        Dim AX_cos1_A_1 As Double = TH_mm(53)
        Dim AX_cos1_B_1 As Double = TH_mm(54)
        Dim AX_cos1_C_1 As Double = TH_mm(55)
        Dim RN_試験設定_DX_cos2_角度degree As Double = TH_mm(58)
        Dim AX_cos2_D_1 As Double = TH_mm(59)
        Dim AX_cos2_E_1 As Double = TH_mm(60)
        Dim AX_cos2_F_1 As Double = TH_mm(61)
        Dim MM_図形伝達誤差極小角度degree As Double = TH_mm(62)
        Dim AX_cos1_図形伝達誤差範囲degree As Double = TH_mm(63)
        Dim AX_cos1_図形伝達誤差範囲degree反映 As Double = TH_mm(64)
        Dim AX_cos1_図形伝達誤差最大値degree As Double = TH_mm(65)
        Dim AX_cos1_図形伝達誤差最大角度degree As Double = TH_mm(66)
        Dim MM_XB_回転角度degree As Double = TH_mm(67)
        Dim MM_XB_DB_x方向ずれ1_mm As Double = TH_mm(68)
        Dim MM_XB_DB_y方向ずれ1_mm As Double = TH_mm(69)
        Dim MM_XB_ビームの長さxmm As Double = TH_mm(73)
        Dim AX_cos1_CB_cos1原点 As Double = TH_mm(71)
        Dim AX_cos2_ED_cos2原点 As Double = TH_mm(72)
        Dim AX_cos1_CB_cos1原点dgree As Double = TH_mm(56)
        Dim AX_cos2_ED_cos2原点dgree As Double = TH_mm(57)
        Dim MM_XB_開始位置1_degree As Double = TH_mm(77)
        Dim XB_歯先部開始位置degree As Double = TH_mm(78)
        Dim XB_歯先部C_x開始点x_mm As Double = TH_mm(79)
        Dim XB_歯先部C_y開始点y_mm As Double = TH_mm(80)
        Dim XB_歯先部C_z開始点z_mm As Double = TH_mm(81)
        Dim XB_歯底部開始位置degree As Double = TH_mm(82)
        Dim XB_歯底部G_x開始点x_mm As Double = TH_mm(83)
        Dim XB_歯底部G_y開始点y_mm As Double = TH_mm(84)
        Dim XB_歯底部G_z開始点z_mm As Double = TH_mm(85)
        Dim XB_ねじれ角ゼロ位置degree As Double = TH_mm(86)
        Dim XB_ねじれ角ゼロ_x開始点x_mm As Double = TH_mm(87)
        Dim XB_ねじれ角ゼロ_y開始点y_mm As Double = TH_mm(88)
        Dim XB_ねじれ角ゼロ_z開始点z_mm As Double = TH_mm(89)
        Dim XB_開始位置_射出点_dgree As Double = TH_mm(90)
        Dim XB_図形伝達誤差ゼロ_x開始点x_mm As Double = TH_mm(91)
        Dim XB_図形伝達誤差ゼロ_y開始点y_mm As Double = TH_mm(92)
        ' These reads replace the values first taken from slots 85 and 78 to 80, so from here on
        ' these locals hold slots 101 to 104.
        XB_歯底部G_z開始点z_mm = TH_mm(101)
        XB_歯先部開始位置degree = TH_mm(102)
        XB_歯先部C_x開始点x_mm = TH_mm(103)
        XB_歯先部C_y開始点y_mm = TH_mm(104)
        Dim MM_XB_DB_距離1 As Double = TH_mm(105)
        Dim XB_垂直方向布目の数 As Double = TH_mm(106)
        Dim XB_前方モジュールm_mm As Double = TH_mm(107)
        Dim count_歯直角圧力角度度C1_degree As Double = TH_mm(108)
        Dim count_モジュールC_mm As Double = TH_mm(109)
        Dim count_歯丈h1_mmＣ As Double = TH_mm(110)
        ' RN_歯先丈1_mm and RN_歯元R1_mm now hold slots 111 and 112. These are the values later used
        ' for 半径1, XB_筒歯車外径1 and XB_筒歯車幅1x, not slots 33 and 34.
        RN_歯先丈1_mm = TH_mm(111)
        RN_歯元R1_mm = TH_mm(112)
        Dim C0歯先部の直径mmC As Double = TH_mm(113)
        Dim C0cosa1_歯先部修整最大角度degree As Double = TH_mm(115)
        Dim C0cosa1_歯先面AABB線走行角度degree As Double = TH_mm(116)
        Dim C0_歯数 As Double = TH_mm(117)
        Dim 予備118 As Double = TH_mm(118)
        Dim 予備119 As Double = TH_mm(119)
        Dim 予備120 As Double = TH_mm(120)
        Dim 予備121 As Double = TH_mm(121)
        Dim 予備122 As Double = TH_mm(122)
        Dim 予備123 As Double = TH_mm(123)
        Dim 予備124 As Double = TH_mm(124)
        Dim 予備125 As Double = TH_mm(125)
        Dim 予備126 As Double = TH_mm(126)
        Dim 予備127 As Double = TH_mm(127)
        Dim 予備128 As Double = TH_mm(128)
        Dim 予備129 As Double = TH_mm(129)
        Dim 予備130 As Double = TH_mm(130)
        Dim 予備131 As Double = TH_mm(131)
        Dim 予備132 As Double = TH_mm(132)
        Dim 予備133 As Double = TH_mm(123)
        Dim 予備134 As Double = TH_mm(134)
        Dim 予備135 As Double = TH_mm(135)
        Dim 予備136 As Double = TH_mm(136)
        Dim 予備137 As Double = TH_mm(137)
        Dim 予備138 As Double = TH_mm(138)
        Dim 予備139 As Double = TH_mm(139)
        Dim 予備140 As Double = TH_mm(140)
        Dim 予備141 As Double = TH_mm(141)
        Dim 予備142 As Double = TH_mm(142)
        Dim 予備143 As Double = TH_mm(143)
        Dim 予備144 As Double = TH_mm(144)
        予備133 = TH_mm(145)
        予備134 = TH_mm(146)
        予備135 = TH_mm(147)
        Dim 予備148 As Double = TH_mm(148)
        Dim 予備149 As Double = TH_mm(149)
        予備144 = TH_mm(150)
        予備131 = TH_mm(151)
        予備132 = TH_mm(152)
        予備140 = TH_mm(153)
        Dim 予備154 As Double = TH_mm(154)
        Dim 予備155 As Double = TH_mm(155)
        予備155 = TH_mm(156)
        予備140 = TH_mm(157)
        予備135 = TH_mm(158)
        予備135 = TH_mm(159)
        予備148 = TH_mm(160)
        予備140 = TH_mm(161)
        予備154 = TH_mm(162)
        Dim 予備204 As Double = TH_mm(204)
        Dim 予備205 As Double = TH_mm(205)
        Dim 予備206 As Double = TH_mm(206)
        XB_ねじれ角ゼロ_z開始点z_mm = TH_mm(207)
        XB_歯底部開始位置degree = TH_mm(208)
        XB_歯底部G_x開始点x_mm = TH_mm(209)
        XB_歯底部G_y開始点y_mm = TH_mm(210)
        Dim 予備211 As Double = TH_mm(211)
        Dim 予備212 As Double = TH_mm(212)
        Dim 予備213 As Double = TH_mm(213)
        Dim 予備214 As Double = TH_mm(214)
        Dim 予備215 As Double = TH_mm(215)
        Dim 予備216 As Double = TH_mm(216)
        ' RN_歯先頂隙1_mm now holds slot 217, and that is the value added into 半径2 when RadioButton21
        ' is checked.
        RN_歯先頂隙1_mm = TH_mm(217)
        RN_径方向隙間δ0_mm = TH_mm(218)
        Dim 予備219 As Double = TH_mm(219)
        Dim 予備220 As Double = TH_mm(220)
        Dim 予備221 As Double = TH_mm(221)
        Dim 予備222 As Double = TH_mm(222)
        Dim 予備223 As Double = TH_mm(223)
        Dim 予備224 As Double = TH_mm(224)
        Dim 予備225 As Double = TH_mm(225)
        Dim 予備226 As Double = TH_mm(226)
        Dim 予備227 As Double = TH_mm(227)
        Dim 予備228 As Double = TH_mm(228)
        Dim 予備229 As Double = TH_mm(229)
        Dim 予備230 As Double = TH_mm(230)
        Dim 予備231 As Double = TH_mm(231)
        Dim 予備232 As Double = TH_mm(232)
        Dim 予備233 As Double = TH_mm(233)
        Dim 予備234 As Double = TH_mm(234)
        Dim 予備235 As Double = TH_mm(235)
        Dim 予備236 As Double = TH_mm(236)
        Dim 予備237 As Double = TH_mm(237)
        Dim 予備238 As Double = TH_mm(238)
        Dim 予備239 As Double = TH_mm(239)
        Dim 予備240 As Double = TH_mm(240)
        Dim 予備241 As Double = TH_mm(241)
        Dim 予備242 As Double = TH_mm(242)
        Dim 予備243 As Double = TH_mm(243)
        Dim 予備244 As Double = TH_mm(244)
        Dim 予備245 As Double = TH_mm(245)
        Dim 予備246 As Double = TH_mm(246)
        Dim 予備247 As Double = TH_mm(247)
        Dim 予備248 As Double = TH_mm(248)
        Dim 予備249 As Double = TH_mm(249)
        Dim 予備250 As Double = TH_mm(250)
        予備239 = TH_mm(251)
        予備240 = TH_mm(252)
        予備241 = TH_mm(253)
        Dim 予備254 As Double = TH_mm(254)
        Dim 予備255 As Double = TH_mm(255)
        予備250 = TH_mm(256)
        予備237 = TH_mm(257)
        予備238 = TH_mm(258)
        予備246 = TH_mm(259)
        Dim 予備260 As Double = TH_mm(260)
        Dim 予備261 As Double = TH_mm(261)
        予備261 = TH_mm(262)
        予備246 = TH_mm(263)
        予備241 = TH_mm(264)
        予備241 = TH_mm(265)
        予備254 = TH_mm(266)
        予備246 = TH_mm(267)
        予備260 = TH_mm(268)

        Dim 入力4 As Double
        ' Of the surface specs, slot 2 (歯面角Ｂ_radian), slot 3 (基礎円半径Ｂ) and slot 4 (傾斜角Ｂ_radian)
        ' feed the geometry below. Slots up to 8 are read, so the returned array must reach index
        ' 8.
        Dim 歯面値Ｂ() As Double = New Double(45) {}
        歯面値Ｂ = Instance.GetToothSurfaceSpecs()
        Dim 歯面値() As Double
        Dim 歯面値Ｂ1 As Double = 歯面値Ｂ(1)
        Dim 歯面角Ｂ_radian As Double = 歯面値Ｂ(2)
        Dim 基礎円半径Ｂ As Double = 歯面値Ｂ(3)
        Dim 傾斜角Ｂ_radian As Double = 歯面値Ｂ(4)
        Dim 歯面値Ｂ5 As Double = 歯面値Ｂ(5)
        Dim 歯面値Ｂ6 As Double = 歯面値Ｂ(6)
        Dim 歯面値Ｂ7 As Double = 歯面値Ｂ(7)
        Dim 歯面値Ｂ8 As Double = 歯面値Ｂ(8)

        ' This is the base point b of the parametric line P(t) = b + t·d. The direction d has the
        ' three bracketed expressions repeated in the formulas below as components, each a test
        ' value minus another value divided by tan(FW_前方ねじれ角度_radian). An FW_前方ねじれ角度_radian of
        ' zero therefore makes those components infinite or NaN.
        Dim 基点_x As Double = RN_試験設定_DX_cos2_角度degree * AX_cos1_CB_cos1原点
        Dim 基点_y As Double = AX_cos2_D_1 * AX_cos1_CB_cos1原点
        Dim 基点_z As Double = AX_cos2_E_1 * AX_cos1_CB_cos1原点 + count_歯戻Ｂ
        Dim 半径1 As Double = 基礎円半径Ｂ

        ' Substituting P(t) into the cylinder x² + y² = 半径1² around the z axis gives A1·t² + B1·t
        ' + C1 = 0, with A1 = dx² + dy², B1 = 2(dx·bx + dy·by) and C1 = bx² + by² − 半径1². Only the
        ' x and y components take part in this equation.
        Dim 係数A1 As Double = (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) ^ 2 + (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) ^ 2
        Dim 係数B1 As Double = 2 * (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) * 基点_x + 2 * (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * 基点_y
        Dim 係数C1 As Double = 基点_x ^ 2 + 基点_y ^ 2 - 半径1 ^ 2
        ' The parabola's vertex, −B1/(2·A1), is the parameter at which the line passes closest to
        ' the z axis, so C1 does not enter here. For bx = 5, by = 0, dx = −1 and dy = 0, this
        ' gives A1 = 1, B1 = −10 and t = 5, which is the point x = 0. A line parallel to z makes
        ' A1 zero, and the division then yields NaN or infinity.
        Dim 媒介変数1 As Double = -係数B1 / (2 * 係数A1)
        Dim 交点1_x As Double = (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数1 + 基点_x
        Dim 交点1_y As Double = (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数1 + 基点_y
        Dim 交点1_z As Double = (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数1 + 基点_z
        ' This maps a point into the second frame. X2 is x mirrored and shifted by count_歯丈h1_mmＢ.
        ' Y2 and Z2 are −y·cos a + z·sin a and y·sin a + z·cos a, with a = count_モジュールＢ taken as
        ' radians by Math.Cos and Math.Sin.
        Dim 交点1_X2 As Double = -交点1_x + count_歯丈h1_mmＢ
        Dim 交点1_Y2 As Double = -交点1_y * Math.Cos(count_モジュールＢ) + 交点1_z * Math.Sin(count_モジュールＢ)
        Dim 交点1_Z2 As Double = 交点1_y * Math.Sin(count_モジュールＢ) + 交点1_z * Math.Cos(count_モジュールＢ)
        ' The direction vector goes through the same mirror and rotation but without the shift. A
        ' point on the line in the second frame is therefore the transformed base point plus t
        ' times this vector.
        Dim 方向_X2 As Double = -(RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian))
        Dim 方向_Y2 As Double = -(AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Cos(count_モジュールＢ) + (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Sin(count_モジュールＢ)
        Dim 方向_Z2 As Double = (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Sin(count_モジュールＢ) + (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Cos(count_モジュールＢ)

        Dim 入力7 As Double
        Dim 入力37 As Double
        Dim 半径2 As Double
        ' 半径2 comes from the design values when RadioButton21 is checked. Otherwise it is TextBox7
        ' plus TextBox37 of the design form, parsed by CDbl with the current culture; non-numeric
        ' text throws InvalidCastException and aborts the whole method.
        If (設定表示設定.Instance.RadioButton21.Checked) Then
            半径2 = count_歯丈h1_mmＢ - Math.Sqrt(count_節円Ｂ ^ 2 + count_歯先円Ｂ ^ 2) + RN_歯先頂隙1_mm
        Else
            入力7 = CDbl(設計諸元設計.Instance.TextBox7.Text)
            入力37 = CDbl(設計諸元設計.Instance.TextBox37.Text)
            半径2 = 入力7 + 入力37
        End If

        ' This is the circle X2² + Y2² = 半径2² around the second frame's Z2 axis. The bracketed
        ' terms are the base point's X2 and Y2, count_歯丈h1_mmＢ − bx and −by·cos a + bz·sin a, so
        ' A2, B2 and C2 follow the same pattern as A1, B1 and C1.
        Dim 係数A2 As Double = 方向_X2 ^ 2 + 方向_Y2 ^ 2
        Dim 係数B2 As Double = 2 * 方向_X2 * (count_歯丈h1_mmＢ - 基点_x) + 2 * 方向_Y2 * (-基点_y * Math.Cos(count_モジュールＢ) + 基点_z * Math.Sin(count_モジュールＢ))
        Dim 係数C2 As Double = (count_歯丈h1_mmＢ - 基点_x) ^ 2 + (-基点_y * Math.Cos(count_モジュールＢ) + 基点_z * Math.Sin(count_モジュールＢ)) ^ 2 - 半径2 ^ 2
        ' This takes the minus root, which is the smaller one when A2 is positive. If the line
        ' misses the circle, the discriminant is negative, Math.Sqrt returns NaN, and every
        ' coordinate of 交点2 becomes NaN.
        Dim 媒介変数2 As Double = (-係数B2 - Math.Sqrt(係数B2 ^ 2 - 4 * 係数A2 * 係数C2)) / (2 * 係数A2)
        Dim 交点2_x As Double = (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数2 + 基点_x
        Dim 交点2_y As Double = (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数2 + 基点_y
        Dim 交点2_z As Double = (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数2 + 基点_z
        Dim 交点2_X2 As Double = -交点2_x + count_歯丈h1_mmＢ
        Dim 交点2_Y2 As Double = -交点2_y * Math.Cos(count_モジュールＢ) + 交点2_z * Math.Sin(count_モジュールＢ)
        Dim 交点2_Z2 As Double = 交点2_y * Math.Sin(count_モジュールＢ) + 交点2_z * Math.Cos(count_モジュールＢ)

        Dim B点_x As Double
        Dim B点_y As Double
        Dim B点_z As Double
        Dim B点_X2 As Double
        Dim B点_Y2 As Double
        Dim B点_Z2 As Double
        ' B is whichever of 交点1 and 交点2 has the larger x, and a tie goes to 交点2; for example, x
        ' values of 3 and 5 select 交点2. If either x is NaN, neither test is true, and every B
        ' coordinate keeps its default of 0.
        If (交点1_x <= 交点2_x) Then
            B点_x = 交点2_x
            B点_y = 交点2_y
            B点_z = 交点2_z
            B点_X2 = 交点2_X2
            B点_Y2 = 交点2_Y2
            B点_Z2 = 交点2_Z2
        End If
        If (交点2_x < 交点1_x) Then
            B点_x = 交点1_x
            B点_y = 交点1_y
            B点_z = 交点1_z
            B点_X2 = 交点1_X2
            B点_Y2 = 交点1_Y2
            B点_Z2 = 交点1_Z2
        End If

        Dim 入力25 As Double
        ' 半径1 is reassigned for the second pair of intersections. It comes from the design values
        ' when RadioButton21 is checked, otherwise from TextBox4 − TextBox7 + TextBox25, with the
        ' same CDbl parsing rules as above.
        If (設定表示設定.Instance.RadioButton21.Checked) Then
            半径1 = Math.Sqrt(count_節円Ｂ ^ 2 + count_歯先円Ｂ ^ 2) + RN_歯先丈1_mm
        Else
            入力4 = CDbl(設計諸元設計.Instance.TextBox4.Text)
            入力7 = CDbl(設計諸元設計.Instance.TextBox7.Text)
            入力25 = CDbl(設計諸元設計.Instance.TextBox25.Text)
            半径1 = 入力4 - 入力7 + 入力25
        End If

        係数A1 = (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) ^ 2 + (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) ^ 2
        係数B1 = 2 * (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) * 基点_x + 2 * (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * 基点_y
        係数C1 = 基点_x ^ 2 + 基点_y ^ 2 - 半径1 ^ 2
        ' A1 and B1 are recomputed from unchanged inputs, so only C1 differs, through the new 半径1.
        ' The plus root is the larger root when A1 is positive, which is the farther crossing
        ' along d.
        Dim 媒介変数3 As Double = (-係数B1 + Math.Sqrt(係数B1 ^ 2 - 4 * 係数A1 * 係数C1)) / (2 * 係数A1)
        Dim 交点3_x As Double = (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数3 + 基点_x
        Dim 交点3_y As Double = (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数3 + 基点_y
        Dim 交点3_z As Double = (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数3 + 基点_z
        Dim 交点3_X2 As Double = -交点3_x + count_歯丈h1_mmＢ
        Dim 交点3_Y2 As Double = -交点3_y * Math.Cos(count_モジュールＢ) + 交点3_z * Math.Sin(count_モジュールＢ)
        Dim 交点3_Z2 As Double = 交点3_y * Math.Sin(count_モジュールＢ) + 交点3_z * Math.Cos(count_モジュールＢ)
        方向_X2 = -(RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian))
        方向_Y2 = -(AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Cos(count_モジュールＢ) + (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Sin(count_モジュールＢ)
        方向_Z2 = (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Sin(count_モジュールＢ) + (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * Math.Cos(count_モジュールＢ)

        歯面値 = New Double(45) {}
        歯面値 = Instance.歯面諸元()
        ' Slot 3 of 歯面諸元's result is its count_基礎円半径, which becomes 半径2 for the fourth point.
        ' Calling 歯面諸元 here also runs its radio-button changes and its two design-result fetches.
        Dim 歯面値3 As Double = 歯面値(3)
        半径2 = 歯面値3

        係数A2 = 方向_X2 ^ 2 + 方向_Y2 ^ 2
        係数B2 = 2 * 方向_X2 * (count_歯丈h1_mmＢ - 基点_x) + 2 * 方向_Y2 * (-基点_y * Math.Cos(count_モジュールＢ) + 基点_z * Math.Sin(count_モジュールＢ))
        係数C2 = (count_歯丈h1_mmＢ - 基点_x) ^ 2 + (-基点_y * Math.Cos(count_モジュールＢ) + 基点_z * Math.Sin(count_モジュールＢ)) ^ 2 - 半径2 ^ 2
        ' As with 交点1, the vertex −B2/(2·A2) gives the point where the line passes closest to the
        ' second frame's Z2 axis in the X2–Y2 plane.
        Dim 媒介変数4 As Double = -係数B2 / (2 * 係数A2)
        Dim 交点4_x As Double = (RN_試験設定_DX_cos2_角度degree - AX_cos2_F_1 / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数4 + 基点_x
        Dim 交点4_y As Double = (AX_cos2_D_1 - MM_図形伝達誤差極小角度degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数4 + 基点_y
        Dim 交点4_z As Double = (AX_cos2_E_1 - AX_cos1_図形伝達誤差範囲degree / Math.Tan(FW_前方ねじれ角度_radian)) * 媒介変数4 + 基点_z
        Dim 交点4_X2 As Double = -交点4_x + count_歯丈h1_mmＢ
        Dim 交点4_Y2 As Double = -交点4_y * Math.Cos(count_モジュールＢ) + 交点4_z * Math.Sin(count_モジュールＢ)
        Dim 交点4_Z2 As Double = 交点4_y * Math.Sin(count_モジュールＢ) + 交点4_z * Math.Cos(count_モジュールＢ)

        Dim D点_x As Double
        Dim D点_y As Double
        Dim D点_z As Double
        Dim D点_X2 As Double
        Dim D点_Y2 As Double
        Dim D点_Z2 As Double
        ' D is whichever of 交点3 and 交点4 has the smaller x, and a tie goes to 交点3; this mirrors the
        ' rule for B. A NaN x in either point leaves every D coordinate at 0.
        If (交点4_x < 交点3_x) Then
            D点_x = 交点4_x
            D点_y = 交点4_y
            D点_z = 交点4_z
            D点_X2 = 交点4_X2
            D点_Y2 = 交点4_Y2
            D点_Z2 = 交点4_Z2
        End If
        If (交点3_x <= 交点4_x) Then
            D点_x = 交点3_x
            D点_y = 交点3_y
            D点_z = 交点3_z
            D点_X2 = 交点3_X2
            D点_Y2 = 交点3_Y2
            D点_Z2 = 交点3_Z2
        End If

        Dim BL_cb_gle_前方基礎円ねじれ角 As Double = count_歯厚Ｂ
        Dim BL_ce_tre_前方ねじれ角Ｂ As Double = BL_cb_gle_前方基礎円ねじれ角 * pi
        Dim FW_前方ねじれ角度_退避 As Double = FW_前方ねじれ角度_radian
        ' ABC_速度1ｄ becomes |count_歯厚Ｂ·π·cos(angle)|, where the angle is TextBox2 of 設計基本諸元設計, read
        ' in degrees and converted to radians. The saved FW_前方ねじれ角度_radian is put back afterwards.
        ' For count_歯厚Ｂ = 2 and TextBox2 = 60, the result is |2·π·0.5| ≈ 3.1416.
        FW_前方ねじれ角度_radian = CDbl(設計基本諸元設計.Instance.TextBox2.Text)
        FW_前方ねじれ角度_radian = pi * FW_前方ねじれ角度_radian / 180 ' degree-radian
        Dim ABC_速度1ｄ As Double
        ABC_速度1ｄ = BL_ce_tre_前方ねじれ角Ｂ * Math.Cos(FW_前方ねじれ角度_radian)
        ABC_速度1ｄ = Math.Abs(ABC_速度1ｄ)
        FW_前方ねじれ角度_radian = FW_前方ねじれ角度_退避

        Dim BC_距離ｖ As Double
        Dim CD_距離ｖ As Double
        Dim BD_距離ｖ As Double
        Dim AX_cos1_BC_cos1_ratio As Double
        Dim count_歯幅 As Double

        ' Point C is the triple (count_節円Ｂ, count_歯先円Ｂ, count_歯底円Ｂ) from slots 17 to 19, used as
        ' coordinates. BC, CD and BD are plain 3D Euclidean distances between B, C and D.
        BC_距離ｖ = System.Math.Sqrt((count_節円Ｂ - B点_x) ^ 2 + (count_歯先円Ｂ - B点_y) ^ 2 + (count_歯底円Ｂ - B点_z) ^ 2)
        CD_距離ｖ = System.Math.Sqrt((D点_x - count_節円Ｂ) ^ 2 + (D点_y - count_歯先円Ｂ) ^ 2 + (D点_z - count_歯底円Ｂ) ^ 2)
        BD_距離ｖ = System.Math.Sqrt((D点_x - B点_x) ^ 2 + (D点_y - B点_y) ^ 2 + (D点_z - B点_z) ^ 2)
        ' This is the B–D distance divided by ABC_速度1ｄ, and it is returned in slot 29. A zero
        ' count_歯厚Ｂ makes ABC_速度1ｄ zero, which gives infinity or NaN here and in each later
        ' division by ABC_速度1ｄ.
        AX_cos1_BC_cos1_ratio = BD_距離ｖ / ABC_速度1ｄ
        count_歯幅 = RN_歯直角圧力角1

        Dim iRN_ビームの長さy1_mm As Double
        ' The width from slot 31 is split symmetrically about zero. A value of 10 gives edges of
        ' −5 and +5, which the scaling and cosq steps below use.
        iRN_ビームの長さy1_mm = -count_歯幅 / 2

        Dim iRN_ビームの長さz1_mm As Double
        iRN_ビームの長さz1_mm = count_歯幅 / 2

        Dim z_B As Double = B点_z
        Dim z_D As Double = D点_z

        Dim iRN_ビームの長さ全幅1 As Double
        ' The full width is twice the larger of |z_B| and |z_D|; for example, z_B = −4 and z_D = 6
        ' give 12. It is returned in slot 30.
        If (Math.Abs(z_D) > Math.Abs(z_B)) Then
            iRN_ビームの長さ全幅1 = 2 * Math.Abs(z_D)
        Else
            iRN_ビームの長さ全幅1 = 2 * Math.Abs(z_B)
        End If

        Dim iRN_ビームの長さy1_かみ合い率1 As Double
        iRN_ビームの長さy1_かみ合い率1 = ABC_速度1ｄ * (z_D - z_B) / BD_距離ｖ

        Dim iRN_ビームの長さz1 As Double
        iRN_ビームの長さz1 = -(iRN_ビームの長さy1_かみ合い率1 / 2)

        Dim iRN_ビームの長さx1 As Double
        iRN_ビームの長さx1 = iRN_ビームの長さy1_かみ合い率1 / 2

        Dim iRN_ビームの長さX1_BD_距離1 As Double
        If (Math.Abs(iRN_ビームの長さx1) > Math.Abs(iRN_ビームの長さz1)) Then
            iRN_ビームの長さX1_BD_距離1 = 2 * Math.Abs(iRN_ビームの長さx1)
        Else
            iRN_ビームの長さX1_BD_距離1 = 2 * Math.Abs(iRN_ビームの長さz1)
        End If

        If (AX_cos1_BC_cos1_ratio < 1) Then
            iRN_ビームの長さX1_BD_距離1 = iRN_ビームの長さ全幅1
        End If

        ' The span ABC_速度1ｄ·(z_D − z_B)/BD_距離ｖ is centred on the midpoint of z_B and z_D, and
        ' X1_BD_距離1 becomes twice whichever end lies farther from zero. With ABC = 10, z_B = −4,
        ' z_D = 6 and BD = 20, the span is 5, the midpoint is 1 and the ends are −1.5 and 3.5, so
        ' 7 goes to slot 31. Both branches below assign, so slot 31 always comes from this centred
        ' span.
        iRN_ビームの長さy1_かみ合い率1 = ABC_速度1ｄ * (z_D - z_B) / BD_距離ｖ
        iRN_ビームの長さz1 = -(iRN_ビームの長さy1_かみ合い率1 / 2) + (z_D + z_B) / 2
        iRN_ビームの長さx1 = iRN_ビームの長さy1_かみ合い率1 / 2 + (z_D + z_B) / 2

        If (Math.Abs(iRN_ビームの長さx1) > Math.Abs(iRN_ビームの長さz1)) Then
            iRN_ビームの長さX1_BD_距離1 = 2 * Math.Abs(iRN_ビームの長さx1)
        Else
            iRN_ビームの長さX1_BD_距離1 = 2 * Math.Abs(iRN_ビームの長さz1)
        End If

        ' Each つまり quantity is 2π times a distance divided by count_軸角度度Ｂ·ABC_速度1ｄ. BC gives the
        ' first, which is negated, CD gives the second and BD the third. For BC = 3, count_軸角度度Ｂ =
        ' 2π and ABC = 1.5, the first is −2.
        Dim iRN_ビームの長さx_1_つまり As Double = -(2 * pi * BC_距離ｖ) / (count_軸角度度Ｂ * ABC_速度1ｄ)

        ' An RN_歯数増減１ of −1 negates the first and second つまり quantities. An RN_ねじれ角正逆１ of 2
        ' negates both again further down, so the two settings together leave the original signs.
        ' The third quantity is never sign-adjusted.
        If (RN_歯数増減１ = -1) Then
            iRN_ビームの長さx_1_つまり = -(iRN_ビームの長さx_1_つまり)
        End If

        Dim iRN_ビームの長さZ2_つまり As Double = 2 * pi * CD_距離ｖ / (count_軸角度度Ｂ * ABC_速度1ｄ)

        If (RN_歯数増減１ = -1) Then
            iRN_ビームの長さZ2_つまり = -iRN_ビームの長さZ2_つまり
        End If

        Dim iRN_ビームの長さZ3_つまり As Double = 2 * pi * BD_距離ｖ / (count_軸角度度Ｂ * ABC_速度1ｄ)

        If (RN_ねじれ角正逆１ = 2) Then
            iRN_ビームの長さx_1_つまり = -iRN_ビームの長さx_1_つまり
            iRN_ビームの長さZ2_つまり = -iRN_ビームの長さZ2_つまり
        End If

        ' When the −half edge lies closer to zero than z_B, the first quantity is scaled by the
        ' ratio of the edge's distance and z_B's distance from count_歯底円Ｂ. For example, an edge of
        ' −5, z_B = −8 and count_歯底円Ｂ = 0 give a factor of 5/8. The second quantity is scaled the
        ' same way, using the +half edge and z_D.
        If (Math.Abs(iRN_ビームの長さy1_mm) < Math.Abs(z_B)) Then
            iRN_ビームの長さx_1_つまり = iRN_ビームの長さx_1_つまり * Math.Abs((iRN_ビームの長さy1_mm - count_歯底円Ｂ) / (z_B - count_歯底円Ｂ))
        End If

        If (Math.Abs(iRN_ビームの長さz1_mm) < Math.Abs(z_D)) Then
            iRN_ビームの長さZ2_つまり = iRN_ビームの長さZ2_つまり * Math.Abs((iRN_ビームの長さz1_mm - count_歯底円Ｂ) / (z_D - count_歯底円Ｂ))
        End If

        ' These are the two edges' offsets from count_歯底円Ｂ divided by cos(傾斜角Ｂ_radian), and they
        ' are returned in slots 2 and 3.
        Dim XB_筒歯車JR_cosq1 As Double = (iRN_ビームの長さy1_mm - count_歯底円Ｂ) / Math.Cos(傾斜角Ｂ_radian)
        Dim XB_筒歯車JR_cosq2 As Double = (iRN_ビームの長さz1_mm - count_歯底円Ｂ) / Math.Cos(傾斜角Ｂ_radian)
        Dim XB_筒歯車半径1 As Double = 基礎円半径Ｂ
        ' The outer value sits RN_歯先丈1_mm above count_節円Ｂ and the width value sits RN_歯元R1_mm
        ' below it, using slots 111 and 112. As a result, count_節円Ｂ − XB_筒歯車幅1x in the branch
        ' below equals RN_歯元R1_mm.
        Dim XB_筒歯車外径1 As Double = count_節円Ｂ + RN_歯先丈1_mm * 1
        Dim XB_筒歯車幅1x As Double = count_節円Ｂ - RN_歯元R1_mm * 1
        ' This is the difference between the tangent lengths from a circle of radius XB_筒歯車半径1 to
        ' circles of radius XB_筒歯車外径1 and count_節円Ｂ. A radius of 8 with 17 and 10 gives 15 − 6 =
        ' 9. If either of the larger values falls below the radius, Math.Sqrt gets a negative
        ' argument and returns NaN.
        Dim XB_数量配置x1 As Double = System.Math.Sqrt(XB_筒歯車外径1 ^ 2 - XB_筒歯車半径1 ^ 2) - System.Math.Sqrt(count_節円Ｂ ^ 2 - XB_筒歯車半径1 ^ 2)
        Dim aP1 As Double = pi / 2 - 歯面角Ｂ_radian
        Dim XB_筒歯車JRD0x1 As Double
        ' aP1 is the complement of 歯面角Ｂ_radian. Both branches start from −RN_歯元R1_mm/sin aP1. When
        ' |XB_筒歯車幅1x| does not exceed |XB_筒歯車半径1·cos aP1|, the else branch also subtracts
        ' 2·(XB_筒歯車半径1·cos aP1 − XB_筒歯車幅1x)/sin aP1. A sin aP1 of zero makes both branches divide
        ' by zero.
        If Math.Abs(XB_筒歯車幅1x) > Math.Abs(XB_筒歯車半径1 * Math.Cos(aP1)) Then
            XB_筒歯車JRD0x1 = -(count_節円Ｂ - XB_筒歯車幅1x) / Math.Sin(aP1)
        Else
            XB_筒歯車JRD0x1 = -(count_節円Ｂ - XB_筒歯車幅1x) / Math.Sin(aP1) - 2 * (XB_筒歯車半径1 * Math.Cos(aP1) - XB_筒歯車幅1x) / Math.Sin(aP1)
        End If
        ' Both JRD0 offsets are negated and divided by sin(傾斜角Ｂ_radian), and they are returned in
        ' slots 1 and 28.
        Dim XB_筒歯車JRD0y1 As Double = -XB_数量配置x1 / Math.Sin(傾斜角Ｂ_radian)
        Dim XB_筒歯車JRD0z1 As Double = -XB_筒歯車JRD0x1 / Math.Sin(傾斜角Ｂ_radian)
        ' Each edge's offset from count_歯底円Ｂ is multiplied by tan(傾斜角Ｂ_radian); SUU1 uses the
        ' +half edge and SUUX the −half edge. Each is then added to either the tangent-length
        ' difference or the JRD0x1 offset, giving the four lengths that are converted to angles
        ' next.
        Dim XB_数量配置SUU1 As Double = (iRN_ビームの長さz1_mm - count_歯底円Ｂ) * Math.Tan(傾斜角Ｂ_radian)
        Dim XB_数量配置SUUX As Double = (iRN_ビームの長さy1_mm - count_歯底円Ｂ) * Math.Tan(傾斜角Ｂ_radian)
        Dim XB_筒歯車JRD0y2 As Double = XB_数量配置SUU1 + XB_数量配置x1
        Dim XB_筒歯車JRD0z2 As Double = XB_数量配置SUU1 + XB_筒歯車JRD0x1
        Dim XB_JRD0遷移1 As Double = XB_数量配置SUUX + XB_数量配置x1
        Dim XB_JRD0遷移2 As Double = XB_数量配置SUUX + XB_筒歯車JRD0x1
        ' Each length becomes an angle by dividing it by 基礎円半径Ｂ (arc length over radius) and
        ' subtracting the result from 歯面角Ｂ_radian. For example, a length of 2 on a radius of 8
        ' removes 0.25 rad.
        Dim IF順変換1 As Double = 歯面角Ｂ_radian - XB_筒歯車JRD0y2 / 基礎円半径Ｂ
        Dim IF逆変換1 As Double = 歯面角Ｂ_radian - XB_筒歯車JRD0z2 / 基礎円半径Ｂ
        Dim IF順変換1j As Double = 歯面角Ｂ_radian - XB_JRD0遷移1 / 基礎円半径Ｂ
        Dim IF逆変換1j As Double = 歯面角Ｂ_radian - XB_JRD0遷移2 / 基礎円半径Ｂ
        ' By default, YF1 is 順変換1 (the +half edge with the tangent difference) and YF2 is 逆変換1j
        ' (the −half edge with JRD0x1). They become 逆変換1 and 順変換1j only when RN_ねじれ角正逆１ is 1 with
        ' RN_歯数増減１ = −1, or 2 with 1. Every other combination keeps the defaults.
        Dim YF1 As Double = IF順変換1
        Dim YF2 As Double = IF逆変換1j
        If (RN_ねじれ角正逆１ = 1 And RN_歯数増減１ = -1) Then
            YF1 = IF逆変換1
            YF2 = IF順変換1j
        End If
        If (RN_ねじれ角正逆１ = 2 And RN_歯数増減１ = 1) Then
            YF1 = IF逆変換1
            YF2 = IF順変換1j
        End If

        XB_JRD0遷移1 = XB_数量配置SUUX + XB_数量配置x1
        XB_JRD0遷移2 = XB_数量配置SUUX + XB_筒歯車JRD0x1
        IF順変換1j = 歯面角Ｂ_radian - XB_JRD0遷移1 / 基礎円半径Ｂ
        IF逆変換1j = 歯面角Ｂ_radian - XB_JRD0遷移2 / 基礎円半径Ｂ
        ' YF3 to YF10 come from the same inputs and ignore the direction flags, so they hold the
        ' unswapped forms. YF3 and YF8 equal 順変換1j, YF4 and YF10 equal 逆変換1j, YF5 and YF7 equal
        ' 順変換1, and YF6 and YF9 equal 逆変換1.
        Dim YF3 As Double = IF順変換1j
        Dim YF4 As Double = IF逆変換1j
        XB_筒歯車JRD0y2 = XB_数量配置SUU1 + XB_数量配置x1
        XB_筒歯車JRD0z2 = XB_数量配置SUU1 + XB_筒歯車JRD0x1
        IF順変換1 = 歯面角Ｂ_radian - XB_筒歯車JRD0y2 / 基礎円半径Ｂ
        IF逆変換1 = 歯面角Ｂ_radian - XB_筒歯車JRD0z2 / 基礎円半径Ｂ
        Dim YF5 As Double = IF順変換1
        Dim YF6 As Double = IF逆変換1
        Dim YF7 As Double = IF順変換1
        Dim YF8 As Double = IF順変換1j
        Dim YF9 As Double = IF逆変換1
        Dim YF10 As Double = IF逆変換1j
        Dim つまり量1 As Double = iRN_ビームの長さx_1_つまり
        Dim つまり量2 As Double = iRN_ビームの長さZ2_つまり
        ' When analysis-setting slot 5 equals 5, YF1 moves 歯面角Ｂ_radian towards zero by |つまり量2| and
        ' YF2 moves it away from zero by |つまり量1|. For example, 歯面角 = −0.3, つまり量2 = 0.1 and つまり量1 =
        ' −0.05 give −0.2 and −0.35. A 歯面角Ｂ_radian of zero makes the sign factor 0/0, so both
        ' results are NaN.
        If (RN_計算係数_かみ合い率 = 5) Then
            YF1 = 歯面角Ｂ_radian - 歯面角Ｂ_radian / Math.Abs(歯面角Ｂ_radian) * Math.Abs(つまり量2)
            YF2 = 歯面角Ｂ_radian - -歯面角Ｂ_radian / Math.Abs(歯面角Ｂ_radian) * Math.Abs(つまり量1)
        End If

        ' The result slots are: 1 and 28 for the JRD0 y and z offsets, 2 and 3 for the cosq
        ' values, 4 and 5 for YF1 and YF2, 10 and 11 for the つまり quantities, 12 to 19 for YF3 to
        ' YF10, 29 for the BD ratio, 30 and 31 for the two widths, and 32 for 基礎円半径Ｂ. Every other
        ' slot of the 0–100 array stays 0.
        Dim 変数範囲() As Double = New Double(100) {}
        変数範囲(2) = XB_筒歯車JR_cosq1
        変数範囲(3) = XB_筒歯車JR_cosq2
        変数範囲(4) = YF1
        変数範囲(5) = YF2
        変数範囲(10) = つまり量1
        変数範囲(11) = つまり量2
        変数範囲(1) = XB_筒歯車JRD0y1
        変数範囲(28) = XB_筒歯車JRD0z1
        変数範囲(12) = YF3
        変数範囲(13) = YF4
        変数範囲(14) = YF5
        変数範囲(15) = YF6
        変数範囲(16) = YF7
        変数範囲(17) = YF8
        変数範囲(18) = YF9
        変数範囲(19) = YF10
        変数範囲(29) = AX_cos1_BC_cos1_ratio
        変数範囲(30) = iRN_ビームの長さ全幅1
        変数範囲(31) = iRN_ビームの長さX1_BD_距離1
        変数範囲(32) = 基礎円半径Ｂ
        Return 変数範囲
    End Function

    ''' <summary>
    ''' Builds a 16-slot array (0 to 15) whose slots 1 to 8 hold an angle, rotated coordinates, an
    ''' arcsine, a length and ratios; slots 0 and 9 to 15 stay 0. While it reads the design results,
    ''' it temporarily selects RadioButton20 and then re-selects RadioButton22 or RadioButton23, so
    ''' a call changes form state along the way.
    ''' </summary>
    Public Function 歯面諸元() As Double()
        '初期化
        Dim RN_マージ間違いを防ぐために0または排除 As Double

        '選択
        If 設定表示設定.Instance.RadioButton22.Checked Then
            ' Records whether RadioButton22 or RadioButton23 was selected before RadioButton20 is
            ' forced on, so that the same choice can be re-checked later in this method.
            RN_マージ間違いを防ぐために0または排除 = 1
        End If

        Dim RN_マージ間違いを防ぐために1または排除 As Double
        If 設定表示設定.Instance.RadioButton23.Checked Then
            RN_マージ間違いを防ぐために1または排除 = 1
        End If

        ' If either of the two is checked, RadioButton20 is forced on. Buttons that share its
        ' container are unchecked by Windows Forms, and CheckedChanged is raised for each button
        ' whose state changes.
        If 設定表示設定.Instance.RadioButton22.Checked Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton23.Checked Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        Dim pi As Double = 3.14159265358979
        Dim count_モジュール初期値 As Double = 2

        Dim data_Ｘ() As Double
        data_Ｘ = New Double(60) {}
        data_Ｘ = ホーム.Instance.解析設定()
        Dim RN_計算係数_かみ合い率 As Double = data_Ｘ(5)

        Dim dgle_ねじれ角Ｂ() As Double
        dgle_ねじれ角Ｂ = New Double(60) {}
        dgle_ねじれ角Ｂ = 設定歯車設定.Instance.歯車設定()
        Dim RN_かみあい率測定時の歯数1 As Double = dgle_ねじれ角Ｂ(1)
        Dim RN_ねじれ角正逆１ As Double = dgle_ねじれ角Ｂ(11)
        Dim RN_歯数増減１ As Double = dgle_ねじれ角Ｂ(12)
        Dim コントロールパネル表示装置 As Double = dgle_ねじれ角Ｂ(13)
        Dim 基礎円定義点番号１個目 As Double = dgle_ねじれ角Ｂ(14)
        Dim RN_かみあい率測定時の歯数2 As Double = dgle_ねじれ角Ｂ(21)
        Dim RN_ねじれ角正逆２ As Double = dgle_ねじれ角Ｂ(22)
        Dim RN_歯数増減２ As Double = dgle_ねじれ角Ｂ(23)
        Dim 基礎円定義点番号２個目 As Double = dgle_ねじれ角Ｂ(24)

        Dim TH_mm() As Double
        TH_mm = New Double(300) {}
        ' This fetch happens while RadioButton20 is forced on, and the returned array must reach
        ' index 268. Slots 17 to 19 are fetched again after the restore, and only those later
        ' values feed the final coordinate and slot 6.
        TH_mm = 設計諸元設計.Instance.諸元設計()
        Dim count_歯丈h1_mmＢ As Double = TH_mm(11)
        Dim count_モジュールＢ As Double = TH_mm(1)
        Dim count_軸角度度Ｂ As Double = TH_mm(3)
        Dim count_歯直角圧力角度Ｂ As Double = TH_mm(4)
        Dim count_ねじれ角Ｂ As Double = TH_mm(12)
        Dim count_歯戻Ｂ As Double = TH_mm(13)
        Dim count_歯数Ｂ As Double = TH_mm(14)
        Dim count_歯幅1_mmＢ As Double = TH_mm(15)
        Dim count_基礎円Ｂ As Double = TH_mm(16)
        Dim count_節円Ｂ As Double = TH_mm(17)
        Dim count_歯先円Ｂ As Double = TH_mm(18)
        Dim count_歯底円Ｂ As Double = TH_mm(19)
        Dim count_歯厚Ｂ As Double = TH_mm(20)
        Dim FW_前方ねじれ角度_radian As Double = TH_mm(2)
        Dim RN_歯直角圧力角1 As Double = TH_mm(31)
        Dim RN_歯先R1_mm As Double = TH_mm(32)
        Dim RN_歯先丈1_mm As Double = TH_mm(33)
        Dim RN_歯元R1_mm As Double = TH_mm(34)
        Dim RN_歯先頂隙1_mm As Double = TH_mm(35)
        Dim RN_径方向隙間δ0_mm As Double = TH_mm(36)
        Dim RN_歯車枚数1 As Double = TH_mm(37)
        Dim RN_歯車長さ1_mm As Double = TH_mm(38)
        Dim RN_転位量1_mm As Double = TH_mm(41)
        Dim RN_噛合い歯幅1_mm As Double = TH_mm(42)
        Dim RN_有効かみ合い率xyz自動0手動1 As Double = TH_mm(43)
        Dim RN_有効かみあい率1 As Double = TH_mm(44)
        Dim RN_計算係数_かみ合い率1 As Double = TH_mm(45)
        Dim RN_計算係数_無効歯先 As Double = TH_mm(46)
        Dim RN_かみ合い率 As Double = TH_mm(39)
        Dim RN_かみ合い率1 As Double = TH_mm(40)
        Dim RN_試験設定_AX_cos1_角度degree As Double = TH_mm(52)
        Dim AX_cos1_A_1 As Double = TH_mm(53)
        Dim AX_cos1_B_1 As Double = TH_mm(54)
        Dim AX_cos1_C_1 As Double = TH_mm(55)
        Dim RN_試験設定_DX_cos2_角度degree As Double = TH_mm(58)
        Dim AX_cos2_D_1 As Double = TH_mm(59)
        Dim AX_cos2_E_1 As Double = TH_mm(60)
        Dim AX_cos2_F_1 As Double = TH_mm(61)
        Dim MM_図形伝達誤差極小角度degree As Double = TH_mm(62)
        Dim AX_cos1_図形伝達誤差範囲degree As Double = TH_mm(63)
        Dim AX_cos1_図形伝達誤差範囲degree反映 As Double = TH_mm(64)
        Dim AX_cos1_図形伝達誤差最大値degree As Double = TH_mm(65)
        Dim AX_cos1_図形伝達誤差最大角度degree As Double = TH_mm(66)
        Dim MM_XB_回転角度degree As Double = TH_mm(67)
        Dim MM_XB_DB_x方向ずれ1_mm As Double = TH_mm(68)
        Dim MM_XB_DB_y方向ずれ1_mm As Double = TH_mm(69)
        Dim MM_XB_ビームの長さxmm As Double = TH_mm(73)
        Dim AX_cos1_CB_cos1原点 As Double = TH_mm(71)
        Dim AX_cos2_ED_cos2原点 As Double = TH_mm(72)
        Dim AX_cos1_CB_cos1原点dgree As Double = TH_mm(56)
        Dim AX_cos2_ED_cos2原点dgree As Double = TH_mm(57)
        Dim MM_XB_開始位置1_degree As Double = TH_mm(77)
        Dim XB_歯先部開始位置degree As Double = TH_mm(78)
        Dim XB_歯先部C_x開始点x_mm As Double = TH_mm(79)
        Dim XB_歯先部C_y開始点y_mm As Double = TH_mm(80)
        Dim XB_歯先部C_z開始点z_mm As Double = TH_mm(81)
        Dim XB_歯底部開始位置degree As Double = TH_mm(82)
        Dim XB_歯底部G_x開始点x_mm As Double = TH_mm(83)
        Dim XB_歯底部G_y開始点y_mm As Double = TH_mm(84)
        Dim XB_歯底部G_z開始点z_mm As Double = TH_mm(85)
        Dim XB_ねじれ角ゼロ位置degree As Double = TH_mm(86)
        Dim XB_ねじれ角ゼロ_x開始点x_mm As Double = TH_mm(87)
        Dim XB_ねじれ角ゼロ_y開始点y_mm As Double = TH_mm(88)
        Dim XB_ねじれ角ゼロ_z開始点z_mm As Double = TH_mm(89)
        Dim XB_開始位置_射出点_dgree As Double = TH_mm(90)
        Dim XB_図形伝達誤差ゼロ_x開始点x_mm As Double = TH_mm(91)
        Dim XB_図形伝達誤差ゼロ_y開始点y_mm As Double = TH_mm(92)
        XB_歯底部G_z開始点z_mm = TH_mm(101)
        XB_歯先部開始位置degree = TH_mm(102)
        XB_歯先部C_x開始点x_mm = TH_mm(103)
        XB_歯先部C_y開始点y_mm = TH_mm(104)
        Dim MM_XB_DB_距離1 As Double = TH_mm(105)
        Dim XB_垂直方向布目の数 As Double = TH_mm(106)
        Dim XB_前方モジュールm_mm As Double = TH_mm(107)
        Dim count_歯直角圧力角度度C1_degree As Double = TH_mm(108)
        Dim count_モジュールC_mm As Double = TH_mm(109)
        Dim count_歯丈h1_mmＣ As Double = TH_mm(110)
        RN_歯先丈1_mm = TH_mm(111)
        RN_歯元R1_mm = TH_mm(112)
        Dim C0歯先部の直径mmC As Double = TH_mm(113)
        Dim C0cosa1_歯先部修整最大角度degree As Double = TH_mm(115)
        Dim C0cosa1_歯先面AABB線走行角度degree As Double = TH_mm(116)
        Dim C0_歯数 As Double = TH_mm(117)
        Dim 予備118 As Double = TH_mm(118)
        Dim 予備119 As Double = TH_mm(119)
        Dim 予備120 As Double = TH_mm(120)
        Dim 予備121 As Double = TH_mm(121)
        Dim 予備122 As Double = TH_mm(122)
        Dim 予備123 As Double = TH_mm(123)
        Dim 予備124 As Double = TH_mm(124)
        Dim 予備125 As Double = TH_mm(125)
        Dim 予備126 As Double = TH_mm(126)
        Dim 予備127 As Double = TH_mm(127)
        Dim 予備128 As Double = TH_mm(128)
        Dim 予備129 As Double = TH_mm(129)
        Dim 予備130 As Double = TH_mm(130)
        Dim 予備131 As Double = TH_mm(131)
        Dim 予備132 As Double = TH_mm(132)
        Dim 予備133 As Double = TH_mm(123)
        Dim 予備134 As Double = TH_mm(134)
        Dim 予備135 As Double = TH_mm(135)
        Dim 予備136 As Double = TH_mm(136)
        Dim 予備137 As Double = TH_mm(137)
        Dim 予備138 As Double = TH_mm(138)
        Dim 予備139 As Double = TH_mm(139)
        Dim 予備140 As Double = TH_mm(140)
        Dim 予備141 As Double = TH_mm(141)
        Dim 予備142 As Double = TH_mm(142)
        Dim 予備143 As Double = TH_mm(143)
        Dim 予備144 As Double = TH_mm(144)
        予備133 = TH_mm(145)
        予備134 = TH_mm(146)
        予備135 = TH_mm(147)
        Dim 予備148 As Double = TH_mm(148)
        Dim 予備149 As Double = TH_mm(149)
        予備144 = TH_mm(150)
        予備131 = TH_mm(151)
        予備132 = TH_mm(152)
        予備140 = TH_mm(153)
        Dim 予備154 As Double = TH_mm(154)
        Dim 予備155 As Double = TH_mm(155)
        予備155 = TH_mm(156)
        予備140 = TH_mm(157)
        予備135 = TH_mm(158)
        予備135 = TH_mm(159)
        予備148 = TH_mm(160)
        予備140 = TH_mm(161)
        予備154 = TH_mm(162)
        Dim 予備204 As Double = TH_mm(204)
        Dim 予備205 As Double = TH_mm(205)
        Dim 予備206 As Double = TH_mm(206)
        XB_ねじれ角ゼロ_z開始点z_mm = TH_mm(207)
        XB_歯底部開始位置degree = TH_mm(208)
        XB_歯底部G_x開始点x_mm = TH_mm(209)
        XB_歯底部G_y開始点y_mm = TH_mm(210)
        Dim 予備211 As Double = TH_mm(211)
        Dim 予備212 As Double = TH_mm(212)
        Dim 予備213 As Double = TH_mm(213)
        Dim 予備214 As Double = TH_mm(214)
        Dim 予備215 As Double = TH_mm(215)
        Dim 予備216 As Double = TH_mm(216)
        RN_歯先頂隙1_mm = TH_mm(217)
        RN_径方向隙間δ0_mm = TH_mm(218)
        Dim 予備219 As Double = TH_mm(219)
        Dim 予備220 As Double = TH_mm(220)
        Dim 予備221 As Double = TH_mm(221)
        Dim 予備222 As Double = TH_mm(222)
        Dim 予備223 As Double = TH_mm(223)
        Dim 予備224 As Double = TH_mm(224)
        Dim 予備225 As Double = TH_mm(225)
        Dim 予備226 As Double = TH_mm(226)
        Dim 予備227 As Double = TH_mm(227)
        Dim 予備228 As Double = TH_mm(228)
        Dim 予備229 As Double = TH_mm(229)
        Dim 予備230 As Double = TH_mm(230)
        Dim 予備231 As Double = TH_mm(231)
        Dim 予備232 As Double = TH_mm(232)
        Dim 予備233 As Double = TH_mm(233)
        Dim 予備234 As Double = TH_mm(234)
        Dim 予備235 As Double = TH_mm(235)
        Dim 予備236 As Double = TH_mm(236)
        Dim 予備237 As Double = TH_mm(237)
        Dim 予備238 As Double = TH_mm(238)
        Dim 予備239 As Double = TH_mm(239)
        Dim 予備240 As Double = TH_mm(240)
        Dim 予備241 As Double = TH_mm(241)
        Dim 予備242 As Double = TH_mm(242)
        Dim 予備243 As Double = TH_mm(243)
        Dim 予備244 As Double = TH_mm(244)
        Dim 予備245 As Double = TH_mm(245)
        Dim 予備246 As Double = TH_mm(246)
        Dim 予備247 As Double = TH_mm(247)
        Dim 予備248 As Double = TH_mm(248)
        Dim 予備249 As Double = TH_mm(249)
        Dim 予備250 As Double = TH_mm(250)
        予備239 = TH_mm(251)
        予備240 = TH_mm(252)
        予備241 = TH_mm(253)
        Dim 予備254 As Double = TH_mm(254)
        Dim 予備255 As Double = TH_mm(255)
        予備250 = TH_mm(256)
        予備237 = TH_mm(257)
        予備238 = TH_mm(258)
        予備246 = TH_mm(259)
        Dim 予備260 As Double = TH_mm(260)
        Dim 予備261 As Double = TH_mm(261)
        予備261 = TH_mm(262)
        予備246 = TH_mm(263)
        予備241 = TH_mm(264)
        予備241 = TH_mm(265)
        予備254 = TH_mm(266)
        予備246 = TH_mm(267)
        予備260 = TH_mm(268)

        ' The angle θ is −atan(slot 68 / slot 67), so equal values give −π/4. A zero slot 67 makes
        ' the quotient infinite and θ equal to ∓π/2, and 0/0 gives NaN.
        Dim count_ねじれ角Ｂ_radian As Double = -Math.Atan(MM_XB_DB_x方向ずれ1_mm / MM_XB_回転角度degree)
        Dim XF_径方向隙間 As Double = count_ねじれ角Ｂ_radian
        ' (a + b/tan θ)·sin θ simplifies to a·sin θ + b·cos θ, with a = count_節円Ｂ and b =
        ' count_歯先円Ｂ; this is the second coordinate of (a, b) rotated by θ. It is returned in slot
        ' 3 and used by ComputeContactGeometry as 半径2. A θ of exactly 0 makes b/tan θ infinite or
        ' NaN, so the product is NaN rather than b.
        Dim count_基礎円半径 As Double = (count_節円Ｂ + count_歯先円Ｂ / Math.Tan(count_ねじれ角Ｂ_radian)) * Math.Sin(count_ねじれ角Ｂ_radian)
        ' atan(y/√(1 − y²)) equals arcsin y for |y| < 1; for example, y = 0.5 gives π/6. For y =
        ' ±1 the division by zero still returns ±π/2, while |y| > 1 gives NaN from Math.Sqrt.
        Dim count_ねじれ角Ｂz_radian0 As Double = Math.Atan(MM_XB_DB_y方向ずれ1_mm / Math.Sqrt(-MM_XB_DB_y方向ずれ1_mm * MM_XB_DB_y方向ずれ1_mm + 1))
        Dim count_ねじれ角Ｂz_radian1 As Double = count_ねじれ角Ｂz_radian0
        Dim FW_定数_基礎円pi_2maxusecount_ねじれ角Ｂ_radian1 As Double = (pi / 2 - count_ねじれ角Ｂ_radian)
        Dim XF_定数_密度 As Double
        Dim CL_l1_mm As Double = count_節円Ｂ - RN_歯元R1_mm
        ' cos²(π/2 − θ) equals sin²θ, so CL_l2_mm = count_節円Ｂ·sin²θ, and θ = −π/4 halves
        ' count_節円Ｂ. CL_l1_mm is count_節円Ｂ minus the slot-112 RN_歯元R1_mm.
        Dim CL_l2_mm As Double = (count_節円Ｂ) * Math.Cos(FW_定数_基礎円pi_2maxusecount_ねじれ角Ｂ_radian1) * Math.Cos(FW_定数_基礎円pi_2maxusecount_ねじれ角Ｂ_radian1)
        ' Slot 1 is CL_l2_mm/CL_l1_mm, and slot 8 is their difference divided by count_歯厚Ｂ. A zero
        ' CL_l1_mm or count_歯厚Ｂ gives infinity or NaN.
        XF_定数_密度 = CL_l2_mm / CL_l1_mm
        Dim count_角度 As Double = (CL_l2_mm - CL_l1_mm) / count_歯厚Ｂ
        ' Re-selects whichever of RadioButton22 or RadioButton23 was on at entry, undoing the
        ' forced RadioButton20 selection before the second design-result fetch.
        If RN_マージ間違いを防ぐために0または排除 = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        If RN_マージ間違いを防ぐために1または排除 = 1 Then
            設定表示設定.Instance.RadioButton23.Checked = True
        End If
        count_ねじれ角Ｂ_radian = count_ねじれ角Ｂ_radian
        FW_定数_基礎円pi_2maxusecount_ねじれ角Ｂ_radian1 = Math.Atan(Math.Tan(FW_前方ねじれ角度_radian) / Math.Cos(count_歯数Ｂ))

        Dim TH2_mm() As Double
        TH2_mm = New Double(300) {}
        ' This fetch follows the restore. Only slots 17 to 19 are taken from it, and they replace
        ' count_節円Ｂ, count_歯先円Ｂ and count_歯底円Ｂ for the last two results.
        TH2_mm = 設計諸元設計.Instance.諸元設計()
        count_節円Ｂ = TH2_mm(17)
        count_歯先円Ｂ = TH2_mm(18)
        count_歯底円Ｂ = TH2_mm(19)

        ' This is the first coordinate of (count_節円Ｂ, count_歯先円Ｂ) rotated by θ, the companion of
        ' count_基礎円半径, but it uses the second fetch's values. θ = −π/4 with values 4 and 2 gives
        ' 4·0.7071 + 2·0.7071 ≈ 4.243.
        Dim XB_開始位置_射出点_radian As Double = count_節円Ｂ * Math.Cos(count_ねじれ角Ｂ_radian) - count_歯先円Ｂ * Math.Sin(count_ねじれ角Ｂ_radian)
        Dim XB_目標点距離 As Double = count_歯底円Ｂ

        ' The slots are: 1 for the CL ratio, 2 for θ, 3 for the rotated second coordinate, 4 for
        ' the arcsine, 5 for the rotated first coordinate, 6 for the re-fetched count_歯底円Ｂ, 7 for
        ' CL_l2_mm and 8 for count_角度.
        Dim 歯面諸元値() As Double = New Double(15) {}

        歯面諸元値(1) = XF_定数_密度
        歯面諸元値(2) = count_ねじれ角Ｂ_radian
        歯面諸元値(3) = count_基礎円半径
        歯面諸元値(4) = count_ねじれ角Ｂz_radian0
        歯面諸元値(5) = XB_開始位置_射出点_radian
        歯面諸元値(6) = XB_目標点距離
        歯面諸元値(7) = CL_l2_mm
        歯面諸元値(8) = count_角度

        Return 歯面諸元値
    End Function
End Class
