' Draws one circle of a shaft (XjikuEN) as 50 straight chords into up to sixteen picture bitmaps
' on 図解析図, which form four groups of four views each. Each chord is built in the circle's local
' plane, rotated about X by Xkaiten and shifted along X by Xjiku. It is then projected into a top
' view (X‑Y), a front view (X‑Z), a side view (Y‑Z) and an oblique view built from the angles Hpl
' and Ksx. The first two groups draw the circle as given, the third and fourth mirror it into the
' mating member's frame, and the third also passes it through a 3×3 rotation and shift. When the
' analysis mode Kmode is 40, only the first group's oblique view is drawn.
Partial Public Class AnalysisDrawingFormB
    Inherits Form

    ''' <summary>
    ''' Expects XjikuEN(1) to XjikuEN(4) to hold the axial X position, the rotation angle, the
    ''' radius and the depth; index 0 is not read.
    ''' </summary>
    Public Sub 軸円Ｂ(XjikuEN() As Double)

        Dim Xjiku As Single = XjikuEN(1)
        Dim Xkaiten As Single = XjikuEN(2)   'N軸の角度
        Dim Xhankei As Single
        Dim Xokuyuki As Single
        Dim Hosei As Single

        Dim Nbun As Single
        Dim Nmin As Single
        Dim Nmax As Single
        Dim Nsen As Single
        Dim i As Double
        Dim XX As Single
        Dim Kaku1 As Single
        Dim Kaku2 As Single

        Dim KaiSettei() As Double
        Dim Kmode As Double
        Dim KenBun() As Double
        Dim shita As Double
        Dim cyo As Double

        Dim XYHen() As Double
        Dim Sc As Double
        Dim Xsta As Double
        Dim Hpl As Double
        Dim Ksx As Double
        Dim Ksy As Double
        Dim Gx1 As Double
        Dim Gy1 As Double
        Dim Gx2 As Double
        Dim Gy2 As Double

        Dim Hensu() As Double
        Dim Zure_angle As Double
        Dim T As Double
        Dim A As Double
        Dim B As Double
        Dim Gw2 As Double
        Dim R As Double
        Dim S As Double
        Dim Wtheta2 As Double
        Dim Kukan As Double
        Dim Hen18, Hen19, Hen20 As Double
        Dim Hayasa As Double
        Dim Gw1 As Double
        Dim Hen32, Hen33, Hen34, Hen35, Hen36, Hen37, Hen38 As Double
        Dim Hen41 As Double
        Dim Klmb As Double
        Dim kbo As Double
        Dim Hen44, Hen45, Hen46 As Double
        Dim KlmZure As Double
        Dim Hen40 As Double
        Dim Hen52, Hen53, Hen54, Hen55 As Double
        Dim Gyo11, Gyo12, Gyo13 As Double
        Dim Gyo21, Gyo22, Gyo23 As Double
        Dim Gyo31, Gyo32, Gyo33 As Double
        Dim Hen67 As Double
        Dim Xtheta As Double
        Dim E_fact As Double
        Dim XX1 As Double
        Dim Kyori As Double
        Dim ZZ1 As Double
        Dim Hen56 As Double
        Dim Startaku As Double
        Dim Hen77, Hen78, Hen79, Hen80, Hen81, Hen82, Hen83, Hen84 As Double
        Dim Hen85, Hen86, Hen87, Hen88, Hen89, Hen90, Hen91, Hen92 As Double

        Dim GHensu() As Double
        Dim TaX, TaY, TaZ, Zd As Double
        Dim CX, CW, CY As Double
        Dim Shx, Shy, Shz As Double

        Dim Ex1, Ey1, Ez1, Ex2, Ey2, Ez2 As Double
        Dim Cx1, Cy1, Cz1, Cx2, Cy2, Cz2 As Single
        Dim Ox0, Oy0, Oz0 As Double
        Dim Ox1, Oy1, Oz1 As Double
        Dim Oh, Ov As Double
        Dim Px1, Py1, Pz1, Px2, Py2, Pz2 As Double
        Dim Ph1, Pv1, Ph2, Pv2 As Double
        Dim Mx1, My1, Mz1, Mx2, My2, Mz2 As Double
        Dim Tx1, Ty1, Tz1, Tx2, Ty2, Tz2 As Double

        Dim Bairitsu1, Bairitsu3, Bairitsu5, Bairitsu9 As Double

        Dim Zx1, Zy1, Zx2, Zy2 As Integer
        Dim Hx1, Hy1, Hx2, Hy2 As Integer
        Dim Sx1, Sy1, Sx2, Sy2 As Integer
        Dim Rx1, Ry1, Rx2, Ry2 As Integer

        Xhankei = XjikuEN(3)   'N軸の半径
        Xokuyuki = XjikuEN(4)  'N軸の突出し奥行き
        ' Hosei stays 0, so every "* Hosei" correction term below adds nothing and each chord's
        ' end point uses the same mapping as its start point.
        Hosei = 0

        Dim g3 As System.Drawing.Graphics
        ' Graphics.FromImage throws if a picture box has no Image, so all sixteen boxes must
        ' already hold bitmaps before this runs. The boxes are grouped as 9–12 (g3, g8, g13, g18),
        ' 17–20, 5–8 and 1–4, and each group takes top, front, side and oblique in that order.
        g3 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox9.Image)
        Dim g8 As System.Drawing.Graphics
        g8 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox10.Image)
        Dim g13 As System.Drawing.Graphics
        g13 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox11.Image)
        Dim g18 As System.Drawing.Graphics
        g18 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox12.Image)

        Dim g4 As System.Drawing.Graphics
        g4 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox17.Image)
        Dim g9 As System.Drawing.Graphics
        g9 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox18.Image)
        Dim g14 As System.Drawing.Graphics
        g14 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox19.Image)
        Dim g19 As System.Drawing.Graphics
        g19 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox20.Image)

        Dim g1 As System.Drawing.Graphics
        g1 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox5.Image)
        Dim g6 As System.Drawing.Graphics
        g6 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox6.Image)
        Dim g11 As System.Drawing.Graphics
        g11 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox7.Image)
        Dim g16 As System.Drawing.Graphics
        g16 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox8.Image)

        Dim g2 As System.Drawing.Graphics
        g2 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox1.Image)
        Dim g7 As System.Drawing.Graphics
        g7 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox2.Image)
        Dim g12 As System.Drawing.Graphics
        g12 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox3.Image)
        Dim g17 As System.Drawing.Graphics
        g17 = System.Drawing.Graphics.FromImage(図解析図.Instance.PictureBox4.Image)

        ' The font is created and disposed here but never passed to any drawing call.
        Dim myFont As New Font("ＭＳ Ｐゴシック", 8)

        Dim Pi As Double = 3.14159265358979

        ReDim KaiSettei(60)
        ' ReDim is followed by assignment, so the array actually used is the one the callee
        ' returns and its length is set by that callee, not by the 60.
        KaiSettei = ホーム.Instance.解析設定()
        Kmode = KaiSettei(5)

        ReDim KenBun(60)
        KenBun = 設定歯車設定.Instance.歯車設定()
        shita = KenBun(11)
        cyo = KenBun(21)

        ReDim XYHen(60)
        XYHen = 座標基準Ｂ()
        ' Sc sets the picture centre, Xsta is the base pixels‑per‑unit factor, and Hpl, Ksx and
        ' Ksy are the view angles used in every projection. The Gx1 to Gy2 values read here are
        ' overwritten inside the loop before they are used.
        Sc = XYHen(25) 'スケール比　Ｂ用
        Xsta = XYHen(1)
        Hpl = XYHen(18)
        Ksx = XYHen(19)
        Ksy = XYHen(21)
        Gx1 = XYHen(26)
        Gy1 = XYHen(27)
        Gx2 = XYHen(28)
        Gy2 = XYHen(29)

        ReDim Hensu(300)
        Hensu = 設計諸元設計.Instance.ComputeGearDesignResults()

        ' Of these values the drawing reads Zure_angle (an X offset in the mirror step), T (the
        ' rotation in that step) and Kukan (an origin choice).
        Zure_angle = Hensu(11)
        T = Hensu(1)
        A = Hensu(3)
        B = Hensu(4)
        Gw2 = Hensu(12)
        R = Hensu(13)
        S = Hensu(14)
        Dim Wtheta1 As Double = Hensu(15)
        Wtheta2 = Hensu(16)
        Kukan = Hensu(17)
        Hen18 = Hensu(18)
        Hen19 = Hensu(19)
        Hen20 = Hensu(20)
        Hayasa = Hensu(2)
        Gw1 = Hensu(31)
        Hen32 = Hensu(32)
        Hen33 = Hensu(33)
        Hen34 = Hensu(34)
        Hen35 = Hensu(35)
        Hen36 = Hensu(36)
        Hen37 = Hensu(37)
        Hen38 = Hensu(38)
        Hen41 = Hensu(41)
        Klmb = Hensu(42)
        kbo = Hensu(43)
        Hen44 = Hensu(44)
        Hen45 = Hensu(45)
        Hen46 = Hensu(46)
        KlmZure = Hensu(39)
        Hen40 = Hensu(40)
        Hen52 = Hensu(52)
        Hen53 = Hensu(53)
        Hen54 = Hensu(54)
        Hen55 = Hensu(55)
        Gyo11 = Hensu(58)
        Gyo12 = Hensu(59)
        Gyo13 = Hensu(60)
        Gyo21 = Hensu(61)
        Gyo22 = Hensu(62)
        Gyo23 = Hensu(63)
        Gyo31 = Hensu(64)
        Gyo32 = Hensu(65)
        Gyo33 = Hensu(66)
        Hen67 = Hensu(67)
        Xtheta = Hensu(68)
        E_fact = Hensu(69)      ':見かけ円筒傾斜角　さやまき角
        XX1 = Hensu(73)     ':歯すじ中点座標X[mm]
        Kyori = Hensu(71)
        ZZ1 = Hensu(72)       ':歯すじ中点座標Z[mm]
        Hen56 = Hensu(56)
        Startaku = Hensu(57)
        Hen77 = Hensu(77)
        Hen78 = Hensu(78)
        Hen79 = Hensu(79)
        Hen80 = Hensu(80)
        Hen81 = Hensu(81)
        Hen82 = Hensu(82)
        Hen83 = Hensu(83)
        Hen84 = Hensu(84)
        Hen85 = Hensu(85)
        Hen86 = Hensu(86)
        Hen87 = Hensu(87)
        Hen88 = Hensu(88)
        Hen89 = Hensu(89)
        Hen90 = Hensu(90)
        Hen91 = Hensu(91)
        Hen92 = Hensu(92)

        ' Snaps the rotation for two special axis positions: an axis at X = 0 is drawn unrotated,
        ' and an axis at X = Zure_angle takes the rotation T.
        If Xjiku = 0 Then
            Xkaiten = 0
        End If
        If Xjiku = Zure_angle Then
            Xkaiten = T
        End If

        ' Splits the full turn into 50 chords of Nsen ≈ 6.28316 / 50 ≈ 0.12566 rad each.
        Nbun = 50
        Nmin = 0
        Nmax = 6.28316
        Nsen = (Nmax - Nmin) / Nbun

        ' The 0.999 factor keeps the last start angle despite rounding. The limit is ≈ 6.15762, i
        ' = 49·Nsen ≈ 6.15750 still runs and i = 50·Nsen ≈ 6.28316 does not, so exactly 50 chords
        ' are drawn and the last one closes the circle.
        For i = Nmin To Nmax - Nsen * 0.999 Step Nsen

            XX = i + Nsen
            Kaku1 = i
            Kaku2 = XX

            ' Both chord ends lie on a circle of radius Xhankei in a plane at depth Xokuyuki,
            ' before any rotation.
            Ex1 = Xhankei * Math.Cos(Kaku1)
            Ey1 = Xhankei * Math.Sin(Kaku1)
            Ez1 = Xokuyuki
            Ex2 = Xhankei * Math.Cos(Kaku2)
            Ey2 = Xhankei * Math.Sin(Kaku2)
            Ez2 = Xokuyuki

            ' Rotates both ends about the X axis by Xkaiten and shifts them by Xjiku. The results
            ' are stored as Single, so precision drops to single here.
            Cx1 = Xjiku + Ex1
            Cy1 = Ey1 * Math.Cos(Xkaiten) + Ez1 * Math.Sin(Xkaiten)
            Cz1 = -Ey1 * Math.Sin(Xkaiten) + Ez1 * Math.Cos(Xkaiten)
            Cx2 = Xjiku + Ex2
            Cy2 = Ey2 * Math.Cos(Xkaiten) + Ez2 * Math.Sin(Xkaiten)
            Cz2 = -Ey2 * Math.Sin(Xkaiten) + Ez2 * Math.Cos(Xkaiten)

            ' Picks the view origin for the first group: RadioButton6 centres it on 0 and
            ' RadioButton5 centres it on Kukan along X. If neither is checked, Ox0 keeps its value
            ' from the last block that set it, or 0 on the very first pass.
            If 図解析図.Instance.RadioButton6.Checked Then
                Ox0 = 0
                Oy0 = 0
                Oz0 = 0
            End If
            If 図解析図.Instance.RadioButton5.Checked Then
                Ox0 = Kukan
                Oy0 = 0
                Oz0 = 0
            End If

            ' Passes the origin through the same Ksy, Hpl and Ksx projection as the points, so
            ' subtracting it puts the chosen point at the picture centre in every view.
            Ox1 = Ox0
            Oy1 = Oy0 * Math.Cos(Ksy) - Oz0 * Math.Sin(Ksy)
            Oz1 = Oy0 * Math.Sin(Ksy) + Oz0 * Math.Cos(Ksy)
            Oh = Ox1 * Math.Sin(Hpl) + Oy1 * Math.Cos(Hpl)
            Ov = (Ox1 * Math.Cos(Hpl) - Oy1 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Oz1 * Math.Cos(Ksx)

            ' Every view in every group centres on (80·Sc, 80·Sc) pixels.
            Gx1 = 80 * Sc
            Gy1 = Gx1
            Gx2 = 80 * Sc
            Gy2 = Gx2

            ' First tilts about X by Ksy. The oblique coordinates then rotate in plan by Hpl (Ph)
            ' and tilt by Ksx (Pv).
            Px1 = Cx1
            Py1 = Cy1 * Math.Cos(Ksy) - Cz1 * Math.Sin(Ksy)
            Pz1 = Cy1 * Math.Sin(Ksy) + Cz1 * Math.Cos(Ksy)
            Px2 = Cx2
            Py2 = Cy2 * Math.Cos(Ksy) - Cz2 * Math.Sin(Ksy)
            Pz2 = Cy2 * Math.Sin(Ksy) + Cz2 * Math.Cos(Ksy)
            Ph1 = Px1 * Math.Sin(Hpl) + Py1 * Math.Cos(Hpl)
            Pv1 = (Px1 * Math.Cos(Hpl) - Py1 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Pz1 * Math.Cos(Ksx)
            Ph2 = Px2 * Math.Sin(Hpl) + Py2 * Math.Cos(Hpl)
            Pv2 = (Px2 * Math.Cos(Hpl) - Py2 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Pz2 * Math.Cos(Ksx)

            ' The group zoom multiplies the base scale and is divided back out after the group, so
            ' Xsta returns to its base value for the next group and the next chord. CDbl raises an
            ' exception if the text box text is not numeric.
            Bairitsu5 = CDbl(図解析図.Instance.TextBox5.Text)
            Xsta = Bairitsu5 * Xsta
            ' In mode 40 the top, front and side views of this group are skipped and only the
            ' oblique view below is drawn.
            If Kmode = 40 Then
                GoTo 200
            End If
            ' Maps model units to pixels around the centre. Screen Y is inverted because pixel
            ' rows grow downward. For example, with Sc = 1, Xsta = 2 and Py1 − Oy1 = 5, the point
            ' lands at row 80 − 10 = 70.
            Zx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Zy1 = CInt(Gx2 - Xsta * (Py1 - Oy1))
            Zx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Zy2 = CInt(Gx2 - Xsta * (Py2 - Oy1) + Xsta * (Py2 - Py1) * Hosei)
            g3.DrawLine(Pens.Black, Zx1, Zy1, Zx2, Zy2)
            ' Front view: X across and Z up, using the same pixel centre.
            Hx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Hy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Hx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Hy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g8.DrawLine(Pens.Black, Hx1, Hy1, Hx2, Hy2)
            ' Side view: Y across and Z up.
            Sx1 = CInt(Gy1 + Xsta * (Py1 - Oy1))
            Sy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Sx2 = CInt(Gy1 + Xsta * (Py2 - Oy1) - Xsta * (Py2 - Py1) * Hosei)
            Sy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g13.DrawLine(Pens.Black, Sx1, Sy1, Sx2, Sy2)
200:
            ' Oblique view, built from the projected plan and elevation coordinates Ph and Pv.
            Rx1 = CInt(Gy1 + Xsta * (Ph1 - Oh))
            Ry1 = CInt(Gx2 - Xsta * (Pv1 - Ov))
            Rx2 = CInt(Gy1 + Xsta * (Ph2 - Oh) - Xsta * (Ph2 - Ph1) * Hosei)
            Ry2 = CInt(Gx2 - Xsta * (Pv2 - Ov) + Xsta * (Pv2 - Pv1) * Hosei)
            g18.DrawLine(Pens.Black, Rx1, Ry1, Rx2, Ry2)
            Xsta = Xsta / Bairitsu5

            ' In mode 40 the jumps to 300, then 500, then 1000 skip all remaining groups and go
            ' straight to the next chord.
            If Kmode = 40 Then
                GoTo 300
            End If
            ' The second group draws the same projected points as the first. Only its origin (set
            ' by RadioButton8 or RadioButton7) and its zoom (TextBox9) differ.
            If 図解析図.Instance.RadioButton8.Checked Then
                Ox0 = 0
                Oy0 = 0
                Oz0 = 0
            End If
            If 図解析図.Instance.RadioButton7.Checked Then
                Ox0 = Kukan
                Oy0 = 0
                Oz0 = 0
            End If

            Ox1 = Ox0
            Oy1 = Oy0 * Math.Cos(Ksy) - Oz0 * Math.Sin(Ksy)
            Oz1 = Oy0 * Math.Sin(Ksy) + Oz0 * Math.Cos(Ksy)
            Oh = Ox1 * Math.Sin(Hpl) + Oy1 * Math.Cos(Hpl)
            Ov = (Ox1 * Math.Cos(Hpl) - Oy1 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Oz1 * Math.Cos(Ksx)

            Gx1 = 80 * Sc
            Gy1 = Gx1
            Gx2 = 80 * Sc
            Gy2 = Gx2

            Bairitsu9 = CDbl(図解析図.Instance.TextBox9.Text)
            Xsta = Bairitsu9 * Xsta
            Zx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Zy1 = CInt(Gx2 - Xsta * (Py1 - Oy1))
            Zx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Zy2 = CInt(Gx2 - Xsta * (Py2 - Oy1) + Xsta * (Py2 - Py1) * Hosei)
            g4.DrawLine(Pens.Black, Zx1, Zy1, Zx2, Zy2)
            Hx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Hy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Hx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Hy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g9.DrawLine(Pens.Black, Hx1, Hy1, Hx2, Hy2)
            Sx1 = CInt(Gy1 + Xsta * (Py1 - Oy1))
            Sy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Sx2 = CInt(Gy1 + Xsta * (Py2 - Oy1) - Xsta * (Py2 - Py1) * Hosei)
            Sy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g14.DrawLine(Pens.Black, Sx1, Sy1, Sx2, Sy2)
            Rx1 = CInt(Gy1 + Xsta * (Ph1 - Oh))
            Ry1 = CInt(Gx2 - Xsta * (Pv1 - Ov))
            Rx2 = CInt(Gy1 + Xsta * (Ph2 - Oh) - Xsta * (Ph2 - Ph1) * Hosei)
            Ry2 = CInt(Gx2 - Xsta * (Pv2 - Ov) + Xsta * (Pv2 - Pv1) * Hosei)
            g19.DrawLine(Pens.Black, Rx1, Ry1, Rx2, Ry2)
            Xsta = Xsta / Bairitsu9
300:
            If Kmode = 40 Then
                GoTo 500
            End If
            ' The third group is always centred on the origin, whatever the radio buttons show.
            Ox0 = 0
            Oy0 = 0
            Oz0 = 0

            Ox1 = Ox0
            Oy1 = Oy0 * Math.Cos(Ksy) - Oz0 * Math.Sin(Ksy)
            Oz1 = Oy0 * Math.Sin(Ksy) + Oz0 * Math.Cos(Ksy)
            Oh = Ox1 * Math.Sin(Hpl) + Oy1 * Math.Cos(Hpl)
            Ov = (Ox1 * Math.Cos(Hpl) - Oy1 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Oz1 * Math.Cos(Ksx)

            Gx1 = 80 * Sc
            Gy1 = Gx1
            Gx2 = 80 * Sc
            Gy2 = Gx2

            ' Mirrors the circle into the mating member's frame. X is reflected and shifted by
            ' Zure_angle, Y is negated and then rotated with Z by T. For example, a point at Cx1 =
            ' Zure_angle maps to Mx1 = 0.
            Mx1 = -Cx1 + Zure_angle
            My1 = -Cy1 * Math.Cos(T) + Cz1 * Math.Sin(T)
            Mz1 = Cy1 * Math.Sin(T) + Cz1 * Math.Cos(T)
            Mx2 = -Cx2 + Zure_angle
            My2 = -Cy2 * Math.Cos(T) + Cz2 * Math.Sin(T)
            Mz2 = Cy2 * Math.Sin(T) + Cz2 * Math.Cos(T)

            ReDim GHensu(60)
            ' These settings are fetched again for every chord because the call sits inside the
            ' loop.
            GHensu = 設計諸元設計.Instance.諸元設計()
            TaX = GHensu(17)
            TaY = GHensu(18)
            TaZ = GHensu(19)
            Zd = GHensu(13)
            CX = GHensu(14)
            CW = GHensu(15)
            CY = GHensu(16)

            ' Builds a 3×3 rotation from the angles CX, CW and CY. With all three at 0 it is the
            ' identity: Gyo11 = Gyo22 = Gyo33 = 1 and the other entries are 0.
            Gyo11 = Math.Cos(CW)
            Gyo12 = Math.Cos(CX) * Math.Sin(CW)
            Gyo13 = -Math.Sin(CX) * Math.Sin(CW)
            Gyo21 = -Math.Sin(CW) * Math.Cos(CY)
            Gyo22 = Math.Cos(CX) * Math.Cos(CW) * Math.Cos(CY) + Math.Sin(CX) * Math.Sin(CY)
            Gyo23 = -Math.Sin(CX) * Math.Cos(CW) * Math.Cos(CY) + Math.Cos(CX) * Math.Sin(CY)
            Gyo31 = Math.Sin(CW) * Math.Sin(CY)
            Gyo32 = -Math.Cos(CX) * Math.Cos(CW) * Math.Sin(CY) + Math.Sin(CX) * Math.Cos(CY)
            Gyo33 = Math.Sin(CX) * Math.Cos(CW) * Math.Sin(CY) + Math.Cos(CX) * Math.Cos(CY)

            ' Kyori is the distance from (TaX, TaY, TaZ) to (0, 0, Zd). The shift moves points by
            ' −Kyori in X and by the rotated −Zd. With zero angles, Gyo13 = Gyo23 = 0 and Gyo33 =
            ' 1, so the shift is (−Kyori, 0, −Zd).
            Kyori = Math.Sqrt(Math.Pow(TaX, 2) + Math.Pow(TaY, 2) + Math.Pow(TaZ - Zd, 2))
            Shx = -(Gyo13 * Zd + Kyori)
            Shy = -Gyo23 * Zd
            Shz = -Gyo33 * Zd

            ' Applies the rotation, then the shift, to both mirrored chord ends before the usual
            ' view projection.
            Tx1 = Gyo11 * Mx1 + Gyo12 * My1 + Gyo13 * Mz1 + Shx
            Ty1 = Gyo21 * Mx1 + Gyo22 * My1 + Gyo23 * Mz1 + Shy
            Tz1 = Gyo31 * Mx1 + Gyo32 * My1 + Gyo33 * Mz1 + Shz
            Tx2 = Gyo11 * Mx2 + Gyo12 * My2 + Gyo13 * Mz2 + Shx
            Ty2 = Gyo21 * Mx2 + Gyo22 * My2 + Gyo23 * Mz2 + Shy
            Tz2 = Gyo31 * Mx2 + Gyo32 * My2 + Gyo33 * Mz2 + Shz

            Px1 = Tx1
            Py1 = Ty1 * Math.Cos(Ksy) - Tz1 * Math.Sin(Ksy)
            Pz1 = Ty1 * Math.Sin(Ksy) + Tz1 * Math.Cos(Ksy)
            Px2 = Tx2
            Py2 = Ty2 * Math.Cos(Ksy) - Tz2 * Math.Sin(Ksy)
            Pz2 = Ty2 * Math.Sin(Ksy) + Tz2 * Math.Cos(Ksy)
            Ph1 = Px1 * Math.Sin(Hpl) + Py1 * Math.Cos(Hpl)
            Pv1 = (Px1 * Math.Cos(Hpl) - Py1 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Pz1 * Math.Cos(Ksx)
            Ph2 = Px2 * Math.Sin(Hpl) + Py2 * Math.Cos(Hpl)
            Pv2 = (Px2 * Math.Cos(Hpl) - Py2 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Pz2 * Math.Cos(Ksx)

            Bairitsu3 = CDbl(図解析図.Instance.TextBox3.Text)
            ' The third group's zoom comes from TextBox3 and is undone after its four lines, like
            ' the other groups.
            Xsta = Bairitsu3 * Xsta     'Ｂの拡大縮小率
            Zx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Zy1 = CInt(Gx2 - Xsta * (Py1 - Oy1))
            Zx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Zy2 = CInt(Gx2 - Xsta * (Py2 - Oy1) + Xsta * (Py2 - Py1) * Hosei)
            g1.DrawLine(Pens.Black, Zx1, Zy1, Zx2, Zy2)
            Hx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Hy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Hx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Hy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g6.DrawLine(Pens.Black, Hx1, Hy1, Hx2, Hy2)
            Sx1 = CInt(Gy1 + Xsta * (Py1 - Oy1))
            Sy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Sx2 = CInt(Gy1 + Xsta * (Py2 - Oy1) - Xsta * (Py2 - Py1) * Hosei)
            Sy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g11.DrawLine(Pens.Black, Sx1, Sy1, Sx2, Sy2)
            Rx1 = CInt(Gy1 + Xsta * (Ph1 - Oh))
            Ry1 = CInt(Gx2 - Xsta * (Pv1 - Ov))
            Rx2 = CInt(Gy1 + Xsta * (Ph2 - Oh) - Xsta * (Ph2 - Ph1) * Hosei)
            Ry2 = CInt(Gx2 - Xsta * (Pv2 - Ov) + Xsta * (Pv2 - Pv1) * Hosei)
            g16.DrawLine(Pens.Black, Rx1, Ry1, Rx2, Ry2)
            Xsta = Xsta / Bairitsu3
500:
            If Kmode = 40 Then
                GoTo 1000
            End If
            ' The fourth group uses the second group's radio buttons, but RadioButton7 centres it
            ' on TaX instead of Kukan.
            If 図解析図.Instance.RadioButton8.Checked Then
                Ox0 = 0
                Oy0 = 0
                Oz0 = 0
            End If
            If 図解析図.Instance.RadioButton7.Checked Then
                Ox0 = TaX
                Oy0 = 0
                Oz0 = 0
            End If

            Ox1 = Ox0
            Oy1 = Oy0 * Math.Cos(Ksy) - Oz0 * Math.Sin(Ksy)
            Oz1 = Oy0 * Math.Sin(Ksy) + Oz0 * Math.Cos(Ksy)
            Oh = Ox1 * Math.Sin(Hpl) + Oy1 * Math.Cos(Hpl)
            Ov = (Ox1 * Math.Cos(Hpl) - Oy1 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Oz1 * Math.Cos(Ksx)

            Gx1 = 80 * Sc
            Gy1 = Gx1
            Gx2 = 80 * Sc
            Gy2 = Gx2

            ' Same mirroring as the third group but without the rotation and shift, so the circle
            ' appears in the mating frame before that placement.
            Tx1 = -Cx1 + Zure_angle
            Ty1 = -Cy1 * Math.Cos(T) + Cz1 * Math.Sin(T)
            Tz1 = Cy1 * Math.Sin(T) + Cz1 * Math.Cos(T)
            Tx2 = -Cx2 + Zure_angle
            Ty2 = -Cy2 * Math.Cos(T) + Cz2 * Math.Sin(T)
            Tz2 = Cy2 * Math.Sin(T) + Cz2 * Math.Cos(T)

            Px1 = Tx1
            Py1 = Ty1 * Math.Cos(Ksy) - Tz1 * Math.Sin(Ksy)
            Pz1 = Ty1 * Math.Sin(Ksy) + Tz1 * Math.Cos(Ksy)
            Px2 = Tx2
            Py2 = Ty2 * Math.Cos(Ksy) - Tz2 * Math.Sin(Ksy)
            Pz2 = Ty2 * Math.Sin(Ksy) + Tz2 * Math.Cos(Ksy)
            Ph1 = Px1 * Math.Sin(Hpl) + Py1 * Math.Cos(Hpl)
            Pv1 = (Px1 * Math.Cos(Hpl) - Py1 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Pz1 * Math.Cos(Ksx)
            Ph2 = Px2 * Math.Sin(Hpl) + Py2 * Math.Cos(Hpl)
            Pv2 = (Px2 * Math.Cos(Hpl) - Py2 * Math.Sin(Hpl)) * Math.Sin(Ksx) + Pz2 * Math.Cos(Ksx)

            Bairitsu1 = CDbl(図解析図.Instance.TextBox1.Text)
            Xsta = Bairitsu1 * Xsta
            Zx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Zy1 = CInt(Gx2 - Xsta * (Py1 - Oy1))
            Zx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Zy2 = CInt(Gx2 - Xsta * (Py2 - Oy1) + Xsta * (Py2 - Py1) * Hosei)
            g2.DrawLine(Pens.Black, Zx1, Zy1, Zx2, Zy2)
            Hx1 = CInt(Gx1 + Xsta * (Px1 - Ox1))
            Hy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Hx2 = CInt(Gx1 + Xsta * (Px2 - Ox1) - Xsta * (Px2 - Px1) * Hosei)
            Hy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g7.DrawLine(Pens.Black, Hx1, Hy1, Hx2, Hy2)
            Sx1 = CInt(Gy1 + Xsta * (Py1 - Oy1))
            Sy1 = CInt(Gy2 - Xsta * (Pz1 - Oz1))
            Sx2 = CInt(Gy1 + Xsta * (Py2 - Oy1) - Xsta * (Py2 - Py1) * Hosei)
            Sy2 = CInt(Gy2 - Xsta * (Pz2 - Oz1) + Xsta * (Pz2 - Pz1) * Hosei)
            g12.DrawLine(Pens.Black, Sx1, Sy1, Sx2, Sy2)
            Rx1 = CInt(Gy1 + Xsta * (Ph1 - Oh))
            Ry1 = CInt(Gx2 - Xsta * (Pv1 - Ov))
            Rx2 = CInt(Gy1 + Xsta * (Ph2 - Oh) - Xsta * (Ph2 - Ph1) * Hosei)
            Ry2 = CInt(Gx2 - Xsta * (Pv2 - Ov) + Xsta * (Pv2 - Pv1) * Hosei)
            g17.DrawLine(Pens.Black, Rx1, Ry1, Rx2, Ry2)
            ' Undoing the TextBox1 zoom leaves Xsta at its base value for the next chord's first
            ' group.
            Xsta = Xsta / Bairitsu1
1000:       Next i

        ' Releases the sixteen drawing surfaces and the font once all chords are drawn. The
        ' bitmaps keep the lines, but the picture boxes are not told to repaint here.
        g3.Dispose()
        g8.Dispose()
        g13.Dispose()
        g18.Dispose()
        g4.Dispose()
        g9.Dispose()
        g14.Dispose()
        g19.Dispose()
        g1.Dispose()
        g6.Dispose()
        g11.Dispose()
        g16.Dispose()
        g2.Dispose()
        g7.Dispose()
        g12.Dispose()
        g17.Dispose()
        myFont.Dispose()

    End Sub

End Class
