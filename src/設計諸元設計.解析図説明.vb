Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the explanation text for five panels of 図解析図 (TextBox2, 6, 8, 10 and 4). The inputs
    ''' are the analysis settings, gear settings, display settings, this form's design array and
    ''' four arrays from 設計各種. Each panel is first reset to a single vbCrLf, so a repeated call
    ''' replaces the text instead of appending to it.
    ''' </summary>
    Sub 解析図説明()

        ' Fnt is an 8-point font in ＭＳ Ｐゴシック. The text this method builds goes into TextBox.Text
        ' as plain strings, with no font passed along.
        Dim Fnt As Font = New Font("ＭＳ Ｐゴシック", 8.0F)
        ' Pai is a 15-digit literal, not Math.PI. The two differ by about 3e-15, far below the
        ' three-decimal rounding used below. Conversions such as 180 / Pai match the Math.PI
        ' results except where a value sits exactly on a rounding edge.
        Dim Pai As Double = 3.14159265358979
        ' The declared bounds limit nothing, because assigning the returned array replaces the
        ' declared one. Every index read below must exist in the array each call returns, or an
        ' IndexOutOfRangeException is thrown. The minimum lengths are 31 for dd, 25 for aa, 50 for
        ' bb, 269 for cc, 9 for bc and bd, and 33 for be and bf.
        Dim dd(60) As Double
        ' Only dd(5) and dd(30) are read from the analysis settings. The mode taken from dd(5)
        ' decides which section each of the five panels receives.
        dd = ホーム.Instance.解析設定()
        Dim Kaiseki_joyo As Double
        ' Kaiseki_joyo selects which analysis section every panel gets. 3 gives the worm and wheel
        ' tooth-surface data, 4 the reference point and plane, and 5 the contact ratio and widths.
        ' Any other value leaves each panel with only its headers and the item routine output. The
        ' comparison is on a Double, so the value must equal 3, 4 or 5 exactly.
        Kaiseki_joyo = dd(5)
        Dim Kaiseki_hyoji As Double
        Kaiseki_hyoji = dd(30)

        Dim aa(60) As Double
        ' aa is read at index 1 and at indexes 11 to 14 and 21 to 24. The two groups fill parallel
        ' names ending in w and g, such as Pbw and Pbg, Mnw and Mng.
        aa = 設定歯車設定.Instance.歯車設定()
        Dim Kx1 As Double = aa(1)

        Dim Pbw As Double = aa(11)
        Dim Betabw As Double = aa(12)
        Dim Gammabw As Double = aa(13)
        Dim Mnw As Double = aa(14)
        Dim Pbg As Double = aa(21)
        Dim Betabg As Double = aa(22)
        Dim Gammabg As Double = aa(23)
        Dim Mng As Double = aa(24)

        Dim bb(60) As Double
        ' bb is read in index order from bb(1) to bb(47). bb(48) is taken out of order into xx1
        ' and bb(49) into Bwa3.
        bb = 設定表示設定.Instance.表示設定()
        ' Storing a Double in an Integer rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
        ' A value outside the Integer range throws OverflowException.
        Dim xx1 As Integer = bb(48)
        ' Ha1, Ca5, intDa1, xx3, ip2, Ca11 and Ca12 are Integer too. Their bb values are rounded
        ' half to even on assignment, the same way as xx1, and every other bb value here stays
        ' Double.
        Dim Ha1 As Integer = bb(1)
        Dim Ca5 As Integer = bb(2)
        Dim intDa1 As Integer = bb(3)
        Dim Delta_ap_A As Double = bb(4)
        Dim xx3 As Integer = bb(5)
        Dim Kxp2 As Double = bb(6)
        Dim Kxe2 As Double = bb(7)
        Dim Kwa As Double = bb(8)
        Dim b2hm3 As Double = bb(9)
        Dim b2hm4 As Double = bb(10)
        Dim ip2 As Integer = bb(11)
        Dim Bwaka As Double = bb(12)
        Dim bdm As Double = bb(13)
        Dim Bwa3 As Double = bb(49)
        Dim Ca11 As Integer = bb(14)
        Dim Ca12 As Integer = bb(15)
        Dim Dwa As Double = bb(16)
        Dim Dga As Double = bb(17)
        Dim Ztwa1 As Double = bb(18)
        Dim Deltar_ap_Aa As Double = bb(19)
        Dim Deltar_ep_Aa As Double = bb(20)
        ' intZ_ep_Aa, intZ_ep_Ba, intZ_ep_AS and intZ_ep_BS are declared Double despite the int
        ' prefix. bb(21), bb(28), bb(35) and bb(42) therefore keep their fractions.
        Dim intZ_ep_Aa As Double = bb(21)
        Dim Kx1a As Double = bb(22)
        Dim Kx2a As Double = bb(23)
        Dim Xp_afive As Double = bb(24)
        Dim Xe_aten As Double = bb(25)
        Dim Deltar_ap_Ba As Double = bb(26)
        Dim Deltar_ep_Ba As Double = bb(27)
        Dim intZ_ep_Ba As Double = bb(28)
        Dim Kx1b As Double = bb(29)
        Dim Kx2b As Double = bb(30)
        Dim Xp_bfive As Double = bb(31)
        Dim Xe_bten As Double = bb(32)
        Dim Deltar_ap_AS As Double = bb(33)
        Dim Deltar_ep_AS As Double = bb(34)
        Dim intZ_ep_AS As Double = bb(35)
        Dim Kx1S As Double = bb(36)
        Dim Kx2S As Double = bb(37)
        Dim Xp_Sfive As Double = bb(38)
        Dim Xe_Sten As Double = bb(39)
        Dim Deltar_ap_BS As Double = bb(40)
        Dim Deltar_ep_BS As Double = bb(41)
        Dim intZ_ep_BS As Double = bb(42)
        Dim Kx1T As Double = bb(43)
        Dim Kx2T As Double = bb(44)
        Dim Xp_Tfive As Double = bb(45)
        Dim Xe_Tten As Double = bb(46)
        Dim Es As Double = bb(47)

        Dim Kwa3 As Double
        Dim Kwb3 As Double
        ' Kwa3 and Kwb3 copy the display values bb(13) and bb(49). They are separate from bdm1 and
        ' Bwa31, which come from cc(13) and cc(14); the rounding and trigonometry below work on
        ' those cc values.
        Kwa3 = bdm
        Kwb3 = Bwa3

        ' Kx2a1, Xp_a1, Xe_a1 and Deltar_ap_B1 are direct copies of bb(23), bb(24), bb(25) and
        ' bb(26), taken before any rounding.
        Dim Kx2a1 As Double = Kx2a
        Dim Xp_a1 As Double = Xp_afive
        Dim Xe_a1 As Double = Xe_aten
        Dim Deltar_ap_B1 As Double = Deltar_ap_Ba

        Dim cc(300) As Double
        ' This goes through the shared Instance property, which creates, parents and shows a new
        ' 設計諸元設計 if the current one is missing or disposed. cc therefore comes from that
        ' instance's 諸元設計, whichever form object this method runs on.
        cc = Instance.諸元設計()

        ' bb3 is an element of cc despite its name, and so is aa10 below; neither comes from the
        ' bb display array. bb3 is the value D2 and D2b are built from.
        Dim bb3 As Double = cc(11)

        Dim aa10 As Double = cc(1)
        ' de3 and de31 are cc(3) and cc(4). de31 is the divisor of the wheel pitch Pz2 below. de3
        ' is replaced by the rounded Spec31 before it divides anything.
        Dim de3 As Double = cc(3)
        Dim de31 As Double = cc(4)

        Dim ip21 As Double = cc(12)
        Dim bdm1 As Double = cc(13)
        ' Bwa31 is an angle in radians. It is converted to degrees for Bwa3g1 and Beta_g, and it
        ' becomes Beta_b for all the trigonometry below.
        Dim Bwa31 As Double = cc(14)

        ' Dw1 is converted to degrees into Dw1g. Dg1 stays a length: it is doubled into D1, used
        ' in D2, and printed as XP in mode 4.
        Dim Dw1 As Double = cc(15)
        Dim Dw31 As Double = cc(16)
        Dim Dg1 As Double = cc(17)
        Dim Dg31 As Double = cc(18)
        Dim Deltar_ap_A1 As Double = cc(19)
        ' cc(20) is the value that becomes Mn. Mt, Mx, Mx2, C1 to C3, H1 to H3, Ha_s, Hf_s and
        ' both Rk terms are all scaled from it.
        Dim Deltar_ep_A1 As Double = cc(20)
        ' Alpha_n1 is in radians. It reaches Math.Tan through Alpha_n without rounding, and only
        ' its degree copy Alpha_ng is rounded.
        Dim Alpha_n1 As Double = cc(2)
        Dim Spec31 As Double = cc(31)
        Dim Spec32 As Double = cc(32)
        Dim Spec33 As Double = cc(33)
        Dim Spec34 As Double = cc(34)
        Dim Spec35 As Double = cc(35)
        Dim Spec36 As Double = cc(36)
        Dim Spec37 As Double = cc(37)
        Dim Spec38 As Double = cc(38)
        Dim Spec41 As Double = cc(41)
        Dim Spec42 As Double = cc(42)
        Dim Spec43 As Double = cc(43)
        Dim Spec44 As Double = cc(44)
        Dim Spec45 As Double = cc(45)
        Dim Spec46 As Double = cc(46)
        Dim Spec39 As Double = cc(39)
        Dim Spec40 As Double = cc(40)
        Dim Spec52 As Double = cc(52)
        Dim Xa As Double = cc(53)
        Dim Ya As Double = cc(54)
        Dim Za As Double = cc(55)
        Dim Spec58 As Double = cc(58)
        Dim Spec59 As Double = cc(59)
        Dim Spec60 As Double = cc(60)
        Dim Spec61 As Double = cc(61)
        Dim Spec62 As Double = cc(62)
        Dim Spec63 As Double = cc(63)
        Dim Spec64 As Double = cc(64)
        Dim Spec65 As Double = cc(65)
        Dim Spec66 As Double = cc(66)
        Dim Spec67 As Double = cc(67)
        Dim Spec68 As Double = cc(68)
        Dim Spec69 As Double = cc(69)
        Dim Beta_b As Double = cc(73)
        Dim Spec71 As Double = cc(71)
        Dim Spec72 As Double = cc(72)
        Dim Spec56 As Double = cc(56)
        Dim Spec57 As Double = cc(57)
        Dim Spec77 As Double = cc(77)
        Dim Spec78 As Double = cc(78)
        Dim Spec79 As Double = cc(79)
        Dim Spec80 As Double = cc(80)
        Dim Spec81 As Double = cc(81)
        Dim Spec82 As Double = cc(82)
        Dim Spec83 As Double = cc(83)
        Dim Spec84 As Double = cc(84)
        Dim Spec85 As Double = cc(85)
        Dim Spec86 As Double = cc(86)
        Dim Spec87 As Double = cc(87)
        Dim Spec88 As Double = cc(88)
        Dim Spec89 As Double = cc(89)
        Dim Spec90 As Double = cc(90)
        Dim Spec91 As Double = cc(91)
        Dim Spec92 As Double = cc(92)
        ' Spec85, Spec78, Spec79 and Spec80 were set from cc(85) and cc(78) to cc(80) a few lines
        ' up. Here they are overwritten with cc(101) to cc(104), so only these later values remain
        ' in them.
        Spec85 = cc(101)
        Spec78 = cc(102)
        Spec79 = cc(103)
        Spec80 = cc(104)
        Dim Spec105 As Double = cc(105)
        Dim Spec106 As Double = cc(106)
        Dim Spec107 As Double = cc(107)
        Dim Spec108 As Double = cc(108)
        Dim Spec109 As Double = cc(109)
        Dim Spec110 As Double = cc(110)
        ' These overwrite the cc(33) and cc(34) values read above. Hk1 and Hf1 below therefore
        ' take cc(111) and cc(112).
        Spec33 = cc(111)
        Spec34 = cc(112)
        Dim Spec113 As Double = cc(113)
        Dim Spec115 As Double = cc(115)
        Dim Spec116 As Double = cc(116)
        Dim Spec117 As Double = cc(117)
        Dim Spec118 As Double = cc(118)
        Dim Spec119 As Double = cc(119)
        Dim Spec120 As Double = cc(120)
        Dim Spec121 As Double = cc(121)
        Dim Spec122 As Double = cc(122)
        Dim Spec123 As Double = cc(123)
        Dim Spec124 As Double = cc(124)
        Dim Spec125 As Double = cc(125)
        Dim Spec126 As Double = cc(126)
        Dim Spec127 As Double = cc(127)
        Dim Spec128 As Double = cc(128)
        Dim Spec129 As Double = cc(129)
        Dim Spec130 As Double = cc(130)
        Dim Spec131 As Double = cc(131)
        Dim Spec132 As Double = cc(132)
        ' Spec145 starts from cc(123), the same element as Spec123. It holds that value only until
        ' it is reassigned from cc(145) further down.
        Dim Spec145 As Double = cc(123)
        Dim Spec134 As Double = cc(134)
        Dim Spec135 As Double = cc(135)
        Dim Spec136 As Double = cc(136)
        Dim Spec137 As Double = cc(137)
        Dim Spec138 As Double = cc(138)
        Dim Spec139 As Double = cc(139)
        Dim Spec140 As Double = cc(140)
        Dim Spec141 As Double = cc(141)
        Dim Spec142 As Double = cc(142)
        Dim Spec143 As Double = cc(143)
        Dim Spec144 As Double = cc(144)
        Spec145 = cc(145)
        Spec134 = cc(146)
        Spec135 = cc(147)
        Dim Spec148 As Double = cc(148)
        Dim Spec149 As Double = cc(149)
        ' When a name is assigned more than once in this run, the last read wins. Spec131 ends
        ' with cc(151), Spec132 with cc(152), Spec134 with cc(146), Spec135 with cc(159), Spec140
        ' with cc(161) and Spec144 with cc(150).
        Spec144 = cc(150)
        Spec131 = cc(151)
        Spec132 = cc(152)
        Spec140 = cc(153)
        Dim Spec154 As Double = cc(154)
        Dim Spec155 As Double = cc(155)
        Spec155 = cc(156)
        Spec140 = cc(157)
        Spec135 = cc(158)
        Spec135 = cc(159)
        ' Spec148 ends with cc(160), Spec154 with cc(162) and Spec155 with cc(156). The cc(148),
        ' cc(154) and cc(155) values these names first took are replaced.
        Spec148 = cc(160)
        Spec140 = cc(161)
        Spec154 = cc(162)
        Dim Spec204 As Double = cc(204)
        Dim Spec205 As Double = cc(205)
        Dim Spec206 As Double = cc(206)
        ' Spec89, Spec82, Spec83 and Spec84 are overwritten here with cc(207) to cc(210). This
        ' replaces the cc(89) and cc(82) to cc(84) values read earlier.
        Spec89 = cc(207)
        Spec82 = cc(208)
        Spec83 = cc(209)
        Spec84 = cc(210)
        Dim Spec211 As Double = cc(211)
        Dim Spec212 As Double = cc(212)
        Dim Spec213 As Double = cc(213)
        Dim Spec214 As Double = cc(214)
        Dim Spec215 As Double = cc(215)
        Dim Spec216 As Double = cc(216)
        ' These overwrite the cc(35) and cc(36) values read above. Hk2 and Hf2 below therefore
        ' take cc(217) and cc(218).
        Spec35 = cc(217)
        Spec36 = cc(218)
        Dim Spec219 As Double = cc(219)
        Dim Spec220 As Double = cc(220)
        Dim Spec221 As Double = cc(221)
        Dim Spec222 As Double = cc(222)
        Dim Spec223 As Double = cc(223)
        Dim Spec224 As Double = cc(224)
        Dim Spec225 As Double = cc(225)
        Dim Spec226 As Double = cc(226)
        Dim Spec227 As Double = cc(227)
        Dim Spec228 As Double = cc(228)
        Dim Spec229 As Double = cc(229)
        Dim Spec230 As Double = cc(230)
        Dim Spec231 As Double = cc(231)
        Dim Spec232 As Double = cc(232)
        Dim Spec233 As Double = cc(233)
        Dim Spec234 As Double = cc(234)
        Dim Spec235 As Double = cc(235)
        Dim Spec236 As Double = cc(236)
        Dim Spec237 As Double = cc(237)
        Dim Spec238 As Double = cc(238)
        Dim Spec239 As Double = cc(239)
        Dim Spec240 As Double = cc(240)
        Dim Spec241 As Double = cc(241)
        Dim Spec242 As Double = cc(242)
        Dim Spec243 As Double = cc(243)
        Dim Spec244 As Double = cc(244)
        Dim Spec245 As Double = cc(245)
        Dim Spec246 As Double = cc(246)
        Dim Spec247 As Double = cc(247)
        Dim Spec248 As Double = cc(248)
        Dim Spec249 As Double = cc(249)
        Dim Spec250 As Double = cc(250)
        ' The same last-read rule holds in this run. Spec237 ends with cc(257), Spec238 with
        ' cc(258), Spec239 with cc(251), Spec240 with cc(252), Spec241 with cc(265), Spec246 with
        ' cc(267), Spec250 with cc(256), Spec254 with cc(266), Spec260 with cc(268) and Spec261
        ' with cc(262).
        Spec239 = cc(251)
        Spec240 = cc(252)
        Spec241 = cc(253)
        Dim Spec254 As Double = cc(254)
        Dim Spec255 As Double = cc(255)
        Spec250 = cc(256)
        Spec237 = cc(257)
        Spec238 = cc(258)
        Spec246 = cc(259)
        Dim Spec260 As Double = cc(260)
        Dim Spec261 As Double = cc(261)
        Spec261 = cc(262)
        Spec246 = cc(263)
        Spec241 = cc(264)
        Spec241 = cc(265)
        Spec254 = cc(266)
        Spec246 = cc(267)
        Spec260 = cc(268)

        Dim bc(45) As Double
        ' Only bc(1) to bc(8) are read. The mode 3 worm section is built from bc(2), bc(4) and
        ' bc(8): Ab1les, the two Gamma_b angles and Kx1u.
        bc = 設計各種.Instance.歯面諸元()

        Dim Mu_A As Double = bc(1)
        Dim Ab1d As Double = bc(2)
        Dim Ab1 As Double = bc(3)
        Dim Gamma_b1 As Double = bc(4)
        Dim Kx1p As Double = bc(5)
        Dim Kxe1 As Double = bc(6)
        Dim Kxp1 As Double = bc(7)
        Dim Kx1u As Double = bc(8)

        Dim bd(45) As Double
        ' bd fills the wheel-side names in the same index order that bc fills the worm side. The
        ' mode 3 wheel section is built from bd(2), bd(3), bd(4) and bd(8): Bb1les, Db2w,
        ' Gamma_bA1_1w and Kx2u.
        bd = 設計各種.Instance.GetToothSurfaceSpecs()

        Dim Mu_B As Double = bd(1)
        Dim Bb1d As Double = bd(2)
        Dim Bb1 As Double = bd(3)
        Dim Gamma_b2 As Double = bd(4)
        Dim Kx2p As Double = bd(5)
        Dim Kxe2b As Double = bd(6)
        Dim Kxp2b As Double = bd(7)
        Dim Kx2u As Double = bd(8)

        Dim be(45) As Double
        be = 設計各種.Instance.変数範囲()

        ' Only be(29) to be(32) are read.
        Dim dKxp1 As Double = be(29)
        Dim dKxe1 As Double = be(30)
        Dim dKxp2 As Double = be(31)
        ' be(32) replaces the bc(3) value of Ab1. AMari2 and the printed db1 therefore come from
        ' be(32).
        Ab1 = be(32)

        Dim bf(45) As Double
        ' In mode 5 the panels print be(29) as ε, be(30) as b1Q and be(31) as b1P. They print
        ' bf(30) and bf(31) as the wheel widths b2Q and b2P.
        bf = 設計各種.Instance.ComputeContactGeometry()

        Dim dKxp1b As Double = bf(29)
        Dim dKxe1b As Double = bf(30)
        Dim dKxp2b As Double = bf(31)
        Dim dKxe2b As Double = bf(32)

        ' Kari1, Kari2 and Kari3 are scratch values shared by every rounding block. Kari3 carries
        ' the value in and the result out, and Kari2 holds the floored scaled value, so between
        ' blocks they hold whatever the last block left.
        Dim Kari1 As Double
        Dim Kari2 As Double
        Dim Kari3 As Double
        Dim Gamma_ep_W As Double
        Dim Beta_bw As Double
        Dim Val31 As Double
        Dim Val32 As Double
        Dim Bwa3g1 As Double
        Dim Dw1g As Double
        Dim Mn As Double
        Dim Alpha_n As Double
        Dim Alpha_ng As Double
        Dim Mt As Double
        Dim Ga_h As Double
        Dim Mx As Double
        Dim D1 As Double
        Dim Pz1 As Double
        Dim Pn1 As Double
        Dim Px1 As Double
        Dim Alpha_t As Double
        Dim Alpha_tg As Double
        Dim Alpha_x As Double
        Dim Alpha_xg As Double
        Dim Hk1 As Double
        Dim Da1 As Double
        Dim Hf1 As Double
        Dim Df1 As Double
        Dim Lead1 As Double
        Dim Beta_g As Double
        Dim Gamma_g As Double
        Dim C1 As Double
        Dim H1 As Double
        Dim Kx1w As Double
        Dim Rk As Double
        Dim Rm1 As Double
        Dim Rm1n As Double
        Dim Rm1x As Double
        Dim Ab1dp As Double
        Dim Ab1les As Double
        Dim AMari2 As Double
        Dim AMari2d As Double
        Dim Gamma_b1d As Double
        Dim Gamma_b1dg As Double
        Dim Gamma_b2d As Double
        Dim Gamma_b2dg As Double
        Dim Kx1pr As Double
        Dim Kxe1r As Double
        Dim Ga_w As Double
        Dim Mx2 As Double
        Dim D2 As Double
        Dim Pz2 As Double
        Dim Alpha_t2 As Double
        Dim Alpha_t2g As Double
        Dim Hk2 As Double
        Dim Da2 As Double
        Dim D2b As Double
        Dim Hf2 As Double
        Dim Df2 As Double
        Dim Lead2 As Double
        Dim Gamma_g2 As Double
        Dim C2 As Double
        Dim H2 As Double
        Dim Kx2w As Double
        Dim Rm2 As Double
        Dim Rm2n As Double
        Dim Bb1les As Double
        Dim Db2w As Double
        Dim Gamma_bA1w As Double
        Dim Gamma_bA1_1w As Double
        Dim Ha_s As Double
        Dim Hf_s As Double
        Dim C3 As Double
        Dim H3 As Double
        Dim Rp1 As Double

        ' Kari1 must be 1000 before the first rounding block, because every block below scales by
        ' it. Each block multiplies by 1000, floors with Int, adds one only when the dropped
        ' fraction is strictly greater than 0.5, and divides back. Example: 2.3456 becomes 2345.6,
        ' then 2346, then 2.346. An exact half rounds toward negative infinity: 0.0625 gives 62.5
        ' and ends as 0.062, while -0.0625 gives -62.5, which floors to -63 with fraction 0.5 and
        ' ends as -0.063. NaN and infinities pass through unchanged.
        Kari1 = 1000
        Kari3 = bb3
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        ' The scaling by Kari1 is done in binary floating point. A decimal with a 5 in the fourth
        ' place may land just under or just over the half after scaling, and so round either way;
        ' one is added only when the fraction is strictly above 0.5.
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        bb3 = Kari3

        ' aa10 is cc(1) in radians, and Gamma_ep_W is its degree value rounded to three places.
        ' For example, 0.1 becomes 5.7295779 and then 5.730.
        Gamma_ep_W = aa10 * (180 / Pai)
        Kari3 = Gamma_ep_W
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Gamma_ep_W = Kari3

        Kari3 = Beta_bw
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Beta_bw = Kari3

        Kari3 = de3
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        de3 = Kari3

        Val31 = Spec31
        Kari3 = Val31
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Val31 = Kari3
        Kari3 = Kari2 / Kari1
        ' From here on de3 holds the rounded Spec31 value, the same as Val31, and no longer the
        ' rounded cc(3). Pz1, Pn1, Px1 and Lead1 below are all computed from this value.
        de3 = Kari3

        ' de31 is rounded before it divides D2 for Pz2. A zero cc(4) makes Pz2 infinite, or NaN if
        ' D2 is also zero, rather than throwing.
        Kari3 = de31
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        de31 = Kari3

        Kari3 = ip21
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        ip21 = Kari3

        Kari3 = bdm1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        bdm1 = Kari3

        ' Bwa3g1 is the degree value of Bwa31, rounded. For example, 0.1 rad gives 5.7295779 and
        ' then 5.730, the value Beta_g, Gamma_g and Gamma_g2 start from.
        Bwa3g1 = Bwa31 * (180 / Pai)
        Kari3 = Bwa3g1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Bwa3g1 = Kari3

        ' Dw1g converts cc(15) from radians to degrees and rounds it to three places in the same
        ' way.
        Dw1g = Dw1 * (180 / Pai)
        Kari3 = Dw1g
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Dw1g = Kari3

        ' Dg1 is rounded before D1, D2 and D2b are formed, so each diameter is built from the
        ' three-decimal value. For example, Dg1 = 20.0004 gives 20.000 and D1 = 40.
        Kari3 = Dg1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Dg1 = Kari3

        Kari3 = Dg31
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Dg31 = Kari3

        Kari3 = Deltar_ap_A1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Deltar_ap_A1 = Kari3

        ' Mn comes from cc(20) and is rounded here, before Mt, Mx, Mx2, C1 to C3, H1 to H3 and
        ' both Rk terms use it. All of them therefore start from the three-decimal value.
        Mn = Deltar_ep_A1
        Kari3 = Mn
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Mn = Kari3

        ' Alpha_ng is the degree form of Alpha_n, kept for display; for example, 0.349066 rad
        ' gives about 20.000. The radian value in Alpha_n is not rounded.
        Alpha_n = Alpha_n1
        Alpha_ng = Alpha_n * (180 / Pai)
        Kari3 = Alpha_ng
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Alpha_ng = Kari3

        Val32 = Spec32
        Kari3 = Val32
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Val32 = Kari3

        ' Spec39 and Spec40 are rounded in place, so any later reader sees the three-decimal
        ' cc(39) and cc(40).
        Kari3 = Spec39
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Spec39 = Kari3

        Kari3 = Spec40
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Spec40 = Kari3

        de3 = de3
        Mn = Mn
        ' Beta_b is replaced by Bwa31 (radians, from cc(14)) before any use, so the cc(73) value
        ' never reaches the formulas. Mt divides by cos(Beta_b). Mx, Px1, Alpha_x, Mx2, Alpha_t2,
        ' Rm1x and Rm2n divide by cos(Pai/2 - Beta_b), which is sin(Beta_b). So Beta_b must lie
        ' strictly between 0 and Pai/2 for all of them to stay finite. At Beta_b = 0 that cosine
        ' is tiny but nonzero, so those values come out huge rather than infinite.
        Beta_b = Bwa31
        ' Example: Mn = 2 and Beta_b = 0.1 give 2 / 0.995004 = 2.01004, so Mt = 2.010.
        Mt = Mn / Math.Cos(Beta_b)
        Kari3 = Mt
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Mt = Kari3

        Ga_h = Pai / 2 - Beta_b
        ' Example: Mn = 2 and Beta_b = 0.1 give 2 / sin(0.1) = 2 / 0.0998334 = 20.0334, so Mx =
        ' 20.033.
        Mx = Mn / Math.Cos(Ga_h)
        Kari3 = Mx
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Mx = Kari3

        D1 = 2 * Dg1
        ' Pn1 is taken from Pz1 before Pz1 is rounded. Pz1 is recomputed and rounded only
        ' afterwards, so Pn1 carries no rounding from Pz1. Example: Dg1 = 20, de3 = 2 and Beta_b =
        ' 0.1 give D1 = 40, Pz1 = 62.832 and Pn1 = 62.518. A de3 of zero yields an infinity or NaN
        ' rather than an exception.
        Pz1 = Pai * D1 / de3
        Pn1 = Pz1 * Math.Cos(Beta_b)
        Kari3 = Pn1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Pn1 = Kari3

        Pz1 = Pai * D1 / de3
        Kari3 = Pz1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Pz1 = Kari3

        ' Px1 is computed from the rounded Pn1, so that rounding carries into Px1 and then into
        ' Lead1.
        Px1 = Pn1 / Math.Cos(Ga_h)
        Kari3 = Px1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Px1 = Kari3

        Alpha_n = Alpha_n
        Alpha_ng = Alpha_ng
        ' Alpha_n stays in radians for Math.Tan, and Alpha_ng is only the degree value for
        ' display. Example: Alpha_n = 20° (0.349066 rad) and Beta_b = 0.1 give 0.36397 / 0.995004
        ' = 0.36580, so Alpha_tg is about 20.092.
        Alpha_t = Math.Atan(Math.Tan(Alpha_n) / Math.Cos(Beta_b))
        Alpha_tg = Alpha_t * (180 / Pai)
        Kari3 = Alpha_tg
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Alpha_tg = Kari3

        ' The divisor cos(Ga_h) is sin(Beta_b), so Alpha_xg approaches 90 as Beta_b approaches
        ' zero.
        Alpha_x = Math.Atan(Math.Tan(Alpha_n) / Math.Cos(Ga_h))
        ' Example: Alpha_n = 20° and Beta_b = 0.1 give tan(Alpha_n) / sin(0.1) = 0.36397 /
        ' 0.0998334 = 3.6458, and the arctangent is about 74.66°.
        Alpha_xg = Alpha_x * (180 / Pai)
        Kari3 = Alpha_xg
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Alpha_xg = Kari3

        ' Here Hk1 is cc(111), because Spec33 was overwritten right after it was read.
        Hk1 = Spec33
        ' Da1 and Df1 come from the unrounded cc(111) and cc(112) and have no rounding step of
        ' their own. Example: D1 = 40 and Hk1 = 2 give Da1 = 44, and Hf1 = 2.5 gives Df1 = 35.
        Da1 = D1 + 2 * Hk1
        D1 = 2 * Dg1
        Hf1 = Spec34
        Df1 = D1 - 2 * Hf1
        Val31 = Val31
        ' Lead1 multiplies the rounded Px1 by de3, which holds the rounded Spec31. Example: Px1 =
        ' 62.833 and de3 = 2 give 125.666.
        Lead1 = de3 * Px1
        Kari3 = Lead1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Lead1 = Kari3

        Beta_b = Bwa31
        ' Bwa3g1 is already rounded to three places, so this second rounding pass normally returns
        ' the same value.
        Beta_g = Bwa3g1
        Kari3 = Beta_g
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Beta_g = Kari3

        Ga_h = Pai / 2 - Beta_b
        ' Beta_g is the already rounded degree value of Bwa31. Example: Bwa31 = 0.1 gives Beta_g =
        ' 5.730 and Gamma_g = 84.270.
        Gamma_g = 90 - Beta_g
        Kari3 = Gamma_g
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Gamma_g = Kari3

        Hk1 = Spec33
        Hf1 = Spec34
        ' C1 and H1 scale the rounded Mn by fixed factors: Mn = 2 gives C1 = 0.5 and H1 = 4.5.
        ' They are not rounded, so an Mn such as 2.001 gives C1 = 0.50025.
        C1 = 0.25 * Mn
        H1 = 2.25 * Mn
        ' Example: Pn1 = 62.518, Mn = 2, Kx1w + Spec43 = 0.5 and Alpha_n = 20° give 31.259 + 2 × 2
        ' × 0.5 × 0.36397 = 31.98694.
        Rk = Pn1 / 2 + 2 * Mn * (Kx1w + Spec43) * Math.Tan(Alpha_n)
        ' Rm1 is Rk less cc(37). Continuing the example, Spec37 = 1 gives 30.98694, which rounds
        ' to 30.987.
        Rm1 = Rk - Spec37
        Kari3 = Rm1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Rm1 = Kari3

        ' Rm1n and Rm1x are both derived from the rounded Rm1, through cos(Beta_b) and sin(Beta_b)
        ' respectively.
        Rm1n = Rm1 / Math.Cos(Beta_b)
        Kari3 = Rm1n
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Rm1n = Kari3

        Rm1x = Rm1 / Math.Cos(Ga_h)
        Kari3 = Rm1x
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Rm1x = Kari3

        ' Ab1les is the degree value of bc(2). It is rounded here and made absolute only later, so
        ' a negative bc(2) prints as its rounded magnitude.
        Ab1dp = Ab1d
        Ab1les = Ab1dp * (180 / Pai)
        Kari3 = Ab1les
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Ab1les = Kari3

        AMari2 = Ab1
        Kari3 = AMari2
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        AMari2 = Kari3

        ' AMari2 is rounded before it is doubled, so db1 is twice a rounded value. Example:
        ' 12.3456 becomes 12.346, then 24.692, whereas rounding 24.6912 directly would give
        ' 24.691.
        AMari2d = 2 * AMari2
        Kari3 = AMari2d
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        AMari2d = Kari3

        ' Gamma_b1dg is bc(4) converted to degrees and rounded. It is printed as βb1, and
        ' Gamma_b2dg is derived from it next.
        Gamma_b1d = Gamma_b1
        Gamma_b1dg = Gamma_b1d * (180 / Pai)
        Kari3 = Gamma_b1dg
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Gamma_b1dg = Kari3

        ' Gamma_b2dg is 90 minus the already rounded Gamma_b1dg, so it keeps three decimals
        ' without a rounding step of its own.
        Gamma_b2d = Pai / 2 - Gamma_b1d
        ' Example: Gamma_b1dg = -30.5 gives 90 - 30.5 = 59.5. Gamma_b1dg itself is made positive
        ' only later, so the panels show 30.5 and 59.5.
        Gamma_b2dg = 90 - Math.Abs(Gamma_b1dg)
        ' Kx1pr and Kxe1r are bc(5) and bc(6) rounded to three places.
        Kx1pr = Kx1p
        Kari3 = Kx1pr
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Kx1pr = Kari3

        Kxe1r = Kxe1
        Kari3 = Kxe1r
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Kxe1r = Kari3

        de31 = de31
        Mn = Mn
        ' Ga_w equals Ga_h, so Mx2 is computed exactly like Mx from the rounded Mn and
        ' sin(Beta_b), and it ends with the same value before Math.Abs.
        Ga_w = Pai / 2 - Beta_b
        Mx2 = Mn / Math.Cos(Ga_w)
        Kari3 = Mx2
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Mx2 = Kari3

        Pn1 = Pn1
        ' D2 uses bb3 and Dg1 after both have been rounded. Example: bb3 = 50 and Dg1 = 20 give D2
        ' = 60, and with de31 = 30, Pz2 = Pai × 60 / 30 = 6.283.
        D2 = 2 * (bb3 - Dg1)
        Pz2 = Pai * D2 / de31
        Kari3 = Pz2
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Pz2 = Kari3

        Alpha_n = Alpha_n
        Alpha_ng = Alpha_ng
        ' This is the same construction as Alpha_x, through cos(Ga_w), which equals sin(Beta_b).
        Alpha_t2 = Math.Atan(Math.Tan(Alpha_n) / Math.Cos(Ga_w))
        ' Because Ga_w equals Ga_h, Alpha_t2g comes out equal to Alpha_xg. With Alpha_n = 20° and
        ' Beta_b = 0.1, both are about 74.66.
        Alpha_t2g = Alpha_t2 * (180 / Pai)
        Kari3 = Alpha_t2g
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Alpha_t2g = Kari3

        Hk2 = Spec35
        ' Da2 and Df2 mirror Da1 and Df1 for the wheel, without rounding. Example: D2 = 60, Hk2 =
        ' 2 and Hf2 = 2.5 give Da2 = 64 and Df2 = 55. D2b is the same expression as D2.
        Da2 = D2 + 2 * Hk2
        D2b = 2 * (bb3 - Dg1)
        Hf2 = Spec36
        Df2 = D2b - 2 * Hf2
        Val32 = Val32
        ' Dividing by tan(Pai/2 - Beta_b) equals multiplying by tan(Beta_b). Example: D2 = 60 and
        ' Beta_b = 0.1 give 188.496 × 0.100335 = 18.913.
        Lead2 = Pai * D2 / Math.Tan(Ga_w)
        Kari3 = Lead2
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Lead2 = Kari3

        Ga_w = Pai / 2 - Beta_b
        ' Gamma_g2 is the same expression as Gamma_g, 90 minus the rounded Beta_g, so the two hold
        ' equal values.
        Gamma_g2 = 90 - Beta_g
        Kari3 = Gamma_g2
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Gamma_g2 = Kari3

        Hk2 = Spec35
        Hf2 = Spec36
        ' C2 and H2 use the same factors as C1 and H1 on the same rounded Mn, so the wheel values
        ' equal the worm values.
        C2 = 0.25 * Mn
        H2 = 2.25 * Mn
        ' Rk is reused for the wheel. Rm1 has already been taken from the worm value, so this
        ' reassignment must stay after it.
        Rk = Pn1 / 2 + 2 * Mn * (Kx2w + Spec44) * Math.Tan(Alpha_n)
        ' Rm2 is the wheel Rk less cc(38), rounded to three places the same way as Rm1.
        Rm2 = Rk - Spec38
        Kari3 = Rm2
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Rm2 = Kari3

        ' Unlike Rm1n, which divides by cos(Beta_b), Rm2n divides by cos(Ga_w), which is
        ' sin(Beta_b). Example: Rm2 = 31.987 and Beta_b = 0.1 give about 320.404.
        Rm2n = Rm2 / Math.Cos(Ga_w)
        Kari3 = Rm2n
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Rm2n = Kari3

        Bb1d = Bb1d
        ' Bb1les is bd(2) converted to degrees and rounded. It is printed as Vb2 in mode 3.
        Bb1les = Bb1d * (180 / Pai)
        Kari3 = Bb1les
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Bb1les = Kari3

        ' Bb1 is bd(3) rounded in place, and Db2w below is twice this rounded value.
        Bb1 = Bb1
        Kari3 = Bb1
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Bb1 = Kari3

        ' Db2w doubles the already rounded Bb1, so it has the same double-rounding effect as db1.
        Db2w = 2 * Bb1
        Kari3 = Db2w
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Db2w = Kari3

        ' Gamma_bA1_1w is bd(4) in degrees, rounded. It is printed as βb2 in the mode 3 wheel
        ' section.
        Gamma_bA1w = Gamma_b2
        Gamma_bA1_1w = Gamma_bA1w * (180 / Pai)
        Kari3 = Gamma_bA1_1w
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Gamma_bA1_1w = Kari3

        ' Kx2p and Kxe2b are bd(5) and bd(6) rounded to three places.
        Kx2p = Kx2p
        Kari3 = Kx2p
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Kx2p = Kari3

        Kxe2b = Kxe2b
        Kari3 = Kxe2b
        Kari3 = Kari3 * Kari1
        Kari2 = Int(Kari3)
        If Kari3 - Kari2 > 0.5 Then
            Kari2 = Kari2 + 1
        End If
        Kari3 = Kari2 / Kari1
        Kxe2b = Kari3

        Mn = Mn
        Pn1 = Pn1
        Alpha_n = Alpha_n
        Alpha_ng = Alpha_ng
        ' Ha_s plus Hf_s equals H3, because Mn + 1.25 × Mn = 2.25 × Mn. Example: Mn = 2 gives Ha_s
        ' = 2, Hf_s = 2.5, H3 = 4.5 and C3 = 0.5.
        Ha_s = Mn
        Hf_s = 1.25 * Mn
        C3 = 0.25 * Mn
        H3 = 2.25 * Mn
        ' Rp1 is half the rounded Pn1 and is not rounded again, so it can carry a fourth decimal:
        ' 62.517 gives 31.2585.
        Rp1 = Pn1 / 2

        ' Math.Abs runs after every derivation and rounding above. Signs therefore still feed the
        ' formulas, and only the printed values lose them. dKxe1b and dKxp2b are made absolute
        ' here and rounded later, in the mode 5 block. Kx1u, Kx2u, Gamma_b2dg, Xa, Ya and Za keep
        ' their signs.
        de31 = Math.Abs(de31)
        ' Because rounding came first, a negative value keeps the downward tie rule in its printed
        ' magnitude. -0.0625 was rounded to -0.063 and prints as 0.063, while +0.0625 prints as
        ' 0.062.
        Pz2 = Math.Abs(Pz2)
        Alpha_tg = Math.Abs(Alpha_tg)
        Alpha_xg = Math.Abs(Alpha_xg)
        Lead1 = Math.Abs(Lead1)
        Beta_g = Math.Abs(Beta_g)
        Rm1x = Math.Abs(Rm1x)
        Mx2 = Math.Abs(Mx2)
        Alpha_t2g = Math.Abs(Alpha_t2g)
        Ab1les = Math.Abs(Ab1les)
        Lead2 = Math.Abs(Lead2)
        AMari2 = Math.Abs(AMari2)
        AMari2d = Math.Abs(AMari2d)
        Gamma_b1dg = Math.Abs(Gamma_b1dg)
        Bb1les = Math.Abs(Bb1les)
        Bb1 = Math.Abs(Bb1)
        Db2w = Math.Abs(Db2w)
        Gamma_bA1_1w = Math.Abs(Gamma_bA1_1w)
        dKxp1 = Math.Abs(dKxp1)
        dKxe1 = Math.Abs(dKxe1)
        dKxp2 = Math.Abs(dKxp2)
        dKxe1b = Math.Abs(dKxe1b)
        dKxp2b = Math.Abs(dKxp2b)

        図解析図.Instance.TextBox2.Text = vbCrLf
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "　【図説明】")
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox2.Text &= (vbCrLf)
        解析項目()

        図解析図.Instance.TextBox2.Text &= (vbCrLf & "　")
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "　【解析】　")
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "　　※単位：長さ（mm），角度（°）")
        図解析図.Instance.TextBox2.Text &= (vbCrLf & "　")

        ' The rounding done in this block and in the mode 3 and mode 5 blocks below changes the
        ' shared locals Xa, Ya, Za, Kx1u, Kx2u, dKxp1, dKxe1, dKxp2, dKxe1b and dKxp2b. The later
        ' blocks for TextBox6, TextBox8, TextBox10 and TextBox4 print these same locals without
        ' rounding them again. They show three decimals only because TextBox2 is filled first,
        ' under the same mode.
        If Kaiseki_joyo = 4 Then

            ' Dg1 already holds three decimals from its earlier pass, so this pass normally leaves
            ' it unchanged. XP shows half of D1, not D1 itself.
            Kari3 = Dg1
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            Dg1 = Kari3

            ' Xa, Ya and Za are rounded only when mode 4 is selected, and they are printed only in
            ' mode 4.
            Kari3 = Xa
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            Xa = Kari3

            Kari3 = Ya
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            Ya = Kari3

            Kari3 = Za
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            Za = Kari3

            図解析図.Instance.TextBox2.Text &= (vbCrLf & "【設計基準（歯車諸元）】")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　基準点位置")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　　　XP 　= 　" & Dg1)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　基準面（垂直方向単位ベクトル）")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　　　Xa 　= 　" & Xa)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　　　Ya 　= 　" & Ya)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　　　Za 　=　 " & Za)
        End If

        ' Ab1les, AMari2d, Gamma_b1dg, Gamma_b2dg, Bb1les, Db2w and Gamma_bA1_1w were rounded
        ' earlier whatever the mode. Kx1u and Kx2u are the only values this block rounds.
        If Kaiseki_joyo = 3 Then

            ' Kx1u and Kx2u are rounded only here. The later panels rely on these rounded values.
            Kari3 = Kx1u
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            Kx1u = Kari3

            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "【ウォーム歯面】")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　切り下げ指標　ｋX1　= " & Kx1u)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　基礎平面角　Vｂ1　=" & Ab1les)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　基礎円筒の直径　ｄｂ1　=" & AMari2d)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ1　=" & Gamma_b1dg)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　同筒上の進み角　γｂ1　=" & Gamma_b2dg)

            Kari3 = Kx2u
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            Kx2u = Kari3

            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "【ホイール歯面】")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　切り下げ指標　kX2 　= 　" & Kx2u)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　基礎平面角　Vｂ2　=" & Bb1les)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　基礎円筒直径　ｄｂ2　=" & Db2w)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ2　=" & Gamma_bA1_1w)

        End If


        If Kaiseki_joyo = 5 Then

            ' This is the only place dKxp1, dKxe1 and dKxp2 are rounded. They were made absolute
            ' above, before rounding.
            Kari3 = dKxp1
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            dKxp1 = Kari3

            Kari3 = dKxe1
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            dKxe1 = Kari3

            Kari3 = dKxp2
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            dKxp2 = Kari3

            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "【会線】")
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　かみ合い率　ε= 　" & dKxp1)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　ウォームかみあい歯幅ｂ1Q=" & dKxe1)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　ウォームピッチ歯幅　ｂ1P= 　" & dKxp2)


            ' dKxe1b and dKxp2b are rounded after Math.Abs, so the printed widths are rounded
            ' magnitudes.
            Kari3 = dKxe1b
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            dKxe1b = Kari3

            Kari3 = dKxp2b
            Kari3 = Kari3 * Kari1
            Kari2 = Int(Kari3)
            If Kari3 - Kari2 > 0.5 Then
                Kari2 = Kari2 + 1
            End If
            Kari3 = Kari2 / Kari1
            dKxp2b = Kari3

            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　ホイールかみあい歯幅ｂ2Q=" & dKxe1b)
            図解析図.Instance.TextBox2.Text &= (vbCrLf & "　ホイールピッチ歯幅　ｂ2P= 　" & dKxp2b)

        End If

        図解析図.Instance.TextBox6.Text = vbCrLf
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "　【図】")
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox6.Text &= (vbCrLf)
        ' The item routine runs between the 【図】 header and the 【解析】 header. Each panel calls its
        ' own routine at this point, so anything it appends to this panel lands between the two
        ' headers.
        AppendAnalysisItems()

        図解析図.Instance.TextBox6.Text &= (vbCrLf & "　")
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "　【解析】　")
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "　　※単位：長さ（mm），角度（°）")
        図解析図.Instance.TextBox6.Text &= (vbCrLf & "　")

        ' Every panel checks the modes in the order 4, 3, 5. Kaiseki_joyo holds a single value, so
        ' at most one of the three blocks adds text to a panel.
        If Kaiseki_joyo = 4 Then

            図解析図.Instance.TextBox6.Text &= (vbCrLf & "【設計基準（歯車諸元）】")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　基準点位置")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　　　XP 　= 　" & Dg1)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　基準面（垂直方向単位ベクトル）")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　　　Xa 　= 　" & Xa)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　　　Ya 　= 　" & Ya)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　　　Za 　=　 " & Za)
        End If


        ' Unlike TextBox2, this block starts 【ウォーム歯面】 with no spacer line, and it separates the
        ' worm and wheel sections with an empty line rather than a line holding a full-width
        ' space.
        If Kaiseki_joyo = 3 Then

            図解析図.Instance.TextBox6.Text &= (vbCrLf & "【ウォーム歯面】")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　切り下げ指標　ｋX1　= " & Kx1u)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　基礎平面角　Vｂ1　=" & Ab1les)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　基礎円筒の直径　ｄｂ1　=" & AMari2d)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ1　=" & Gamma_b1dg)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　同筒上の進み角　γｂ1　=" & Gamma_b2dg)

            図解析図.Instance.TextBox6.Text &= (vbCrLf)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "【ホイール歯面】")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　切り下げ指標　kX2 　= 　" & Kx2u)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　基礎平面角　Vｂ2　=" & Bb1les)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　基礎円筒直径　ｄｂ2　=" & Db2w)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ2　=" & Gamma_bA1_1w)
        End If

        ' This block opens with an empty line, where the TextBox2 block opens with a line holding
        ' a full-width space. Otherwise it prints the same five values.
        If Kaiseki_joyo = 5 Then

            図解析図.Instance.TextBox6.Text &= (vbCrLf)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "【会線】")
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　かみ合い率　ε= 　" & dKxp1)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　ウォームかみあい歯幅ｂ1Q=" & dKxe1)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　ウォームピッチ歯幅　ｂ1P= 　" & dKxp2)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　ホイールかみあい歯幅ｂ2Q=" & dKxe1b)
            図解析図.Instance.TextBox6.Text &= (vbCrLf & "　ホイールピッチ歯幅　ｂ2P= 　" & dKxp2b)
        End If

        図解析図.Instance.TextBox8.Text = vbCrLf
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "　【図】")
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox8.Text &= (vbCrLf)
        解析項目１()

        図解析図.Instance.TextBox8.Text &= (vbCrLf & "　")
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "　【解析】　")
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "　　※単位：長さ（mm），角度（°）")
        図解析図.Instance.TextBox8.Text &= (vbCrLf & "　")

        ' TextBox8 receives the same three mode blocks as TextBox6, with the same spacing, and
        ' reads the same locals left by the TextBox2 pass.
        If Kaiseki_joyo = 4 Then

            図解析図.Instance.TextBox8.Text &= (vbCrLf & "【設計基準（歯車諸元）】")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　基準点位置")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　　　XP 　= 　" & Dg1)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　基準面（垂直方向単位ベクトル）")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　　　Xa 　= 　" & Xa)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　　　Ya 　= 　" & Ya)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　　　Za 　=　 " & Za)
        End If


        ' The worm and wheel lines here match the TextBox6 block line for line, including the
        ' empty line between the two sections.
        If Kaiseki_joyo = 3 Then

            図解析図.Instance.TextBox8.Text &= (vbCrLf & "【ウォーム歯面】")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　切り下げ指標　ｋX1　= " & Kx1u)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　基礎平面角　Vｂ1　=" & Ab1les)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　基礎円筒の直径　ｄｂ1　=" & AMari2d)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ1　=" & Gamma_b1dg)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　同筒上の進み角　γｂ1　=" & Gamma_b2dg)

            図解析図.Instance.TextBox8.Text &= (vbCrLf)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "【ホイール歯面】")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　切り下げ指標　kX2 　= 　" & Kx2u)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　基礎平面角　Vｂ2　=" & Bb1les)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　基礎円筒直径　ｄｂ2　=" & Db2w)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ2　=" & Gamma_bA1_1w)
        End If

        ' The five mode 5 values are printed in the same order as in the other panels: ε, then
        ' b1Q, b1P, b2Q and b2P.
        If Kaiseki_joyo = 5 Then

            図解析図.Instance.TextBox8.Text &= (vbCrLf)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "【会線】")
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　かみ合い率　ε= 　" & dKxp1)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　ウォームかみあい歯幅ｂ1Q=" & dKxe1)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　ウォームピッチ歯幅　ｂ1P= 　" & dKxp2)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　ホイールかみあい歯幅ｂ2Q=" & dKxe1b)
            図解析図.Instance.TextBox8.Text &= (vbCrLf & "　ホイールピッチ歯幅　ｂ2P= 　" & dKxp2b)
        End If

        図解析図.Instance.TextBox10.Text = vbCrLf
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "　【図】")
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox10.Text &= (vbCrLf)
        ' TextBox10 calls ShowAnalysisItems at this point. The header before it and the 【解析】 block
        ' after it are the same as in the other panels.
        ShowAnalysisItems()

        図解析図.Instance.TextBox10.Text &= (vbCrLf & "　")
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "　【解析】　")
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "　　※単位：長さ（mm），角度（°）")
        図解析図.Instance.TextBox10.Text &= (vbCrLf & "　")

        ' Each &= on a Text property reads the panel's whole current text and sets a new string.
        ' Every added line therefore copies all the text appended to this panel so far.
        If Kaiseki_joyo = 4 Then

            図解析図.Instance.TextBox10.Text &= (vbCrLf & "【設計基準（歯車諸元）】")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　基準点位置")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　　　XP 　= 　" & Dg1)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　基準面（垂直方向単位ベクトル）")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　　　Xa 　= 　" & Xa)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　　　Ya 　= 　" & Ya)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　　　Za 　=　 " & Za)
        End If


        ' The mode 3 lines here match those of TextBox6 and TextBox8 exactly.
        If Kaiseki_joyo = 3 Then

            図解析図.Instance.TextBox10.Text &= (vbCrLf & "【ウォーム歯面】")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　切り下げ指標　ｋX1　= " & Kx1u)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　基礎平面角　Vｂ1　=" & Ab1les)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　基礎円筒の直径　ｄｂ1　=" & AMari2d)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ1　=" & Gamma_b1dg)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　同筒上の進み角　γｂ1　=" & Gamma_b2dg)

            図解析図.Instance.TextBox10.Text &= (vbCrLf)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "【ホイール歯面】")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　切り下げ指標　kX2 　= 　" & Kx2u)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　基礎平面角　Vｂ2　=" & Bb1les)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　基礎円筒直径　ｄｂ2　=" & Db2w)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ2　=" & Gamma_bA1_1w)
        End If

        ' This mode 5 block appends the same lines as the TextBox6 and TextBox8 blocks.
        If Kaiseki_joyo = 5 Then
            図解析図.Instance.TextBox10.Text &= (vbCrLf)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "【会線】")
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　かみ合い率　ε= 　" & dKxp1)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　ウォームかみあい歯幅ｂ1Q=" & dKxe1)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　ウォームピッチ歯幅　ｂ1P= 　" & dKxp2)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　ホイールかみあい歯幅ｂ2Q=" & dKxe1b)
            図解析図.Instance.TextBox10.Text &= (vbCrLf & "　ホイールピッチ歯幅　ｂ2P= 　" & dKxp2b)
        End If

        図解析図.Instance.TextBox4.Text = vbCrLf
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "　【図】")
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox4.Text &= (vbCrLf)
        ' TextBox4 calls AnalysisItems at this point, the fifth item routine in this method. It is
        ' also the last panel to be reset and refilled.
        AnalysisItems()

        図解析図.Instance.TextBox4.Text &= (vbCrLf & "　")
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "　【解析】　")
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "━━━━━━━━━━━━━")
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "　　※単位：長さ（mm），角度（°）")
        図解析図.Instance.TextBox4.Text &= (vbCrLf & "　")

        ' TextBox4 repeats the mode 4 lines of the other panels, printing Dg1, Xa, Ya and Za as
        ' earlier blocks left them.
        If Kaiseki_joyo = 4 Then

            図解析図.Instance.TextBox4.Text &= (vbCrLf & "【設計基準（歯車諸元）】")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　基準点位置")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　　　XP 　= 　" & Dg1)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　基準面（垂直方向単位ベクトル）")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　　　Xa 　= 　" & Xa)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　　　Ya 　= 　" & Ya)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　　　Za 　=　 " & Za)
        End If

        ' The worm and wheel sections for TextBox4 have the same layout as those of TextBox6,
        ' TextBox8 and TextBox10.
        If Kaiseki_joyo = 3 Then

            図解析図.Instance.TextBox4.Text &= (vbCrLf & "【ウォーム歯面】")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　歯面の種類　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　切り下げ指標　ｋX1　= " & Kx1u)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　基礎平面角　Vｂ1　=" & Ab1les)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　基礎円筒の直径　ｄｂ1　=" & AMari2d)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ1　=" & Gamma_b1dg)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　同筒上の進み角　γｂ1　=" & Gamma_b2dg)

            図解析図.Instance.TextBox4.Text &= (vbCrLf)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "【ホイール歯面】")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　歯面の種類　： 　：ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄﾞ")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　切り下げ指標　kX2 　= 　" & Kx2u)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　基礎平面角　Vｂ2　=" & Bb1les)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　基礎円筒直径　ｄｂ2　=" & Db2w)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　同筒上のねじれ角　βｂ2　=" & Gamma_bA1_1w)
        End If

        ' This is the last write to any panel. After it, TextBox2, TextBox6, TextBox8, TextBox10
        ' and TextBox4 each hold a newly built text for the current mode.
        If Kaiseki_joyo = 5 Then

            図解析図.Instance.TextBox4.Text &= (vbCrLf)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "【会線】")
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　かみ合い率　ε= 　" & dKxp1)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　ウォームかみあい歯幅ｂ1Q=" & dKxe1)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　ウォームピッチ歯幅　ｂ1P= 　" & dKxp2)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　ホイールかみあい歯幅ｂ2Q=" & dKxe1b)
            図解析図.Instance.TextBox4.Text &= (vbCrLf & "　ホイールピッチ歯幅　ｂ2P= 　" & dKxp2b)
        End If

    End Sub
End Class
