' Writes one text label at a 3-D point onto twelve picture-box images, arranged as three groups of
' four views. The caller passes the point, the label and a view selector. The method takes the
' scale and projection angles from 座標基準 and a mode value from ホーム.Instance.解析設定. It then rotates
' the point by GAMMA about the X axis and projects it with PSI and PSI1. Each group multiplies the
' shared SCALE by its own zoom factor from a text box and divides it back afterwards, and the
' third group first moves the point into a second frame through a matrix built from CBE, SBE and
' SAL.
Option Strict Off
Option Explicit On
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    '文字--------------------------------------------------------------------------
    Public Sub 文字(ByVal XMOJI() As Object)
        ' XMOJI holds, in order, the point's X, Y and Z, the label text and the view selector,
        ' each converted implicitly from Object under Option Strict Off.
        Dim X1 As Single
        Dim Y1 As Single
        Dim Z1 As Single
        Dim XMOJI1 As String
        Dim zuhyou As String
        Dim ijr1 As Graphics
        Dim ijr2 As Graphics
        Dim ijr3 As Graphics
        Dim ijr5 As Graphics
        Dim ijr6 As Graphics
        Dim ijr7 As Graphics
        Dim ijr8 As Graphics
        Dim ijr9 As Graphics
        Dim ijr10 As Graphics
        Dim ijr11 As Graphics
        Dim MojiFont As Font
        Dim pai As Double

        X1 = XMOJI(0)
        Y1 = XMOJI(1)
        Z1 = XMOJI(2)
        zuhyou = XMOJI(3)
        XMOJI1 = XMOJI(4)

        ' Graphics are opened over the images the boxes already hold, so the text is painted into
        ' those bitmaps, and every one of the twelve boxes must have an Image set. PictureBox1–4
        ' serve the first group, 13–16 the second and 5–8 the third; within a group the four
        ' handles are the X–Y, X–Z, Y–Z and projected views in that order.
        Dim pgraphics As Graphics
        pgraphics = Graphics.FromImage(Me.PictureBox1.Image)
        ijr1 = Graphics.FromImage(Me.PictureBox2.Image)
        ijr2 = Graphics.FromImage(Me.PictureBox3.Image)
        ijr3 = Graphics.FromImage(Me.PictureBox4.Image)

        Dim pgraphics1 As Graphics
        pgraphics1 = Graphics.FromImage(Me.PictureBox13.Image)
        ijr5 = Graphics.FromImage(Me.PictureBox14.Image)
        ijr6 = Graphics.FromImage(Me.PictureBox15.Image)
        ijr7 = Graphics.FromImage(Me.PictureBox16.Image)

        ijr8 = Graphics.FromImage(Me.PictureBox5.Image)
        ijr9 = Graphics.FromImage(Me.PictureBox6.Image)
        ijr10 = Graphics.FromImage(Me.PictureBox7.Image)
        ijr11 = Graphics.FromImage(Me.PictureBox8.Image)

        ' A new 8-point font is made on each call and disposed at the end.
        MojiFont = New Font("ＭＳ Ｐゴシック", 8)

        pai = 3.14159265358979

        Dim W As Double()
        W = New Double(60) {}

        W = ホーム.Instance.解析設定()

        ' Only index 5 of the analysis settings is used here: a value of 40 suppresses every label
        ' except the projected view of the first group.
        Dim 図解析図 As Double

        図解析図 = W(5)

        Dim 歯車 As Double()
        歯車 = New Double(60) {}

        歯車 = 設定歯車設定.Instance.歯車設定()

        Dim 歯幅 As Double
        Dim 中心間距離 As Double

        歯幅 = 歯車(11)
        中心間距離 = 歯車(21)

        Dim D As Double()
        D = New Double(60) {}

        D = 座標基準()


        Dim SCALE As Double
        Dim 実寸スケール As Double
        Dim PSI As Double
        Dim PSI1 As Double
        Dim GAMMA As Double
        Dim PAGESIZE As Double
        Dim XOSX1 As Double
        Dim XOSY1 As Double
        Dim YOSX1 As Double
        Dim YOSY1 As Double
        Dim LSIZE As Double
        Dim X01 As Integer
        Dim XS1 As Integer
        Dim Y01 As Integer
        Dim YS1 As Integer
        Dim X02 As Integer
        Dim XS2 As Integer
        Dim Y02 As Integer
        Dim YS2 As Integer

        実寸スケール = D(25)
        ' SCALE is the base drawing scale that all three groups start from; 実寸スケール sets both the
        ' view origins and the small downward text offset.
        SCALE = D(1)

        ' PSI and PSI1 are the projection angles for the fourth view and GAMMA the rotation about
        ' X used by all views, all in radians because Math.Sin and Math.Cos take radians; the
        ' origin values read from D(26) to D(29) are replaced below by 80 times 実寸スケール.
        PSI = D(18)
        PSI1 = D(19)
        GAMMA = D(21)
        XOSX1 = D(26)
        XOSY1 = D(27)
        YOSX1 = D(28)
        YOSY1 = D(29)

        Dim 諸元設計 As Double()
        諸元設計 = New Double(300) {}

        諸元設計 = 設計諸元設計.Instance.諸元設計()

        Dim X0 As Double
        Dim 基本目盛り間隔PN As Double
        Dim 基本目盛り間隔PS As Double
        Dim 基本目盛り間隔PE As Double
        Dim UNIP As Double
        Dim UNIS As Double
        Dim UNIE As Double
        Dim 注文PN As Double
        Dim 注文PS As Double
        Dim 注文ALFA As Double
        Dim 注文BETA As Double
        Dim 正面歯形PSI As Double
        Dim BETA As Double
        Dim ALFAO As Double
        Dim BETAO As Double
        Dim 軸角GAMMA As Double
        Dim TAB22 As Double
        Dim CK As Double
        Dim CE As Double
        Dim CP As Double
        Dim CQ As Double
        Dim RK As Double
        Dim RE As Double
        Dim RB As Double
        Dim RW As Double
        Dim RO As Double
        Dim AREA2 As Double
        Dim A As Double
        Dim B As Double
        Dim U As Double
        Dim R2 As Double
        Dim CBE As Double
        Dim SBE As Double
        Dim SAL As Double
        Dim AAL As Double
        Dim BBE As Double
        Dim CCE As Double
        Dim DDE As Double
        Dim E44 As Double
        Dim E45 As Double
        Dim E46 As Double
        Dim Q3 As Double
        Dim Q4 As Double
        Dim Q5 As Double
        Dim Q6 As Double
        Dim Q7 As Double
        Dim Q8 As Double
        Dim Q9 As Double
        Dim Q10 As Double
        Dim Q11 As Double
        Dim AOUTB As Double
        Dim E77 As Double
        Dim E78 As Double
        Dim E79 As Double
        Dim E80 As Double
        Dim E81 As Double
        Dim E82 As Double
        Dim E83 As Double
        Dim E84 As Double
        Dim E85 As Double
        Dim E86 As Double
        Dim E87 As Double
        Dim E88 As Double
        Dim E89 As Double
        Dim E90 As Double
        Dim E91 As Double
        Dim E92 As Double

        ' The label positions depend only on ALFAO, BETAO, RO, UNIE, CBE, SBE and SAL from this
        ' array; Q3 to Q11 and AOUTB are recomputed in the third group instead of kept as read.
        UNIS = 諸元設計(11)
        X0 = 諸元設計(1)
        正面歯形PSI = 諸元設計(3)
        軸角GAMMA = 諸元設計(4)
        UNIP = 諸元設計(12)
        UNIE = 諸元設計(13)
        CBE = 諸元設計(14)
        SBE = 諸元設計(15)
        SAL = 諸元設計(16)
        ALFAO = 諸元設計(17)
        BETAO = 諸元設計(18)
        RO = 諸元設計(19)
        R2 = 諸元設計(20)
        基本目盛り間隔PN = 諸元設計(2)
        BETA = 諸元設計(31)
        CK = 諸元設計(32)
        CE = 諸元設計(33)
        RK = 諸元設計(34)
        RE = 諸元設計(35)
        RB = 諸元設計(36)
        RW = 諸元設計(37)
        A = 諸元設計(38)
        BBE = 諸元設計(41)
        CCE = 諸元設計(42)
        DDE = 諸元設計(43)
        E44 = 諸元設計(44)
        E45 = 諸元設計(45)
        E46 = 諸元設計(46)
        B = 諸元設計(39)
        AAL = 諸元設計(40)
        AREA2 = 諸元設計(52)
        注文PN = 諸元設計(53)
        注文PS = 諸元設計(54)
        注文ALFA = 諸元設計(55)
        Q3 = 諸元設計(58)
        Q4 = 諸元設計(59)
        Q5 = 諸元設計(60)
        Q6 = 諸元設計(61)
        Q7 = 諸元設計(62)
        Q8 = 諸元設計(63)
        Q9 = 諸元設計(64)
        Q10 = 諸元設計(65)
        Q11 = 諸元設計(66)
        TAB22 = 諸元設計(67)
        CP = 諸元設計(68)
        CQ = 諸元設計(69)
        基本目盛り間隔PE = 諸元設計(73)
        AOUTB = 諸元設計(71)
        基本目盛り間隔PS = 諸元設計(72)
        注文BETA = 諸元設計(56)
        U = 諸元設計(57)
        E77 = 諸元設計(77)
        E78 = 諸元設計(78)
        E79 = 諸元設計(79)
        E80 = 諸元設計(80)
        E81 = 諸元設計(81)
        E82 = 諸元設計(82)
        E83 = 諸元設計(83)
        E84 = 諸元設計(84)
        E85 = 諸元設計(85)
        E86 = 諸元設計(86)
        E87 = 諸元設計(87)
        E88 = 諸元設計(88)
        E89 = 諸元設計(89)
        E90 = 諸元設計(90)
        E91 = 諸元設計(91)
        E92 = 諸元設計(92)


        Dim XC1 As Double
        Dim XC2 As Double
        Dim YC1 As Double
        Dim XA As Double
        Dim YA As Double
        Dim ZA As Double
        Dim XZ As Double
        Dim YZ As Double
        Dim XX As Double
        Dim XS As Double
        Dim ZS As Double
        Dim X0S As Double
        Dim Y0S As Double
        Dim GX1 As Double
        Dim GX2 As Double
        Dim GX3 As Double
        Dim Q1 As Double
        Dim Q2 As Double
        Dim Q12 As Double
        Dim XP As Double
        Dim YP As Double
        Dim ZP As Double

        ' RadioButton1 puts the first group's reference origin at zero and RadioButton2 shifts it
        ' along X by ALFAO; if neither is checked, XC1, XC2 and YC1 keep their default of zero.
        If Me.RadioButton1.Checked = True Then
            XC1 = 0
            XC2 = 0
            YC1 = 0
        End If

        If Me.RadioButton2.Checked = True Then
            XC1 = ALFAO
            XC2 = 0
            YC1 = 0
        End If

        ' The origin goes through the same rotation and projection as the point, so subtracting it
        ' later centres each view on it; with XC2 and YC1 zero, YA and ZA are 0, XZ = XC1·sin PSI
        ' and YZ = XC1·cos PSI·sin PSI1.
        XA = XC1
        YA = XC2 * Math.Cos(GAMMA) - YC1 * Math.Sin(GAMMA)
        ZA = XC2 * Math.Sin(GAMMA) + YC1 * Math.Cos(GAMMA)
        XZ = XA * Math.Sin(PSI) + YA * Math.Cos(PSI)
        YZ = (XA * Math.Cos(PSI) - YA * Math.Sin(PSI)) * Math.Sin(PSI1) + ZA * Math.Cos(PSI1)

        ' Each view's pixel origin sits 80·実寸スケール from the image's top-left corner, so 実寸スケール = 1
        ' gives (80, 80).
        XOSX1 = 80 * 実寸スケール
        XOSY1 = XOSX1
        YOSX1 = 80 * 実寸スケール
        YOSY1 = YOSX1

        ' XS and ZS are the point rotated by GAMMA about X, and X0S, Y0S its projected position;
        ' with GAMMA = 0 and PSI = PSI1 = π/2 this gives X0S = X1 and Y0S = −Y1.
        XX = X1
        XS = Y1 * Math.Cos(GAMMA) - Z1 * Math.Sin(GAMMA)
        ZS = Y1 * Math.Sin(GAMMA) + Z1 * Math.Cos(GAMMA)
        X0S = XX * Math.Sin(PSI) + XS * Math.Cos(PSI)
        Y0S = (XX * Math.Cos(PSI) - XS * Math.Sin(PSI)) * Math.Sin(PSI1) + ZS * Math.Cos(PSI1)


        ' TextBox1's text is the first group's zoom, converted implicitly to Double, so
        ' non-numeric text raises InvalidCastException; it must be non-zero for the division at
        ' the end of the block to give back the base scale.
        GX1 = Instance.TextBox1.Text
        SCALE = GX1 * SCALE
        LSIZE = SCALE / GX1
        PAGESIZE = 50
        LSIZE = LSIZE * UNIS / PAGESIZE

        '歯面両端線の文字の表示
        If 図解析図 = 40 Then
        Else
            ' Selector 0 writes the label in every view of the group, 1, 2 and 3 limit it to the
            ' X–Y, X–Z or Y–Z view, and the projected view is written only for 0.
            If XMOJI1 = 0 Or XMOJI1 = 1 Then
                ' Screen Y is subtracted because image rows grow downward; with 実寸スケール = 1, zoomed
                ' SCALE = 2, XX − XA = 10 and XS − YA = 5, X01 = 80 + 20 = 100 and Y01 = 80 − 10 =
                ' 70, the Double being rounded into the Integer.
                X01 = XOSX1 + SCALE * (XX - XA)
                Y01 = YOSX1 - SCALE * (XS - YA)
                ' The point becomes the label's top-left corner, moved down by one 実寸スケール, so the
                ' example above draws at (100, 71).
                pgraphics.DrawString(zuhyou, MojiFont, Brushes.Black, X01, (Y01 + 実寸スケール))
            End If
            If XMOJI1 = 0 Or XMOJI1 = 2 Then
                X02 = XOSX1 + SCALE * (XX - XA)
                Y02 = YOSY1 - SCALE * (ZS - ZA)
                ijr1.DrawString(zuhyou, MojiFont, Brushes.Black, X02, (Y02 + 実寸スケール))
            End If
            If XMOJI1 = 0 Or XMOJI1 = 3 Then
                XS1 = XOSY1 + SCALE * (XS - YA)
                YS1 = YOSY1 - SCALE * (ZS - ZA)
                ijr2.DrawString(zuhyou, MojiFont, Brushes.Black, XS1, (YS1 + 実寸スケール))
            End If
        End If
        ' This view lies outside the mode-40 test, so it is the only label still drawn when 図解析図
        ' is 40.
        If XMOJI1 = 0 Then
            XS2 = XOSY1 + SCALE * (X0S - XZ)
            YS2 = YOSX1 - SCALE * (Y0S - YZ)
            ijr3.DrawString(zuhyou, MojiFont, Brushes.Black, XS2, (YS2 + 実寸スケール))
        End If
        ' Dividing back restores the base SCALE, so the next group applies its own factor to it
        ' and not to this group's product.
        SCALE = SCALE / GX1


        '歯先円加工図------------------------------------------------------------------
        If 図解析図 = 40 Then
        Else
            ' The second group has its own origin choice, RadioButton4 for zero and RadioButton3
            ' for ALFAO along X; if neither is checked, the XC1 left by the first group stays in
            ' force.
            If Me.RadioButton4.Checked = True Then
                XC1 = 0
                XC2 = 0
                YC1 = 0
            End If

            If Me.RadioButton3.Checked = True Then
                XC1 = ALFAO
                XC2 = 0
                YC1 = 0
            End If

            XA = XC1
            YA = XC2 * Math.Cos(GAMMA) - YC1 * Math.Sin(GAMMA)
            ZA = XC2 * Math.Sin(GAMMA) + YC1 * Math.Cos(GAMMA)
            XZ = XA * Math.Sin(PSI) + YA * Math.Cos(PSI)
            YZ = (XA * Math.Cos(PSI) - YA * Math.Sin(PSI)) * Math.Sin(PSI1) + ZA * Math.Cos(PSI1)

            XOSX1 = 80 * 実寸スケール
            XOSY1 = XOSX1
            YOSX1 = 80 * 実寸スケール
            YOSY1 = YOSX1

            ' TextBox7 gives the second group's zoom, while the rotated and projected point from
            ' the first group is reused unchanged.
            GX2 = Instance.TextBox7.Text
            SCALE = GX2 * SCALE
            LSIZE = SCALE / GX2
            PAGESIZE = 50
            LSIZE = LSIZE * UNIS / PAGESIZE

            '歯面両端線の文字の表示
            If XMOJI1 = 0 Or XMOJI1 = 1 Then
                X01 = XOSX1 + SCALE * (XX - XA)
                Y01 = YOSX1 - SCALE * (XS - YA)
                pgraphics1.DrawString(zuhyou, MojiFont, Brushes.Black, X01, (Y01 + 実寸スケール))
            End If
            If XMOJI1 = 0 Or XMOJI1 = 2 Then
                X02 = XOSX1 + SCALE * (XX - XA)
                Y02 = YOSY1 - SCALE * (ZS - ZA)
                ijr5.DrawString(zuhyou, MojiFont, Brushes.Black, X02, (Y02 + 実寸スケール))
            End If
            If XMOJI1 = 0 Or XMOJI1 = 3 Then
                XS1 = XOSY1 + SCALE * (XS - YA)
                YS1 = YOSY1 - SCALE * (ZS - ZA)
                ijr6.DrawString(zuhyou, MojiFont, Brushes.Black, XS1, (YS1 + 実寸スケール))
            End If
            If XMOJI1 = 0 Then
                XS2 = XOSY1 + SCALE * (X0S - XZ)
                YS2 = YOSX1 - SCALE * (Y0S - YZ)
                ijr7.DrawString(zuhyou, MojiFont, Brushes.Black, XS2, (YS2 + 実寸スケール))
            End If
            SCALE = SCALE / GX2
        End If

        '歯底面コーナー欄
        If 図解析図 = 40 Then
        Else

            ' The third group measures from a zero origin whatever the radio buttons say, so XA,
            ' YA, ZA, XZ and YZ are all 0 here.
            XC1 = 0
            XC2 = 0
            YC1 = 0
            XA = XC1
            YA = XC2 * Math.Cos(GAMMA) - YC1 * Math.Sin(GAMMA)
            ZA = XC2 * Math.Sin(GAMMA) + YC1 * Math.Cos(GAMMA)
            XZ = XA * Math.Sin(PSI) + YA * Math.Cos(PSI)
            YZ = (XA * Math.Cos(PSI) - YA * Math.Sin(PSI)) * Math.Sin(PSI1) + ZA * Math.Cos(PSI1)

            XOSX1 = 80 * 実寸スケール
            XOSY1 = XOSX1
            YOSX1 = 80 * 実寸スケール
            YOSY1 = YOSX1

            ' Q3–Q11 are the rows (Q3, Q4, Q5), (Q6, Q7, Q8) and (Q9, Q10, Q11) of a 3×3 matrix
            ' built from CBE, SBE and SAL; with all three angles zero it is the identity.
            Q3 = Math.Cos(SBE)
            Q4 = Math.Cos(CBE) * Math.Sin(SBE)
            Q5 = -Math.Sin(CBE) * Math.Sin(SBE)
            Q6 = -Math.Sin(SBE) * Math.Cos(SAL)
            Q7 = Math.Cos(CBE) * Math.Cos(SBE) * Math.Cos(SAL) + Math.Sin(CBE) * Math.Sin(SAL)
            Q8 = -Math.Sin(CBE) * Math.Cos(SBE) * Math.Cos(SAL) + Math.Cos(CBE) * Math.Sin(SAL)
            Q9 = Math.Sin(SBE) * Math.Sin(SAL)
            Q10 = -Math.Cos(CBE) * Math.Cos(SBE) * Math.Sin(SAL) + Math.Sin(CBE) * Math.Cos(SAL)
            Q11 = Math.Sin(CBE) * Math.Cos(SBE) * Math.Sin(SAL) + Math.Cos(CBE) * Math.Cos(SAL)

            ' AOUTB is the length of the vector (ALFAO, BETAO, RO − UNIE), so 3, 0 and 4 give 5.
            AOUTB = Math.Sqrt(ALFAO ^ 2 + BETAO ^ 2 + (RO - UNIE) ^ 2)
            ' These offsets make the transform equal to applying the matrix to (X1, Y1, Z1 − UNIE)
            ' and then moving X by −AOUTB; with the identity, UNIE = 2 and AOUTB = 5, the point
            ' (1, 0, 2) maps to (−4, 0, 0).
            Q1 = -(Q5 * UNIE + AOUTB)
            Q2 = -Q8 * UNIE
            Q12 = -Q11 * UNIE

            XP = Q3 * X1 + Q4 * Y1 + Q5 * Z1 + Q1
            YP = Q6 * X1 + Q7 * Y1 + Q8 * Z1 + Q2
            ZP = Q9 * X1 + Q10 * Y1 + Q11 * Z1 + Q12

            ' The moved point then takes the same GAMMA rotation and PSI/PSI1 projection as
            ' before, replacing the first group's XX, XS, ZS, X0S and Y0S.
            XX = XP
            XS = YP * Math.Cos(GAMMA) - ZP * Math.Sin(GAMMA)
            ZS = YP * Math.Sin(GAMMA) + ZP * Math.Cos(GAMMA)
            X0S = XX * Math.Sin(PSI) + XS * Math.Cos(PSI)
            Y0S = (XX * Math.Cos(PSI) - XS * Math.Sin(PSI)) * Math.Sin(PSI1) + ZS * Math.Cos(PSI1)

            ' TextBox3 gives the third group's zoom, applied and divided back out in the same way
            ' as the other two.
            GX3 = Instance.TextBox3.Text
            SCALE = GX3 * SCALE
            LSIZE = SCALE / GX3
            PAGESIZE = 50
            LSIZE = LSIZE * UNIS / PAGESIZE

            '歯先両端線の文字の表示
            If XMOJI1 = 0 Or XMOJI1 = 1 Then
                X01 = XOSX1 + SCALE * (XX - XA)
                Y01 = YOSX1 - SCALE * (XS - YA)
                ijr8.DrawString(zuhyou, MojiFont, Brushes.Black, X01, (Y01 + 実寸スケール))
            End If
            If XMOJI1 = 0 Or XMOJI1 = 2 Then
                X02 = XOSX1 + SCALE * (XX - XA)
                Y02 = YOSY1 - SCALE * (ZS - ZA)
                ijr9.DrawString(zuhyou, MojiFont, Brushes.Black, X02, (Y02 + 実寸スケール))
            End If
            If XMOJI1 = 0 Or XMOJI1 = 3 Then
                XS1 = XOSY1 + SCALE * (XS - YA)
                YS1 = YOSY1 - SCALE * (ZS - ZA)
                ijr10.DrawString(zuhyou, MojiFont, Brushes.Black, XS1, (YS1 + 実寸スケール))
            End If
            If XMOJI1 = 0 Then
                XS2 = XOSY1 + SCALE * (X0S - XZ)
                YS2 = YOSX1 - SCALE * (Y0S - YZ)
                ijr11.DrawString(zuhyou, MojiFont, Brushes.Black, XS2, (YS2 + 実寸スケール))
            End If
            SCALE = SCALE / GX3
        End If
        ' The Graphics for all three groups and the font are released at the end, including those
        ' for groups two and three, which are created even when mode 40 skips their drawing.
        pgraphics.Dispose()
        ijr1.Dispose()
        ijr2.Dispose()
        ijr3.Dispose()

        pgraphics1.Dispose()
        ijr5.Dispose()
        ijr6.Dispose()
        ijr7.Dispose()

        ijr8.Dispose()
        ijr9.Dispose()
        ijr10.Dispose()
        ijr11.Dispose()

        MojiFont.Dispose()
    End Sub
    '----------------------------------------------------------------------
End Class
