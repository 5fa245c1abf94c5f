' Draws one circle, set by its radius, its offset along local z, its position along x and its tilt
' about x, as 50 straight chords into sixteen picture-box bitmaps. The bitmaps form four groups of
' four views: x-y, x-z, y-z and an oblique projection. Each group places the circle in its own
' frame: as given (twice, with different origins), moved by a rotation built from design angles,
' or mirrored about rh and turned by sigma. Settings come from other forms on every call. The
' groups must run in order, because the second reuses coordinates the first leaves behind.
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its text is read through Instance and converted with CDbl as the zoom factor for the fourth
    ''' group; text that CDbl cannot convert makes that conversion throw.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RadioButton6 sets the fourth group's origin from rh and RadioButton5 sets it from x0; they
    ''' are tested after Instance.RadioButton1 and 2, so a checked one here overrides those.
    ''' </summary>
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Only indices 1 to 4 of XjikuEN are used: 1 is the position jx along x, 2 the tilt jrot about
    ''' x in radians, 3 the radius mpu and 4 the offset mtu along local z. Each call only adds lines
    ''' to the bitmaps and clears nothing, so earlier drawings stay.
    ''' </summary>
    Public Sub 軸円(XjikuEN() As Double)

        '-----軸位置-----
        Dim jx As Single = CSng(XjikuEN(1))
        Dim jrot As Single = CSng(XjikuEN(2))
        Dim mpu, mtu As Single
        mpu = CSng(XjikuEN(3))
        mtu = CSng(XjikuEN(4))
        Dim adj As Single
        adj = 0

        'グラフィックオブジェクト
        Dim g1 As Graphics
        Dim g2 As Graphics
        Dim g3 As Graphics
        Dim g4 As Graphics
        '
        Dim g5 As Graphics
        Dim g6 As Graphics
        Dim g7 As Graphics
        Dim g8 As Graphics
        '
        Dim g9 As Graphics
        Dim g10 As Graphics
        Dim g11 As Graphics
        Dim g12 As Graphics
        ' Graphics.FromImage draws straight into each PictureBox's bitmap, so every Image must
        ' already be set; nothing here invalidates the boxes to repaint them.
        g1 = Graphics.FromImage(PictureBox1.Image)
        g2 = Graphics.FromImage(PictureBox2.Image)
        g3 = Graphics.FromImage(PictureBox3.Image)
        g4 = Graphics.FromImage(PictureBox4.Image)
        '
        g5 = Graphics.FromImage(PictureBox13.Image)
        g6 = Graphics.FromImage(PictureBox14.Image)
        g7 = Graphics.FromImage(PictureBox15.Image)
        g8 = Graphics.FromImage(PictureBox16.Image)
        '
        g9 = Graphics.FromImage(PictureBox5.Image)
        g10 = Graphics.FromImage(PictureBox6.Image)
        g11 = Graphics.FromImage(PictureBox7.Image)
        g12 = Graphics.FromImage(PictureBox8.Image)
        '
        Dim g13 As Graphics
        Dim g14 As Graphics
        Dim g15 As Graphics
        Dim g16 As Graphics
        g13 = Graphics.FromImage(PictureBox9.Image)
        g14 = Graphics.FromImage(PictureBox10.Image)
        g15 = Graphics.FromImage(PictureBox11.Image)
        g16 = Graphics.FromImage(PictureBox12.Image)
        '----------
        Dim font9 As New Font("ＭＳ Ｐゴシック", 8)

        Dim pi As Double = 3.14159265358979                     'π

        '-----解析設定-----
        Dim kaisetuData(60) As Double
        ' ten is element 5 of the analysis settings; when it equals 40 only the first group's
        ' oblique view is drawn and the other fifteen views are skipped.
        kaisetuData = ホーム.Instance.解析設定()
        Dim ten As Double
        ten = kaisetuData(5)


        '-----歯車設定-----
        Dim haguruma(60) As Double                '歯車設定配列
        haguruma = 設定歯車設定.Instance.歯車設定()
        Dim b As Double                                             '有効歯幅
        Dim mp As Double                                            '基礎円直径[mm]
        b = haguruma(11)   'b
        mp = haguruma(21)  'p

        '-----座標設計-----
        Dim zahyou(60) As Double                                    '座標設定配列
        Dim AX, BX, BY, Xo As Double
        Dim CX, CY, DX, DY As Double
        Dim gmag As Double
        ' zahyou supplies the base scale AX, the oblique angles BX and BY and the extra tilt Xo.
        ' The CX to DY values read here are overwritten with 80*gmag before each group draws, so
        ' only gmag sets the picture centre; for example, gmag 1.5 puts the origin at pixel (120,
        ' 120).
        zahyou = 座標基準()
        gmag = zahyou(25)
        AX = zahyou(1)
        BX = zahyou(18)
        BY = zahyou(19)
        Xo = zahyou(21)
        CX = zahyou(26)
        CY = zahyou(27)
        DX = zahyou(28)
        DY = zahyou(29)

        '-----設計基本-----
        Dim syokihon(300) As Double                                 '設計基本入力
        syokihon = 設計諸元設計.Instance.諸元設計()
        Dim rh As Double
        rh = syokihon(11)                               '工具ホブ半径[mm]
        Dim sigma As Double
        sigma = syokihon(1)
        Dim syo3, syo4, syo12 As Double
        syo3 = syokihon(3)
        syo4 = syokihon(4)
        syo12 = syokihon(12)
        Dim zc As Double
        zc = syokihon(13)
        Dim psi As Double
        psi = syokihon(14)
        Dim syo2 As Double
        Dim theta As Double = syokihon(15)
        Dim phi As Double
        phi = syokihon(16)
        Dim x0, y0, z0 As Double
        x0 = syokihon(17)
        y0 = syokihon(18)
        z0 = syokihon(19)
        Dim syo20 As Double
        syo20 = syokihon(20)
        syo2 = syokihon(2)
        Dim syo31, syo32, syo33, syo34, syo35, syo36, syo37, syo38 As Double
        Dim syo39, syo40, syo41, syo42, syo43, syo44, syo45, syo46 As Double
        Dim syo52, syo53, syo54, syo55, syo56, syo57 As Double
        syo31 = syokihon(31)
        syo32 = syokihon(32)
        syo33 = syokihon(33)
        syo34 = syokihon(34)
        syo35 = syokihon(35)
        syo36 = syokihon(36)
        syo37 = syokihon(37)
        syo38 = syokihon(38)
        syo41 = syokihon(41)
        syo42 = syokihon(42)
        syo43 = syokihon(43)
        syo44 = syokihon(44)
        syo45 = syokihon(45)
        syo46 = syokihon(46)
        syo39 = syokihon(39)
        syo40 = syokihon(40)
        syo52 = syokihon(52)
        syo53 = syokihon(53)
        syo54 = syokihon(54)
        syo55 = syokihon(55)
        ' r11 to r33 and rd are recomputed from theta, psi, phi, x0, y0, z0 and zc in the third
        ' group before they are used in drawing.
        Dim r11, r12, r13, r21, r22, r23, r31, r32, r33 As Double
        r11 = syokihon(58)
        r12 = syokihon(59)
        r13 = syokihon(60)
        r21 = syokihon(61)
        r22 = syokihon(62)
        r23 = syokihon(63)
        r31 = syokihon(64)
        r32 = syokihon(65)
        r33 = syokihon(66)
        Dim syo67, syo68, syo69, syo72, syo73 As Double
        Dim rd As Double
        syo67 = syokihon(67)
        syo68 = syokihon(68)
        syo69 = syokihon(69)
        syo73 = syokihon(73)
        rd = syokihon(71)
        syo72 = syokihon(72)
        syo56 = syokihon(56)
        syo57 = syokihon(57)
        Dim syo77, syo78, syo79, syo80, syo81, syo82, syo83, syo84 As Double
        Dim syo85, syo86, syo87, syo88, syo89, syo90, syo91, syo92 As Double
        syo77 = syokihon(77)
        syo78 = syokihon(78)
        syo79 = syokihon(79)
        syo80 = syokihon(80)
        syo81 = syokihon(81)
        syo82 = syokihon(82)
        syo83 = syokihon(83)
        syo84 = syokihon(84)
        syo85 = syokihon(85)
        syo86 = syokihon(86)
        syo87 = syokihon(87)
        syo88 = syokihon(88)
        syo89 = syokihon(89)
        syo90 = syokihon(90)
        syo91 = syokihon(91)
        syo92 = syokihon(92)

        ' An exact match of jx with 0 forces no tilt, and an exact match with rh forces tilt
        ' sigma, overriding XjikuEN(2) in both cases.
        If jx = 0 Then
            jrot = 0
        End If
        If jx = rh Then
            jrot = CSng(sigma)
        End If

        '-----スイープ-----
        Dim nsp As Single      ' 描画ノード数
        Dim sp1 As Single      ' スイープ開始角（ラジアン）
        Dim sp2 As Single      ' スイープ終了角（ラジアン）
        Dim nmp As Single      ' スイープ増分
        ' 50 chords over one turn give nmp = 6.28316 / 50 ≈ 0.125663 rad per chord.
        nsp = 50
        sp1 = 0
        sp2 = 6.28316
        nmp = (sp2 - sp1) / nsp

        Dim nsp2, data_, data2 As Single
        Dim x11, x12, y11, y12, z11, z12 As Double
        Dim p1x, p1y, p1z, p2x, p2y, p2z As Single
        Dim ox, oy, oz As Double
        Dim hx, hy, hz As Double
        Dim oxh, oyh, ozh, ou, ov As Double
        Dim qx1, qy1, qz1, qx2, qy2, qz2 As Double
        Dim u1, v1, u2, v2 As Double
        Dim w1x, w1y, w1z, w2x, w2y, w2z As Double
        Dim tx, ty, tz As Double
        Dim mag1, mag3, mag5, mag7 As Double
        Dim m1x1, m1y1, m1x2, m1y2 As Integer
        Dim m2x1, m2y1, m2x2, m2y2 As Integer
        Dim m3x1, m3y1, m3x2, m3y2 As Integer
        Dim m4x1, m4y1, m4x2, m4y2 As Integer

        '-----------------------------------------------------------------------
        'スイーブ(掃引)処理
        '-----------------------------------------------------------------------
        For i As Double = sp1 To sp2 - nmp * 0.999 Step nmp
            ' Each pass draws the chord from angle i to i + nmp. The last chord ends at 6.28316,
            ' within about 0.00003 rad of 2π, so the closing gap stays far below a pixel.
            nsp2 = CSng(i + nmp)
            data_ = CSng(i)
            data2 = nsp2

            ' The local circle lies in the plane z = mtu, centred on the x axis.
            x11 = mpu * Math.Cos(data_)
            y11 = mpu * Math.Sin(data_)
            z11 = mtu
            x12 = mpu * Math.Cos(data2)
            y12 = mpu * Math.Sin(data2)
            z12 = mtu

            ' The point is shifted by jx along x and rotated about x by jrot. For example, angle 0
            ' with jrot 0 gives p1 = (jx + mpu, 0, mtu), and with jrot = π/2 the same point
            ' becomes (jx + mpu, mtu, 0).
            p1x = CSng(jx + x11)
            p1y = CSng(y11 * Math.Cos(jrot) + z11 * Math.Sin(jrot))
            p1z = CSng(-y11 * Math.Sin(jrot) + z11 * Math.Cos(jrot))
            p2x = CSng(jx + x12)
            p2y = CSng(y12 * Math.Cos(jrot) + z12 * Math.Sin(jrot))
            p2z = CSng(-y12 * Math.Sin(jrot) + z12 * Math.Cos(jrot))

            '== 図1 ==================================================================
            If RadioButton1.Checked Then
                ox = 0
                oy = 0
                oz = 0
            End If
            If RadioButton2.Checked Then
                ox = x0
                oy = 0
                oz = 0
            End If
            ' The origin goes through the same Xo tilt and oblique projection as the points, so
            ' subtracting oxh, oyh, ozh, ou and ov below puts the chosen origin at the picture
            ' centre in every view.
            oxh = ox
            oyh = oy * Math.Cos(Xo) - oz * Math.Sin(Xo)
            ozh = oy * Math.Sin(Xo) + oz * Math.Cos(Xo)
            ou = oxh * Math.Sin(BX) + oyh * Math.Cos(BX)
            ov = (oxh * Math.Cos(BX) - oyh * Math.Sin(BX)) * Math.Sin(BY) + ozh * Math.Cos(BY)
            CX = 80 * gmag
            CY = CX
            DX = 80 * gmag
            DY = DX
            ' q is p tilted about x by Xo. u and v form the oblique view, with u = x·sinBX +
            ' y·cosBX and v mixing the rest through BY. With BX = BY = 0, u = y and v = z, so the
            ' fourth view then matches the y-z view.
            qx1 = p1x
            qy1 = p1y * Math.Cos(Xo) - p1z * Math.Sin(Xo)
            qz1 = p1y * Math.Sin(Xo) + p1z * Math.Cos(Xo)
            qx2 = p2x
            qy2 = p2y * Math.Cos(Xo) - p2z * Math.Sin(Xo)
            qz2 = p2y * Math.Sin(Xo) + p2z * Math.Cos(Xo)
            u1 = qx1 * Math.Sin(BX) + qy1 * Math.Cos(BX)
            v1 = (qx1 * Math.Cos(BX) - qy1 * Math.Sin(BX)) * Math.Sin(BY) + qz1 * Math.Cos(BY)
            u2 = qx2 * Math.Sin(BX) + qy2 * Math.Cos(BX)
            v2 = (qx2 * Math.Cos(BX) - qy2 * Math.Sin(BX)) * Math.Sin(BY) + qz2 * Math.Cos(BY)
            ' AX is multiplied by this group's factor and divided back at the end of the group, so
            ' every group and every pass starts from the base scale; the multiply and the divide
            ' must stay paired.
            mag1 = CDbl(Instance.TextBox1.Text)
            AX = mag1 * AX
            ' When ten is 40 the three orthographic views are skipped, but q, u and v are still
            ' computed for the oblique view below.
            If ten = 40 Then
            Else
                ' x goes right from CX, and y goes up from DX because screen y grows downward;
                ' CInt rounds to the nearest pixel. adj is 0, so the adj terms vanish; a nonzero
                ' adj would pull the second endpoint back toward the first, so 0.1 would shorten
                ' each chord by 10%.
                m1x1 = CInt(CX + AX * (qx1 - oxh))
                m1y1 = CInt(DX - AX * (qy1 - oyh))
                m1x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m1y2 = CInt(DX - AX * (qy2 - oyh) + AX * (qy2 - qy1) * adj)
                g1.DrawLine(Pens.Black, m1x1, m1y1, m1x2, m1y2)
                ' x-z view: x runs to the right and z runs up.
                m2x1 = CInt(CX + AX * (qx1 - oxh))
                m2y1 = CInt(DY - AX * (qz1 - ozh))
                m2x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m2y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g2.DrawLine(Pens.Black, m2x1, m2y1, m2x2, m2y2)
                ' y-z view: y runs right from CY and z runs up from DY.
                m3x1 = CInt(CY + AX * (qy1 - oyh))
                m3y1 = CInt(DY - AX * (qz1 - ozh))
                m3x2 = CInt(CY + AX * (qy2 - oyh) - AX * (qy2 - qy1) * adj)
                m3y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g3.DrawLine(Pens.Black, m3x1, m3y1, m3x2, m3y2)
            End If
            ' The oblique view pairs CY with DX; all four centres equal 80*gmag, so the pairing
            ' does not move the picture.
            m4x1 = CInt(CY + AX * (u1 - ou))
            m4y1 = CInt(DX - AX * (v1 - ov))
            m4x2 = CInt(CY + AX * (u2 - ou) - AX * (u2 - u1) * adj)
            m4y2 = CInt(DX - AX * (v2 - ov) + AX * (v2 - v1) * adj)
            g4.DrawLine(Pens.Black, m4x1, m4y1, m4x2, m4y2)
            AX = AX / mag1

            '== 図2 ==================================================================
            If ten = 40 Then
            Else
                ' This group reuses the q, u and v that the first group left for this pass, so it
                ' must run after that group. It shows the same frame with its own origin
                ' (RadioButton4 gives zero, RadioButton3 gives x0) and its own zoom from TextBox7.
                If RadioButton4.Checked Then
                    ox = 0
                    oy = 0
                    oz = 0
                End If
                If RadioButton3.Checked Then
                    ox = x0
                    oy = 0
                    oz = 0
                End If
                oxh = ox
                oyh = oy * Math.Cos(Xo) - oz * Math.Sin(Xo)
                ozh = oy * Math.Sin(Xo) + oz * Math.Cos(Xo)
                ou = oxh * Math.Sin(BX) + oyh * Math.Cos(BX)
                ov = (oxh * Math.Cos(BX) - oyh * Math.Sin(BX)) * Math.Sin(BY) + ozh * Math.Cos(BY)
                CX = 80 * gmag
                CY = CX
                DX = 80 * gmag
                DY = DX
                mag7 = CDbl(Instance.TextBox7.Text)
                AX = mag7 * AX
                m1x1 = CInt(CX + AX * (qx1 - oxh))
                m1y1 = CInt(DX - AX * (qy1 - oyh))
                m1x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m1y2 = CInt(DX - AX * (qy2 - oyh) + AX * (qy2 - qy1) * adj)
                g5.DrawLine(Pens.Black, m1x1, m1y1, m1x2, m1y2)
                m2x1 = CInt(CX + AX * (qx1 - oxh))
                m2y1 = CInt(DY - AX * (qz1 - ozh))
                m2x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m2y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g6.DrawLine(Pens.Black, m2x1, m2y1, m2x2, m2y2)
                m3x1 = CInt(CY + AX * (qy1 - oyh))
                m3y1 = CInt(DY - AX * (qz1 - ozh))
                m3x2 = CInt(CY + AX * (qy2 - oyh) - AX * (qy2 - qy1) * adj)
                m3y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g7.DrawLine(Pens.Black, m3x1, m3y1, m3x2, m3y2)
                m4x1 = CInt(CY + AX * (u1 - ou))
                m4y1 = CInt(DX - AX * (v1 - ov))
                m4x2 = CInt(CY + AX * (u2 - ou) - AX * (u2 - u1) * adj)
                m4y2 = CInt(DX - AX * (v2 - ov) + AX * (v2 - v1) * adj)
                g8.DrawLine(Pens.Black, m4x1, m4y1, m4x2, m4y2)
                AX = AX / mag7
            End If

            '== 図3 ==================================================================
            If ten = 40 Then
            Else
                ' The third group's origin is fixed at zero.
                ox = 0
                oy = 0
                oz = 0
                oxh = ox
                oyh = oy * Math.Cos(Xo) - oz * Math.Sin(Xo)
                ozh = oy * Math.Sin(Xo) + oz * Math.Cos(Xo)
                ou = oxh * Math.Sin(BX) + oyh * Math.Cos(BX)
                ov = (oxh * Math.Cos(BX) - oyh * Math.Sin(BX)) * Math.Sin(BY) + ozh * Math.Cos(BY)
                CX = 80 * gmag
                CY = CX
                DX = 80 * gmag
                DY = DX
                ' r is a rotation matrix built from theta, psi and phi, and it replaces the values
                ' read from syokihon for the rest of the call. With theta = psi = phi = 0 it is
                ' the identity.
                r11 = Math.Cos(theta)
                r12 = Math.Cos(psi) * Math.Sin(theta)
                r13 = -Math.Sin(psi) * Math.Sin(theta)
                r21 = -Math.Sin(theta) * Math.Cos(phi)
                r22 = Math.Cos(psi) * Math.Cos(theta) * Math.Cos(phi) + Math.Sin(psi) * Math.Sin(phi)
                r23 = -Math.Sin(psi) * Math.Cos(theta) * Math.Cos(phi) + Math.Cos(psi) * Math.Sin(phi)
                r31 = Math.Sin(theta) * Math.Sin(phi)
                r32 = -Math.Cos(psi) * Math.Cos(theta) * Math.Sin(phi) + Math.Sin(psi) * Math.Cos(phi)
                r33 = Math.Sin(psi) * Math.Cos(theta) * Math.Sin(phi) + Math.Cos(psi) * Math.Cos(phi)
                ' rd is the distance from (x0, y0, z0) to (0, 0, zc). t is minus R·(0, 0, zc),
                ' shifted a further -rd along x, so the identity matrix gives w = (x - rd, y, z -
                ' zc).
                rd = Math.Sqrt(x0 ^ 2 + y0 ^ 2 + (z0 - zc) ^ 2)
                tx = -(r13 * zc + rd)
                ty = -r23 * zc
                tz = -r33 * zc
                w1x = r11 * p1x + r12 * p1y + r13 * p1z + tx
                w1y = r21 * p1x + r22 * p1y + r23 * p1z + ty
                w1z = r31 * p1x + r32 * p1y + r33 * p1z + tz
                w2x = r11 * p2x + r12 * p2y + r13 * p2z + tx
                w2y = r21 * p2x + r22 * p2y + r23 * p2z + ty
                w2z = r31 * p2x + r32 * p2y + r33 * p2z + tz
                ' The transformed points overwrite q, u and v; the fourth group then recomputes
                ' them from p.
                qx1 = w1x
                qy1 = w1y * Math.Cos(Xo) - w1z * Math.Sin(Xo)
                qz1 = w1y * Math.Sin(Xo) + w1z * Math.Cos(Xo)
                qx2 = w2x
                qy2 = w2y * Math.Cos(Xo) - w2z * Math.Sin(Xo)
                qz2 = w2y * Math.Sin(Xo) + w2z * Math.Cos(Xo)
                u1 = qx1 * Math.Sin(BX) + qy1 * Math.Cos(BX)
                v1 = (qx1 * Math.Cos(BX) - qy1 * Math.Sin(BX)) * Math.Sin(BY) + qz1 * Math.Cos(BY)
                u2 = qx2 * Math.Sin(BX) + qy2 * Math.Cos(BX)
                v2 = (qx2 * Math.Cos(BX) - qy2 * Math.Sin(BX)) * Math.Sin(BY) + qz2 * Math.Cos(BY)
                mag3 = CDbl(Instance.TextBox3.Text)
                AX = mag3 * AX
                m1x1 = CInt(CX + AX * (qx1 - oxh))
                m1y1 = CInt(DX - AX * (qy1 - oyh))
                m1x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m1y2 = CInt(DX - AX * (qy2 - oyh) + AX * (qy2 - qy1) * adj)
                g9.DrawLine(Pens.Black, m1x1, m1y1, m1x2, m1y2)
                m2x1 = CInt(CX + AX * (qx1 - oxh))
                m2y1 = CInt(DY - AX * (qz1 - ozh))
                m2x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m2y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g10.DrawLine(Pens.Black, m2x1, m2y1, m2x2, m2y2)
                m3x1 = CInt(CY + AX * (qy1 - oyh))
                m3y1 = CInt(DY - AX * (qz1 - ozh))
                m3x2 = CInt(CY + AX * (qy2 - oyh) - AX * (qy2 - qy1) * adj)
                m3y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g11.DrawLine(Pens.Black, m3x1, m3y1, m3x2, m3y2)
                m4x1 = CInt(CY + AX * (u1 - ou))
                m4y1 = CInt(DX - AX * (v1 - ov))
                m4x2 = CInt(CY + AX * (u2 - ou) - AX * (u2 - u1) * adj)
                m4y2 = CInt(DX - AX * (v2 - ov) + AX * (v2 - v1) * adj)
                g12.DrawLine(Pens.Black, m4x1, m4y1, m4x2, m4y2)
                AX = AX / mag3
            End If

            '== 図4 ==================================================================
            If ten = 40 Then
            Else
                ' The origin tests run in the order Instance.RadioButton1, Instance.RadioButton2,
                ' RadioButton6, RadioButton5, so the last checked one wins. hy and hz are always
                ' 0, so oy = oz = 0, and ox is 0 for the rh choices and rh - x0 for the x0
                ' choices.
                If Instance.RadioButton1.Checked Then
                    hx = rh
                    hy = 0
                    hz = 0
                    ox = -hx + rh
                    oy = -hy * Math.Cos(sigma) + hz * Math.Sin(sigma)
                    oz = hy * Math.Sin(sigma) + hz * Math.Cos(sigma)
                End If
                If Instance.RadioButton2.Checked Then
                    hx = x0
                    hy = 0
                    hz = 0
                    ox = -hx + rh
                    oy = -hy * Math.Cos(sigma) + hz * Math.Sin(sigma)
                    oz = hy * Math.Sin(sigma) + hz * Math.Cos(sigma)
                End If
                If RadioButton6.Checked Then
                    hx = rh
                    hy = 0
                    hz = 0
                    ox = -hx + rh
                    oy = -hy * Math.Cos(sigma) + hz * Math.Sin(sigma)
                    oz = hy * Math.Sin(sigma) + hz * Math.Cos(sigma)
                End If
                If RadioButton5.Checked Then
                    hx = x0
                    hy = 0
                    hz = 0
                    ox = -hx + rh
                    oy = -hy * Math.Cos(sigma) + hz * Math.Sin(sigma)
                    oz = hy * Math.Sin(sigma) + hz * Math.Cos(sigma)
                End If
                oxh = ox
                oyh = oy * Math.Cos(Xo) - oz * Math.Sin(Xo)
                ozh = oy * Math.Sin(Xo) + oz * Math.Cos(Xo)
                ou = oxh * Math.Sin(BX) + oyh * Math.Cos(BX)
                ov = (oxh * Math.Cos(BX) - oyh * Math.Sin(BX)) * Math.Sin(BY) + ozh * Math.Cos(BY)
                CX = 80 * gmag
                CY = CX
                DX = 80 * gmag
                DY = DX
                ' Mirrors x about rh (x becomes rh - x) and maps (y, z) through sigma after
                ' flipping y. With sigma 0, w = (rh - x, -y, z), so a point at x = rh lands on x =
                ' 0. The origin above uses the same formula, so it stays consistent with these
                ' points.
                w1x = -p1x + rh
                w1y = -p1y * Math.Cos(sigma) + p1z * Math.Sin(sigma)
                w1z = p1y * Math.Sin(sigma) + p1z * Math.Cos(sigma)
                w2x = -p2x + rh
                w2y = -p2y * Math.Cos(sigma) + p2z * Math.Sin(sigma)
                w2z = p2y * Math.Sin(sigma) + p2z * Math.Cos(sigma)
                qx1 = w1x
                qy1 = w1y * Math.Cos(Xo) - w1z * Math.Sin(Xo)
                qz1 = w1y * Math.Sin(Xo) + w1z * Math.Cos(Xo)
                qx2 = w2x
                qy2 = w2y * Math.Cos(Xo) - w2z * Math.Sin(Xo)
                qz2 = w2y * Math.Sin(Xo) + w2z * Math.Cos(Xo)
                u1 = qx1 * Math.Sin(BX) + qy1 * Math.Cos(BX)
                v1 = (qx1 * Math.Cos(BX) - qy1 * Math.Sin(BX)) * Math.Sin(BY) + qz1 * Math.Cos(BY)
                u2 = qx2 * Math.Sin(BX) + qy2 * Math.Cos(BX)
                v2 = (qx2 * Math.Cos(BX) - qy2 * Math.Sin(BX)) * Math.Sin(BY) + qz2 * Math.Cos(BY)
                ' The zoom for this group comes from TextBox5, read through Instance.
                mag5 = CDbl(Instance.TextBox5.Text)
                AX = mag5 * AX
                m1x1 = CInt(CX + AX * (qx1 - oxh))
                m1y1 = CInt(DX - AX * (qy1 - oyh))
                m1x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m1y2 = CInt(DX - AX * (qy2 - oyh) + AX * (qy2 - qy1) * adj)
                g13.DrawLine(Pens.Black, m1x1, m1y1, m1x2, m1y2)
                m2x1 = CInt(CX + AX * (qx1 - oxh))
                m2y1 = CInt(DY - AX * (qz1 - ozh))
                m2x2 = CInt(CX + AX * (qx2 - oxh) - AX * (qx2 - qx1) * adj)
                m2y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g14.DrawLine(Pens.Black, m2x1, m2y1, m2x2, m2y2)
                m3x1 = CInt(CY + AX * (qy1 - oyh))
                m3y1 = CInt(DY - AX * (qz1 - ozh))
                m3x2 = CInt(CY + AX * (qy2 - oyh) - AX * (qy2 - qy1) * adj)
                m3y2 = CInt(DY - AX * (qz2 - ozh) + AX * (qz2 - qz1) * adj)
                g15.DrawLine(Pens.Black, m3x1, m3y1, m3x2, m3y2)
                m4x1 = CInt(CY + AX * (u1 - ou))
                m4y1 = CInt(DX - AX * (v1 - ov))
                m4x2 = CInt(CY + AX * (u2 - ou) - AX * (u2 - u1) * adj)
                m4y2 = CInt(DX - AX * (v2 - ov) + AX * (v2 - v1) * adj)
                g16.DrawLine(Pens.Black, m4x1, m4y1, m4x2, m4y2)
                AX = AX / mag5
            End If
        Next

        ' Disposing releases the GDI+ drawing objects; the drawn lines remain in the PictureBox
        ' images.
        g1.Dispose() '
        g2.Dispose() '
        g3.Dispose() '
        g4.Dispose() '
        g5.Dispose() '
        g6.Dispose() '
        g7.Dispose() '
        g8.Dispose() '
        g9.Dispose() '
        g10.Dispose() '
        g11.Dispose() '
        g12.Dispose() '
        g13.Dispose() '
        g14.Dispose() '
        g15.Dispose() '
        g16.Dispose() '

        font9.Dispose()

    End Sub

End Class
