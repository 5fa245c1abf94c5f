' Computes working ranges for a tooth-surface calculation and returns them in a Double array whose
' slots have fixed meanings. It reads numeric parameters by index from arrays held by other forms,
' then builds a straight line P(λ) = base + λ·direction in 3-D. It intersects that line with
' circles in two frames: the original x-y frame, and a frame mirrored in x about da and rotated
' about x by B基準. The chosen start and end points give distances, which are divided by a lead to
' become rotation angles and width ranges. Radial offsets above and below e1 are turned into
' angular limits, which form the remaining output pairs.
Option Explicit On
Imports System.Math

Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    Public Function 変数範囲() As Double()

        ' pai is a fixed approximation of π, used for every angle conversion in this method
        ' instead of Math.PI.
        Dim pai As Double = 3.14159265358979
        Dim F1 As Double, e As Double, f As Double
        F1 = 2
        Dim 解析設定(60) As Double
        解析設定 = ホーム.Instance.解析設定()
        ' Slot 5 of the analysis settings matters only in the final test against 5, where it
        ' replaces the first limit pair.
        Dim c端部を面取り = 解析設定(5)

        '歯車設定
        Dim 歯車設定(60) As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()
        Dim n As Double = 歯車設定(1)
        ' 工具枚数 and 工具の回転方向 are only compared with 1, 2 and ±1 further down; a rotation direction
        ' of -1 flips the sign of the start and end angles.
        Dim 工具枚数 = 歯車設定(11)
        Dim 工具の回転方向 = 歯車設定(12)
        Dim 歯面角度 = 歯車設定(13)
        Dim 頭部の面取り = 歯車設定(14)

        Dim 工具数 = 歯車設定(21)
        Dim 工具の中心を通る = 歯車設定(22)
        Dim z面取り = 歯車設定(23)
        Dim ジェネレーター角度 = 歯車設定(24)

        '諸元設計
        Dim 諸元設計(300) As Double
        諸元設計 = 設計諸元設計.Instance.諸元設計()
        ' Among these values, da (x shift of the transformed frame), B基準 (its rotation angle), Z1,
        ' e1, D2, D1 and L drive the geometry below.
        Dim da = 諸元設計(11)
        Dim B基準 = 諸元設計(1)
        Dim Z1 As Double = 諸元設計(3)
        Dim Z2 As Double = 諸元設計(4)
        Dim d1s = 諸元設計(12)
        Dim f2 = 諸元設計(13)
        Dim d2s = 諸元設計(14)
        Dim f1s As Double = 諸元設計(15)
        Dim e2 = 諸元設計(16)
        Dim e1 As Double = 諸元設計(17)
        Dim D2 As Double = 諸元設計(18)
        Dim D1 = 諸元設計(19)
        Dim L = 諸元設計(20)

        Dim 幅1 = 諸元設計(2)
        Dim B1 = 諸元設計(31)
        Dim A1 = 諸元設計(32)
        Dim B2 = 諸元設計(33)
        Dim A2 = 諸元設計(34)
        Dim C1 = 諸元設計(35)
        Dim h1 = 諸元設計(36)
        Dim bw1 = 諸元設計(37)
        Dim bk1 = 諸元設計(38)
        Dim αA = 諸元設計(41)
        Dim αK = 諸元設計(42)
        Dim αst1 = 諸元設計(43)
        Dim αst2 = 諸元設計(44)
        Dim 諸元45 = 諸元設計(45)
        Dim 諸元46 = 諸元設計(46)
        Dim 字 = 諸元設計(39)
        Dim 幅0 = 諸元設計(40)

        Dim 入力入力1 = 諸元設計(52)
        Dim 入力入力2 = 諸元設計(53)
        Dim 入力入力3 = 諸元設計(54)
        Dim 入力入力4 = 諸元設計(55)
        Dim A4 = 諸元設計(58)
        Dim r0 = 諸元設計(59)
        Dim fc1 = 諸元設計(60)
        Dim d0 = 諸元設計(61)
        Dim A3 = 諸元設計(62)
        Dim A3b = 諸元設計(63)
        Dim A3d = 諸元設計(64)
        Dim A3f = 諸元設計(65)
        Dim A3x = 諸元設計(66)

        Dim Pb1 = 諸元設計(67)
        Dim fb1 = 諸元設計(68)
        Dim alpha = 諸元設計(69)
        Dim hat = 諸元設計(73)
        Dim ss = 諸元設計(71)
        Dim tt = 諸元設計(72)

        Dim A0 = 諸元設計(56)
        Dim A0T = 諸元設計(57)

        Dim ra = 諸元設計(77)
        Dim xa = 諸元設計(78)
        Dim ya = 諸元設計(79)
        Dim za = 諸元設計(80)
        Dim ra1 = 諸元設計(81)
        Dim xa1 = 諸元設計(82)
        Dim ya1 = 諸元設計(83)
        Dim za1 = 諸元設計(84)
        Dim ra1a = 諸元設計(85)
        Dim xa1a = 諸元設計(86)
        Dim ya1a = 諸元設計(87)
        Dim za1a = 諸元設計(88)
        Dim ra1b = 諸元設計(89)
        Dim xa1b = 諸元設計(90)
        Dim ya1b = 諸元設計(91)
        Dim za1b = 諸元設計(92)

        ' Several names declared above are reassigned here from higher indices, so the later index
        ' is the value in force; B2, A2 and C1 used below come from 111, 112 and 217.
        ra1a = 諸元設計(101)
        xa = 諸元設計(102)
        ya = 諸元設計(103)
        za = 諸元設計(104)
        Dim K = 諸元設計(105)
        Dim l1 = 諸元設計(106)
        Dim u = 諸元設計(107)
        Dim ALPHA0 = 諸元設計(108)
        Dim JB26 = 諸元設計(109)
        Dim JC26 = 諸元設計(110)
        B2 = 諸元設計(111)
        A2 = 諸元設計(112)
        Dim AST2KO = 諸元設計(113)
        Dim JB27 = 諸元設計(115)
        Dim JC27 = 諸元設計(116)
        Dim JA27 = 諸元設計(117)
        Dim JA4 = 諸元設計(118)
        Dim JA0 = 諸元設計(119)
        Dim ALPHA21 = 諸元設計(120)
        Dim ALPHA22 = 諸元設計(121)
        Dim ALPHA23 = 諸元設計(122)
        Dim ALPHA31 = 諸元設計(123)
        Dim ALPHA32 = 諸元設計(124)
        Dim ALPHA33 = 諸元設計(125)
        Dim ALPHAAN = 諸元設計(126)
        Dim U2 = 諸元設計(127)
        Dim J220 = 諸元設計(128)
        Dim JJ20 = 諸元設計(129)
        Dim JG20 = 諸元設計(130)
        Dim J21 = 諸元設計(131)
        Dim JH21 = 諸元設計(132)
        Dim V1 = 諸元設計(123)
        Dim JT24 = 諸元設計(134)
        Dim JD24 = 諸元設計(135)
        Dim JP24 = 諸元設計(136)
        Dim FBA7 = 諸元設計(137)
        Dim JG7 = 諸元設計(138)
        Dim V2 = 諸元設計(139)
        Dim JO24 = 諸元設計(140)
        Dim JL24 = 諸元設計(141)
        Dim JM24 = 諸元設計(142)
        Dim JJ24 = 諸元設計(143)
        Dim JU24 = 諸元設計(144)
        V1 = 諸元設計(145)
        JT24 = 諸元設計(146)
        JD24 = 諸元設計(147)
        Dim V3 = 諸元設計(148)
        Dim JN25 = 諸元設計(149)
        JU24 = 諸元設計(150)
        J21 = 諸元設計(151)
        JH21 = 諸元設計(152)
        JO24 = 諸元設計(153)
        Dim V6 = 諸元設計(154)
        Dim V7 = 諸元設計(155)
        V7 = 諸元設計(156)
        JO24 = 諸元設計(157)
        JD24 = 諸元設計(158)
        JD24 = 諸元設計(159)
        V3 = 諸元設計(160)
        JO24 = 諸元設計(161)
        V6 = 諸元設計(162)

        Dim FC5 = 諸元設計(204)
        Dim BU26 = 諸元設計(205)
        Dim JB2 = 諸元設計(206)
        ra1b = 諸元設計(207)
        xa1 = 諸元設計(208)
        ya1 = 諸元設計(209)
        za1 = 諸元設計(210)
        Dim BT26 = 諸元設計(211)
        Dim JB1 = 諸元設計(212)
        Dim JA33 = 諸元設計(213)
        Dim JD27 = 諸元設計(214)
        Dim JE27 = 諸元設計(215)
        Dim JF27 = 諸元設計(216)
        C1 = 諸元設計(217)
        h1 = 諸元設計(218)
        Dim ET = 諸元設計(219)
        Dim DB2i = 諸元設計(220)
        Dim A21 = 諸元設計(221)
        Dim DB1i = 諸元設計(222)
        Dim A20 = 諸元設計(223)
        Dim JV20 = 諸元設計(224)
        Dim JG20b = 諸元設計(225)
        Dim EB = 諸元設計(226)
        Dim EF = 諸元設計(227)
        Dim EI = 諸元設計(228)
        Dim EC = 諸元設計(229)
        Dim EG = 諸元設計(230)
        Dim EJ = 諸元設計(231)
        Dim A22 = 諸元設計(232)
        Dim EK = 諸元設計(233)
        Dim A23 = 諸元設計(234)
        Dim BU37 = 諸元設計(235)
        Dim BW37 = 諸元設計(236)
        Dim BV37 = 諸元設計(237)
        Dim EL = 諸元設計(238)
        Dim BX37 = 諸元設計(239)
        Dim A31 = 諸元設計(240)
        Dim CA37 = 諸元設計(241)
        Dim BY37 = 諸元設計(242)
        Dim EM = 諸元設計(243)
        Dim BZ37 = 諸元設計(244)
        Dim A32 = 諸元設計(245)
        Dim CB37 = 諸元設計(246)
        Dim BN37 = 諸元設計(247)
        Dim BO37 = 諸元設計(248)
        Dim BQ37 = 諸元設計(249)
        Dim JV2 = 諸元設計(250)
        BX37 = 諸元設計(251)
        A31 = 諸元設計(252)
        CA37 = 諸元設計(253)
        Dim A31f = 諸元設計(254)
        Dim BP37 = 諸元設計(255)
        JV2 = 諸元設計(256)
        BV37 = 諸元設計(257)
        EL = 諸元設計(258)
        CB37 = 諸元設計(259)
        Dim A32b = 諸元設計(260)
        Dim A32f = 諸元設計(261)
        A32f = 諸元設計(262)
        CB37 = 諸元設計(263)
        CA37 = 諸元設計(264)
        CA37 = 諸元設計(265)
        A31f = 諸元設計(266)
        CB37 = 諸元設計(267)
        A32b = 諸元設計(268)
        '------------------------------------------------------


        Dim A(45) As Double
        ' βxb (slot 3) serves both as a cylinder radius and as the divisor that turns arc offsets
        ' into angles; B (slot 2) is the centre of every limit angle; 転位係数b (slot 4) is the tilt
        ' angle in the z projections.
        A = Instance.歯面諸元()
        Dim 基線A = A(1)
        Dim B = A(2)
        Dim βxb = A(3)
        Dim 転位係数b = A(4)
        Dim B歯幅b = A(5)
        Dim 分度円直径b = A(6)
        Dim βxt = A(7)
        Dim C有効歯幅b = A(8)

        ' The base point is A4, r0 and fc1 scaled by ss, with f2 added to z. The direction used
        ' throughout is (A4 - d0/Tan(幅1), r0 - A3/Tan(幅1), fc1 - A3b/Tan(幅1)), and each P below is
        ' base + λ·direction.
        Dim xb0, yb0, zb0 As Double
        xb0 = A4 * ss
        yb0 = r0 * ss
        zb0 = fc1 * ss + f2
        Dim rad As Double
        rad = βxb
        Dim eLin, eConst As Double
        ' e, eLin and eConst are the coefficients of x² + y² - rad² as a quadratic in λ, so a root
        ' is where the line crosses a cylinder of radius rad about the z axis.
        e = (A4 - d0 / Tan(幅1)) ^ 2 + (r0 - A3 / Tan(幅1)) ^ 2
        eLin = 2 * (A4 - d0 / Tan(幅1)) * xb0 + 2 * (r0 - A3 / Tan(幅1)) * yb0
        eConst = xb0 ^ 2 + yb0 ^ 2 - rad ^ 2
        Dim lam1 As Double
        ' The vertex -eLin/(2e) is the λ of closest approach to the z axis, and rad does not enter
        ' it. Example: direction (1, 0), base (-3, 2) gives e = 1 and eLin = -6, so λ = 3 and the
        ' point is (0, 2). If e = 0, the division gives Infinity or NaN.
        lam1 = -eLin / (2 * e)
        Dim px1, py1, pz1 As Double
        px1 = (A4 - d0 / Tan(幅1)) * lam1 + xb0
        py1 = (r0 - A3 / Tan(幅1)) * lam1 + yb0
        pz1 = (fc1 - A3b / Tan(幅1)) * lam1 + zb0
        Dim qx1, qy1, qz1 As Double
        ' In the transformed frame, x is mirrored and shifted by da, and y-z are rotated by B基準
        ' about x. dirX, dirY and dirZ are the same direction carried into this frame, so Q(λ) =
        ' Q(0) + λ·dir.
        qx1 = -px1 + da
        qy1 = -py1 * Cos(B基準) + pz1 * Sin(B基準)
        qz1 = py1 * Sin(B基準) + pz1 * Cos(B基準)
        Dim dirX, dirY, dirZ As Double
        dirX = -(A4 - d0 / Tan(幅1))
        dirY = -(r0 - A3 / Tan(幅1)) * Cos(B基準) + (fc1 - A3b / Tan(幅1)) * Sin(B基準)
        dirZ = (r0 - A3 / Tan(幅1)) * Sin(B基準) + (fc1 - A3b / Tan(幅1)) * Cos(B基準)

        Dim rad2 As Double
        Dim val4, val7, val25, val37 As Double
        ' The radius comes from stored spec values, or from three text boxes when RadioButton21 is
        ' off. CDbl throws if a box holds non-numeric text.
        If 設定表示設定.Instance.RadioButton21.Checked Then
            rad2 = da - Sqrt(e1 ^ 2 + D2 ^ 2) + C1
        Else
            val4 = CDbl(設計諸元設計.Instance.TextBox4.Text)
            val7 = CDbl(設計諸元設計.Instance.TextBox7.Text)
            val25 = CDbl(設計諸元設計.Instance.TextBox25.Text)
            rad2 = val4 - val7 + val25
        End If
        Dim fLin, fConst As Double
        ' This is the same quadratic idea in the transformed frame, solving qx² + qy² = rad2². The
        ' constant part is built from Q(0) = (da - xb0, -yb0·Cos + zb0·Sin).
        f = dirX ^ 2 + dirY ^ 2
        fLin = 2 * dirX * (da - xb0) + 2 * dirY * (-yb0 * Cos(B基準) + zb0 * Sin(B基準))
        fConst = (da - xb0) ^ 2 + (-yb0 * Cos(B基準) + zb0 * Sin(B基準)) ^ 2 - rad2 ^ 2
        Dim lam2 As Double
        ' The minus-sign root is the smaller λ when f > 0. If the line misses the circle, the
        ' discriminant is negative and Sqrt returns NaN, which spreads into everything derived
        ' from the start point.
        lam2 = (-fLin - Sqrt(fLin ^ 2 - 4 * f * fConst)) / (2 * f)
        Dim px2, py2, pz2 As Double
        px2 = (A4 - d0 / Tan(幅1)) * lam2 + xb0
        py2 = (r0 - A3 / Tan(幅1)) * lam2 + yb0
        pz2 = (fc1 - A3b / Tan(幅1)) * lam2 + zb0
        Dim qx2, qy2, qz2 As Double
        qx2 = -px2 + da
        qy2 = -py2 * Cos(B基準) + pz2 * Sin(B基準)
        qz2 = py2 * Sin(B基準) + pz2 * Cos(B基準)

        Dim psx, psy, psz As Double
        Dim qsx, qsy, qsz As Double
        ' The start point is whichever of P1 and P2 has the larger x, and P2 wins a tie. If either
        ' x is NaN, neither test holds and the start stays at zero.
        If px1 <= px2 Then
            psx = px2
            psy = py2
            psz = pz2
            qsx = qx2
            qsy = qy2
            qsz = qz2
        End If
        If px2 < px1 Then
            psx = px1
            psy = py1
            psz = pz1
            qsx = qx1
            qsy = qy1
            qsz = qz1
        End If

        ' The outer radius for the end point uses the same radio-button switch, reading either
        ' spec values or text boxes 7 and 37.
        If 設定表示設定.Instance.RadioButton21.Checked Then
            rad = Sqrt(e1 ^ 2 + D2 ^ 2) + B2
        Else
            val7 = CDbl(設計諸元設計.Instance.TextBox7.Text)
            val37 = CDbl(設計諸元設計.Instance.TextBox37.Text)
            rad = val7 + val37
        End If
        e = (A4 - d0 / Tan(幅1)) ^ 2 + (r0 - A3 / Tan(幅1)) ^ 2
        eLin = 2 * (A4 - d0 / Tan(幅1)) * xb0 + 2 * (r0 - A3 / Tan(幅1)) * yb0
        eConst = xb0 ^ 2 + yb0 ^ 2 - rad ^ 2
        Dim lam3 As Double
        ' The plus-sign root is the larger λ, where the line leaves the cylinder of radius rad
        ' about z.
        lam3 = (-eLin + Sqrt(eLin ^ 2 - 4 * e * eConst)) / (2 * e)
        Dim px3, py3, pz3 As Double
        px3 = (A4 - d0 / Tan(幅1)) * lam3 + xb0
        py3 = (r0 - A3 / Tan(幅1)) * lam3 + yb0
        pz3 = (fc1 - A3b / Tan(幅1)) * lam3 + zb0
        Dim qx3, qy3, qz3 As Double
        qx3 = -px3 + da
        qy3 = -py3 * Cos(B基準) + pz3 * Sin(B基準)
        qz3 = py3 * Sin(B基準) + pz3 * Cos(B基準)
        dirX = -(A4 - d0 / Tan(幅1))
        dirY = -(r0 - A3 / Tan(幅1)) * Cos(B基準) + (fc1 - A3b / Tan(幅1)) * Sin(B基準)
        dirZ = (r0 - A3 / Tan(幅1)) * Sin(B基準) + (fc1 - A3b / Tan(幅1)) * Cos(B基準)
        Dim specsB(45) As Double
        specsB = Instance.GetToothSurfaceSpecs()
        Dim βxbB As Double
        βxbB = specsB(3)
        rad2 = βxbB
        f = dirX ^ 2 + dirY ^ 2
        fLin = 2 * dirX * (da - xb0) + 2 * dirY * (-yb0 * Cos(B基準) + zb0 * Sin(B基準))
        fConst = (da - xb0) ^ 2 + (-yb0 * Cos(B基準) + zb0 * Sin(B基準)) ^ 2 - rad2 ^ 2
        Dim lam4 As Double
        ' λ4 is the vertex -fLin/(2f), the point of the line closest to the transformed frame's x
        ' axis, matching how λ1 is chosen.
        lam4 = -fLin / (2 * f)
        Dim px4, py4, pz4 As Double
        px4 = (A4 - d0 / Tan(幅1)) * lam4 + xb0
        py4 = (r0 - A3 / Tan(幅1)) * lam4 + yb0
        pz4 = (fc1 - A3b / Tan(幅1)) * lam4 + zb0
        Dim qx4, qy4, qz4 As Double
        qx4 = -px4 + da
        qy4 = -py4 * Cos(B基準) + pz4 * Sin(B基準)
        qz4 = py4 * Sin(B基準) + pz4 * Cos(B基準)

        Dim pex, pey, pez As Double
        Dim qex, qey, qez As Double
        ' The end point is whichever of P3 and P4 has the smaller x, and P3 wins a tie; this is
        ' the reverse of the start-point choice.
        If px4 < px3 Then
            pex = px4
            pey = py4
            pez = pz4
            qex = qx4
            qey = qy4
            qez = qz4
        End If
        If px3 <= px4 Then
            pex = px3
            pey = py3
            pez = pz3
            qex = qx3
            qey = qy3
            qez = qz3
        End If

        Dim leadLen, circ, lead As Double
        leadLen = L
        ' The lead is |π·L·Cos(angle)|, with the angle read in degrees from a text box and
        ' converted to radians. 幅1 is borrowed for that angle and put back afterwards. Example: L
        ' = 100 at 60° gives 314.159 × 0.5 = 157.08.
        circ = leadLen * pai
        Dim 幅1Save As Double
        幅1Save = 幅1
        幅1 = CDbl(設計基本諸元設計.Instance.TextBox2.Text)
        幅1 = pai * 幅1 / 180
        lead = circ * Cos(幅1)
        lead = Abs(lead)
        幅1 = 幅1Save
        Dim distS, distE, distAll, ratio As Double
        ' These are the distances from the reference point (e1, D2, D1) to the start and end
        ' points, plus the start-to-end length; ratio measures that length in leads.
        distS = Sqrt((e1 - psx) ^ 2 + (D2 - psy) ^ 2 + (D1 - psz) ^ 2)
        distE = Sqrt((pex - e1) ^ 2 + (pey - D2) ^ 2 + (pez - D1) ^ 2)
        distAll = Sqrt((pex - psx) ^ 2 + (pey - psy) ^ 2 + (pez - psz) ^ 2)
        ratio = distAll / lead

        Dim toothWidth, zLeft, zRight As Double
        ' The face width B1 is centred on z = 0. zRange is twice the larger of |zStart| and
        ' |zEnd|; for example, zStart = -4 and zEnd = 7 give 14.
        toothWidth = B1
        zLeft = -toothWidth / 2
        zRight = toothWidth / 2
        Dim zStart, zEnd, zRange As Double
        zStart = psz
        zEnd = pez
        If Abs(zEnd) > Abs(zStart) Then
            zRange = 2 * Abs(zEnd)
        Else
            zRange = 2 * Abs(zStart)
        End If
        Dim projW, projL, projR, wRange As Double
        ' projW scales the z span by lead/distAll. Because the two halves are ±projW/2, wRange
        ' works out to |projW|. When the segment is shorter than one lead, the z-based range
        ' replaces it.
        projW = lead * (zEnd - zStart) / distAll
        projL = -projW / 2
        projR = projW / 2
        If Abs(projR) > Abs(projL) Then
            wRange = 2 * Abs(projR)
        Else
            wRange = 2 * Abs(projL)
        End If
        If ratio < 1 Then
            wRange = zRange
        End If

        Dim angS, angE, angAll As Double
        ' A distance along the line becomes a rotation angle through 2π·distance/(Z1·lead).
        ' Example: distS = 10, Z1 = 20 and lead = 157.08 give angS ≈ -0.02 rad.
        angS = -(2 * pai * distS) / (Z1 * lead)
        If 工具の回転方向 = -1 Then
            angS = -angS
        End If
        angE = 2 * pai * distE / (Z1 * lead)
        If 工具の回転方向 = -1 Then
            angE = -angE
        End If
        angAll = 2 * pai * distAll / (Z1 * lead)
        ' When the start lies beyond the left face edge, angS is scaled by the ratio of the edge's
        ' and the start's z distances from D1. The right edge trims angE the same way. Example:
        ' zLeft = -5, zStart = -8 and D1 = 0 give a scale of 0.625.
        If Abs(zLeft) < Abs(zStart) Then
            angS *= Abs((zLeft - D1) / (zStart - D1))
        End If
        If Abs(zRight) < Abs(zEnd) Then
            angE *= Abs((zRight - D1) / (zEnd - D1))
        End If

        Dim posL, posR As Double
        ' The face edges are measured along the tilted direction, so each z offset from D1 is
        ' divided by Cos(転位係数b).
        posL = (zLeft - D1) / Cos(転位係数b)
        posR = (zRight - D1) / Cos(転位係数b)
        Dim rBase, rOut, rIn As Double
        rBase = βxb
        rOut = e1 + B2 * 1
        rIn = e1 - A2 * 1
        Dim lenOut, lenIn, compAng As Double
        ' lenOut is the difference of the tangent lengths Sqrt(r² - rBase²) at rOut and at e1. A
        ' radius below rBase gives NaN. Example: rBase = 3, e1 = 5 and rOut = 6 give 5.196 - 4 =
        ' 1.196.
        lenOut = Sqrt(rOut ^ 2 - rBase ^ 2) - Sqrt(e1 ^ 2 - rBase ^ 2)
        compAng = pai / 2 - B
        ' lenIn is -(e1 - rIn)/Sin(π/2 - B). When rIn is not beyond rBase·Cos(compAng), a further
        ' 2(rBase·Cos(compAng) - rIn)/Sin(compAng) is subtracted.
        If Abs(rIn) > Abs(rBase * Cos(compAng)) Then
            lenIn = -(e1 - rIn) / Sin(compAng)
        Else
            lenIn = -(e1 - rIn) / Sin(compAng) - 2 * (rBase * Cos(compAng) - rIn) / Sin(compAng)
        End If
        Dim distOut, distIn As Double
        ' The radial lengths are also returned as distances along the tilt, found by dividing by
        ' -Sin(転位係数b); a zero tilt gives infinite values.
        distOut = -lenOut / Sin(転位係数b)
        distIn = -lenIn / Sin(転位係数b)

        Dim offR, offL As Double
        ' Each corner angle is B minus an arc length divided by βxb. The arc is the edge offset (z
        ' - D1)·Tan(転位係数b) plus the outer or inner radial length.
        offR = (zRight - D1) * Tan(転位係数b)
        offL = (zLeft - D1) * Tan(転位係数b)
        Dim offROut, offRIn, offLOut, offLIn As Double
        offROut = offR + lenOut
        offRIn = offR + lenIn
        offLOut = offL + lenOut
        offLIn = offL + lenIn
        Dim angROut, angRIn, angLOut, angLIn As Double
        angROut = B - offROut / βxb
        angRIn = B - offRIn / βxb
        angLOut = B - offLOut / βxb
        angLIn = B - offLIn / βxb

        Dim lim1a, lim1b As Double
        lim1a = angROut
        lim1b = angLIn
        ' Pair 1 normally spans right-outer to left-inner. For one tool turning -1, or two tools
        ' turning +1, it spans right-inner to left-outer instead.
        If 工具枚数 = 1 And 工具の回転方向 = -1 Then
            lim1a = angRIn
            lim1b = angLOut
        End If
        If 工具枚数 = 2 And 工具の回転方向 = 1 Then
            lim1a = angRIn
            lim1b = angLOut
        End If

        ' These recomputations use unchanged inputs, so pairs 2 to 5 are left outer/inner, right
        ' outer/inner, right/left outer and right/left inner.
        offLOut = offL + lenOut
        offLIn = offL + lenIn
        angLOut = B - offLOut / βxb
        angLIn = B - offLIn / βxb
        Dim lim2a, lim2b As Double
        lim2a = angLOut
        lim2b = angLIn

        offROut = offR + lenOut
        offRIn = offR + lenIn
        angROut = B - offROut / βxb
        angRIn = B - offRIn / βxb
        Dim lim3a, lim3b As Double
        lim3a = angROut
        lim3b = angRIn

        Dim lim4a, lim4b As Double
        lim4a = angROut
        lim4b = angLOut
        Dim lim5a, lim5b As Double
        lim5a = angRIn
        lim5b = angLIn

        Dim startAng, endAng As Double
        startAng = angS
        endAng = angE
        ' When analysis slot 5 equals 5, pair 1 becomes B minus the end and start rotation angles,
        ' so its order follows the signs of those angles.
        If c端部を面取り = 5 Then
            lim1a = B - endAng
            lim1b = B - startAng
        End If

        ' Only slots 1–5, 10–19 and 28–32 are filled; every other slot of the 101 stays zero.
        Dim result(100) As Double
        result(2) = posL
        result(3) = posR
        result(4) = lim1a
        result(5) = lim1b
        result(10) = startAng
        result(11) = endAng
        result(1) = distOut
        result(28) = distIn
        result(12) = lim2a
        result(13) = lim2b
        result(14) = lim3a
        result(15) = lim3b
        result(16) = lim4a
        result(17) = lim4b
        result(18) = lim5a
        result(19) = lim5b
        result(29) = ratio
        result(30) = zRange
        result(31) = wRange
        result(32) = βxb
        Return result

    End Function
End Class
