''' <summary>
''' Draws a reference frame for two analysis views: a square outline, two crossing lines through its
''' centre, an axis line and either a cone or a cylinder, built from values in arrays returned by
''' the settings and design forms. 歯面基準 sends its pieces to 図解析図 and 歯面基準Ｂ sends them to
''' AnalysisDrawingFormB. Both build fourteen local points in a square of side k2(11), turn them by
''' kn and then gp, and place them with the gf1..gf9 matrix plus the mtxp1..mtxp3 shift. 歯面基準コントロール
''' runs each drawing routine twice, first under RadioButton12 and then under RadioButton16. The
''' radio buttons on the shared settings forms carry the mode between these routines, so each
''' routine records the selection on entry, switches it around every drawing call and sets it back
''' before it returns. GetExeAppPath and ParseOrZero are small helpers, and ParseOrZero reads the
''' offset text boxes.
''' </summary>
Public Class 解析歯面基準
    ''' <summary>
    ''' Returns the folder of the entry assembly, or an empty string when there is no entry
    ''' assembly, as when called from unmanaged code.
    ''' </summary>
    Shared Function GetExeAppPath() As String
        ' GetEntryAssembly returns the assembly the process was started from, not the assembly
        ' that holds this class, so the folder can differ from this library's own folder when
        ' another program loads the class.
        Dim asm As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetEntryAssembly()

        If asm Is Nothing Then
            Return ""
        End If

        ' Location is the full path of the loaded file, and GetDirectoryName drops the last
        ' segment of that path, so the result is the containing folder with no trailing separator.
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function
    ''' <summary>
    ''' Parses text as a Double with the current culture, or returns 0 when it is not a number.
    ''' </summary>
    Private Shared Function ParseOrZero(ByVal text As String) As Double
        Dim value As Double
        ' The Boolean result is dropped because a failed parse already leaves value at 0, which is
        ' the fallback this helper needs. Null text also fails and gives 0. The default number
        ' style accepts thousands separators, so under a culture that uses a comma for thousands,
        ' "1,5" reads as 15, not 1.5.
        Double.TryParse(text, value)
        Return value
    End Function
    ''' <summary>
    ''' This runs each drawing routine once with RadioButton12 selected and once with RadioButton16
    ''' selected, first for 図解析図 and then for the B view. The routines read the forms while they
    ''' run, so the selection has to be set right before each call.
    ''' </summary>
    Sub 歯面基準コントロール()

        ' The entry selection is recorded before the calls below change it.
        Dim hantan As Double
        ' hantan and hantans are 0/1 flags kept in Doubles. A Double local starts at 0, so a
        ' button that is not checked leaves its flag at 0 and the matching restore below is
        ' skipped.
        Dim hantans As Double
        If 設定表示設定.Instance.RadioButton12.Checked = True Then
            hantan = 1
        End If
        ' The calls run the main view before the B view. When RadioButton22 or RadioButton23 was
        ' on, each 歯面基準 call leaves RadioButton22 selected on exit, so the 歯面基準Ｂ calls that follow
        ' see RadioButton22 selected when they record their own entry flags.
        If 設定表示設定.Instance.RadioButton16.Checked = True Then
            hantans = 1
        End If
        設定表示設定.Instance.RadioButton12.Checked = True
        歯面基準()
        設定表示設定.Instance.RadioButton16.Checked = True
        歯面基準()
        設定表示設定.Instance.RadioButton12.Checked = True
        歯面基準Ｂ()
        設定表示設定.Instance.RadioButton16.Checked = True
        歯面基準Ｂ()
        ' RadioButton16 is restored last, so it wins if both flags are set. If neither was set on
        ' entry, RadioButton16 stays selected after this call.
        If hantan = 1 Then
            設定表示設定.Instance.RadioButton12.Checked = True
        End If
        If hantans = 1 Then
            設定表示設定.Instance.RadioButton16.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' This draws the reference geometry into 図解析図: the square outline, two crossing lines, the
    ''' axis line, and the cone or cylinder. Each part is gated by its own HomeDetailSettingsForm
    ''' check box (22, 21, 19, 18, 20).
    ''' </summary>
    Sub 歯面基準()
        ' mens becomes 1 only through the RadioButton22 test below, and stays 0 otherwise. menb
        ' starts at 0 and is tested only by the offset blocks. s1..s6 are filled from the gear
        ' array further down.
        Dim s1, s2, s3, s4, s5, s6, mens, menb As Double
        ' A RadioButton23 selection is turned into RadioButton22 first, so mens covers both cases.
        ' On exit only RadioButton22 is selected again.
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            mens = 1
        End If
        ' RadioButton20 is selected before any data getter below runs, so those calls always see
        ' it when mens is 1. Each drawing call is then wrapped: RadioButton22 is selected before
        ' the call and RadioButton20 after it.
        If mens = 1 Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        ' In this routine pai is used only in the quarter turn of tan(pai/2 − gan), which gives
        ' the cotangent of gan for the ends of the crossing lines.
        Const pai = 3.14159265358979
        '----------------------------------------------------------------------
        Dim k(60) As Double
        ' The 61-slot array from the Dim is replaced by the array that 解析設定 returns, so the
        ' declared size does not guard the reads, and k(30) needs at least 31 values. sen is
        ' declared here but takes its value from k2(11) further down.
        k = ホーム.Instance.解析設定()
        Dim dajisen, zahyou, sen As Double
        dajisen = k(5)
        zahyou = k(30)
        '----------------------------------------------------------------------
        Dim k1(60) As Double
        ' Index 24 is read, so the returned array needs at least 25 values.
        k1 = 設定歯車設定.Instance.歯車設定()
        ' sp and s1 feed the offset of the crossing lines: s1 scales the TextBox17 value, and sp
        ' equal to 2 flips its sign. The test is an exact Double comparison, so a value such as
        ' 2.0000001 does not flip the sign.
        Dim d2, sp, ne As Double
        d2 = k1(1)
        sp = k1(11)
        s1 = k1(12)
        s2 = k1(13)
        s3 = k1(14)
        ne = k1(21)
        s5 = k1(22)
        s6 = k1(23)
        s4 = k1(24)
        '------------------------------------------------------------------
        Dim k0(60) As Double
        ' Index 49 is read, so the returned array needs at least 50 values.
        k0 = 設定表示設定.Instance.表示設定()
        ' Values assigned to the Integer locals s, t, u, v, w, sl, kurap and sha are converted
        ' from Double. The conversion rounds to the nearest integer with ties to even, so 2.5
        ' gives 2 and 3.5 gives 4. A value outside the Integer range, or NaN, throws an
        ' OverflowException here.
        Dim s, t, u, v, w, sl, kurap, sha As Integer
        Dim om, gircf, gircc, ctp, gixt1, gixb1, gxp, gizf, gxt, gizb As Double
        Dim kurap1f, kurap2f, fsf, hsf1, txf1, hsf2, kurap1c, kurap2c, fsc, hsc1, hsc2, txf2, txc1, txc2 As Double
        Dim kurap1i, kurap2i, fsi, hsi1, hsi2, txi1, txi2, kurap1s, kurap2s, fss, hss1, hss2, txs1, txs2 As Double
        Dim kurapd, kurapc, kurapf, zahyou2, senn輪, sikya, sikyb, fantan, atf As Double

        Dim d1, fs0, fe11, c, e, gp, mg, ba, xs, ys, zs, ms, dai As Double
        Dim db, ctb, al, bu, bz, bp, mxl, myl, bs, hz0, gfx0, gfy0, gfx1, gfy1, mxh, myh, ang1, kn, coa, kbp, mbp As Double
        Dim gf1, gf2, gf3, gf4, gf5, gf6, gf7, gf8, gf9, gf10 As Double
        Dim mtxp1, mtxp2, mtxp3, mtyp1, mtyp2, mtyp3 As Double
        Dim xj, yj, xr, bc, hz1, mh, hh, yj1, yj2, yj3, yj4, yj5, yj6, yj7, xj1 As Double
        Dim yrt1e0, yrt2e0, yrt3e0, yrt4e0, xrt1, xrt1e0, xrt2e0, xrt3e0, yjt1e0, yjt2e0, yjt3e0 As Double
        Dim ax0, ay0, px0, pty0, xfk0, yfk0, zfk0, yfkmk0, yfkpk0, xrkmk0, yrkmk0, zrkmk0, yrkpk0 As Double
        Dim xjtf0, yjtf0, xrtf0, yrtf0, xjt0, yjt0, yjt1f0, xrt0, yrt0, yrt1f0, xjt01, yjt01 As Double
        Dim ptx0, ax1, ay1, px1, mtx1, mty1, pty1, ptx1, xrt01, mxt01, ptxp1, mxt1, xrt3 As Double
        Dim sd1, sd2, sd3, sd4, sd5, sd6, sd7, sd8, sd9, sd10, sd11, sd12, sd13, sd14, sd15 As Double
        Dim sd16, sd17, sd18, sd19, sd20, sd21, sd22, sd23, sd24, sd25, sd26, sd27, sd28, sd29, sd30 As Double
        Dim sd31, sd32, sd33, sd34, sd35, sd36, sd37, sd38, sd39, sd40, sd41, sd42, sd43, sd44, sd45 As Double

        Dim scalex, scaley, scalez, offx, offy, offz, lenz, leny, gan As Double
        Dim xp1, yp1, zp1, xp2, yp2, zp2, xp3, yp3, zp3, xp4, yp4, zp4, xp5, yp5, zp5 As Double
        Dim xp6, yp6, zp6, xp7, yp7, zp7, xp8, yp8, zp8, xp9, yp9, zp9, xp10, yp10, zp10 As Double
        Dim xp11, yp11, zp11, xp12, yp12, zp12, xp13, yp13, zp13, xp14, yp14, zp14 As Double
        Dim xq1, yq1, zq1, xq2, yq2, zq2, xq3, yq3, zq3, xq4, yq4, zq4, xq5, yq5, zq5 As Double
        Dim xq6, yq6, zq6, xq7, yq7, zq7, xq8, yq8, zq8, xq9, yq9, zq9, xq10, yq10, zq10 As Double
        Dim xq11, yq11, zq11, xq12, yq12, zq12, xq13, yq13, zq13, xq14, yq14, zq14 As Double
        Dim yjt05, yrt00, xj4, yjt05e0, yrt00e0, xj4e0 As Double

        s = k0(48)
        t = k0(1)
        u = k0(2)
        v = k0(3)
        om = k0(4)
        w = k0(5)
        gircf = k0(6)
        gircc = k0(7)
        ctp = k0(8)
        gixt1 = k0(9)
        gixb1 = k0(10)
        sl = k0(11)
        gxp = k0(12)
        gizf = k0(13)
        gxt = k0(49)
        kurap = k0(14)
        sha = k0(15)
        kurap1f = k0(16)
        kurap2f = k0(17)
        fsf = k0(18)
        hsf1 = k0(19)
        txf1 = k0(20)
        gizb = k0(21)
        hsf2 = k0(22)
        kurap1c = k0(23)
        kurap2c = k0(24)
        fsc = k0(25)
        hsc1 = k0(26)
        hsc2 = k0(27)
        txf2 = k0(28)
        txc1 = k0(29)
        txc2 = k0(30)
        kurap1i = k0(31)
        kurap2i = k0(32)
        fsi = k0(33)
        hsi1 = k0(34)
        hsi2 = k0(35)
        txi1 = k0(36)
        txi2 = k0(37)
        kurap1s = k0(38)
        kurap2s = k0(39)
        fss = k0(40)
        hss1 = k0(41)
        hss2 = k0(42)
        txs1 = k0(43)
        txs2 = k0(44)
        kurapd = k0(45)
        kurapc = k0(46)
        kurapf = k0(47)
        zahyou2 = gizf
        senn輪 = gxt
        sikya = kurap1c
        sikyb = kurap2c
        fantan = fsc
        atf = hsc1

        Dim k2(300) As Double
        ' The returned array replaces the 301-slot one declared above. Indices up to 268 are read,
        ' so it must hold at least 269 values or an IndexOutOfRangeException is thrown.
        k2 = 設計諸元設計.Instance.諸元設計()

        ' sen sets the side of the square outline and the ends of the crossing lines and of line
        ' p13–p14. With sen = 0 the outline and both crossing lines collapse to single points,
        ' while p13–p14 collapses to the point at y = xs·sin kn.
        sen = k2(11)
        d1 = k2(1)
        fs0 = k2(3)
        fe11 = k2(4)
        c = k2(12)
        e = k2(13)
        ' gp, and kn read from k2(99), go straight into Math.Sin, Math.Cos and Math.Tan, so they
        ' are radians. The degree values in the examples below are converted to radians before
        ' they are used.
        gp = k2(14)
        mg = k2(15)
        ba = k2(16)
        ' (xs, ys, zs) is the centre of the 60-long axis segment. xs also sets the y of line
        ' p13–p14 and slot 3 of the cylinder array.
        xs = k2(17)
        ys = k2(18)
        zs = k2(19)
        ms = k2(20)
        dai = k2(2)

        ' db gives the cylinder limits ±db/2, and ctb, read next from k2(32), gives the cone
        ' limits ±ctb/2.
        db = k2(31)
        ctb = k2(32)
        al = k2(33)
        bu = k2(34)
        bz = k2(35)
        bp = k2(36)
        mxl = k2(37)
        myl = k2(38)
        bs = k2(41)
        hz0 = k2(42)
        gfx0 = k2(43)
        gfy0 = k2(44)
        gfx1 = k2(45)
        gfy1 = k2(46)


        mxh = k2(39)
        myh = k2(40)


        ang1 = k2(52)
        ' kn enters both the first rotation and gan. With kn = 0 the turn about z leaves every
        ' point unchanged, gan equals gp, and line p13–p14 sits at y = 0.
        kn = k2(99)

        coa = k2(53)
        kbp = k2(54)
        mbp = k2(55)
        ' gf1..gf9 are read in order from k2(58)…k2(66). With gf1 = gf5 = gf9 = 1 and the other
        ' six at 0, the placement step is a pure shift by mtxp1..mtxp3.
        gf1 = k2(58)
        gf2 = k2(59)
        gf3 = k2(60)
        gf4 = k2(61)
        gf5 = k2(62)
        gf6 = k2(63)
        gf7 = k2(64)
        gf8 = k2(65)
        gf9 = k2(66)
        ' mtxp1..mtxp3, read from k2(93)…k2(95), is the translation that the placement step adds
        ' to every point after the matrix product.
        mtxp1 = k2(93)
        mtxp2 = k2(94)
        mtxp3 = k2(95)
        mtyp1 = k2(96)
        mtyp2 = k2(97)
        mtyp3 = k2(98)
        xj = k2(67)
        yj = k2(68)
        xr = k2(69)
        bc = k2(73)
        gf10 = k2(71)
        hz1 = k2(72)
        mh = k2(56)
        hh = k2(57)
        ' yj1 is read only once, from k2(77), and becomes slot 0 of the cone array. The yj2..yj4
        ' values read here are replaced by the second reads further down before any of them is
        ' used.
        yj1 = k2(77)
        yj2 = k2(78)
        yj3 = k2(79)
        yj4 = k2(80)
        yrt1e0 = k2(81)
        yrt2e0 = k2(82)
        yrt3e0 = k2(83)
        yrt4e0 = k2(84)
        xj1 = k2(85)
        yj5 = k2(86)
        yj6 = k2(87)
        yj7 = k2(88)
        xrt1 = k2(89)
        xrt1e0 = k2(90)
        xrt2e0 = k2(91)
        xrt3e0 = k2(92)
        ' xj1 and yj2..yj4 are read a second time. The values from k2(101)…k2(104) are the ones
        ' the axis line and cone below use.
        xj1 = k2(101)
        yj2 = k2(102)
        yj3 = k2(103)
        yj4 = k2(104)
        yjt1e0 = k2(105)
        yjt2e0 = k2(106)
        yjt3e0 = k2(107)
        ax0 = k2(108)
        ay0 = k2(109)
        px0 = k2(110)
        ' Several locals are assigned more than once in this run of reads, and in each case the
        ' last read is the value that remains. For example, al ends as k2(111) and bu as k2(112),
        ' not k2(33) and k2(34).
        al = k2(111)
        bu = k2(112)
        pty0 = k2(113)
        xfk0 = k2(115)
        yfk0 = k2(116)
        zfk0 = k2(117)
        yfkmk0 = k2(118)
        yfkpk0 = k2(119)
        xrkmk0 = k2(120)
        yrkmk0 = k2(121)
        zrkmk0 = k2(122)
        yrkpk0 = k2(123)
        xjtf0 = k2(124)
        yjtf0 = k2(125)
        xrtf0 = k2(126)
        yrtf0 = k2(127)
        xjt0 = k2(128)
        yjt0 = k2(129)
        yjt1f0 = k2(130)
        xrt0 = k2(131)
        yrt0 = k2(132)
        yrt1f0 = k2(123)
        xjt01 = k2(134)
        yjt01 = k2(135)
        ptx0 = k2(136)
        ax1 = k2(137)
        ay1 = k2(138)
        px1 = k2(139)
        mtx1 = k2(140)
        mty1 = k2(141)
        pty1 = k2(142)
        ptx1 = k2(143)
        xrt01 = k2(144)
        yrt1f0 = k2(145)
        xjt01 = k2(146)
        yjt01 = k2(147)
        mxt01 = k2(148)
        ptxp1 = k2(149)
        xrt01 = k2(150)
        xrt0 = k2(151)
        yrt0 = k2(152)
        mtx1 = k2(153)
        mxt1 = k2(154)
        xrt3 = k2(155)
        xrt3 = k2(156)
        mtx1 = k2(157)
        yjt01 = k2(158)
        yjt01 = k2(159)
        mxt01 = k2(160)
        mtx1 = k2(161)
        mxt1 = k2(162)
        ' The reads skip indices 163 to 203 and resume at 204. As above, where a local is assigned
        ' more than once the later read wins, so sd32 ends as k2(265) and sd37 ends as k2(267).
        sd1 = k2(204)
        sd2 = k2(205)
        sd3 = k2(206)
        xrt1 = k2(207)
        yrt2e0 = k2(208)
        yrt3e0 = k2(209)
        yrt4e0 = k2(210)
        sd4 = k2(211)
        sd5 = k2(212)
        sd6 = k2(213)
        sd7 = k2(214)
        sd8 = k2(215)
        sd9 = k2(216)
        bz = k2(217)
        bp = k2(218)
        sd10 = k2(219)
        sd11 = k2(220)
        sd12 = k2(221)
        sd13 = k2(222)
        sd14 = k2(223)
        sd15 = k2(224)
        sd16 = k2(225)
        sd17 = k2(226)
        sd18 = k2(227)
        sd19 = k2(228)
        sd20 = k2(229)
        sd21 = k2(230)
        sd22 = k2(231)
        sd23 = k2(232)
        sd24 = k2(233)
        sd25 = k2(234)
        sd26 = k2(235)
        sd27 = k2(236)
        sd28 = k2(237)
        sd29 = k2(238)
        sd30 = k2(239)
        sd31 = k2(240)
        sd32 = k2(241)
        sd33 = k2(242)
        sd34 = k2(243)
        sd35 = k2(244)
        sd36 = k2(245)
        sd37 = k2(246)
        sd38 = k2(247)
        sd39 = k2(248)
        sd40 = k2(249)
        sd41 = k2(250)
        sd30 = k2(251)
        sd31 = k2(252)
        sd32 = k2(253)
        sd42 = k2(254)
        sd43 = k2(255)
        sd41 = k2(256)
        sd28 = k2(257)
        sd29 = k2(258)
        sd37 = k2(259)
        sd44 = k2(260)
        sd45 = k2(261)
        sd45 = k2(262)
        sd37 = k2(263)
        sd32 = k2(264)
        sd32 = k2(265)
        sd42 = k2(266)
        sd37 = k2(267)
        sd44 = k2(268)

        ' The local frame is a square of side sen in the y–z plane, centred on the origin, with x
        ' always 0. Points 2, 4, 6 and 8 are the corners at (−,+), (−,−), (+,−), (+,+) in (y, z),
        ' and 1, 3, 5 and 7 are edge midpoints. With sen = 40 the corners sit at ±20.
        scalex = 1
        scaley = 1
        scalez = 1
        offx = 0
        offy = 0
        offz = 0
        ' lenz and leny both equal sen, so the frame is square. The scale factors of 1 and the
        ' zero offsets leave the scale and offset terms neutral, so each coordinate is simply
        ' ±sen/2 or 0.
        lenz = sen
        leny = sen
        ' The outline below joins only the corners 2, 4, 6 and 8. The edge midpoints 1, 3, 5 and 7
        ' are transformed with the rest but are not passed to a drawing call.
        xp1 = offx
        yp1 = offy
        zp1 = scalez * lenz / 2 + offz
        xp2 = offx
        yp2 = -(scaley * leny / 2) + offy
        zp2 = scalez * lenz / 2 + offz
        xp3 = offx
        yp3 = -(scaley * leny / 2) + offy
        zp3 = offz
        xp4 = offx
        yp4 = -(scaley * leny / 2) + offy
        zp4 = -(scalez * lenz / 2) + offz
        xp5 = offx
        yp5 = offy
        zp5 = -(scalez * lenz / 2) + offz
        xp6 = offx
        yp6 = scaley * leny / 2 + offy
        zp6 = -(scalez * lenz / 2) + offz
        xp7 = offx
        yp7 = scaley * leny / 2 + offy
        zp7 = offz
        xp8 = offx
        yp8 = scaley * leny / 2 + offy
        zp8 = scalez * lenz / 2 + offz
        ' gan is atan(tan gp · cos kn), so it equals gp when kn is 0 and shrinks as kn grows. For
        ' gp = 30° and kn = 20°: tan 30° = 0.5774, times cos 20° = 0.9397 gives 0.5426, so gan ≈
        ' 28.48°.
        gan = Math.Atan(Math.Tan(gp) * Math.Cos(kn))
        xp9 = offx
        ' p9 sits at y = (sen/2)·cot gan, z = −sen/2, and p10 is its mirror through the origin, so
        ' the line has slope −tan gan in (y, z). With sen = 40 and gan = 45° the ends are (20,
        ' −20) and (−20, 20). With gan = 28.48° the cotangent is 1.843, so p9 reaches y = 36.86,
        ' outside the square. When gan is 0, the tangent of nearly π/2 is a very large finite
        ' value, so the ends land very far out instead of throwing.
        yp9 = scaley * (lenz / 2) * Math.Tan(pai / 2 - gan) + offy
        zp9 = -(scalez * lenz / 2) + offz
        xp10 = offx
        yp10 = -(scaley * (lenz / 2) * Math.Tan(pai / 2 - gan)) + offy
        zp10 = scalez * lenz / 2 + offz
        xp11 = offx
        yp11 = -(scaley * leny / 2) + offy
        ' p11–p12 has slope cot gan in (y, z), and the product of the two slopes is −1, so it is
        ' perpendicular to p9–p10 and crosses it at the centre. With sen = 40 and gan = 45° it
        ' runs from (−20, −20) to (20, 20).
        zp11 = -(scalez * (leny / 2) * Math.Tan(pai / 2 - gan)) + offz
        xp12 = offx
        yp12 = scaley * leny / 2 + offy
        zp12 = scalez * (leny / 2) * Math.Tan(pai / 2 - gan) + offz
        xp13 = offx
        ' Line p13–p14 runs parallel to local z at y = xs·sin kn, from z = −sen/2 to +sen/2. With
        ' xs = 50 and kn = 20°, y is 17.10.
        yp13 = scaley * xs * Math.Sin(kn) + offy
        zp13 = -(scalez * lenz / 2) + offz
        xp14 = offx
        yp14 = scaley * xs * Math.Sin(kn) + offy
        zp14 = scalez * lenz / 2 + offz
        ' Each local point is turned by kn about z (x' = x·cos kn − y·sin kn, y' = x·sin kn +
        ' y·cos kn) and then by gp about x. Every local x is 0, so xq reduces to −y·sin kn. The
        ' rotated values are kept in q because the p names are overwritten by the placement step
        ' below.
        xq1 = xp1 * Math.Cos(kn) - yp1 * Math.Sin(kn)
        yq1 = (xp1 * Math.Sin(kn) + yp1 * Math.Cos(kn)) * Math.Cos(gp) - zp1 * Math.Sin(gp)
        zq1 = (xp1 * Math.Sin(kn) + yp1 * Math.Cos(kn)) * Math.Sin(gp) + zp1 * Math.Cos(gp)
        xq2 = xp2 * Math.Cos(kn) - yp2 * Math.Sin(kn)
        yq2 = (xp2 * Math.Sin(kn) + yp2 * Math.Cos(kn)) * Math.Cos(gp) - zp2 * Math.Sin(gp)
        zq2 = (xp2 * Math.Sin(kn) + yp2 * Math.Cos(kn)) * Math.Sin(gp) + zp2 * Math.Cos(gp)
        xq3 = xp3 * Math.Cos(kn) - yp3 * Math.Sin(kn)
        yq3 = (xp3 * Math.Sin(kn) + yp3 * Math.Cos(kn)) * Math.Cos(gp) - zp3 * Math.Sin(gp)
        zq3 = (xp3 * Math.Sin(kn) + yp3 * Math.Cos(kn)) * Math.Sin(gp) + zp3 * Math.Cos(gp)
        xq4 = xp4 * Math.Cos(kn) - yp4 * Math.Sin(kn)
        yq4 = (xp4 * Math.Sin(kn) + yp4 * Math.Cos(kn)) * Math.Cos(gp) - zp4 * Math.Sin(gp)
        zq4 = (xp4 * Math.Sin(kn) + yp4 * Math.Cos(kn)) * Math.Sin(gp) + zp4 * Math.Cos(gp)
        xq5 = xp5 * Math.Cos(kn) - yp5 * Math.Sin(kn)
        yq5 = (xp5 * Math.Sin(kn) + yp5 * Math.Cos(kn)) * Math.Cos(gp) - zp5 * Math.Sin(gp)
        zq5 = (xp5 * Math.Sin(kn) + yp5 * Math.Cos(kn)) * Math.Sin(gp) + zp5 * Math.Cos(gp)
        xq6 = xp6 * Math.Cos(kn) - yp6 * Math.Sin(kn)
        yq6 = (xp6 * Math.Sin(kn) + yp6 * Math.Cos(kn)) * Math.Cos(gp) - zp6 * Math.Sin(gp)
        zq6 = (xp6 * Math.Sin(kn) + yp6 * Math.Cos(kn)) * Math.Sin(gp) + zp6 * Math.Cos(gp)
        xq7 = xp7 * Math.Cos(kn) - yp7 * Math.Sin(kn)
        yq7 = (xp7 * Math.Sin(kn) + yp7 * Math.Cos(kn)) * Math.Cos(gp) - zp7 * Math.Sin(gp)
        zq7 = (xp7 * Math.Sin(kn) + yp7 * Math.Cos(kn)) * Math.Sin(gp) + zp7 * Math.Cos(gp)
        xq8 = xp8 * Math.Cos(kn) - yp8 * Math.Sin(kn)
        ' Worked case for corner 8: with sen = 40 the local point is (0, 20, 20). With kn = 0 and
        ' gp = 90°, the first turn leaves y at 20, then yq8 = 20·0 − 20·1 = −20 and zq8 = 20·1 +
        ' 20·0 = 20, so q8 is (0, −20, 20).
        yq8 = (xp8 * Math.Sin(kn) + yp8 * Math.Cos(kn)) * Math.Cos(gp) - zp8 * Math.Sin(gp)
        zq8 = (xp8 * Math.Sin(kn) + yp8 * Math.Cos(kn)) * Math.Sin(gp) + zp8 * Math.Cos(gp)
        xq9 = xp9 * Math.Cos(kn) - yp9 * Math.Sin(kn)
        yq9 = (xp9 * Math.Sin(kn) + yp9 * Math.Cos(kn)) * Math.Cos(gp) - zp9 * Math.Sin(gp)
        zq9 = (xp9 * Math.Sin(kn) + yp9 * Math.Cos(kn)) * Math.Sin(gp) + zp9 * Math.Cos(gp)
        xq10 = xp10 * Math.Cos(kn) - yp10 * Math.Sin(kn)
        yq10 = (xp10 * Math.Sin(kn) + yp10 * Math.Cos(kn)) * Math.Cos(gp) - zp10 * Math.Sin(gp)
        zq10 = (xp10 * Math.Sin(kn) + yp10 * Math.Cos(kn)) * Math.Sin(gp) + zp10 * Math.Cos(gp)
        xq11 = xp11 * Math.Cos(kn) - yp11 * Math.Sin(kn)
        yq11 = (xp11 * Math.Sin(kn) + yp11 * Math.Cos(kn)) * Math.Cos(gp) - zp11 * Math.Sin(gp)
        zq11 = (xp11 * Math.Sin(kn) + yp11 * Math.Cos(kn)) * Math.Sin(gp) + zp11 * Math.Cos(gp)
        xq12 = xp12 * Math.Cos(kn) - yp12 * Math.Sin(kn)
        yq12 = (xp12 * Math.Sin(kn) + yp12 * Math.Cos(kn)) * Math.Cos(gp) - zp12 * Math.Sin(gp)
        zq12 = (xp12 * Math.Sin(kn) + yp12 * Math.Cos(kn)) * Math.Sin(gp) + zp12 * Math.Cos(gp)
        xq13 = xp13 * Math.Cos(kn) - yp13 * Math.Sin(kn)
        yq13 = (xp13 * Math.Sin(kn) + yp13 * Math.Cos(kn)) * Math.Cos(gp) - zp13 * Math.Sin(gp)
        zq13 = (xp13 * Math.Sin(kn) + yp13 * Math.Cos(kn)) * Math.Sin(gp) + zp13 * Math.Cos(gp)
        xq14 = xp14 * Math.Cos(kn) - yp14 * Math.Sin(kn)
        yq14 = (xp14 * Math.Sin(kn) + yp14 * Math.Cos(kn)) * Math.Cos(gp) - zp14 * Math.Sin(gp)
        zq14 = (xp14 * Math.Sin(kn) + yp14 * Math.Cos(kn)) * Math.Sin(gp) + zp14 * Math.Cos(gp)
        ' This step places each rotated point with the 3×3 matrix gf1..gf9, stored column by
        ' column (gf1, gf2, gf3 multiply xq), then adds mtxp1..mtxp3. It has to come after the
        ' rotation because it overwrites the local p coordinates.
        xp1 = gf1 * xq1 + gf4 * yq1 + gf7 * zq1 + mtxp1
        yp1 = gf2 * xq1 + gf5 * yq1 + gf8 * zq1 + mtxp2
        zp1 = gf3 * xq1 + gf6 * yq1 + gf9 * zq1 + mtxp3
        xp2 = gf1 * xq2 + gf4 * yq2 + gf7 * zq2 + mtxp1
        yp2 = gf2 * xq2 + gf5 * yq2 + gf8 * zq2 + mtxp2
        zp2 = gf3 * xq2 + gf6 * yq2 + gf9 * zq2 + mtxp3
        xp3 = gf1 * xq3 + gf4 * yq3 + gf7 * zq3 + mtxp1
        yp3 = gf2 * xq3 + gf5 * yq3 + gf8 * zq3 + mtxp2
        zp3 = gf3 * xq3 + gf6 * yq3 + gf9 * zq3 + mtxp3
        xp4 = gf1 * xq4 + gf4 * yq4 + gf7 * zq4 + mtxp1
        yp4 = gf2 * xq4 + gf5 * yq4 + gf8 * zq4 + mtxp2
        zp4 = gf3 * xq4 + gf6 * yq4 + gf9 * zq4 + mtxp3
        xp5 = gf1 * xq5 + gf4 * yq5 + gf7 * zq5 + mtxp1
        yp5 = gf2 * xq5 + gf5 * yq5 + gf8 * zq5 + mtxp2
        zp5 = gf3 * xq5 + gf6 * yq5 + gf9 * zq5 + mtxp3
        xp6 = gf1 * xq6 + gf4 * yq6 + gf7 * zq6 + mtxp1
        yp6 = gf2 * xq6 + gf5 * yq6 + gf8 * zq6 + mtxp2
        zp6 = gf3 * xq6 + gf6 * yq6 + gf9 * zq6 + mtxp3
        xp7 = gf1 * xq7 + gf4 * yq7 + gf7 * zq7 + mtxp1
        yp7 = gf2 * xq7 + gf5 * yq7 + gf8 * zq7 + mtxp2
        zp7 = gf3 * xq7 + gf6 * yq7 + gf9 * zq7 + mtxp3
        ' Continuing the corner 8 case with the identity matrix and mtxp = (1, 2, 3): xp8 = 0 + 1
        ' = 1, yp8 = −20 + 2 = −18 and zp8 = 20 + 3 = 23, so corner 8 is drawn at (1, −18, 23).
        xp8 = gf1 * xq8 + gf4 * yq8 + gf7 * zq8 + mtxp1
        yp8 = gf2 * xq8 + gf5 * yq8 + gf8 * zq8 + mtxp2
        zp8 = gf3 * xq8 + gf6 * yq8 + gf9 * zq8 + mtxp3
        xp9 = gf1 * xq9 + gf4 * yq9 + gf7 * zq9 + mtxp1
        yp9 = gf2 * xq9 + gf5 * yq9 + gf8 * zq9 + mtxp2
        zp9 = gf3 * xq9 + gf6 * yq9 + gf9 * zq9 + mtxp3
        xp10 = gf1 * xq10 + gf4 * yq10 + gf7 * zq10 + mtxp1
        yp10 = gf2 * xq10 + gf5 * yq10 + gf8 * zq10 + mtxp2
        zp10 = gf3 * xq10 + gf6 * yq10 + gf9 * zq10 + mtxp3
        xp11 = gf1 * xq11 + gf4 * yq11 + gf7 * zq11 + mtxp1
        yp11 = gf2 * xq11 + gf5 * yq11 + gf8 * zq11 + mtxp2
        zp11 = gf3 * xq11 + gf6 * yq11 + gf9 * zq11 + mtxp3
        xp12 = gf1 * xq12 + gf4 * yq12 + gf7 * zq12 + mtxp1
        yp12 = gf2 * xq12 + gf5 * yq12 + gf8 * zq12 + mtxp2
        zp12 = gf3 * xq12 + gf6 * yq12 + gf9 * zq12 + mtxp3
        xp13 = gf1 * xq13 + gf4 * yq13 + gf7 * zq13 + mtxp1
        yp13 = gf2 * xq13 + gf5 * yq13 + gf8 * zq13 + mtxp2
        zp13 = gf3 * xq13 + gf6 * yq13 + gf9 * zq13 + mtxp3
        xp14 = gf1 * xq14 + gf4 * yq14 + gf7 * zq14 + mtxp1
        yp14 = gf2 * xq14 + gf5 * yq14 + gf8 * zq14 + mtxp2
        zp14 = gf3 * xq14 + gf6 * yq14 + gf9 * zq14 + mtxp3

        'ｋｋ１　線画==================================================================================================
        Dim kk1, kk2, kk3, kk4, kk5, kk6, kk7, kk8, kk9, kk10, kk11, kk12 As Double
        ' The sides are drawn in the order 8→2, 2→4, 4→6, 6→8, so the outline closes on itself.
        If HomeDetailSettingsForm.Instance.CheckBox22.Checked = True Then
            ' Each pass loads one side into kk1..kk12. The drawing array takes kk1..kk6, which are
            ' the placed ends, while kk7..kk12 hold the same two ends before placement.
            Dim i1 As Integer
            For i1 = 1 To 4
                If i1 = 1 Then
                    kk1 = xp8
                    kk2 = yp8
                    kk3 = zp8
                    kk4 = xp2
                    kk5 = yp2
                    kk6 = zp2
                    kk7 = xq8
                    kk8 = yq8
                    kk9 = zq8
                    kk10 = xq2
                    kk11 = yq2
                    kk12 = zq2
                End If
                If i1 = 2 Then
                    kk1 = xp2
                    kk2 = yp2
                    kk3 = zp2
                    kk4 = xp4
                    kk5 = yp4
                    kk6 = zp4
                    kk7 = xq2
                    kk8 = yq2
                    kk9 = zq2
                    kk10 = xq4
                    kk11 = yq4
                    kk12 = zq4
                End If
                If i1 = 3 Then
                    kk1 = xp4
                    kk2 = yp4
                    kk3 = zp4
                    kk4 = xp6
                    kk5 = yp6
                    kk6 = zp6
                    kk7 = xq4
                    kk8 = yq4
                    kk9 = zq4
                    kk10 = xq6
                    kk11 = yq6
                    kk12 = zq6
                End If
                If i1 = 4 Then
                    kk1 = xp6
                    kk2 = yp6
                    kk3 = zp6
                    kk4 = xp8
                    kk5 = yp8
                    kk6 = zp8
                    kk7 = xq6
                    kk8 = yq6
                    kk9 = zq6
                    kk10 = xq8
                    kk11 = yq8
                    kk12 = zq8
                End If
                If mens = 1 Then
                    設定表示設定.Instance.RadioButton22.Checked = True
                End If
                ' Slots 0–2 hold the start point and slots 3–5 the end point; slot 6 stays 0. Slot
                ' 7 is 1 for these sides, and slot 8 is 1.
                Dim kkx(30) As Double
                ' kkx is declared inside the loop, so each pass gets a new zeroed array. Slots
                ' that are not set, including slot 6 and slots 9 to 30, are 0 on every call.
                kkx(0) = kk1
                kkx(1) = kk2
                kkx(2) = kk3
                kkx(3) = kk4
                kkx(4) = kk5
                kkx(5) = kk6
                kkx(7) = 1
                kkx(8) = 1
                図解析図.Instance.線画(kkx)
                If mens = 1 Then
                    設定表示設定.Instance.RadioButton20.Checked = True
                End If

            Next i1
        End If
        'ｋｋ２　線画==================================================================================================

        If HomeDetailSettingsForm.Instance.CheckBox21.Checked = True Then
            ' The first crossing line runs from p9 to p10, both ends computed with tan(pai/2 −
            ' gan) and then turned and placed like the outline corners.
            kk1 = xp9
            kk2 = yp9
            kk3 = zp9
            kk4 = xp10
            kk5 = yp10
            kk6 = zp10
            kk7 = xq9
            kk8 = yq9
            kk9 = zq9
            kk10 = xq10
            kk11 = yq10
            kk12 = zq10
            ' The offset applies only when RadioButton22 or RadioButton23 was selected on entry,
            ' and it shifts both ends equally in z.
            If mens = 1 Or menb = 1 Then
                Dim gtemp As Double
                gtemp = e
                ' TextBox17 is parsed with the current culture, and text that is not a number
                ' counts as 0. The design value e is held in gtemp and put back
                ' afterwards, so k2(13) is still in effect after this block.
                e = ParseOrZero(設計諸元設計.Instance.TextBox17.Text)
                e = s1 * e
                ' When sp is 2 the shift is reversed. Example: TextBox17 = 5, s1 = 2 and sp = 2
                ' give e = −10, so both end points drop by 10 in z.
                If sp = 2 Then
                    e = -e
                End If
                kk3 = kk3 + e
                kk6 = kk6 + e
                e = gtemp
            End If
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            ' A new array is declared in this block. Slot 7 is 4 here, and slot 8 stays 0, where
            ' the outline sides set slot 8 to 1.
            Dim kkx(30) As Double
            kkx(0) = kk1
            kkx(1) = kk2
            kkx(2) = kk3
            kkx(3) = kk4
            kkx(4) = kk5
            kkx(5) = kk6
            kkx(7) = 4
            図解析図.Instance.線画(kkx)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If
        'ｋｋ３　線画==================================================================================================
        If HomeDetailSettingsForm.Instance.CheckBox19.Checked = True Then
            ' The second crossing line, p11 to p12, goes through the same offset and radio-button
            ' steps as the first. Only the end points and slot 7 differ: here slot 7 is 1 instead
            ' of 4.
            kk1 = xp11
            kk2 = yp11
            kk3 = zp11
            kk4 = xp12
            kk5 = yp12
            kk6 = zp12
            kk7 = xq11
            kk8 = yq11
            kk9 = zq11
            kk10 = xq12
            kk11 = yq12
            kk12 = zq12
            If mens = 1 Or menb = 1 Then
                Dim gtemp As Double
                gtemp = e
                e = ParseOrZero(設計諸元設計.Instance.TextBox17.Text)
                e = s1 * e
                If sp = 2 Then
                    e = -e
                End If
                kk3 = kk3 + e
                kk6 = kk6 + e
                e = gtemp
            End If
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            Dim kkx(30) As Double
            kkx(0) = kk1
            kkx(1) = kk2
            kkx(2) = kk3
            kkx(3) = kk4
            kkx(4) = kk5
            kkx(5) = kk6
            kkx(7) = 1
            図解析図.Instance.線画(kkx)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If

        '========================================================================================================
        yjt05 = xs - 30 * (xs - yj2) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        ' Together with yjt05 just above, these six values are the ends of a segment 60 long
        ' centred on (xs, ys, zs). The segment points along the direction from (yj2, yj3, yj4) to
        ' (xs, ys, zs): the centre minus and plus 30 times the unit vector. Example: centre (10,
        ' 0, 0) and other point (0, 0, 0) give length 10 and ends (−20, 0, 0) and (40, 0, 0). If
        ' the two points coincide the divisor is 0 and the ends become NaN, since Double division
        ' does not throw.
        yrt00 = ys - 30 * (ys - yj3) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        ' Despite their names, yjt05, yrt00 and xj4 are the x, y and z of one end of the segment,
        ' and the three values ending in e0 are the other end. All six are computed whether or not
        ' CheckBox18 is ticked.
        xj4 = zs - 30 * (zs - yj4) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        ' These mirror the three values above with + in place of −, so the two ends are symmetric
        ' about (xs, ys, zs) and each lies 30 from it.
        yjt05e0 = xs + 30 * (xs - yj2) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        yrt00e0 = ys + 30 * (ys - yj3) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        xj4e0 = zs + 30 * (zs - yj4) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        'ｋｋ４　線画=====================================================================================================

        If HomeDetailSettingsForm.Instance.CheckBox18.Checked = True Then
            ' When xj1 is 0, the straight line p13–p14 is drawn instead of the segment above, and
            ' further down the cylinder is drawn instead of the cone. Label 1000 is inside this
            ' If, so the jump stays within the CheckBox18 block.
            If xj1 = 0 Then
                ' The jump lands on the p13–p14 block inside this same If. With CheckBox18
                ' unticked, neither the segment nor the fallback line is drawn, whatever xj1
                ' holds.
                GoTo 1000
            End If
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            ' Only slots 0 to 5 are set, so slot 7 is 0 for the fitted segment, whereas the
            ' fallback line below sends 1.
            Dim kkx(30) As Double
            kkx(0) = yjt05
            kkx(1) = yrt00
            kkx(2) = xj4
            kkx(3) = yjt05e0
            kkx(4) = yrt00e0
            kkx(5) = xj4e0

            図解析図.Instance.線画(kkx)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            ' Once the segment is drawn, the jump skips the p13–p14 fallback.
            GoTo 1001
1000:
            ' The fallback uses the placed ends of p13–p14. No text-box offset is applied here,
            ' unlike the crossing lines.
            kk1 = xp13
            kk2 = yp13
            kk3 = zp13
            kk4 = xp14
            kk5 = yp14
            kk6 = zp14
            kk7 = xq13
            kk8 = yq13
            kk9 = zq13
            kk10 = xq14
            kk11 = yq14
            kk12 = zq14
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            Dim kkx1(30) As Double
            kkx1(0) = kk1
            kkx1(1) = kk2
            kkx1(2) = kk3
            kkx1(3) = kk4
            kkx1(4) = kk5
            kkx1(5) = kk6
            kkx1(7) = 1
            図解析図.Instance.線画(kkx1)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If

1001:
        'ｋｋ５　線画===============================================================================================================
        If HomeDetailSettingsForm.Instance.CheckBox20.Checked = True Then
            Dim halfcone, coneheight As Double
            ' When xj1 is 0 the cylinder is drawn instead of the cone, matching the choice made
            ' for the axis line.
            If xj1 = 0 Then
                GoTo 1005
            End If
            '   コーンエッジ
            halfcone = yj4
            coneheight = 20
            ' The cone receives −ctb/2 and ctb/2 in slots 4 and 5; with ctb = 30 these are −15 and
            ' 15. Slots 0–3 carry yj1 through yj4, taken from the later reads.
            halfcone = -ctb / 2
            coneheight = ctb / 2
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            ' Slots 1 to 3 carry (yj2, yj3, yj4) from k2(102)…k2(104). This is the same point that
            ' sets the direction of the axis segment above, so the cone and the segment share it.
            Dim kkx(30) As Double
            kkx(0) = yj1
            kkx(1) = yj2
            kkx(2) = yj3
            kkx(3) = yj4
            kkx(4) = halfcone
            kkx(5) = coneheight
            図解析図.Instance.円錐(kkx)

            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            ' The jump goes past the cylinder to the final restore.
            GoTo 1100
1005:
            '   シリンダー
            Dim directioncylinder As Integer
            halfcone = -sen / 2
            coneheight = sen / 2
            ' The cylinder limits are ±db/2; with db = 40 they are −20 and 20.
            halfcone = -db / 2
            coneheight = db / 2
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            Dim kkx1(30) As Double
            ' Slot 1 is set to 0 explicitly, and slots 0, 2, 6, 8 and 10 to 30 also stay 0 in this
            ' new array. Only slots 3, 4, 5 and 9 carry nonzero values.
            kkx1(1) = 0
            ' Slot 3 is xs·cos kn, which is 46.98 for xs = 50 and kn = 20°. Slot 9 is 1 here and 2
            ' in 歯面基準Ｂ.
            kkx1(3) = xs * Math.Cos(kn)
            kkx1(4) = halfcone
            kkx1(5) = coneheight
            ' directioncylinder is 0 at this point, so slot 7 of the cylinder array is 0.
            directioncylinder = 0
            kkx1(7) = directioncylinder
            kkx1(9) = 1
            図解析図.Instance.円筒(kkx1)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If

1100:
        ' When mens is 1, RadioButton22 is left selected on exit, which matches the state found on
        ' entry once RadioButton23 has been folded into it.
        If mens = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

    End Sub
    ''' <summary>
    ''' This draws the same reference geometry into AnalysisDrawingFormB, gated by check boxes 17,
    ''' 12, 15, 13 and 16. The two crossing lines are cut at different bounds, and the offset moves
    ''' x and y instead of z.
    ''' </summary>
    Sub 歯面基準Ｂ()
        ' As in 歯面基準, mens and menb are 0/1 flags kept in Doubles. mens3, mens4 and mens5 record
        ' RadioButton35, RadioButton36 and RadioButton55 on 設定歯車設定.
        Dim s1, s2, s3, s4, s5, s6, mens, menb As Double
        Dim mens3, mens4, mens5 As Double
        ' Both flags are recorded before anything changes. Either RadioButton22 or RadioButton23
        ' leads to RadioButton20 while the geometry is computed.
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            mens = 1
        End If
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            menb = 1
        End If

        ' Unlike 歯面基準, this routine does not turn RadioButton23 into RadioButton22 first. menb
        ' keeps the two entry states apart, so the end of the routine can select RadioButton23
        ' again.
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        ' When RadioButton55 is on, the choice between RadioButton35 and RadioButton36 is swapped
        ' for this run and swapped back at the end. All three flags are read before either
        ' assignment, so the second If still sees the original state and does not undo the first.
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            mens5 = 1
        End If
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            mens4 = 1
        End If
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then
            mens3 = 1
        End If

        ' Example: with RadioButton55 and RadioButton36 on at entry, mens5 = 1, mens4 = 1 and
        ' mens3 = 0, so RadioButton35 is selected for the run, and the end of the routine selects
        ' RadioButton36 again.
        If mens5 = 1 And mens4 = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        If mens5 = 1 And mens3 = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If


        ' Here the crossing-line ends use Math.Tan(gan) directly, so pai does not enter any
        ' computed value in this routine.
        Const pai = 3.14159265358979
        '----------------------------------------------------------------------
        Dim k(60) As Double
        k = ホーム.Instance.解析設定()
        Dim dajisen, zahyou, sen As Double
        dajisen = k(5)
        zahyou = k(30)
        '----------------------------------------------------------------------
        Dim k1(60) As Double
        ' 歯車設定 is called after the RadioButton35/36 swap, so it runs with the swapped selection in
        ' place. 解析設定 above likewise runs after RadioButton20 has been selected.
        k1 = 設定歯車設定.Instance.歯車設定()
        Dim d2, sp, ne As Double
        d2 = k1(1)
        sp = k1(11)
        s1 = k1(12)
        s2 = k1(13)
        s3 = k1(14)
        ne = k1(21)
        s5 = k1(22)
        s6 = k1(23)
        s4 = k1(24)
        '------------------------------------------------------------------
        Dim k0(60) As Double
        k0 = 設定表示設定.Instance.表示設定()
        ' The same implicit Double-to-Integer conversion as in 歯面基準 applies here: ties round to
        ' even, and out-of-range values throw.
        Dim s, t, u, v, w, sl, kurap, sha As Integer
        Dim om, gircf, gircc, ctp, gixt1, gixb1, gxp, gizf, gxt, gizb As Double
        Dim kurap1f, kurap2f, fsf, hsf1, txf1, hsf2, kurap1c, kurap2c, fsc, hsc1, hsc2, txf2, txc1, txc2 As Double
        Dim kurap1i, kurap2i, fsi, hsi1, hsi2, txi1, txi2, kurap1s, kurap2s, fss, hss1, hss2, txs1, txs2 As Double
        Dim kurapd, kurapc, kurapf, zahyou2, senn輪, sikya, sikyb, fantan, atf As Double

        Dim d1, fs0, fe11, c, e, gp, mg, ba, xs, ys, zs, ms, dai As Double
        Dim db, ctb, al, bu, bz, bp, mxl, myl, bs, hz0, gfx0, gfy0, gfx1, gfy1, mxh, myh, ang1, kn, coa, kbp, mbp As Double
        Dim gf1, gf2, gf3, gf4, gf5, gf6, gf7, gf8, gf9, gf10 As Double
        Dim mtxp1, mtxp2, mtxp3, mtyp1, mtyp2, mtyp3 As Double
        Dim xj, yj, xr, bc, hz1, mh, hh, yj1, yj2, yj3, yj4, yj5, yj6, yj7, xj1 As Double
        Dim yrt1e0, yrt2e0, yrt3e0, yrt4e0, xrt1, xrt1e0, xrt2e0, xrt3e0, yjt1e0, yjt2e0, yjt3e0 As Double
        Dim ax0, ay0, px0, pty0, xfk0, yfk0, zfk0, yfkmk0, yfkpk0, xrkmk0, yrkmk0, zrkmk0, yrkpk0 As Double
        Dim xjtf0, yjtf0, xrtf0, yrtf0, xjt0, yjt0, yjt1f0, xrt0, yrt0, yrt1f0, xjt01, yjt01 As Double
        Dim ptx0, ax1, ay1, px1, mtx1, mty1, pty1, ptx1, xrt01, mxt01, ptxp1, mxt1, xrt3 As Double
        Dim sd1, sd2, sd3, sd4, sd5, sd6, sd7, sd8, sd9, sd10, sd11, sd12, sd13, sd14, sd15 As Double
        Dim sd16, sd17, sd18, sd19, sd20, sd21, sd22, sd23, sd24, sd25, sd26, sd27, sd28, sd29, sd30 As Double
        Dim sd31, sd32, sd33, sd34, sd35, sd36, sd37, sd38, sd39, sd40, sd41, sd42, sd43, sd44, sd45 As Double

        Dim scalex, scaley, scalez, offx, offy, offz, lenz, leny, gan As Double
        Dim xp1, yp1, zp1, xp2, yp2, zp2, xp3, yp3, zp3, xp4, yp4, zp4, xp5, yp5, zp5 As Double
        Dim xp6, yp6, zp6, xp7, yp7, zp7, xp8, yp8, zp8, xp9, yp9, zp9, xp10, yp10, zp10 As Double
        Dim xp11, yp11, zp11, xp12, yp12, zp12, xp13, yp13, zp13, xp14, yp14, zp14 As Double
        Dim xq1, yq1, zq1, xq2, yq2, zq2, xq3, yq3, zq3, xq4, yq4, zq4, xq5, yq5, zq5 As Double
        Dim xq6, yq6, zq6, xq7, yq7, zq7, xq8, yq8, zq8, xq9, yq9, zq9, xq10, yq10, zq10 As Double
        Dim xq11, yq11, zq11, xq12, yq12, zq12, xq13, yq13, zq13, xq14, yq14, zq14 As Double
        Dim yjt05, yrt00, xj4, yjt05e0, yrt00e0, xj4e0 As Double


        s = k0(48)
        t = k0(1)
        u = k0(2)
        v = k0(3)
        om = k0(4)
        w = k0(5)
        gircf = k0(6)
        gircc = k0(7)
        ctp = k0(8)
        gixt1 = k0(9)
        gixb1 = k0(10)
        sl = k0(11)
        gxp = k0(12)
        gizf = k0(13)
        gxt = k0(49)
        kurap = k0(14)
        sha = k0(15)
        kurap1f = k0(16)
        kurap2f = k0(17)
        fsf = k0(18)
        hsf1 = k0(19)
        txf1 = k0(20)
        gizb = k0(21)
        hsf2 = k0(22)
        kurap1c = k0(23)
        kurap2c = k0(24)
        fsc = k0(25)
        hsc1 = k0(26)
        hsc2 = k0(27)
        txf2 = k0(28)
        txc1 = k0(29)
        txc2 = k0(30)
        kurap1i = k0(31)
        kurap2i = k0(32)
        fsi = k0(33)
        hsi1 = k0(34)
        hsi2 = k0(35)
        txi1 = k0(36)
        txi2 = k0(37)
        kurap1s = k0(38)
        kurap2s = k0(39)
        fss = k0(40)
        hss1 = k0(41)
        hss2 = k0(42)
        txs1 = k0(43)
        txs2 = k0(44)
        kurapd = k0(45)
        kurapc = k0(46)
        kurapf = k0(47)
        zahyou2 = gizf
        senn輪 = gxt
        sikya = kurap1c
        sikyb = kurap2c
        fantan = fsc
        atf = hsc1

        Dim k2(300) As Double
        ' This uses ComputeGearDesignResults, but reads the same indices as 歯面基準 does, so both
        ' arrays must share one layout and hold at least 269 values.
        k2 = 設計諸元設計.Instance.ComputeGearDesignResults()

        ' sen again sets the side of the square. When both design arrays hold the same k2(11), the
        ' two views draw outlines of the same size.
        sen = k2(11)
        d1 = k2(1)
        fs0 = k2(3)
        fe11 = k2(4)
        c = k2(12)
        e = k2(13)
        gp = k2(14)
        mg = k2(15)
        ba = k2(16)
        xs = k2(17)
        ys = k2(18)
        zs = k2(19)
        ms = k2(20)
        dai = k2(2)

        db = k2(31)
        ctb = k2(32)
        al = k2(33)
        bu = k2(34)
        bz = k2(35)
        bp = k2(36)
        mxl = k2(37)
        myl = k2(38)
        bs = k2(41)
        hz0 = k2(42)
        gfx0 = k2(43)
        gfy0 = k2(44)
        gfx1 = k2(45)
        gfy1 = k2(46)


        mxh = k2(39)
        myh = k2(40)


        ang1 = k2(52)
        ' kn drives the first turn and gan here exactly as in 歯面基準, so the B view tilts its frame
        ' by the same angles.
        kn = k2(99)

        coa = k2(53)
        kbp = k2(54)
        mbp = k2(55)
        gf1 = k2(58)
        gf2 = k2(59)
        gf3 = k2(60)
        gf4 = k2(61)
        gf5 = k2(62)
        gf6 = k2(63)
        gf7 = k2(64)
        gf8 = k2(65)
        gf9 = k2(66)
        mtxp1 = k2(93)
        mtxp2 = k2(94)
        mtxp3 = k2(95)
        mtyp1 = k2(96)
        mtyp2 = k2(97)
        mtyp3 = k2(98)
        xj = k2(67)
        yj = k2(68)
        xr = k2(69)
        bc = k2(73)
        gf10 = k2(71)
        hz1 = k2(72)
        mh = k2(56)
        hh = k2(57)
        yj1 = k2(77)
        yj2 = k2(78)
        yj3 = k2(79)
        yj4 = k2(80)
        yrt1e0 = k2(81)
        yrt2e0 = k2(82)
        yrt3e0 = k2(83)
        yrt4e0 = k2(84)
        xj1 = k2(85)
        yj5 = k2(86)
        yj6 = k2(87)
        yj7 = k2(88)
        xrt1 = k2(89)
        xrt1e0 = k2(90)
        xrt2e0 = k2(91)
        xrt3e0 = k2(92)
        ' As in 歯面基準, the values from k2(101)…k2(104) are the ones the axis line and cone use.
        xj1 = k2(101)
        yj2 = k2(102)
        yj3 = k2(103)
        yj4 = k2(104)
        yjt1e0 = k2(105)
        yjt2e0 = k2(106)
        yjt3e0 = k2(107)
        ax0 = k2(108)
        ay0 = k2(109)
        px0 = k2(110)
        al = k2(111)
        bu = k2(112)
        pty0 = k2(113)
        xfk0 = k2(115)
        yfk0 = k2(116)
        zfk0 = k2(117)
        yfkmk0 = k2(118)
        yfkpk0 = k2(119)
        xrkmk0 = k2(120)
        yrkmk0 = k2(121)
        zrkmk0 = k2(122)
        yrkpk0 = k2(123)
        xjtf0 = k2(124)
        yjtf0 = k2(125)
        xrtf0 = k2(126)
        yrtf0 = k2(127)
        xjt0 = k2(128)
        yjt0 = k2(129)
        yjt1f0 = k2(130)
        xrt0 = k2(131)
        yrt0 = k2(132)
        yrt1f0 = k2(123)
        xjt01 = k2(134)
        yjt01 = k2(135)
        ptx0 = k2(136)
        ax1 = k2(137)
        ay1 = k2(138)
        px1 = k2(139)
        mtx1 = k2(140)
        mty1 = k2(141)
        pty1 = k2(142)
        ptx1 = k2(143)
        xrt01 = k2(144)
        yrt1f0 = k2(145)
        xjt01 = k2(146)
        yjt01 = k2(147)
        mxt01 = k2(148)
        ptxp1 = k2(149)
        xrt01 = k2(150)
        xrt0 = k2(151)
        yrt0 = k2(152)
        mtx1 = k2(153)
        mxt1 = k2(154)
        xrt3 = k2(155)
        xrt3 = k2(156)
        mtx1 = k2(157)
        yjt01 = k2(158)
        yjt01 = k2(159)
        mxt01 = k2(160)
        mtx1 = k2(161)
        mxt1 = k2(162)
        sd1 = k2(204)
        sd2 = k2(205)
        sd3 = k2(206)
        xrt1 = k2(207)
        yrt2e0 = k2(208)
        yrt3e0 = k2(209)
        yrt4e0 = k2(210)
        sd4 = k2(211)
        sd5 = k2(212)
        sd6 = k2(213)
        sd7 = k2(214)
        sd8 = k2(215)
        sd9 = k2(216)
        bz = k2(217)
        bp = k2(218)
        sd10 = k2(219)
        sd11 = k2(220)
        sd12 = k2(221)
        sd13 = k2(222)
        sd14 = k2(223)
        sd15 = k2(224)
        sd16 = k2(225)
        sd17 = k2(226)
        sd18 = k2(227)
        sd19 = k2(228)
        sd20 = k2(229)
        sd21 = k2(230)
        sd22 = k2(231)
        sd23 = k2(232)
        sd24 = k2(233)
        sd25 = k2(234)
        sd26 = k2(235)
        sd27 = k2(236)
        sd28 = k2(237)
        sd29 = k2(238)
        sd30 = k2(239)
        sd31 = k2(240)
        sd32 = k2(241)
        sd33 = k2(242)
        sd34 = k2(243)
        sd35 = k2(244)
        sd36 = k2(245)
        sd37 = k2(246)
        sd38 = k2(247)
        sd39 = k2(248)
        sd40 = k2(249)
        sd41 = k2(250)
        sd30 = k2(251)
        sd31 = k2(252)
        sd32 = k2(253)
        sd42 = k2(254)
        sd43 = k2(255)
        sd41 = k2(256)
        sd28 = k2(257)
        sd29 = k2(258)
        sd37 = k2(259)
        sd44 = k2(260)
        sd45 = k2(261)
        sd45 = k2(262)
        sd37 = k2(263)
        sd32 = k2(264)
        sd32 = k2(265)
        sd42 = k2(266)
        sd37 = k2(267)
        sd44 = k2(268)

        scalex = 1
        scaley = 1
        scalez = 1
        offx = 0
        offy = 0
        offz = 0
        lenz = sen
        leny = sen
        xp1 = offx
        yp1 = offy
        zp1 = scalez * lenz / 2 + offz
        xp2 = offx
        yp2 = -(scaley * leny / 2) + offy
        zp2 = scalez * lenz / 2 + offz
        xp3 = offx
        yp3 = -(scaley * leny / 2) + offy
        zp3 = offz
        xp4 = offx
        yp4 = -(scaley * leny / 2) + offy
        zp4 = -(scalez * lenz / 2) + offz
        xp5 = offx
        yp5 = offy
        zp5 = -(scalez * lenz / 2) + offz
        xp6 = offx
        yp6 = scaley * leny / 2 + offy
        zp6 = -(scalez * lenz / 2) + offz
        xp7 = offx
        yp7 = scaley * leny / 2 + offy
        zp7 = offz
        xp8 = offx
        yp8 = scaley * leny / 2 + offy
        zp8 = scalez * lenz / 2 + offz
        ' This is the same gan as in 歯面基準: atan(tan gp · cos kn).
        gan = Math.Atan(Math.Tan(gp) * Math.Cos(kn))
        xp9 = offx
        ' The B crossing line keeps the slope −tan gan but is cut at y = ±sen/2 instead of z =
        ' ±sen/2. With sen = 40 and gan = 28.48° (tan 0.5426), p9 is (20, −10.85) in (y, z), where
        ' the main view has (36.86, −20), so the B ends stay inside the square whenever gan is at
        ' most 45°.
        yp9 = scaley * leny / 2 + offy
        zp9 = -(scalez * (leny / 2) * Math.Tan(gan)) + offz
        xp10 = offx
        yp10 = -(scaley * leny / 2) + offy
        zp10 = scalez * (leny / 2) * Math.Tan(gan) + offz
        xp11 = offx
        ' p11–p12 keeps the main view's slope cot gan but is cut at z = ±sen/2. With sen = 40 and
        ' gan = 28.48°, p12 is (10.85, 20) in (y, z), where the main view has (20, 36.86).
        yp11 = -(scaley * (lenz / 2) * Math.Tan(gan)) + offy
        zp11 = -(scalez * lenz / 2) + offz
        xp12 = offx
        yp12 = scaley * (lenz / 2) * Math.Tan(gan) + offy
        zp12 = scalez * lenz / 2 + offz
        xp13 = offx
        ' Line p13–p14 is built exactly as in the main view, at y = xs·sin kn from z = −sen/2 to
        ' +sen/2.
        yp13 = scaley * xs * Math.Sin(kn) + offy
        zp13 = -(scalez * lenz / 2) + offz
        xp14 = offx
        yp14 = scaley * xs * Math.Sin(kn) + offy
        zp14 = scalez * lenz / 2 + offz
        ' The rotation here and the placement that follows repeat those in 歯面基準 term for term.
        ' Both views therefore place their points with the same kn, gp, gf1..gf9 and mtxp1..mtxp3.
        xq1 = xp1 * Math.Cos(kn) - yp1 * Math.Sin(kn)
        yq1 = (xp1 * Math.Sin(kn) + yp1 * Math.Cos(kn)) * Math.Cos(gp) - zp1 * Math.Sin(gp)
        zq1 = (xp1 * Math.Sin(kn) + yp1 * Math.Cos(kn)) * Math.Sin(gp) + zp1 * Math.Cos(gp)
        xq2 = xp2 * Math.Cos(kn) - yp2 * Math.Sin(kn)
        yq2 = (xp2 * Math.Sin(kn) + yp2 * Math.Cos(kn)) * Math.Cos(gp) - zp2 * Math.Sin(gp)
        zq2 = (xp2 * Math.Sin(kn) + yp2 * Math.Cos(kn)) * Math.Sin(gp) + zp2 * Math.Cos(gp)
        xq3 = xp3 * Math.Cos(kn) - yp3 * Math.Sin(kn)
        yq3 = (xp3 * Math.Sin(kn) + yp3 * Math.Cos(kn)) * Math.Cos(gp) - zp3 * Math.Sin(gp)
        zq3 = (xp3 * Math.Sin(kn) + yp3 * Math.Cos(kn)) * Math.Sin(gp) + zp3 * Math.Cos(gp)
        xq4 = xp4 * Math.Cos(kn) - yp4 * Math.Sin(kn)
        yq4 = (xp4 * Math.Sin(kn) + yp4 * Math.Cos(kn)) * Math.Cos(gp) - zp4 * Math.Sin(gp)
        zq4 = (xp4 * Math.Sin(kn) + yp4 * Math.Cos(kn)) * Math.Sin(gp) + zp4 * Math.Cos(gp)
        xq5 = xp5 * Math.Cos(kn) - yp5 * Math.Sin(kn)
        yq5 = (xp5 * Math.Sin(kn) + yp5 * Math.Cos(kn)) * Math.Cos(gp) - zp5 * Math.Sin(gp)
        zq5 = (xp5 * Math.Sin(kn) + yp5 * Math.Cos(kn)) * Math.Sin(gp) + zp5 * Math.Cos(gp)
        xq6 = xp6 * Math.Cos(kn) - yp6 * Math.Sin(kn)
        yq6 = (xp6 * Math.Sin(kn) + yp6 * Math.Cos(kn)) * Math.Cos(gp) - zp6 * Math.Sin(gp)
        zq6 = (xp6 * Math.Sin(kn) + yp6 * Math.Cos(kn)) * Math.Sin(gp) + zp6 * Math.Cos(gp)
        xq7 = xp7 * Math.Cos(kn) - yp7 * Math.Sin(kn)
        yq7 = (xp7 * Math.Sin(kn) + yp7 * Math.Cos(kn)) * Math.Cos(gp) - zp7 * Math.Sin(gp)
        zq7 = (xp7 * Math.Sin(kn) + yp7 * Math.Cos(kn)) * Math.Sin(gp) + zp7 * Math.Cos(gp)
        xq8 = xp8 * Math.Cos(kn) - yp8 * Math.Sin(kn)
        yq8 = (xp8 * Math.Sin(kn) + yp8 * Math.Cos(kn)) * Math.Cos(gp) - zp8 * Math.Sin(gp)
        zq8 = (xp8 * Math.Sin(kn) + yp8 * Math.Cos(kn)) * Math.Sin(gp) + zp8 * Math.Cos(gp)
        xq9 = xp9 * Math.Cos(kn) - yp9 * Math.Sin(kn)
        yq9 = (xp9 * Math.Sin(kn) + yp9 * Math.Cos(kn)) * Math.Cos(gp) - zp9 * Math.Sin(gp)
        zq9 = (xp9 * Math.Sin(kn) + yp9 * Math.Cos(kn)) * Math.Sin(gp) + zp9 * Math.Cos(gp)
        xq10 = xp10 * Math.Cos(kn) - yp10 * Math.Sin(kn)
        yq10 = (xp10 * Math.Sin(kn) + yp10 * Math.Cos(kn)) * Math.Cos(gp) - zp10 * Math.Sin(gp)
        zq10 = (xp10 * Math.Sin(kn) + yp10 * Math.Cos(kn)) * Math.Sin(gp) + zp10 * Math.Cos(gp)
        xq11 = xp11 * Math.Cos(kn) - yp11 * Math.Sin(kn)
        yq11 = (xp11 * Math.Sin(kn) + yp11 * Math.Cos(kn)) * Math.Cos(gp) - zp11 * Math.Sin(gp)
        zq11 = (xp11 * Math.Sin(kn) + yp11 * Math.Cos(kn)) * Math.Sin(gp) + zp11 * Math.Cos(gp)
        xq12 = xp12 * Math.Cos(kn) - yp12 * Math.Sin(kn)
        yq12 = (xp12 * Math.Sin(kn) + yp12 * Math.Cos(kn)) * Math.Cos(gp) - zp12 * Math.Sin(gp)
        zq12 = (xp12 * Math.Sin(kn) + yp12 * Math.Cos(kn)) * Math.Sin(gp) + zp12 * Math.Cos(gp)
        xq13 = xp13 * Math.Cos(kn) - yp13 * Math.Sin(kn)
        yq13 = (xp13 * Math.Sin(kn) + yp13 * Math.Cos(kn)) * Math.Cos(gp) - zp13 * Math.Sin(gp)
        zq13 = (xp13 * Math.Sin(kn) + yp13 * Math.Cos(kn)) * Math.Sin(gp) + zp13 * Math.Cos(gp)
        xq14 = xp14 * Math.Cos(kn) - yp14 * Math.Sin(kn)
        yq14 = (xp14 * Math.Sin(kn) + yp14 * Math.Cos(kn)) * Math.Cos(gp) - zp14 * Math.Sin(gp)
        zq14 = (xp14 * Math.Sin(kn) + yp14 * Math.Cos(kn)) * Math.Sin(gp) + zp14 * Math.Cos(gp)
        xp1 = gf1 * xq1 + gf4 * yq1 + gf7 * zq1 + mtxp1
        yp1 = gf2 * xq1 + gf5 * yq1 + gf8 * zq1 + mtxp2
        zp1 = gf3 * xq1 + gf6 * yq1 + gf9 * zq1 + mtxp3
        xp2 = gf1 * xq2 + gf4 * yq2 + gf7 * zq2 + mtxp1
        yp2 = gf2 * xq2 + gf5 * yq2 + gf8 * zq2 + mtxp2
        zp2 = gf3 * xq2 + gf6 * yq2 + gf9 * zq2 + mtxp3
        xp3 = gf1 * xq3 + gf4 * yq3 + gf7 * zq3 + mtxp1
        yp3 = gf2 * xq3 + gf5 * yq3 + gf8 * zq3 + mtxp2
        zp3 = gf3 * xq3 + gf6 * yq3 + gf9 * zq3 + mtxp3
        xp4 = gf1 * xq4 + gf4 * yq4 + gf7 * zq4 + mtxp1
        yp4 = gf2 * xq4 + gf5 * yq4 + gf8 * zq4 + mtxp2
        zp4 = gf3 * xq4 + gf6 * yq4 + gf9 * zq4 + mtxp3
        xp5 = gf1 * xq5 + gf4 * yq5 + gf7 * zq5 + mtxp1
        yp5 = gf2 * xq5 + gf5 * yq5 + gf8 * zq5 + mtxp2
        zp5 = gf3 * xq5 + gf6 * yq5 + gf9 * zq5 + mtxp3
        xp6 = gf1 * xq6 + gf4 * yq6 + gf7 * zq6 + mtxp1
        yp6 = gf2 * xq6 + gf5 * yq6 + gf8 * zq6 + mtxp2
        zp6 = gf3 * xq6 + gf6 * yq6 + gf9 * zq6 + mtxp3
        xp7 = gf1 * xq7 + gf4 * yq7 + gf7 * zq7 + mtxp1
        yp7 = gf2 * xq7 + gf5 * yq7 + gf8 * zq7 + mtxp2
        zp7 = gf3 * xq7 + gf6 * yq7 + gf9 * zq7 + mtxp3
        xp8 = gf1 * xq8 + gf4 * yq8 + gf7 * zq8 + mtxp1
        yp8 = gf2 * xq8 + gf5 * yq8 + gf8 * zq8 + mtxp2
        zp8 = gf3 * xq8 + gf6 * yq8 + gf9 * zq8 + mtxp3
        xp9 = gf1 * xq9 + gf4 * yq9 + gf7 * zq9 + mtxp1
        yp9 = gf2 * xq9 + gf5 * yq9 + gf8 * zq9 + mtxp2
        zp9 = gf3 * xq9 + gf6 * yq9 + gf9 * zq9 + mtxp3
        xp10 = gf1 * xq10 + gf4 * yq10 + gf7 * zq10 + mtxp1
        yp10 = gf2 * xq10 + gf5 * yq10 + gf8 * zq10 + mtxp2
        zp10 = gf3 * xq10 + gf6 * yq10 + gf9 * zq10 + mtxp3
        xp11 = gf1 * xq11 + gf4 * yq11 + gf7 * zq11 + mtxp1
        yp11 = gf2 * xq11 + gf5 * yq11 + gf8 * zq11 + mtxp2
        zp11 = gf3 * xq11 + gf6 * yq11 + gf9 * zq11 + mtxp3
        xp12 = gf1 * xq12 + gf4 * yq12 + gf7 * zq12 + mtxp1
        yp12 = gf2 * xq12 + gf5 * yq12 + gf8 * zq12 + mtxp2
        zp12 = gf3 * xq12 + gf6 * yq12 + gf9 * zq12 + mtxp3
        xp13 = gf1 * xq13 + gf4 * yq13 + gf7 * zq13 + mtxp1
        yp13 = gf2 * xq13 + gf5 * yq13 + gf8 * zq13 + mtxp2
        zp13 = gf3 * xq13 + gf6 * yq13 + gf9 * zq13 + mtxp3
        xp14 = gf1 * xq14 + gf4 * yq14 + gf7 * zq14 + mtxp1
        yp14 = gf2 * xq14 + gf5 * yq14 + gf8 * zq14 + mtxp2
        zp14 = gf3 * xq14 + gf6 * yq14 + gf9 * zq14 + mtxp3

        'ｋｋ１　線画==================================================================================================
        Dim kk1, kk2, kk3, kk4, kk5, kk6, kk7, kk8, kk9, kk10, kk11, kk12 As Double
        ' This is the square outline for the B view, with the same side order as in 歯面基準.
        If HomeDetailSettingsForm.Instance.CheckBox17.Checked = True Then
            Dim i1 As Integer
            For i1 = 1 To 4
                If i1 = 1 Then
                    kk1 = xp8
                    kk2 = yp8
                    kk3 = zp8
                    kk4 = xp2
                    kk5 = yp2
                    kk6 = zp2
                    kk7 = xq8
                    kk8 = yq8
                    kk9 = zq8
                    kk10 = xq2
                    kk11 = yq2
                    kk12 = zq2
                End If
                If i1 = 2 Then
                    kk1 = xp2
                    kk2 = yp2
                    kk3 = zp2
                    kk4 = xp4
                    kk5 = yp4
                    kk6 = zp4
                    kk7 = xq2
                    kk8 = yq2
                    kk9 = zq2
                    kk10 = xq4
                    kk11 = yq4
                    kk12 = zq4
                End If
                If i1 = 3 Then
                    kk1 = xp4
                    kk2 = yp4
                    kk3 = zp4
                    kk4 = xp6
                    kk5 = yp6
                    kk6 = zp6
                    kk7 = xq4
                    kk8 = yq4
                    kk9 = zq4
                    kk10 = xq6
                    kk11 = yq6
                    kk12 = zq6
                End If
                If i1 = 4 Then
                    kk1 = xp6
                    kk2 = yp6
                    kk3 = zp6
                    kk4 = xp8
                    kk5 = yp8
                    kk6 = zp8
                    kk7 = xq6
                    kk8 = yq6
                    kk9 = zq6
                    kk10 = xq8
                    kk11 = yq8
                    kk12 = zq8
                End If
                If mens = 1 Then
                    設定表示設定.Instance.RadioButton22.Checked = True
                End If
                ' In this view RadioButton23 also leads to RadioButton22 for the drawing call, and
                ' to RadioButton20 afterwards.
                If menb = 1 Then
                    設定表示設定.Instance.RadioButton22.Checked = True
                End If
                Dim kkx(30) As Double
                kkx(0) = kk1
                kkx(1) = kk2
                kkx(2) = kk3
                kkx(3) = kk4
                kkx(4) = kk5
                kkx(5) = kk6
                ' The outline sides send 2 in slot 7 here, where the main view sends 1. Slot 8 is
                ' 1 in both views.
                kkx(7) = 2
                kkx(8) = 1
                ' 線画Ｂ is called on AnalysisDrawingFormB by name, where the main view goes through
                ' 図解析図.Instance.
                Call AnalysisDrawingFormB.線画Ｂ(kkx)
                If mens = 1 Then
                    設定表示設定.Instance.RadioButton20.Checked = True
                End If
                If menb = 1 Then
                    設定表示設定.Instance.RadioButton20.Checked = True
                End If

            Next i1
        End If
        'ｋｋ２　線画==================================================================================================

        If HomeDetailSettingsForm.Instance.CheckBox12.Checked = True Then
            ' The first crossing line for the B view runs from p9 to p10, which are cut at y =
            ' ±sen/2 as computed above.
            kk1 = xp9
            kk2 = yp9
            kk3 = zp9
            kk4 = xp10
            kk5 = yp10
            kk6 = zp10
            kk7 = xq9
            kk8 = yq9
            kk9 = zq9
            kk10 = xq10
            kk11 = yq10
            kk12 = zq10
            ' The offset here applies when either RadioButton22 or RadioButton23 was selected on
            ' entry. e is held in gtemp and put back afterwards.
            If mens = 1 Or menb = 1 Then
                Dim gtemp As Double
                Dim utemp As Double
                Dim ue2 As Double
                gtemp = e
                utemp = ue2
                e = ParseOrZero(設計諸元設計.Instance.TextBox17.Text)
                e = s1 * e
                ' Both Text values are parsed to Double, and text that is not a number counts as 0. In
                ' this view x moves by TextBox13 − TextBox4 and y moves by s1·TextBox17, while z
                ' is kept. The sign does not depend on sp here. Example: 120 and 100 give ue2 =
                ' 20.
                ue2 = ParseOrZero(設計諸元設計.Instance.TextBox13.Text) - ParseOrZero(設計諸元設計.Instance.TextBox4.Text)
                ' The shift is applied to placed coordinates, so x and y move along the placed
                ' axes. Example: with ue2 = 20, TextBox17 = 5 and s1 = 2, both ends move by (20,
                ' 10, 0).
                kk1 = kk1 + ue2
                kk2 = kk2 + e
                kk3 = kk3
                kk4 = kk4 + ue2
                kk5 = kk5 + e
                kk6 = kk6
                ' e goes back to k2(13) and ue2 to its saved value, so the next block starts its
                ' own offset from the same state.
                e = gtemp
                ue2 = utemp
            End If
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            Dim kkx(30) As Double
            kkx(0) = kk1
            kkx(1) = kk2
            kkx(2) = kk3
            kkx(3) = kk4
            kkx(4) = kk5
            kkx(5) = kk6
            ' Slot 7 is 4 for this line, as in the main view, and slot 8 stays 0.
            kkx(7) = 4
            Call AnalysisDrawingFormB.線画Ｂ(kkx)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If
        'ｋｋ３　線画==================================================================================================
        If HomeDetailSettingsForm.Instance.CheckBox15.Checked = True Then
            ' The second crossing line for the B view, p11 to p12, gets the same x and y shift and
            ' the same radio-button wrapping as the first.
            kk1 = xp11
            kk2 = yp11
            kk3 = zp11
            kk4 = xp12
            kk5 = yp12
            kk6 = zp12
            kk7 = xq11
            kk8 = yq11
            kk9 = zq11
            kk10 = xq12
            kk11 = yq12
            kk12 = zq12
            If mens = 1 Or menb = 1 Then
                Dim gtemp As Double
                Dim utemp As Double
                Dim ue2 As Double
                gtemp = e
                utemp = ue2
                e = ParseOrZero(設計諸元設計.Instance.TextBox17.Text)
                e = s1 * e
                ' An empty TextBox13 counts as 0, so the x shift becomes −TextBox4. For TextBox4 =
                ' 100 that shift is −100.
                ue2 = ParseOrZero(設計諸元設計.Instance.TextBox13.Text) - ParseOrZero(設計諸元設計.Instance.TextBox4.Text)
                kk1 = kk1 + ue2
                kk2 = kk2 + e
                kk3 = kk3
                kk4 = kk4 + ue2
                kk5 = kk5 + e
                kk6 = kk6
                e = gtemp
                ue2 = utemp
            End If
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            Dim kkx(30) As Double
            kkx(0) = kk1
            kkx(1) = kk2
            kkx(2) = kk3
            kkx(3) = kk4
            kkx(4) = kk5
            kkx(5) = kk6
            ' Slot 7 is 2 here, where the main view's second crossing line sends 1.
            kkx(7) = 2
            Call AnalysisDrawingFormB.線画Ｂ(kkx)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If

        '========================================================================================================
        yjt05 = xs - 30 * (xs - yj2) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        yrt00 = ys - 30 * (ys - yj3) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        xj4 = zs - 30 * (zs - yj4) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        yjt05e0 = xs + 30 * (xs - yj2) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        yrt00e0 = ys + 30 * (ys - yj3) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        xj4e0 = zs + 30 * (zs - yj4) / Math.Sqrt((xs - yj2) * (xs - yj2) + (ys - yj3) * (ys - yj3) + (zs - yj4) * (zs - yj4))

        'ｋｋ４　線画=====================================================================================================

        If HomeDetailSettingsForm.Instance.CheckBox13.Checked = True Then
            ' When xj1 is 0 the line p13–p14 is drawn instead of the 60-long segment; the jumps
            ' stay inside this routine's own labels.
            If xj1 = 0 Then
                GoTo 1000
            End If
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If

            ' As in the main view, slots 6 to 30 stay 0, so slot 7 is 0 for the fitted segment.
            Dim kkx(30) As Double
            kkx(0) = yjt05
            kkx(1) = yrt00
            kkx(2) = xj4
            kkx(3) = yjt05e0
            kkx(4) = yrt00e0
            kkx(5) = xj4e0

            Call AnalysisDrawingFormB.線画Ｂ(kkx)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            GoTo 1001
1000:
            ' The B fallback uses the placed ends of p13–p14 with no text-box shift, the same as
            ' in the main view.
            kk1 = xp13
            kk2 = yp13
            kk3 = zp13
            kk4 = xp14
            kk5 = yp14
            kk6 = zp14
            kk7 = xq13
            kk8 = yq13
            kk9 = zq13
            kk10 = xq14
            kk11 = yq14
            kk12 = zq14
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            Dim kkx1(30) As Double
            kkx1(0) = kk1
            kkx1(1) = kk2
            kkx1(2) = kk3
            kkx1(3) = kk4
            kkx1(4) = kk5
            kkx1(5) = kk6
            ' Slot 7 is 2 for the fallback line here, where the main view sends 1.
            kkx1(7) = 2
            Call AnalysisDrawingFormB.線画Ｂ(kkx1)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If

1001:
        'ｋｋ５　線画===============================================================================================================
        If HomeDetailSettingsForm.Instance.CheckBox16.Checked = True Then
            Dim halfcone, coneheight As Double
            ' When xj1 is 0 the cylinder is drawn instead of the cone.
            If xj1 = 0 Then
                GoTo 1005
            End If
            '   コーンエッジ
            halfcone = yj4
            coneheight = 20
            ' As in the main view, the cone limits come from ctb alone: with ctb = 30, slots 4 and
            ' 5 are −15 and 15.
            halfcone = -ctb / 2
            coneheight = ctb / 2
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If

            Dim kkx(30) As Double
            kkx(0) = yj1
            kkx(1) = yj2
            kkx(2) = yj3
            kkx(3) = yj4
            kkx(4) = halfcone
            kkx(5) = coneheight

            ' 円錐Ｂ receives the same six values that the main view passes to 円錐.
            Call AnalysisDrawingFormB.円錐Ｂ(kkx)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            GoTo 1100
1005:
            '   シリンダー
            Dim directioncylinder As Integer
            halfcone = -sen / 2
            coneheight = sen / 2
            halfcone = -db / 2
            coneheight = db / 2
            If mens = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If

            Dim kkx1(30) As Double
            kkx1(1) = 0
            ' Slot 3 is xs·cos kn, the same as in the main view: 46.98 for xs = 50 and kn = 20°.
            kkx1(3) = xs * Math.Cos(kn)
            kkx1(4) = halfcone
            kkx1(5) = coneheight
            directioncylinder = 0
            kkx1(7) = directioncylinder
            ' Slot 9 is 2 here and 1 in the main view; the other slots match 歯面基準.
            kkx1(9) = 2

            ' The cylinder array differs from the main view's only in slot 9.
            Call AnalysisDrawingFormB.円筒Ｂ(kkx1)
            If mens = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            If menb = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
        End If

1100:
        ' The restores run in this order: RadioButton22 for mens, then RadioButton23 for menb,
        ' then the RadioButton35/36 swap is undone. With RadioButton23 on at entry, it ends
        ' selected again.
        If mens = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        ' RadioButton23 is restored when it was the entry selection, even though the drawing calls
        ' ran with RadioButton22 in both cases.
        If menb = 1 Then
            設定表示設定.Instance.RadioButton23.Checked = True
        End If
        ' This reverses the swap made at the start, using the flags recorded then.
        If mens5 = 1 And mens4 = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        ' Each swap test uses the flags recorded at entry, so after both Ifs the gear buttons read
        ' as they did on entry: RadioButton35 if it was on, and RadioButton36 if it was on.
        If mens5 = 1 And mens3 = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
    End Sub

End Class
