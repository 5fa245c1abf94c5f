''' <summary>
''' Draws reference geometry for an analysis view from values held by several form singletons.
''' 設計基準コントロール runs 設計基準 and ComputeDesignCriteriaAlternate once with RadioButton12 and once with
''' RadioButton16 selected on 設定表示設定, then reselects what was selected on entry. Each drawing method
''' reads Double arrays (解析設定, 歯車設定, 表示設定 and a design-result array) by fixed index. It builds two
''' square frames of side rA in local coordinates and maps every point through a 3×3 matrix plus
''' offset. It then sends lines, an axis circle and a cone or cylinder to its drawing target, each
''' item gated by a HomeDetailSettingsForm checkbox. 設計基準 draws through 図解析図.Instance, while
''' ComputeDesignCriteriaAlternate draws through AnalysisDrawingFormB and briefly switches radio
''' buttons on 設定歯車設定; the class has no fields, and GetExeAppPath is a separate helper.
''' </summary>
Public Class 解析設計基準
    '実行ファイルのあるフォルダーのパスを返す
    Public Shared Function GetExeAppPath() As String
        ' GetEntryAssembly gives the assembly the process was started from, and it is Nothing when
        ' the process was started from unmanaged code, which is the case checked below. The method
        ' is Shared, so it needs no instance of the class.
        Dim source As System.Reflection.Assembly
        source = System.Reflection.Assembly.GetEntryAssembly()

        '起動されていない場合は""を返す
        If source Is Nothing Then
            ' An empty string is not a folder: joining a file name to it gives a relative path
            ' that resolves against the current directory, so callers must be able to handle this
            ' result.
            Return ""
        End If

        '実行ファイル名は含まない
        Return System.IO.Path.GetDirectoryName(source.Location)
    End Function


    ''' <summary>
    ''' Runs each drawing method twice, so that each one draws once with RadioButton12 selected and
    ''' once with RadioButton16 selected. The order is 設計基準 (12, then 16), then
    ''' ComputeDesignCriteriaAlternate (12, then 16). Setting Checked raises CheckedChanged when the
    ''' value changes, so any handlers on those buttons run before each pass.
    ''' </summary>
    Sub 設計基準コントロール()
        ' Entry flags, read before any button is changed: 0 means the button was not selected and
        ' 1 means it was.
        Dim s1, s2 As Double

        If 設定表示設定.Instance.RadioButton12.Checked = True Then s1 = 1
        If 設定表示設定.Instance.RadioButton16.Checked = True Then s2 = 1
        設定表示設定.Instance.RadioButton12.Checked = True
        設計基準()
        設定表示設定.Instance.RadioButton16.Checked = True
        設計基準()
        設定表示設定.Instance.RadioButton12.Checked = True
        ComputeDesignCriteriaAlternate()
        設定表示設定.Instance.RadioButton16.Checked = True
        ComputeDesignCriteriaAlternate()


        ' Restores the entry selection only by re-checking; nothing is unchecked here. If neither
        ' button was checked on entry, RadioButton16 stays selected because it was set last.
        If s1 = 1 Then 設定表示設定.Instance.RadioButton12.Checked = True
        If s2 = 1 Then 設定表示設定.Instance.RadioButton16.Checked = True

    End Sub

    ''' <summary>
    ''' Reads the settings and design arrays, then draws into 図解析図.Instance. It can draw an axis
    ''' circle, a line built from XA, and two square frames of side rA (one in the local x–y plane,
    ''' one in the local y–z plane) with their midlines and tilted diagonals. It can also draw an
    ''' axis segment and either a cone or a cylinder. Every point goes from local to drawing
    ''' coordinates through the same matrix and offset taken from the design array, and all values
    ''' are locals rebuilt on each call.
    ''' </summary>
    Sub 設計基準()
        ' s, k, a and e take the arrays returned by the settings forms; ln is rebuilt before every
        ' drawing call.
        Dim s(), k(), a(), e(), ln() As Double
        Dim 開先角, 焼戻し As Double
        Dim _p0, _p1, _p2, _p3, _p4, _p5, _p6, _p7, _p8 As Double
        Dim DPI, NO0a, g, NO1, NO3, NO0, NO17 As Integer
        Dim myk, FF0, CO, MA, I5, MA1, T7, Y3, Y5, I1, I2, I4, YAKO, p, p0, F As Double
        Dim H9, E9, F9, G9, H8, C9, F3, 通常曲線, F8, 修正曲線, G8, F2, F1, F5, F0 As Double
        Dim X5, X3, X2, G1b, F6, pA0, g1, T0, pA, q0 As Double
        Dim _Y3, _Y5, _H9, _E9, _F9, _G9 As Double
        Dim rA, XA, champer_width2, champer_depth2, champer_width1, champer_depth1, r, ha, hb, df_1, hat, msl, HB0, r3 As Double
        Dim Zg2, Zha2, Z32d, Zdt1, Z0, Z0a, Y2, YLS, v39, v40, v41, v42, v43, v44, v45, v46 As Double
        Dim NO2, NO1b, x1, y1, z1, NO6, NO7, NO8, NO9, NO10, NO11, NO12, NO13, NO14 As Double
        Dim ox, oy, oz, rz, ry, rx, NO19, no20, rc, NN, B9, D9, B8, D8 As Double
        Dim GGa, I8a, O8a, U8a, GGb, I8b, O8b, U8b, GGc, I8c, O8c, U8c, GGd, I8d, O8d, U8d As Double
        Dim C3, D3, E3, X8, X9, X10, R2a, AA33, J2, M2, GA33, GB33, X6, F6a, H6, Y6, G6, I6, N6 As Double
        Dim Y7, Z7, D2, E2, B2, J7, B3, C7, F2a, P2a, K7, C2, H7, O7, M9, N9, P9, P2b, L7, O2, A7, N7 As Double
        Dim C4, E4, H4, D4, F4, M4, rb, rb1, r0, r0a, H3, t3, G3, q3, JA33, JB33, t1, t4, u3, T1a, T4a, U3a, r1 As Double
        Dim U33, X33, K4, N4, L4, V33, O4, Y33, H4a, M4a, W33, Z33, N33, G4, J4, L3, O3, JC33, Y33a, N33a, Z33a, X3a As Double
        Dim rAx, lineB, lineN, lineC, lineV, lineW As Double
        Dim X, Y, Z, X4, Y4, Z4, NO15, NO16, Fa, Fb As Double
        Dim px1, py1, pz1, px2, py2, pz2, px3, py3, pz3, px4, py4, pz4, px5, py5, pz5 As Double
        Dim px6, py6, pz6, px7, py7, pz7, px8, py8, pz8, px9, py9, pz9, px10, py10, pz10 As Double
        Dim px11, py11, pz11, px12, py12, pz12, px13, py13, pz13, px14, py14, pz14 As Double
        Dim px15, py15, pz15, px16, py16, pz16, px17, py17, pz17, px18, py18, pz18 As Double
        Dim px19, py19, pz19, px20, py20, pz20, px21, py21, pz21, px22, py22, pz22 As Double
        Dim qx1, qy1, qz1, qx2, qy2, qz2, qx3, qy3, qz3, qx4, qy4, qz4, qx5, qy5, qz5 As Double
        Dim qx6, qy6, qz6, qx7, qy7, qz7, qx8, qy8, qz8, qx9, qy9, qz9, qx10, qy10, qz10 As Double
        Dim qx11, qy11, qz11, qx12, qy12, qz12, qx13, qy13, qz13, qx14, qy14, qz14 As Double
        Dim qx15, qy15, qz15, qx16, qy16, qz16, qx17, qy17, qz17, qx18, qy18, qz18 As Double
        Dim qx19, qy19, qz19, qx20, qy20, qz20, qx21, qy21, qz21, qx22, qy22, qz22 As Double
        Dim P1, Q1, P2, Q2, R2, U1, V1, W1, U2, V2, W2 As Double
        Dim P5, Q5, R5, P6, Q6, R6, U5, V5, W5, U6, V6, W6 As Double
        Dim ax1, ay1, az1, ax2, ay2, az2, JJt, JJf As Double
        Dim n1, n2, g0 As Integer

        ' π to 14 decimals, used only in the π/2 − r terms of the second frame; because Math.PI
        ' differs in the last digits, the cotangent values differ very slightly from ones computed
        ' with Math.PI.
        Dim MyMath As Double = 3.14159265358979

        ' ReDim allocates a 61-element array, but the next assignment replaces it with whatever
        ' 解析設定 returns, so the usable size is that of the returned array. Reading past its end
        ' throws IndexOutOfRangeException, and a returned Nothing throws NullReferenceException;
        ' the same holds for k, a and e below.
        ReDim s(60)
        s = ホーム.Instance.解析設定()
        開先角 = s(5)
        焼戻し = s(30)

        'ポストプロセスへ
        ReDim k(60)
        ' Of these values only _p0 (k(1)) affects the drawing: it selects the alternative line
        ' computation when it equals 4.
        k = 設定歯車設定.Instance.歯車設定()
        _p0 = k(1)
        _p1 = k(11)
        _p2 = k(12)
        _p3 = k(13)
        _p4 = k(14)
        _p5 = k(21)
        _p6 = k(22)
        _p7 = k(23)
        _p8 = k(24)

        ReDim a(60)
        ' The reads below go up to a(49), so the returned array must reach that index.
        a = 設定表示設定.Instance.表示設定()

        ' Visual Basic names are case-insensitive, so Z1 here is the z1 declared with the design
        ' values, and e(55) replaces this a(48) value before it is read. CInt rounds ties to even
        ' (2.5 becomes 2) and throws OverflowException outside the Integer range.
        Z1 = CInt(a(48)) : DPI = CInt(a(1)) : NO0a = CInt(a(2))
        g = CInt(a(3)) : myk = a(4) : NO1 = CInt(a(5))
        FF0 = a(6) : CO = a(7) : MA = a(8)
        I5 = a(9) : MA1 = a(10) : NO3 = CInt(a(11))
        T7 = a(12) : Y3 = a(13) : Y5 = a(49)
        NO0 = CInt(a(14)) : NO17 = CInt(a(15)) : I1 = a(16)
        I2 = a(17) : I4 = a(18) : YAKO = a(19)
        p = a(20) : p0 = a(21) : F = a(22)
        H9 = a(23) : E9 = a(24) : F9 = a(25)
        G9 = a(26) : H8 = a(27) : C9 = a(28)
        F3 = a(29) : 通常曲線 = a(30) : F8 = a(31)
        修正曲線 = a(32) : G8 = a(33) : F2 = a(34)
        F1 = a(35) : F5 = a(36) : F0 = a(37)
        X5 = a(38) : X3 = a(39) : X2 = a(40)
        G1b = a(41) : F6 = a(42) : pA0 = a(43)
        g1 = a(44) : T0 = a(45) : pA = a(46)
        q0 = a(47)

        '配列に変換処理
        _Y3 = Y3 : _Y5 = Y5

        _H9 = H9 : _E9 = E9 : _F9 = F9 : _G9 = G9

        ReDim e(300)
        ' The reads below go up to e(268), so the returned array needs at least 269 elements.
        e = 設計諸元設計.Instance.諸元設計()

        ' Values that steer the drawing: rA sets both frame sizes, XA and champer_depth1 set the
        ' CheckBox2 line, r3 and r set the tilted diagonals, df_1, hat and msl set the axis
        ' circle, axis segment and cylinder, and Zg2 sets the length of the cone and cylinder.
        rA = e(11) : XA = e(1) : champer_width2 = e(3) : champer_depth2 = e(4)
        champer_width1 = e(12) : champer_depth1 = e(13) : r = e(14) : ha = e(15) : hb = e(16)
        df_1 = e(17) : hat = e(18) : msl = e(19) : HB0 = e(20) : r3 = e(2) : Zg2 = e(31)
        Zha2 = e(32) : Z32d = e(33) : Zdt1 = e(34) : Z0 = e(35) : Z0a = e(36) : Y2 = e(37)
        YLS = e(38)
        v41 = e(41)
        v42 = e(42)
        v43 = e(43)
        v44 = e(44)
        v45 = e(45)
        v46 = e(46)
        v39 = e(39)
        v40 = e(40)
        NO2 = e(52)
        NO1b = e(99)
        x1 = e(53)
        y1 = e(54)
        z1 = e(55)
        ' NO6 to NO14 are the nine matrix entries, read column by column: NO6–NO8 is the image of
        ' the local x axis, NO9–NO11 of the y axis and NO12–NO14 of the z axis.
        NO6 = e(58)
        NO7 = e(59)
        NO8 = e(60)
        NO9 = e(61)
        NO10 = e(62)
        NO11 = e(63)
        NO12 = e(64)
        NO13 = e(65)
        NO14 = e(66)
        ' ox, oy and oz are added to every point after the matrix is applied.
        ox = e(93)
        oy = e(94)
        oz = e(95)
        rz = e(96)
        ry = e(97)
        rx = e(98)
        NO19 = e(67)
        no20 = e(68)
        rc = e(69)
        NN = e(73)
        B9 = e(71)
        D9 = e(72)
        B8 = e(56)
        D8 = e(57)
        GGa = e(77)
        I8a = e(78)
        O8a = e(79)
        U8a = e(80)
        GGb = e(81)
        I8b = e(82)
        O8b = e(83)
        U8b = e(84)
        GGc = e(85)
        I8c = e(86)
        O8c = e(87)
        U8c = e(88)
        GGd = e(89)
        I8d = e(90)
        O8d = e(91)
        U8d = e(92)
        ' A later assignment to a name replaces an earlier one, so GGc ends as e(101) rather than
        ' e(85), and I8a–U8a take e(102)–e(104). The same happens further down, for example GGd,
        ' I8b, O8b and U8b from e(207)–e(210). Before changing an index, check for a later line
        ' that overwrites it; I8c, O8c and U8c keep e(86)–e(88).
        GGc = e(101)
        I8a = e(102)
        O8a = e(103)
        U8a = e(104)
        C3 = e(105)
        D3 = e(106)
        E3 = e(107)
        X8 = e(108)
        X9 = e(109)
        X10 = e(110)
        Z32d = e(111)
        Zdt1 = e(112)
        R2a = e(113)
        AA33 = e(115)
        J2 = e(116)
        M2 = e(117)
        GA33 = e(118)
        GB33 = e(119)
        X6 = e(120)
        F6a = e(121)
        H6 = e(122)
        Y6 = e(123)
        G6 = e(124)
        I6 = e(125)
        N6 = e(126)
        Y7 = e(127)
        Z7 = e(128)
        D2 = e(129)
        E2 = e(130)
        B2 = e(131)
        J7 = e(132)
        B3 = e(123)
        C7 = e(134)
        F2a = e(135)
        P2a = e(136)
        K7 = e(137)
        C2 = e(138)
        H7 = e(139)
        O7 = e(140)
        M9 = e(141)
        N9 = e(142)
        P9 = e(143)
        P2b = e(144)
        B3 = e(145)
        C7 = e(146)
        F2a = e(147)
        L7 = e(148)
        O2 = e(149)
        P2b = e(150)
        B2 = e(151)
        J7 = e(152)
        O7 = e(153)
        A7 = e(154)
        N7 = e(155)
        N7 = e(156)
        O7 = e(157)
        F2a = e(158)
        F2a = e(159)
        L7 = e(160)
        O7 = e(161)
        A7 = e(162)
        C4 = e(204)
        E4 = e(205)
        H4 = e(206)
        GGd = e(207)
        I8b = e(208)
        O8b = e(209)
        U8b = e(210)
        D4 = e(211)
        F4 = e(212)
        M4 = e(213)
        rb = e(214)
        rb1 = e(215)
        r0 = e(216)
        Z0 = e(217)
        Z0a = e(218)
        r0a = e(219)
        H3 = e(220)
        t3 = e(221)
        G3 = e(222)
        q3 = e(223)
        JA33 = e(224)
        JB33 = e(225)
        t1 = e(226)
        t4 = e(227)
        u3 = e(228)
        T1a = e(229)
        T4a = e(230)
        U3a = e(231)
        r1 = e(232)
        U33 = e(233)
        X33 = e(234)
        K4 = e(235)
        N4 = e(236)
        L4 = e(237)
        V33 = e(238)
        O4 = e(239)
        Y33 = e(240)
        H4a = e(241)
        M4a = e(242)
        W33 = e(243)
        Z33 = e(244)
        N33 = e(245)
        G4 = e(246)
        J4 = e(247)
        L3 = e(248)
        O3 = e(249)
        JC33 = e(250)
        O4 = e(251)
        Y33 = e(252)
        H4a = e(253)
        Y33a = e(254)
        N33a = e(255)
        JC33 = e(256)
        L4 = e(257)
        V33 = e(258)
        G4 = e(259)
        Z33a = e(260)
        X3a = e(261)
        X3a = e(262)
        G4 = e(263)
        H4a = e(264)
        H4a = e(265)
        Y33a = e(266)
        G4 = e(267)
        Z33a = e(268)

        ' Axis circle: the radius slot gets the length of (df_1, hat), msl goes in slot 4, and
        ' slots 1 and 2 are zero. For df_1 = 3 and hat = 4, rAx = √(9 + 16) = 5.
        Select Case HomeDetailSettingsForm.Instance.CheckBox11.Checked
            Case True
                rAx = Math.Sqrt(df_1 * df_1 + hat * hat)
                Dim cd(12) As Double
                cd(1) = 0
                cd(2) = 0
                cd(3) = rAx
                cd(4) = msl
                図解析図.Instance.軸円(cd)
        End Select

        ' Draws a line from (0, 0, champer_depth1) to (lineB, lineC, lineV), with XA in radians as
        ' Math.Sin expects. Example: XA = 0, y1 = 0 and z1 = 1 give lineN = 1 and lineC = 0. Then
        ' lineV = champer_depth1 − rA·x1, so champer_depth1 = 2, rA = 4 and x1 = 0.25 give lineV =
        ' 1.
        Select Case HomeDetailSettingsForm.Instance.CheckBox2.Checked
            Case True
                lineB = rA
                lineN = y1 * Math.Sin(XA) + z1 * Math.Cos(XA)
                ' Double division does not throw: when lineN is 0, lineC and lineV become infinity
                ' or NaN and are passed on unchanged.
                lineC = (z1 * champer_depth1 - rA * x1) * Math.Sin(XA) / lineN
                lineV = (z1 * champer_depth1 * Math.Cos(XA) - rA * x1 * Math.Cos(XA)) / lineN
                ' When _p0 is 4 the division is dropped and lineB is multiplied by lineN + 0.0001
                ' instead, so the end point is close to the default one multiplied by lineN.
                Select Case _p0
                    Case 4
                        lineN = y1 * Math.Sin(XA) + z1 * Math.Cos(XA)
                        lineN = lineN + 0.0001
                        lineB = rA * lineN
                        lineC = (z1 * champer_depth1 - rA * x1) * Math.Sin(XA)
                        lineV = z1 * champer_depth1 * Math.Cos(XA) - rA * x1 * Math.Cos(XA)
                End Select
                lineW = 5
                ' ln describes one line: slots 0–2 hold the first point, slots 3–5 the second, and
                ' slot 7 a code that differs between line groups (5 here). The other slots stay 0
                ' because ReDim without Preserve creates a fresh zeroed array.
                ReDim ln(30)
                ln(0) = 0
                ln(1) = 0
                ln(2) = champer_depth1
                ln(3) = lineB
                ln(4) = lineC
                ln(5) = lineV
                ln(7) = lineW
                図解析図.Instance.線画(ln)
        End Select

        ' First frame: a square of side rA centred on the local origin in the z = 0 plane. X4, Y4
        ' and Z4 would scale the points and X, Y and Z would shift them, but they are fixed at 1
        ' and 0 here. With h = rA/2 the corners are p2 (h, −h), p4 (−h, −h), p6 (−h, h) and p8 (h,
        ' h), and p1, p3, p5 and p7 are the edge midpoints.
        X4 = 1 'UDリセット
        Y4 = 1
        Z4 = 1
        X = 0
        Y = 0
        Z = 0
        NO15 = rA
        Fa = rA
        '上面
        px1 = X4 * NO15 / 2 + X 'tan(XA)がが入ると、出力がおかしくなる
        py1 = Y
        pz1 = Z
        '前面
        px2 = X4 * NO15 / 2 + X
        py2 = -(Y4 * Fa / 2) + Y
        pz2 = Z
        '下面
        px3 = X
        py3 = -(Y4 * Fa / 2) + Y
        pz3 = Z
        '左面
        px4 = -(X4 * NO15 / 2) + X
        py4 = -(Y4 * Fa / 2) + Y
        pz4 = Z
        '後面
        px5 = -(X4 * NO15 / 2) + X
        py5 = Y
        pz5 = Z
        '右面
        px6 = -(X4 * NO15 / 2) + X
        py6 = Y4 * Fa / 2 + Y
        pz6 = Z
        '上面x
        px7 = X
        py7 = Y4 * Fa / 2 + Y
        pz7 = Z
        '前面x
        px8 = X4 * NO15 / 2 + X
        py8 = Y4 * Fa / 2 + Y
        pz8 = Z
        '上円　左円
        px9 = -(X4 * (Fa / 2) * Math.Tan(r3)) + X
        py9 = Y4 * Fa / 2 + Y
        pz9 = Z
        '上円　右円
        px10 = X4 * (Fa / 2) * Math.Tan(r3) + X
        py10 = -(Y4 * Fa / 2) + Y
        pz10 = Z

        ' Each q point is q = M·p + o, with M from NO6–NO14 and o = (ox, oy, oz). With NO6 = NO10
        ' = NO14 = 1, the other entries 0 and o = 0, q equals p, so moving or rotating the frames
        ' is done entirely through these design values.
        qx1 = NO6 * px1 + NO9 * py1 + NO12 * pz1 + ox
        qy1 = NO7 * px1 + NO10 * py1 + NO13 * pz1 + oy
        qz1 = NO8 * px1 + NO11 * py1 + NO14 * pz1 + oz
        qx2 = NO6 * px2 + NO9 * py2 + NO12 * pz2 + ox
        qy2 = NO7 * px2 + NO10 * py2 + NO13 * pz2 + oy
        qz2 = NO8 * px2 + NO11 * py2 + NO14 * pz2 + oz
        qx3 = NO6 * px3 + NO9 * py3 + NO12 * pz3 + ox
        qy3 = NO7 * px3 + NO10 * py3 + NO13 * pz3 + oy
        qz3 = NO8 * px3 + NO11 * py3 + NO14 * pz3 + oz
        qx4 = NO6 * px4 + NO9 * py4 + NO12 * pz4 + ox
        qy4 = NO7 * px4 + NO10 * py4 + NO13 * pz4 + oy
        qz4 = NO8 * px4 + NO11 * py4 + NO14 * pz4 + oz
        qx5 = NO6 * px5 + NO9 * py5 + NO12 * pz5 + ox
        qy5 = NO7 * px5 + NO10 * py5 + NO13 * pz5 + oy
        qz5 = NO8 * px5 + NO11 * py5 + NO14 * pz5 + oz
        qx6 = NO6 * px6 + NO9 * py6 + NO12 * pz6 + ox
        qy6 = NO7 * px6 + NO10 * py6 + NO13 * pz6 + oy
        qz6 = NO8 * px6 + NO11 * py6 + NO14 * pz6 + oz
        qx7 = NO6 * px7 + NO9 * py7 + NO12 * pz7 + ox
        qy7 = NO7 * px7 + NO10 * py7 + NO13 * pz7 + oy
        qz7 = NO8 * px7 + NO11 * py7 + NO14 * pz7 + oz
        qx8 = NO6 * px8 + NO9 * py8 + NO12 * pz8 + ox
        qy8 = NO7 * px8 + NO10 * py8 + NO13 * pz8 + oy
        qz8 = NO8 * px8 + NO11 * py8 + NO14 * pz8 + oz
        qx9 = NO6 * px9 + NO9 * py9 + NO12 * pz9 + ox
        qy9 = NO7 * px9 + NO10 * py9 + NO13 * pz9 + oy
        qz9 = NO8 * px9 + NO11 * py9 + NO14 * pz9 + oz
        qx10 = NO6 * px10 + NO9 * py10 + NO12 * pz10 + ox
        qy10 = NO7 * px10 + NO10 * py10 + NO13 * pz10 + oy
        qz10 = NO8 * px10 + NO11 * py10 + NO14 * pz10 + oz

        ' Draws the square edge by edge, p8→p2→p4→p6→p8, so the fourth segment closes it, all with
        ' code 5; only the transformed P, Q, R values go into ln.
        If HomeDetailSettingsForm.Instance.CheckBox1.Checked = True Then
            For n1 = 1 To 4
                ' R1 is the same variable as r1 declared with the design values, because names are
                ' case-insensitive, so its e(232) value is overwritten here.
                If n1 = 1 Then P1 = qx8 : Q1 = qy8 : R1 = qz8 : P2 = qx2 : Q2 = qy2 : R2 = qz2 : U1 = px8 : V1 = py8 : W1 = pz8 : U2 = px2 : V2 = py2 : W2 = pz2
                If n1 = 2 Then P1 = qx2 : Q1 = qy2 : R1 = qz2 : P2 = qx4 : Q2 = qy4 : R2 = qz4 : U1 = px2 : V1 = py2 : W1 = pz2 : U2 = px4 : V2 = py4 : W2 = pz4
                If n1 = 3 Then P1 = qx4 : Q1 = qy4 : R1 = qz4 : P2 = qx6 : Q2 = qy6 : R2 = qz6 : U1 = px4 : V1 = py4 : W1 = pz4 : U2 = px6 : V2 = py6 : W2 = pz6
                If n1 = 4 Then P1 = qx6 : Q1 = qy6 : R1 = qz6 : P2 = qx8 : Q2 = qy8 : R2 = qz8 : U1 = px6 : V1 = py6 : W1 = pz6 : U2 = px8 : V2 = py8 : W2 = pz8

                ' A new array for every call means that a drawing method which keeps the array it
                ' receives is not changed by later lines.
                ReDim ln(30)
                ln(0) = P1
                ln(1) = Q1
                ln(2) = R1
                ln(3) = P2
                ln(4) = Q2
                ln(5) = R2
                ln(7) = 5
                ln(8) = 1
                図解析図.Instance.線画(ln) '下線　右から左
            Next
        End If

        ' Horizontal midline p1→p5 through the origin; it shares CheckBox2 with the XA line drawn
        ' earlier.
        Select Case HomeDetailSettingsForm.Instance.CheckBox2.Checked
            Case True
                P1 = qx1 : Q1 = qy1 : R1 = qz1 : P2 = qx5 : Q2 = qy5 : R2 = qz5 : U1 = px1 : V1 = py1 : W1 = pz1 : U2 = px5 : V2 = py5 : W2 = pz5
                ReDim ln(30)
                ln(0) = P1
                ln(1) = Q1
                ln(2) = R1
                ln(3) = P2
                ln(4) = Q2
                ln(5) = R2
                ln(7) = 5
                ln(8) = 1
                図解析図.Instance.線画(ln) '右　前
        End Select
        ' Vertical midline p7→p3 through the origin, code 5.
        Select Case HomeDetailSettingsForm.Instance.CheckBox3.Checked
            Case True
                P1 = qx7 : Q1 = qy7 : R1 = qz7 : P2 = qx3 : Q2 = qy3 : R2 = qz3 : U1 = px7 : V1 = py7 : W1 = pz7 : U2 = px3 : V2 = py3 : W2 = pz3
                ReDim ln(30)
                ln(0) = P1
                ln(1) = Q1
                ln(2) = R1
                ln(3) = P2
                ln(4) = Q2
                ln(5) = R2
                ln(7) = 5
                ln(8) = 1
                図解析図.Instance.線画(ln) '左　後
        End Select
        Select Case HomeDetailSettingsForm.Instance.CheckBox4.Checked
            Case True
                ' With RadioButton22 selected the r3 diagonal is skipped, and the jump lands on
                ' L1, the same place reached when CheckBox4 is off; otherwise the diagonal is
                ' drawn with code 4.
                If 設定表示設定.Instance.RadioButton22.Checked = True Then
                    GoTo L1
                Else
                    P1 = qx9 : Q1 = qy9 : R1 = qz9 : P2 = qx10 : Q2 = qy10 : R2 = qz10 : U1 = px9 : V1 = py9 : W1 = pz9 : U2 = px10 : V2 = py10 : W2 = pz10
                    ReDim ln(30)
                    ln(0) = P1
                    ln(1) = Q1
                    ln(2) = R1
                    ln(3) = P2
                    ln(4) = Q2
                    ln(5) = R2
                    ln(7) = 4
                    ln(8) = 1
                    図解析図.Instance.線画(ln) '下　左

                End If
        End Select
' Second frame: a square of the same size in the local x = 0 plane, with y across and z up. Its
' corners are p12 (0, −h, h), p14 (0, −h, −h), p16 (0, h, −h) and p18 (0, h, h), and p11, p13, p15
' and p17 are edge midpoints, so it meets the first frame along the y axis.
L1:
        X4 = 1 'UDリセット
        Y4 = 1
        Z4 = 1
        X = 0
        Y = 0
        Z = 0
        NO16 = rA
        Fb = rA
        '上面
        px11 = X
        py11 = Y
        pz11 = Z4 * NO16 / 2 + Z
        '前面
        px12 = X
        py12 = -(Y4 * Fb / 2) + Y
        pz12 = Z4 * NO16 / 2 + Z
        '下面
        px13 = X
        py13 = -(Y4 * Fb / 2) + Y
        pz13 = Z
        '左面
        px14 = X
        py14 = -(Y4 * Fb / 2) + Y
        pz14 = -(Z4 * NO16 / 2) + Z
        '後面
        px15 = X
        py15 = Y
        pz15 = -(Z4 * NO16 / 2) + Z
        '右面
        px16 = X
        py16 = Y4 * Fb / 2 + Y
        pz16 = -(Z4 * NO16 / 2) + Z
        '上面x
        px17 = X
        py17 = Y4 * Fb / 2 + Y
        pz17 = Z
        '前面x
        px18 = X
        py18 = Y4 * Fb / 2 + Y
        pz18 = Z4 * NO16 / 2 + Z
        '上円　左円
        px19 = X
        py19 = Y4 * Fb / 2 + Y
        ' tan(π/2 − r) is the cotangent of r, so p19 (0, h, −h·cot r) and p20 (0, −h, h·cot r) lie
        ' on a line through the origin with z/y = −cot r. Example: h = 2 and r = π/6 give cot r ≈
        ' 1.732, putting the ends at z ≈ ∓3.46, beyond the square's edge at 2. As r approaches 0
        ' the points grow very large.
        pz19 = -(Z4 * (Fb / 2) * Math.Tan(MyMath / 2 - r)) + Z
        '上円　右円
        px20 = X
        py20 = -(Y4 * Fb / 2) + Y
        pz20 = Z4 * (Fb / 2) * Math.Tan(MyMath / 2 - r) + Z
        px21 = X
        py21 = -(Y4 * (NO16 / 2) * Math.Tan(MyMath / 2 - r)) + Y
        pz21 = -(Z4 * NO16 / 2) + Z
        px22 = X
        py22 = Y4 * (NO16 / 2) * Math.Tan(MyMath / 2 - r) + Y
        pz22 = Z4 * NO16 / 2 + Z

        ' The same local-to-drawing mapping as the first frame, applied to p11–p22.
        qx11 = NO6 * px11 + NO9 * py11 + NO12 * pz11 + ox
        qy11 = NO7 * px11 + NO10 * py11 + NO13 * pz11 + oy
        qz11 = NO8 * px11 + NO11 * py11 + NO14 * pz11 + oz
        qx12 = NO6 * px12 + NO9 * py12 + NO12 * pz12 + ox
        qy12 = NO7 * px12 + NO10 * py12 + NO13 * pz12 + oy
        qz12 = NO8 * px12 + NO11 * py12 + NO14 * pz12 + oz
        qx13 = NO6 * px13 + NO9 * py13 + NO12 * pz13 + ox
        qy13 = NO7 * px13 + NO10 * py13 + NO13 * pz13 + oy
        qz13 = NO8 * px13 + NO11 * py13 + NO14 * pz13 + oz
        qx14 = NO6 * px14 + NO9 * py14 + NO12 * pz14 + ox
        qy14 = NO7 * px14 + NO10 * py14 + NO13 * pz14 + oy
        qz14 = NO8 * px14 + NO11 * py14 + NO14 * pz14 + oz
        qx15 = NO6 * px15 + NO9 * py15 + NO12 * pz15 + ox
        qy15 = NO7 * px15 + NO10 * py15 + NO13 * pz15 + oy
        qz15 = NO8 * px15 + NO11 * py15 + NO14 * pz15 + oz
        qx16 = NO6 * px16 + NO9 * py16 + NO12 * pz16 + ox
        qy16 = NO7 * px16 + NO10 * py16 + NO13 * pz16 + oy
        qz16 = NO8 * px16 + NO11 * py16 + NO14 * pz16 + oz
        qx17 = NO6 * px17 + NO9 * py17 + NO12 * pz17 + ox
        qy17 = NO7 * px17 + NO10 * py17 + NO13 * pz17 + oy
        qz17 = NO8 * px17 + NO11 * py17 + NO14 * pz17 + oz
        qx18 = NO6 * px18 + NO9 * py18 + NO12 * pz18 + ox
        qy18 = NO7 * px18 + NO10 * py18 + NO13 * pz18 + oy
        qz18 = NO8 * px18 + NO11 * py18 + NO14 * pz18 + oz
        qx19 = NO6 * px19 + NO9 * py19 + NO12 * pz19 + ox
        qy19 = NO7 * px19 + NO10 * py19 + NO13 * pz19 + oy
        qz19 = NO8 * px19 + NO11 * py19 + NO14 * pz19 + oz
        qx20 = NO6 * px20 + NO9 * py20 + NO12 * pz20 + ox
        qy20 = NO7 * px20 + NO10 * py20 + NO13 * pz20 + oy
        qz20 = NO8 * px20 + NO11 * py20 + NO14 * pz20 + oz
        qx21 = NO6 * px21 + NO9 * py21 + NO12 * pz21 + ox
        qy21 = NO7 * px21 + NO10 * py21 + NO13 * pz21 + oy
        qz21 = NO8 * px21 + NO11 * py21 + NO14 * pz21 + oz
        qx22 = NO6 * px22 + NO9 * py22 + NO12 * pz22 + ox
        qy22 = NO7 * px22 + NO10 * py22 + NO13 * pz22 + oy
        qz22 = NO8 * px22 + NO11 * py22 + NO14 * pz22 + oz

        ' Closes the second square p18→p12→p14→p16→p18 with code 3.
        If HomeDetailSettingsForm.Instance.CheckBox8.Checked = True Then
            For n2 = 1 To 4
                If n2 = 1 Then P5 = qx18 : Q5 = qy18 : R5 = qz18 : P6 = qx12 : Q6 = qy12 : R6 = qz12 : U5 = px18 : V5 = py18 : W5 = pz18 : U6 = px12 : V6 = py12 : W6 = pz12
                If n2 = 2 Then P5 = qx12 : Q5 = qy12 : R5 = qz12 : P6 = qx14 : Q6 = qy14 : R6 = qz14 : U5 = px12 : V5 = py12 : W5 = pz12 : U6 = px14 : V6 = py14 : W6 = pz14
                If n2 = 3 Then P5 = qx14 : Q5 = qy14 : R5 = qz14 : P6 = qx16 : Q6 = qy16 : R6 = qz16 : U5 = px14 : V5 = py14 : W5 = pz14 : U6 = px16 : V6 = py16 : W6 = pz16
                If n2 = 4 Then P5 = qx16 : Q5 = qy16 : R5 = qz16 : P6 = qx18 : Q6 = qy18 : R6 = qz18 : U5 = px16 : V5 = py16 : W5 = pz16 : U6 = px18 : V6 = py18 : W6 = pz18

                ReDim ln(30)
                ln(0) = P5
                ln(1) = Q5
                ln(2) = R5
                ln(3) = P6
                ln(4) = Q6
                ln(5) = R6
                ln(7) = 3
                ln(8) = 1
                図解析図.Instance.線画(ln) '下　左
            Next
        End If
        ' Midline p11→p15 along the local z axis, code 1.
        Select Case HomeDetailSettingsForm.Instance.CheckBox7.Checked
            Case True
                P5 = qx11 : Q5 = qy11 : R5 = qz11 : P6 = qx15 : Q6 = qy15 : R6 = qz15 : U5 = px11 : V5 = py11 : W5 = pz11 : U6 = px15 : V6 = py15 : W6 = pz15

                ReDim ln(30)
                ln(0) = P5
                ln(1) = Q5
                ln(2) = R5
                ln(3) = P6
                ln(4) = Q6
                ln(5) = R6
                ln(7) = 1
                ln(8) = 1
                図解析図.Instance.線画(ln) '上　下
        End Select
        ' a1 and a2 lie 30 units before and after (df_1, hat, msl), along the direction from (I8c,
        ' O8c, U8c) to that point, giving a 60-unit segment centred on it. Example: (3, 4, 0) and
        ' (0, 0, 0) are 5 apart with unit direction (0.6, 0.8, 0), so a1 = (−15, −20, 0) and a2 =
        ' (21, 28, 0). If the two points coincide the divisor is 0 and all six values are NaN.
        ax1 = df_1 - 30 * (df_1 - I8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        ay1 = hat - 30 * (hat - O8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        az1 = msl - 30 * (msl - U8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))

        ax2 = df_1 + 30 * (df_1 - I8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        ay2 = hat + 30 * (hat - O8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        az2 = msl + 30 * (msl - U8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        ' With CheckBox6 on, exactly one line is drawn. A nonzero GGc (e(101)) draws the axis
        ' segment and jumps to Lline, skipping the diagonal. A GGc of 0 falls through the empty If
        ' branch to the p19→p20 diagonal.
        Select Case HomeDetailSettingsForm.Instance.CheckBox6.Checked
            Case True
                If GGc = 0 Then
                Else
                    ReDim ln(30)
                    ln(0) = ax1
                    ln(1) = ay1
                    ln(2) = az1
                    ln(3) = ax2
                    ln(4) = ay2
                    ln(5) = az2
                    ln(7) = 1
                    ln(8) = 1
                    図解析図.Instance.線画(ln) '上　下
                    GoTo Lline
                End If
                P5 = qx19 : Q5 = qy19 : R5 = qz19 : P6 = qx20 : Q6 = qy20 : R6 = qz20 : U5 = px19 : V5 = py19 : W5 = pz19 : U6 = px20 : V6 = py20 : W6 = pz20
                ReDim ln(30)
                ln(0) = P5
                ln(1) = Q5
                ln(2) = R5
                ln(3) = P6
                ln(4) = Q6
                ln(5) = R6
                ln(7) = 1
                ln(8) = 1
                図解析図.Instance.線画(ln)
        End Select
' Lline is also reached directly when CheckBox6 is off. With CheckBox5 on, GGc again picks the
' solid: nonzero draws a cone, and zero falls through to the cylinder.
Lline:
        Select Case HomeDetailSettingsForm.Instance.CheckBox5.Checked
            Case True
                If GGc = 0 Then
                Else
                    JJt = U8c
                    JJf = 20
                    ' These two assignments replace the ones just above, giving a span from −Zg2/2
                    ' to Zg2/2; for example, Zg2 = 20 gives −10 to 10.
                    JJt = -Zg2 / 2
                    JJf = Zg2 / 2
                    ReDim ln(30)
                    ' Cone data: GGc goes in slot 0, the point (I8c, O8c, U8c) in slots 1–3, the
                    ' span in slots 4–5, and 1 in slot 9, where the alternate method sends 2.
                    ln(0) = GGc
                    ln(1) = I8c
                    ln(2) = O8c
                    ln(3) = U8c
                    ln(4) = JJt
                    ln(5) = JJf
                    ln(8) = 0
                    ln(9) = 1
                    図解析図.Instance.円錐(ln)
                    ' Jumps past the cylinder so that only one solid is drawn.
                    GoTo Cone
                End If

' Reached only by falling through when GGc is 0; no GoTo in this method targets this label.
Cylinder:
                JJt = -rA / 2 : JJf = rA / 2
                ' This pair replaces the rA-based span, so the cylinder covers the same −Zg2/2 to
                ' Zg2/2 range as the cone.
                JJt = -Zg2 / 2 : JJf = Zg2 / 2
                ReDim ln(30)
                ln(1) = 0
                ' df_1 goes in slot 3, and slots 1, 7 and 8 are set to 0.
                ln(3) = df_1
                ln(4) = JJt
                ln(5) = JJf
                g0 = 0
                ln(7) = g0
                ln(8) = 0
                ln(9) = 1
                図解析図.Instance.円筒(ln)
        End Select
' Common exit for both solids and for CheckBox5 being off.
Cone:

    End Sub

    ''' <summary>
    ''' Repeats the 設計基準 drawing sequence with these differences: design values come from
    ''' ComputeGearDesignResults, and everything goes to AnalysisDrawingFormB's Ｂ methods.
    ''' CheckBox10 and CheckBox9 take the place of CheckBox6 and CheckBox5, with code 2 instead of
    ''' 1, and the r diagonal end points are built differently. Radio buttons on 設定歯車設定 are switched
    ''' before the run and switched back at the end.
    ''' </summary>
    Sub ComputeDesignCriteriaAlternate()
        Dim Z4diff1, Z3diff1, Z2diff1 As Double

        ' Entry flags for RadioButton55, 36 and 35; they keep their entry values for the whole
        ' method and decide both the switch below and the restore at the end.
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then Z4diff1 = 1
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then Z3diff1 = 1
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then Z2diff1 = 1

        ' When 55 is selected, the choice between 35 and 36 is swapped: 36 selected becomes 35,
        ' and 35 selected becomes 36. Both tests use entry flags, so the first change cannot
        ' trigger the second. The switch happens before any settings array is read, so everything
        ' fetched below is read with the swapped selection.
        If Z4diff1 = 1 And Z3diff1 = 1 Then 設定歯車設定.Instance.RadioButton35.Checked = True
        If Z4diff1 = 1 And Z2diff1 = 1 Then 設定歯車設定.Instance.RadioButton36.Checked = True

        ' These locals are separate from those of 設計基準, so the two methods share values only
        ' through the forms.
        Dim s(), k(), a(), e(), ln() As Double
        Dim 開先角, 焼戻し As Double
        Dim _p0, _p1, _p2, _p3, _p4, _p5, _p6, _p7, _p8 As Double
        Dim DPI, NO0a, g, NO1, NO3, NO0, NO17 As Integer
        Dim myk, FF0, CO, MA, I5, MA1, T7, Y3, Y5, I1, I2, I4, YAKO, p, p0, F As Double
        Dim H9, E9, F9, G9, H8, C9, F3, 通常曲線, F8, 修正曲線, G8, F2, F1, F5, F0 As Double
        Dim X5, X3, X2, G1b, F6, pA0, g1, T0, pA, q0 As Double
        Dim _Y3, _Y5, _H9, _E9, _F9, _G9 As Double
        Dim rA, XA, champer_width2, champer_depth2, champer_width1, champer_depth1, r, ha, hb, df_1, hat, msl, HB0, r3 As Double
        Dim Zg2, Zha2, Z32d, Zdt1, Z0, Z0a, Y2, YLS, v39, v40, v41, v42, v43, v44, v45, v46 As Double
        Dim NO2, NO1b, x1, y1, z1, NO6, NO7, NO8, NO9, NO10, NO11, NO12, NO13, NO14 As Double
        Dim ox, oy, oz, rz, ry, rx, NO19, no20, rc, NN, B9, D9, B8, D8 As Double
        Dim GGa, I8a, O8a, U8a, GGb, I8b, O8b, U8b, GGc, I8c, O8c, U8c, GGd, I8d, O8d, U8d As Double
        Dim C3, D3, E3, X8, X9, X10, R2a, AA33, J2, M2, GA33, GB33, X6, F6a, H6, Y6, G6, I6, N6 As Double
        Dim Y7, Z7, D2, E2, B2, J7, B3, C7, F2a, P2a, K7, C2, H7, O7, M9, N9, P9, P2b, L7, O2, A7, N7 As Double
        Dim C4, E4, H4, D4, F4, M4, rb, rb1, r0, r0a, H3, t3, G3, q3, JA33, JB33, t1, t4, u3, T1a, T4a, U3a, r1 As Double
        Dim U33, X33, K4, N4, L4, V33, O4, Y33, H4a, M4a, W33, Z33, N33, G4, J4, L3, O3, JC33, Y33a, N33a, Z33a, X3a As Double
        Dim rAx, lineB, lineN, lineC, lineV, lineW As Double
        Dim X, Y, Z, X4, Y4, Z4, NO15, NO16, Fa, Fb As Double
        Dim px1, py1, pz1, px2, py2, pz2, px3, py3, pz3, px4, py4, pz4, px5, py5, pz5 As Double
        Dim px6, py6, pz6, px7, py7, pz7, px8, py8, pz8, px9, py9, pz9, px10, py10, pz10 As Double
        Dim px11, py11, pz11, px12, py12, pz12, px13, py13, pz13, px14, py14, pz14 As Double
        Dim px15, py15, pz15, px16, py16, pz16, px17, py17, pz17, px18, py18, pz18 As Double
        Dim px19, py19, pz19, px20, py20, pz20, px21, py21, pz21, px22, py22, pz22 As Double
        Dim qx1, qy1, qz1, qx2, qy2, qz2, qx3, qy3, qz3, qx4, qy4, qz4, qx5, qy5, qz5 As Double
        Dim qx6, qy6, qz6, qx7, qy7, qz7, qx8, qy8, qz8, qx9, qy9, qz9, qx10, qy10, qz10 As Double
        Dim qx11, qy11, qz11, qx12, qy12, qz12, qx13, qy13, qz13, qx14, qy14, qz14 As Double
        Dim qx15, qy15, qz15, qx16, qy16, qz16, qx17, qy17, qz17, qx18, qy18, qz18 As Double
        Dim qx19, qy19, qz19, qx20, qy20, qz20, qx21, qy21, qz21, qx22, qy22, qz22 As Double
        Dim P1, Q1, P2, Q2, R2, U1, V1, W1, U2, V2, W2 As Double
        Dim P5, Q5, R5, P6, Q6, R6, U5, V5, W5, U6, V6, W6 As Double
        Dim ax1, ay1, az1, ax2, ay2, az2, JJt, JJf As Double
        Dim n1, n2, g0 As Integer

        Dim MyMath As Double = 3.14159265358979

        ReDim s(60)
        s = ホーム.Instance.解析設定()
        開先角 = s(5)
        焼戻し = s(30)

        'ポストプロセスへ
        ReDim k(60)
        k = 設定歯車設定.Instance.歯車設定()
        _p0 = k(1)
        _p1 = k(11)
        _p2 = k(12)
        _p3 = k(13)
        _p4 = k(14)
        _p5 = k(21)
        _p6 = k(22)
        _p7 = k(23)
        _p8 = k(24)

        ReDim a(60)
        a = 設定表示設定.Instance.表示設定()

        ' As in 設計基準, Z1 and z1 are one variable, and e(55) later replaces this value.
        Z1 = CInt(a(48)) : DPI = CInt(a(1)) : NO0a = CInt(a(2))
        g = CInt(a(3)) : myk = a(4) : NO1 = CInt(a(5))
        FF0 = a(6) : CO = a(7) : MA = a(8)
        I5 = a(9) : MA1 = a(10) : NO3 = CInt(a(11))
        T7 = a(12) : Y3 = a(13) : Y5 = a(49)
        NO0 = CInt(a(14)) : NO17 = CInt(a(15)) : I1 = a(16)
        I2 = a(17) : I4 = a(18) : YAKO = a(19)
        p = a(20) : p0 = a(21) : F = a(22)
        H9 = a(23) : E9 = a(24) : F9 = a(25)
        G9 = a(26) : H8 = a(27) : C9 = a(28)
        F3 = a(29) : 通常曲線 = a(30) : F8 = a(31)
        修正曲線 = a(32) : G8 = a(33) : F2 = a(34)
        F1 = a(35) : F5 = a(36) : F0 = a(37)
        X5 = a(38) : X3 = a(39) : X2 = a(40)
        G1b = a(41) : F6 = a(42) : pA0 = a(43)
        g1 = a(44) : T0 = a(45) : pA = a(46)
        q0 = a(47)

        '配列に変換処理
        _Y3 = Y3 : _Y5 = Y5

        _H9 = H9 : _E9 = E9 : _F9 = F9 : _G9 = G9

        ReDim e(300)
        ' The reads below use the same indices that 設計基準 uses with 諸元設計, up to e(268).
        e = 設計諸元設計.Instance.ComputeGearDesignResults()

        rA = e(11) : XA = e(1) : champer_width2 = e(3) : champer_depth2 = e(4)
        champer_width1 = e(12) : champer_depth1 = e(13) : r = e(14) : ha = e(15) : hb = e(16)
        df_1 = e(17) : hat = e(18) : msl = e(19) : HB0 = e(20) : r3 = e(2) : Zg2 = e(31)
        Zha2 = e(32) : Z32d = e(33) : Zdt1 = e(34) : Z0 = e(35) : Z0a = e(36) : Y2 = e(37)
        YLS = e(38)
        v41 = e(41)
        v42 = e(42)
        v43 = e(43)
        v44 = e(44)
        v45 = e(45)
        v46 = e(46)
        v39 = e(39)
        v40 = e(40)
        NO2 = e(52)
        NO1b = e(99)
        x1 = e(53)
        y1 = e(54)
        z1 = e(55)
        NO6 = e(58)
        NO7 = e(59)
        NO8 = e(60)
        NO9 = e(61)
        NO10 = e(62)
        NO11 = e(63)
        NO12 = e(64)
        NO13 = e(65)
        NO14 = e(66)
        ox = e(93)
        oy = e(94)
        oz = e(95)
        rz = e(96)
        ry = e(97)
        rx = e(98)
        NO19 = e(67)
        no20 = e(68)
        rc = e(69)
        NN = e(73)
        B9 = e(71)
        D9 = e(72)
        B8 = e(56)
        D8 = e(57)
        GGa = e(77)
        I8a = e(78)
        O8a = e(79)
        U8a = e(80)
        GGb = e(81)
        I8b = e(82)
        O8b = e(83)
        U8b = e(84)
        GGc = e(85)
        I8c = e(86)
        O8c = e(87)
        U8c = e(88)
        GGd = e(89)
        I8d = e(90)
        O8d = e(91)
        U8d = e(92)
        ' GGc again ends as e(101), and this value chooses between the axis segment and diagonal
        ' and between the cone and cylinder below.
        GGc = e(101)
        I8a = e(102)
        O8a = e(103)
        U8a = e(104)
        C3 = e(105)
        D3 = e(106)
        E3 = e(107)
        X8 = e(108)
        X9 = e(109)
        X10 = e(110)
        Z32d = e(111)
        Zdt1 = e(112)
        R2a = e(113)
        AA33 = e(115)
        J2 = e(116)
        M2 = e(117)
        GA33 = e(118)
        GB33 = e(119)
        X6 = e(120)
        F6a = e(121)
        H6 = e(122)
        Y6 = e(123)
        G6 = e(124)
        I6 = e(125)
        N6 = e(126)
        Y7 = e(127)
        Z7 = e(128)
        D2 = e(129)
        E2 = e(130)
        B2 = e(131)
        J7 = e(132)
        B3 = e(123)
        C7 = e(134)
        F2a = e(135)
        P2a = e(136)
        K7 = e(137)
        C2 = e(138)
        H7 = e(139)
        O7 = e(140)
        M9 = e(141)
        N9 = e(142)
        P9 = e(143)
        P2b = e(144)
        B3 = e(145)
        C7 = e(146)
        F2a = e(147)
        L7 = e(148)
        O2 = e(149)
        P2b = e(150)
        B2 = e(151)
        J7 = e(152)
        O7 = e(153)
        A7 = e(154)
        N7 = e(155)
        N7 = e(156)
        O7 = e(157)
        F2a = e(158)
        F2a = e(159)
        L7 = e(160)
        O7 = e(161)
        A7 = e(162)
        C4 = e(204)
        E4 = e(205)
        H4 = e(206)
        GGd = e(207)
        I8b = e(208)
        O8b = e(209)
        U8b = e(210)
        D4 = e(211)
        F4 = e(212)
        M4 = e(213)
        rb = e(214)
        rb1 = e(215)
        r0 = e(216)
        Z0 = e(217)
        Z0a = e(218)
        r0a = e(219)
        H3 = e(220)
        t3 = e(221)
        G3 = e(222)
        q3 = e(223)
        JA33 = e(224)
        JB33 = e(225)
        t1 = e(226)
        t4 = e(227)
        u3 = e(228)
        T1a = e(229)
        T4a = e(230)
        U3a = e(231)
        r1 = e(232)
        U33 = e(233)
        X33 = e(234)
        K4 = e(235)
        N4 = e(236)
        L4 = e(237)
        V33 = e(238)
        O4 = e(239)
        Y33 = e(240)
        H4a = e(241)
        M4a = e(242)
        W33 = e(243)
        Z33 = e(244)
        N33 = e(245)
        G4 = e(246)
        J4 = e(247)
        L3 = e(248)
        O3 = e(249)
        JC33 = e(250)
        O4 = e(251)
        Y33 = e(252)
        H4a = e(253)
        Y33a = e(254)
        N33a = e(255)
        JC33 = e(256)
        L4 = e(257)
        V33 = e(258)
        G4 = e(259)
        Z33a = e(260)
        X3a = e(261)
        X3a = e(262)
        G4 = e(263)
        H4a = e(264)
        H4a = e(265)
        Y33a = e(266)
        G4 = e(267)
        Z33a = e(268)

        ' Same axis-circle data as in 設計基準, sent to 軸円Ｂ.
        Select Case HomeDetailSettingsForm.Instance.CheckBox11.Checked
            Case True
                rAx = Math.Sqrt(df_1 * df_1 + hat * hat)
                Dim cd(12) As Double
                cd(1) = 0
                cd(2) = 0
                cd(3) = rAx
                cd(4) = msl
                AnalysisDrawingFormB.軸円Ｂ(cd)
        End Select

        Select Case HomeDetailSettingsForm.Instance.CheckBox2.Checked
            Case True
                lineB = rA
                lineN = y1 * Math.Sin(XA) + z1 * Math.Cos(XA)
                lineC = (z1 * champer_depth1 - rA * x1) * Math.Sin(XA) / lineN
                lineV = (z1 * champer_depth1 * Math.Cos(XA) - rA * x1 * Math.Cos(XA)) / lineN
                ' Same _p0 = 4 variant as in 設計基準, including the 0.0001 added to lineN.
                Select Case _p0
                    Case 4
                        lineN = y1 * Math.Sin(XA) + z1 * Math.Cos(XA)
                        lineN = lineN + 0.0001
                        lineB = rA * lineN
                        lineC = (z1 * champer_depth1 - rA * x1) * Math.Sin(XA)
                        lineV = z1 * champer_depth1 * Math.Cos(XA) - rA * x1 * Math.Cos(XA)
                End Select
                lineW = 5
                ReDim ln(30)
                ln(0) = 0
                ln(1) = 0
                ln(2) = champer_depth1
                ln(3) = lineB
                ln(4) = lineC
                ln(5) = lineV
                ln(7) = lineW
                AnalysisDrawingFormB.線画Ｂ(ln)
        End Select

        ' The first frame, its mapping and the CheckBox1–4 lines match 設計基準 apart from the drawing
        ' target.
        X4 = 1 'UDリセット
        Y4 = 1
        Z4 = 1
        X = 0
        Y = 0
        Z = 0
        NO15 = rA
        Fa = rA
        '上面
        px1 = X4 * NO15 / 2 + X 'tan(XA)がが入ると、出力がおかしくなる
        py1 = Y
        pz1 = Z
        '前面
        px2 = X4 * NO15 / 2 + X
        py2 = -(Y4 * Fa / 2) + Y
        pz2 = Z
        '下面
        px3 = X
        py3 = -(Y4 * Fa / 2) + Y
        pz3 = Z
        '左面
        px4 = -(X4 * NO15 / 2) + X
        py4 = -(Y4 * Fa / 2) + Y
        pz4 = Z
        '後面
        px5 = -(X4 * NO15 / 2) + X
        py5 = Y
        pz5 = Z
        '右面
        px6 = -(X4 * NO15 / 2) + X
        py6 = Y4 * Fa / 2 + Y
        pz6 = Z
        '上面x
        px7 = X
        py7 = Y4 * Fa / 2 + Y
        pz7 = Z
        '前面x
        px8 = X4 * NO15 / 2 + X
        py8 = Y4 * Fa / 2 + Y
        pz8 = Z
        '上円　左円
        px9 = -(X4 * (Fa / 2) * Math.Tan(r3)) + X
        py9 = Y4 * Fa / 2 + Y
        pz9 = Z
        '上円　右円
        px10 = X4 * (Fa / 2) * Math.Tan(r3) + X
        py10 = -(Y4 * Fa / 2) + Y
        pz10 = Z

        qx1 = NO6 * px1 + NO9 * py1 + NO12 * pz1 + ox
        qy1 = NO7 * px1 + NO10 * py1 + NO13 * pz1 + oy
        qz1 = NO8 * px1 + NO11 * py1 + NO14 * pz1 + oz
        qx2 = NO6 * px2 + NO9 * py2 + NO12 * pz2 + ox
        qy2 = NO7 * px2 + NO10 * py2 + NO13 * pz2 + oy
        qz2 = NO8 * px2 + NO11 * py2 + NO14 * pz2 + oz
        qx3 = NO6 * px3 + NO9 * py3 + NO12 * pz3 + ox
        qy3 = NO7 * px3 + NO10 * py3 + NO13 * pz3 + oy
        qz3 = NO8 * px3 + NO11 * py3 + NO14 * pz3 + oz
        qx4 = NO6 * px4 + NO9 * py4 + NO12 * pz4 + ox
        qy4 = NO7 * px4 + NO10 * py4 + NO13 * pz4 + oy
        qz4 = NO8 * px4 + NO11 * py4 + NO14 * pz4 + oz
        qx5 = NO6 * px5 + NO9 * py5 + NO12 * pz5 + ox
        qy5 = NO7 * px5 + NO10 * py5 + NO13 * pz5 + oy
        qz5 = NO8 * px5 + NO11 * py5 + NO14 * pz5 + oz
        qx6 = NO6 * px6 + NO9 * py6 + NO12 * pz6 + ox
        qy6 = NO7 * px6 + NO10 * py6 + NO13 * pz6 + oy
        qz6 = NO8 * px6 + NO11 * py6 + NO14 * pz6 + oz
        qx7 = NO6 * px7 + NO9 * py7 + NO12 * pz7 + ox
        qy7 = NO7 * px7 + NO10 * py7 + NO13 * pz7 + oy
        qz7 = NO8 * px7 + NO11 * py7 + NO14 * pz7 + oz
        qx8 = NO6 * px8 + NO9 * py8 + NO12 * pz8 + ox
        qy8 = NO7 * px8 + NO10 * py8 + NO13 * pz8 + oy
        qz8 = NO8 * px8 + NO11 * py8 + NO14 * pz8 + oz
        qx9 = NO6 * px9 + NO9 * py9 + NO12 * pz9 + ox
        qy9 = NO7 * px9 + NO10 * py9 + NO13 * pz9 + oy
        qz9 = NO8 * px9 + NO11 * py9 + NO14 * pz9 + oz
        qx10 = NO6 * px10 + NO9 * py10 + NO12 * pz10 + ox
        qy10 = NO7 * px10 + NO10 * py10 + NO13 * pz10 + oy
        qz10 = NO8 * px10 + NO11 * py10 + NO14 * pz10 + oz

        If HomeDetailSettingsForm.Instance.CheckBox1.Checked = True Then
            For n1 = 1 To 4
                If n1 = 1 Then P1 = qx8 : Q1 = qy8 : R1 = qz8 : P2 = qx2 : Q2 = qy2 : R2 = qz2 : U1 = px8 : V1 = py8 : W1 = pz8 : U2 = px2 : V2 = py2 : W2 = pz2
                If n1 = 2 Then P1 = qx2 : Q1 = qy2 : R1 = qz2 : P2 = qx4 : Q2 = qy4 : R2 = qz4 : U1 = px2 : V1 = py2 : W1 = pz2 : U2 = px4 : V2 = py4 : W2 = pz4
                If n1 = 3 Then P1 = qx4 : Q1 = qy4 : R1 = qz4 : P2 = qx6 : Q2 = qy6 : R2 = qz6 : U1 = px4 : V1 = py4 : W1 = pz4 : U2 = px6 : V2 = py6 : W2 = pz6
                If n1 = 4 Then P1 = qx6 : Q1 = qy6 : R1 = qz6 : P2 = qx8 : Q2 = qy8 : R2 = qz8 : U1 = px6 : V1 = py6 : W1 = pz6 : U2 = px8 : V2 = py8 : W2 = pz8

                ReDim ln(30)
                ln(0) = P1
                ln(1) = Q1
                ln(2) = R1
                ln(3) = P2
                ln(4) = Q2
                ln(5) = R2
                ln(7) = 5
                ln(8) = 1
                AnalysisDrawingFormB.線画Ｂ(ln) '下線　右から左
            Next
        End If

        Select Case HomeDetailSettingsForm.Instance.CheckBox2.Checked
            Case True
                P1 = qx1 : Q1 = qy1 : R1 = qz1 : P2 = qx5 : Q2 = qy5 : R2 = qz5 : U1 = px1 : V1 = py1 : W1 = pz1 : U2 = px5 : V2 = py5 : W2 = pz5
                ReDim ln(30)
                ln(0) = P1
                ln(1) = Q1
                ln(2) = R1
                ln(3) = P2
                ln(4) = Q2
                ln(5) = R2
                ln(7) = 5
                ln(8) = 1
                AnalysisDrawingFormB.線画Ｂ(ln) '右　前
        End Select
        Select Case HomeDetailSettingsForm.Instance.CheckBox3.Checked
            Case True
                P1 = qx7 : Q1 = qy7 : R1 = qz7 : P2 = qx3 : Q2 = qy3 : R2 = qz3 : U1 = px7 : V1 = py7 : W1 = pz7 : U2 = px3 : V2 = py3 : W2 = pz3
                ReDim ln(30)
                ln(0) = P1
                ln(1) = Q1
                ln(2) = R1
                ln(3) = P2
                ln(4) = Q2
                ln(5) = R2
                ln(7) = 5
                ln(8) = 1
                AnalysisDrawingFormB.線画Ｂ(ln) '左　後
        End Select
        Select Case HomeDetailSettingsForm.Instance.CheckBox4.Checked
            Case True
                ' RadioButton22 skips the r3 diagonal here as well; labels are local to their
                ' procedure, so this L1 is separate from the one in 設計基準.
                If 設定表示設定.Instance.RadioButton22.Checked = True Then
                    GoTo L1
                Else
                    P1 = qx9 : Q1 = qy9 : R1 = qz9 : P2 = qx10 : Q2 = qy10 : R2 = qz10 : U1 = px9 : V1 = py9 : W1 = pz9 : U2 = px10 : V2 = py10 : W2 = pz10
                    ReDim ln(30)
                    ln(0) = P1
                    ln(1) = Q1
                    ln(2) = R1
                    ln(3) = P2
                    ln(4) = Q2
                    ln(5) = R2
                    ln(7) = 4
                    ln(8) = 1
                    AnalysisDrawingFormB.線画Ｂ(ln) '下　左

                End If
        End Select
L1:
        X4 = 1 'UDリセット
        Y4 = 1
        Z4 = 1
        X = 0
        Y = 0
        Z = 0
        NO16 = rA
        Fb = rA
        '上面
        px11 = X
        py11 = Y
        pz11 = Z4 * NO16 / 2 + Z
        '前面
        px12 = X
        py12 = -(Y4 * Fb / 2) + Y
        pz12 = Z4 * NO16 / 2 + Z
        '下面
        px13 = X
        py13 = -(Y4 * Fb / 2) + Y
        pz13 = Z
        '左面
        px14 = X
        py14 = -(Y4 * Fb / 2) + Y
        pz14 = -(Z4 * NO16 / 2) + Z
        '後面
        px15 = X
        py15 = Y
        pz15 = -(Z4 * NO16 / 2) + Z
        '右面
        px16 = X
        py16 = Y4 * Fb / 2 + Y
        pz16 = -(Z4 * NO16 / 2) + Z
        '上面x
        px17 = X
        py17 = Y4 * Fb / 2 + Y
        pz17 = Z
        '前面x
        px18 = X
        py18 = Y4 * Fb / 2 + Y
        pz18 = Z4 * NO16 / 2 + Z
        ' These end points differ from 設計基準: p19 (0, h·tan r, −h) and p20 (0, −h·tan r, h) lie on
        ' the edges z = ∓h rather than y = ±h. Both versions give z/y = −cot r, so the lines share
        ' a direction and only their ends differ. Example: h = 2 and r = π/6 give p19 ≈ (0, 1.155,
        ' −2) and p20 ≈ (0, −1.155, 2), inside the square, against z ≈ ∓3.46 there.
        px19 = X
        py19 = Y4 * (NO16 / 2) * Math.Tan(r) + Y
        pz19 = -(Z4 * NO16 / 2) + Z
        px20 = X
        py20 = -(Y4 * (NO16 / 2) * Math.Tan(r)) + Y
        pz20 = Z4 * NO16 / 2 + Z
        px21 = X
        py21 = -(Y4 * Fb / 2) + Y
        pz21 = -(Z4 * (Fb / 2) * Math.Tan(r)) + Z
        px22 = X
        py22 = Y4 * Fb / 2 + Y
        pz22 = Z4 * (Fb / 2) * Math.Tan(r) + Z

        ' The same local-to-drawing mapping, applied to the second frame's points.
        qx11 = NO6 * px11 + NO9 * py11 + NO12 * pz11 + ox
        qy11 = NO7 * px11 + NO10 * py11 + NO13 * pz11 + oy
        qz11 = NO8 * px11 + NO11 * py11 + NO14 * pz11 + oz
        qx12 = NO6 * px12 + NO9 * py12 + NO12 * pz12 + ox
        qy12 = NO7 * px12 + NO10 * py12 + NO13 * pz12 + oy
        qz12 = NO8 * px12 + NO11 * py12 + NO14 * pz12 + oz
        qx13 = NO6 * px13 + NO9 * py13 + NO12 * pz13 + ox
        qy13 = NO7 * px13 + NO10 * py13 + NO13 * pz13 + oy
        qz13 = NO8 * px13 + NO11 * py13 + NO14 * pz13 + oz
        qx14 = NO6 * px14 + NO9 * py14 + NO12 * pz14 + ox
        qy14 = NO7 * px14 + NO10 * py14 + NO13 * pz14 + oy
        qz14 = NO8 * px14 + NO11 * py14 + NO14 * pz14 + oz
        qx15 = NO6 * px15 + NO9 * py15 + NO12 * pz15 + ox
        qy15 = NO7 * px15 + NO10 * py15 + NO13 * pz15 + oy
        qz15 = NO8 * px15 + NO11 * py15 + NO14 * pz15 + oz
        qx16 = NO6 * px16 + NO9 * py16 + NO12 * pz16 + ox
        qy16 = NO7 * px16 + NO10 * py16 + NO13 * pz16 + oy
        qz16 = NO8 * px16 + NO11 * py16 + NO14 * pz16 + oz
        qx17 = NO6 * px17 + NO9 * py17 + NO12 * pz17 + ox
        qy17 = NO7 * px17 + NO10 * py17 + NO13 * pz17 + oy
        qz17 = NO8 * px17 + NO11 * py17 + NO14 * pz17 + oz
        qx18 = NO6 * px18 + NO9 * py18 + NO12 * pz18 + ox
        qy18 = NO7 * px18 + NO10 * py18 + NO13 * pz18 + oy
        qz18 = NO8 * px18 + NO11 * py18 + NO14 * pz18 + oz
        qx19 = NO6 * px19 + NO9 * py19 + NO12 * pz19 + ox
        qy19 = NO7 * px19 + NO10 * py19 + NO13 * pz19 + oy
        qz19 = NO8 * px19 + NO11 * py19 + NO14 * pz19 + oz
        qx20 = NO6 * px20 + NO9 * py20 + NO12 * pz20 + ox
        qy20 = NO7 * px20 + NO10 * py20 + NO13 * pz20 + oy
        qz20 = NO8 * px20 + NO11 * py20 + NO14 * pz20 + oz
        qx21 = NO6 * px21 + NO9 * py21 + NO12 * pz21 + ox
        qy21 = NO7 * px21 + NO10 * py21 + NO13 * pz21 + oy
        qz21 = NO8 * px21 + NO11 * py21 + NO14 * pz21 + oz
        qx22 = NO6 * px22 + NO9 * py22 + NO12 * pz22 + ox
        qy22 = NO7 * px22 + NO10 * py22 + NO13 * pz22 + oy
        qz22 = NO8 * px22 + NO11 * py22 + NO14 * pz22 + oz

        ' Second square with code 3, as in 設計基準.
        If HomeDetailSettingsForm.Instance.CheckBox8.Checked = True Then
            For n2 = 1 To 4
                If n2 = 1 Then P5 = qx18 : Q5 = qy18 : R5 = qz18 : P6 = qx12 : Q6 = qy12 : R6 = qz12 : U5 = px18 : V5 = py18 : W5 = pz18 : U6 = px12 : V6 = py12 : W6 = pz12
                If n2 = 2 Then P5 = qx12 : Q5 = qy12 : R5 = qz12 : P6 = qx14 : Q6 = qy14 : R6 = qz14 : U5 = px12 : V5 = py12 : W5 = pz12 : U6 = px14 : V6 = py14 : W6 = pz14
                If n2 = 3 Then P5 = qx14 : Q5 = qy14 : R5 = qz14 : P6 = qx16 : Q6 = qy16 : R6 = qz16 : U5 = px14 : V5 = py14 : W5 = pz14 : U6 = px16 : V6 = py16 : W6 = pz16
                If n2 = 4 Then P5 = qx16 : Q5 = qy16 : R5 = qz16 : P6 = qx18 : Q6 = qy18 : R6 = qz18 : U5 = px16 : V5 = py16 : W5 = pz16 : U6 = px18 : V6 = py18 : W6 = pz18

                ReDim ln(30)
                ln(0) = P5
                ln(1) = Q5
                ln(2) = R5
                ln(3) = P6
                ln(4) = Q6
                ln(5) = R6
                ln(7) = 3
                ln(8) = 1
                AnalysisDrawingFormB.線画Ｂ(ln) '下　左
            Next
        End If
        Select Case HomeDetailSettingsForm.Instance.CheckBox7.Checked
            Case True
                P5 = qx11 : Q5 = qy11 : R5 = qz11 : P6 = qx15 : Q6 = qy15 : R6 = qz15 : U5 = px11 : V5 = py11 : W5 = pz11 : U6 = px15 : V6 = py15 : W6 = pz15

                ReDim ln(30)
                ln(0) = P5
                ln(1) = Q5
                ln(2) = R5
                ln(3) = P6
                ln(4) = Q6
                ln(5) = R6
                ln(7) = 1
                ln(8) = 1
                AnalysisDrawingFormB.線画Ｂ(ln) '上　下
        End Select
        ' Same 60-unit axis segment as in 設計基準; NaN when (df_1, hat, msl) equals (I8c, O8c, U8c).
        ax1 = df_1 - 30 * (df_1 - I8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        ay1 = hat - 30 * (hat - O8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        az1 = msl - 30 * (msl - U8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))

        ax2 = df_1 + 30 * (df_1 - I8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        ay2 = hat + 30 * (hat - O8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        az2 = msl + 30 * (msl - U8c) / Math.Sqrt((df_1 - I8c) * (df_1 - I8c) + (hat - O8c) * (hat - O8c) + (msl - U8c) * (msl - U8c))
        ' CheckBox10 acts as CheckBox6 does in 設計基準, but with code 2: a nonzero GGc draws the axis
        ' segment and jumps to this method's Lline, and a GGc of 0 draws the p19→p20 diagonal.
        Select Case HomeDetailSettingsForm.Instance.CheckBox10.Checked
            Case True
                If GGc = 0 Then
                Else
                    ReDim ln(30)
                    ln(0) = ax1
                    ln(1) = ay1
                    ln(2) = az1
                    ln(3) = ax2
                    ln(4) = ay2
                    ln(5) = az2
                    ln(7) = 2
                    ln(8) = 1
                    AnalysisDrawingFormB.線画Ｂ(ln) '上　下
                    GoTo Lline
                End If
                P5 = qx19 : Q5 = qy19 : R5 = qz19 : P6 = qx20 : Q6 = qy20 : R6 = qz20 : U5 = px19 : V5 = py19 : W5 = pz19 : U6 = px20 : V6 = py20 : W6 = pz20
                ReDim ln(30)
                ln(0) = P5
                ln(1) = Q5
                ln(2) = R5
                ln(3) = P6
                ln(4) = Q6
                ln(5) = R6
                ln(7) = 2
                ln(8) = 1
                AnalysisDrawingFormB.線画Ｂ(ln)
        End Select
Lline:
        ' CheckBox9 gates the solid here: a cone when GGc is nonzero and a cylinder when it is 0,
        ' each with span ±Zg2/2.
        Select Case HomeDetailSettingsForm.Instance.CheckBox9.Checked
            Case True
                If GGc = 0 Then
                Else
                    JJt = U8c
                    JJf = 20
                    JJt = -Zg2 / 2
                    JJf = Zg2 / 2
                    ReDim ln(30)
                    ln(0) = GGc
                    ln(1) = I8c
                    ln(2) = O8c
                    ln(3) = U8c
                    ln(4) = JJt
                    ln(5) = JJf
                    ln(8) = 0
                    ' Slot 9 is 2 in this method's cone and cylinder, where 設計基準 sends 1.
                    ln(9) = 2
                    AnalysisDrawingFormB.円錐Ｂ(ln)
                    GoTo Cone
                End If

Cylinder:
                JJt = -rA / 2 : JJf = rA / 2
                JJt = -Zg2 / 2 : JJf = Zg2 / 2
                ReDim ln(30)
                ln(1) = 0
                ln(3) = df_1
                ln(4) = JJt
                ln(5) = JJf
                g0 = 0
                ln(7) = g0
                ln(8) = 0
                ln(9) = 2
                AnalysisDrawingFormB.円筒Ｂ(ln)
        End Select
' Both solid branches and an unchecked CheckBox9 end here, before the radio-button restore, so the
' restore runs on every path that completes; an exception thrown earlier leaves the swapped
' selection in place.
Cone:

        ' Undoes the earlier swap using the entry flags. If 55 and 36 were selected on entry, 35
        ' was selected during the run and 36 is selected again; if 55 and 35 were selected, 35
        ' comes back. Without 55 nothing was changed, so nothing is restored.
        If Z4diff1 = 1 And Z3diff1 = 1 Then 設定歯車設定.Instance.RadioButton36.Checked = True
        If Z4diff1 = 1 And Z2diff1 = 1 Then 設定歯車設定.Instance.RadioButton35.Checked = True

    End Sub

End Class
