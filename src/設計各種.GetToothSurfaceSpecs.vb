' Part of the 設計各種 form. GetToothSurfaceSpecs turns gear design results into eight derived values,
' returned in slots 1 to 8 of a 16-element Double array, with slot 0 and slots 9 to 15 left at
' zero. It reads its inputs through the shared Instance objects of 設定表示設定, ホーム, 設定歯車設定 and 設計諸元設計,
' so its output depends on the current state of those forms. While it computes, it switches the
' 設定表示設定 radio selection to RadioButton20. Afterwards it re-checks RadioButton22 or RadioButton23
' if either was checked on entry.
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    Function GetToothSurfaceSpecs() As Double()
        ' Record whether RadioButton22 and RadioButton23 are checked before anything changes,
        ' because checking RadioButton20 below can clear them when they share a container; these
        ' flags drive the restore after the calculation.
        Dim 設定1 As Double = 0
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定1 = 1
        End If
        Dim 設定2 As Double = 0
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            設定2 = 1
        End If

        ' Force RadioButton20 on whenever either alternative is checked, so the first
        ' ComputeGearDesignResults call further down happens with that selection.
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If


        Dim π As Double = 3.14159265358979
        Dim 円の分割数 As Double = 2
        Dim X(60) As Double
        ' The returned array replaces the one declared with 60 elements, so each index read below
        ' depends on the length the call returns: X needs index 5, Y index 24 and Z index 268, or
        ' an IndexOutOfRangeException is raised.
        X = ホーム.Instance.解析設定()
        Dim 規格値系列選択 As Double = X(5)
        Dim Y(60) As Double
        Y = 設定歯車設定.Instance.歯車設定()
        Dim t41 As Double = Y(1)

        Dim zb As Double = Y(11)
        Dim βb1 As Double = Y(12)
        Dim βb2 As Double = Y(13)
        Dim Qk As Double = Y(14)

        Dim za As Double = Y(21)
        Dim βa1 As Double = Y(22)
        Dim βa2 As Double = Y(23)
        Dim Qf As Double = Y(24)
        Dim Z(300) As Double
        ' First of two calls to ComputeGearDesignResults; Rb, Rot, F97, Qh2, G16, t43 and i3 from
        ' this result feed the calculations below.
        Z = 設計諸元設計.Instance.ComputeGearDesignResults()
        Dim G7 As Double = Z(11)
        Dim i2 As Double = Z(1)
        Dim Q8 As Double = Z(3)
        Dim Qh8 As Double = Z(4)
        Dim B14 As Double = Z(12)
        Dim db As Double = Z(13)
        Dim da As Double = Z(14)
        Dim dg As Double = Z(15)
        Dim Qt As Double = Z(16)
        Dim Rb As Double = Z(17)
        Dim Rot As Double = Z(18)
        Dim ρn As Double = Z(19)
        Dim Qh2 As Double = Z(20)
        Dim β01 As Double = Z(2)
        Dim B11 As Double = Z(31)
        Dim m12 As Double = Z(32)
        Dim B15 As Double = Z(33)
        Dim A15 As Double = Z(34)
        Dim m14 As Double = Z(35)
        Dim w15 As Double = Z(36)
        Dim B20 As Double = Z(37)
        Dim Qm1 As Double = Z(38)

        Dim h20 As Double = Z(41)
        Dim g20 As Double = Z(42)
        Dim ha As Double = Z(43)
        Dim fa As Double = Z(44)
        Dim Qm2 As Double = Z(45)
        Dim Qf2 As Double = Z(46)

        Dim Qh1 As Double = Z(39)
        Dim Qf1 As Double = Z(40)

        Dim ta As Double = Z(52)
        Dim ka As Double = Z(53)
        Dim Qa As Double = Z(54)
        Dim Qz As Double = Z(55)

        Dim mb As Double = Z(58)
        Dim vb As Double = Z(59)
        Dim εb As Double = Z(60)
        Dim ρa As Double = Z(61)
        Dim va As Double = Z(62)
        Dim u As Double = Z(63)
        Dim ub1 As Double = Z(64)
        Dim ub2 As Double = Z(65)
        Dim ub3 As Double = Z(66)

        Dim t43 As Double = Z(67)
        Dim G16 As Double = Z(68)
        Dim i3 As Double = Z(69)
        Dim B16 As Double = Z(73)

        Dim B18 As Double = Z(71)
        Dim D18 As Double = Z(72)
        Dim ze As Double = Z(56)
        Dim vg As Double = Z(57)

        Dim g24 As Double = Z(77)
        Dim B91 As Double = Z(78)
        Dim B92 As Double = Z(79)
        Dim B93 As Double = Z(80)
        Dim B94 As Double = Z(81)
        Dim B95 As Double = Z(82)
        Dim B96 As Double = Z(83)
        Dim B97 As Double = Z(84)
        Dim B98 As Double = Z(85)
        Dim B99 As Double = Z(86)
        Dim D91 As Double = Z(87)
        Dim D92 As Double = Z(88)
        Dim D93 As Double = Z(89)
        Dim D94 As Double = Z(90)
        Dim D95 As Double = Z(91)
        Dim D96 As Double = Z(92)


        Dim h24 As Double = Z(101)
        Dim C91 As Double = Z(102)
        Dim C92 As Double = Z(103)
        Dim C93 As Double = Z(104)
        Dim C96 As Double = Z(105)
        Dim E91 As Double = Z(106)
        Dim E92 As Double = Z(107)
        Dim F91 As Double = Z(108)
        Dim F92 As Double = Z(109)
        Dim F93 As Double = Z(110)
        Dim F95 As Double = Z(111)
        Dim F97 As Double = Z(112)
        Dim F96 As Double = Z(113)
        Dim I96 As Double = Z(115)
        Dim G98 As Double = Z(116)
        Dim I95 As Double = Z(117)
        Dim H98 As Double = Z(118)
        Dim H99 As Double = Z(119)
        Dim B101 As Double = Z(120)
        Dim C101 As Double = Z(121)
        Dim D101 As Double = Z(122)
        Dim A101 As Double = Z(123)
        Dim E101 As Double = Z(124)
        Dim F101 As Double = Z(125)
        Dim I94 As Double = Z(126)
        Dim C102 As Double = Z(127)
        Dim E102 As Double = Z(128)
        Dim H102r1 As Double = Z(129)
        Dim H102r2 As Double = Z(130)
        Dim H102r3 As Double = Z(131)
        Dim C103 As Double = Z(132)
        Dim H103r1 As Double = Z(123)
        Dim E103 As Double = Z(134)
        Dim H103r2 As Double = Z(135)
        Dim H103r3 As Double = Z(136)
        Dim C104 As Double = Z(137)
        Dim H103r4 As Double = Z(138)
        Dim E104 As Double = Z(139)
        Dim H103r5 As Double = Z(140)
        Dim G106 As Double = Z(141)
        Dim G107 As Double = Z(142)
        Dim H105 As Double = Z(143)
        Dim H106 As Double = Z(144)
        Dim H107r1 As Double = Z(145)
        Dim E107 As Double = Z(146)
        Dim H107r2 As Double = Z(147)
        Dim E109 As Double = Z(148)
        Dim H108 As Double = Z(149)
        Dim H109 As Double = Z(150)
        Dim C110 As Double = Z(151)
        Dim H110r1 As Double = Z(152)
        Dim E110r1 As Double = Z(153)
        Dim C111 As Double = Z(154)
        Dim E111 As Double = Z(155)
        Dim C112 As Double = Z(156)
        Dim H112r1 As Double = Z(157)
        Dim H112r2 As Double = Z(158)
        Dim H113 As Double = Z(159)
        Dim E113r1 As Double = Z(160)
        Dim H113r2 As Double = Z(161)
        Dim C113 As Double = Z(162)


        Dim g2 As Double = Z(204)
        Dim h10 As Double = Z(205)
        Dim e17 As Double = Z(206)
        Dim h17 As Double = Z(207)
        Dim c29 As Double = Z(208)
        Dim d29 As Double = Z(209)
        Dim e29 As Double = Z(210)
        Dim e8 As Double = Z(211)
        Dim b11r1 As Double = Z(212)
        Dim h11 As Double = Z(213)
        Dim h2 As Double = Z(214)
        Dim c2 As Double = Z(215)
        Dim c4 As Double = Z(216)
        Dim e14r1 As Double = Z(217)
        Dim g14r1 As Double = Z(218)
        Dim e14r2 As Double = Z(219)
        Dim e17r1 As Double = Z(220)
        Dim D225 As Double = Z(221)
        Dim e17r2 As Double = Z(222)
        Dim D224 As Double = Z(223)
        Dim a27 As Double = Z(224)
        Dim a28 As Double = Z(225)
        Dim a25r1 As Double = Z(226)
        Dim a25r2 As Double = Z(227)
        Dim e30 As Double = Z(228)
        Dim a25r3 As Double = Z(229)
        Dim e31 As Double = Z(230)
        Dim B268 As Double = Z(231)
        Dim e33 As Double = Z(232)
        Dim D21 As Double = Z(233)
        Dim E99 As Double = Z(234)
        Dim d26 As Double = Z(235)
        Dim e26 As Double = Z(236)
        Dim D26r1 As Double = Z(237)
        Dim e27r1 As Double = Z(238)
        Dim e27r2 As Double = Z(239)
        Dim e27r3 As Double = Z(240)
        Dim b27 As Double = Z(241)
        Dim d27 As Double = Z(242)
        Dim f27 As Double = Z(243)
        Dim d22 As Double = Z(244)
        Dim e28 As Double = Z(245)
        Dim c27r1 As Double = Z(246)
        Dim d28 As Double = Z(247)
        Dim h9 As Double = Z(248)
        Dim g9 As Double = Z(249)
        Dim f36 As Double = Z(250)
        Dim a104 As Double = Z(251)
        Dim e36 As Double = Z(252)
        Dim f37 As Double = Z(253)
        Dim a106 As Double = Z(254)
        Dim h37 As Double = Z(255)
        Dim D36 As Double = Z(256)
        Dim c36r1 As Double = Z(257)
        Dim c37 As Double = Z(258)
        Dim h38 As Double = Z(259)
        Dim D38 As Double = Z(260)
        Dim F136 As Double = Z(261)
        Dim f138 As Double = Z(262)
        Dim a111 As Double = Z(263)
        Dim c118 As Double = Z(264)
        Dim d52 As Double = Z(265)
        Dim a107 As Double = Z(266)
        Dim b113 As Double = Z(267)
        Dim b114 As Double = Z(268)


        ' Qf1n is the negated angle whose tangent is G16/t43, e.g. G16 = 1 and t43 = 1 give -π/4 ≈
        ' -0.7854; t43 = 0 gives ±π/2 from an infinite ratio, and both zero give NaN.
        Dim Qf1n As Double = -Math.Atan(G16 / t43)
        Dim βa11 As Double = Qf1n
        ' dp equals Rb·sin(Qf1n) + Rot·cos(Qf1n): with Rb = 10, Rot = 2 and Qf1n = -π/4 it is (10
        ' - 2)·(-0.7071) ≈ -5.657. When G16 is zero the angle is zero, Rot/Tan is infinite or NaN,
        ' and multiplying by Sin(0) gives NaN.
        Dim dp As Double = (Rb + Rot / Math.Tan(Qf1n)) * Math.Sin(Qf1n)
        ' A14 is the arcsine of i3 written through Atan: i3 = 0.5 gives Atan(0.5/0.866) ≈ 0.5236.
        ' i3 = ±1 divides by zero and yields ±π/2, and |i3| > 1 gives NaN from the square root.
        Dim A14 As Double = Math.Atan(i3 / (Math.Sqrt(-(i3 * i3) + 1)))
        Dim Q2 As Double = A14
        Dim ρg1n As Double = (π / 2) - Qf1n
        Dim Q16 As Double = Rb - F97
        ' Because ρg1n = π/2 - Qf1n, Cos(ρg1n) equals Sin(Qf1n), so Qg is Rb·sin²(Qf1n); Rb = 10
        ' and Qf1n = -π/4 give Qg = 5.
        Dim Qg As Double = Rb * Math.Cos(ρg1n) * Math.Cos(ρg1n)
        ' With Rb = 10 and F97 = 4, Q16 = 6 and Qz20 = 5/6 ≈ 0.833; if F97 equals Rb the Double
        ' division yields Infinity or NaN rather than an exception.
        Dim Qz20 As Double = Qg / Q16
        ' zf is the gap between Qg and Q16 scaled by Qh2: (5 - 6)/2 = -0.5 for Qh2 = 2, and Qh2 =
        ' 0 gives an infinite or NaN result.
        Dim zf As Double = (Qg - Q16) / Qh2
        ' Restore the selection saved on entry, before the second design computation runs.
        If 設定1 = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        If 設定2 = 1 Then
            設定表示設定.Instance.RadioButton23.Checked = True
        End If
        Dim Qf2n As Double = Math.Atan(Math.Tan(β01) / Math.Cos(da))
        Dim Q1(300) As Double
        ' The second call is made after the radio buttons are restored. Rb, Rot and ρn are
        ' overwritten from it, so Rp and Ey use this result, while dp, Qg, Qz20 and zf keep the
        ' values from the first call.
        Q1 = 設計諸元設計.Instance.ComputeGearDesignResults()
        Rb = Q1(17)
        Rot = Q1(18)
        ρn = Q1(19)
        ' Rp = Rb·cos(Qf1n) - Rot·sin(Qf1n); with Rb = 10, Rot = 2 and Qf1n = -π/4 this is 7.071 +
        ' 1.414 ≈ 8.485.
        Dim Rp As Double = Rb * Math.Cos(Qf1n) - Rot * Math.Sin(Qf1n)
        Dim Ey As Double = ρn
        ' Indices 1 to 8 hold the results in a fixed order, and a value's position is its only
        ' label in the returned array; index 0 and indices 9 to 15 stay 0.
        Dim data(15) As Double
        data(1) = Qz20
        data(2) = Qf1n
        data(3) = dp
        data(4) = A14
        data(5) = Rp
        data(6) = Ey
        data(7) = Qg
        data(8) = zf
        Return data
    End Function
    Private Sub Panel85_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel85.Paint

    End Sub


End Class
