' Builds the three-dimensional views shown in PictureBox3 and PictureBox4 of 解析立体, and computes
' point and view values from parameter arrays. 歯面1立体製作 runs two passes. Each pass sets TextBox8 of
' 設定表示設定 to a fixed value and clears both boxes with new bitmaps. It then reads two Shift_JIS
' comma-separated point files chosen by the DetailSettingsForm radio buttons, feeds consecutive
' point pairs to 個別線画 and 個別線画Ｂ, and saves PictureBox4 as an image file. 歯面1立体 loads those saved
' images back without re-reading the point files, so it depends on 歯面1立体製作 having run for the same
' folder selection. 歯面計算 and 座標基準 return their results in fixed slots of Double arrays.
Imports System.IO

Partial Public Class 解析立体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives the progress number that 歯面1立体製作 writes at the end of each pass.
    ''' </summary>
    Friend WithEvents TextBox5 As TextBox

    ''' <summary>
    ''' Derives a point (XA, YA, ZA) and the value XL from entries of XHAMEN1, then writes them into
    ''' the same array and returns it. Because arrays are reference types, the caller's array is
    ''' changed as well. Slots up to 45 are read, so XHAMEN1 needs at least 46 entries or an
    ''' IndexOutOfRangeException is thrown.
    ''' </summary>
    Function 歯面計算(XHAMEN1() As Double) As Double()

        Dim GJ, KK, EE, HHR, HJT, HST, XA1, YA1, XB1, YB1, XC1, YC1, XD1, YD1, XE1, YE1, XF1, YF1, XG1, YG1, XH1, YH1, AL1, DEL, [SET] As Double
        Dim OO, OO1 As Double
        Dim XXA, YYA, XXA2, YYA2, UR, XXB, YYB, XXB2, YYB2, HST2, UR1, XXB3, XXB4, UR2 As Double
        Dim XKAI, YKAI, ZKAI, XB, XA, XL, YL As Double
        Dim ALPHA, rrb, rrc, dd, xk0, yk0, xbo, zk0, RU, YA0, YB, FH0, A2, YL1, ZL1, RH, RF, ZR0, DELTA, HTA, PSI1, YAB, SS, GAMMA, ryk, xk12, d0, RF0, Z0, zl0, PHI4, RL, RS1, XL1, BETA, WD, MS, Pi, XRATA As Double
        Dim XG2, ZA1, YA, ZA As Double

        KK = XHAMEN1(2)
        EE = XHAMEN1(3)
        Dim THETA As Double = XHAMEN1(4)
        ALPHA = XHAMEN1(1)
        rrb = XHAMEN1(5)
        rrc = XHAMEN1(6)
        dd = XHAMEN1(10)
        xk0 = XHAMEN1(11)
        yk0 = XHAMEN1(12)
        xbo = XHAMEN1(7)
        zk0 = XHAMEN1(8)
        RU = XHAMEN1(9)
        YA0 = XHAMEN1(30)
        YB = XHAMEN1(31)
        FH0 = XHAMEN1(32)
        A2 = XHAMEN1(33)
        YL1 = XHAMEN1(34)
        ZL1 = XHAMEN1(35)
        RH = XHAMEN1(22)
        RF = XHAMEN1(23)
        ZR0 = XHAMEN1(13)
        DELTA = XHAMEN1(14)
        HTA = XHAMEN1(16)
        PSI1 = XHAMEN1(17)
        YAB = XHAMEN1(18)
        SS = XHAMEN1(19)
        GAMMA = XHAMEN1(36)
        ryk = XHAMEN1(37)
        xk12 = XHAMEN1(38)
        d0 = XHAMEN1(39)
        RF0 = XHAMEN1(27)
        Z0 = XHAMEN1(28)
        zl0 = XHAMEN1(29)
        PHI4 = XHAMEN1(40)
        RL = XHAMEN1(41)
        RS1 = XHAMEN1(42)
        XL1 = XHAMEN1(43)
        BETA = XHAMEN1(24)
        WD = XHAMEN1(44)
        MS = XHAMEN1(45)

        Dim TEST As Double
        Pi = 3.14159265358979

        XRATA = XHAMEN1(26)

        ' A checked radio button on HomeDetailSettingsForm overrides the mode read from slot 44:
        ' RadioButton7 gives 1, RadioButton6 gives 2 and RadioButton8 gives 4. With none checked,
        ' slot 44 is kept. A mode outside 1 to 4 matches no Case, so slots 25 to 28 receive 0
        ' because the locals keep their default value.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then
            WD = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
            WD = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked Then
            WD = 4
        End If

        Select Case WD
            Case 1, 2, 3

                ' Modes 1 to 3 share one formula. The point (XG1, YG1) = (0, KK) is rotated by
                ' HTA, then shifted by (dd − ZR0·sin DELTA)/cos DELTA in X and by yk0 in Z.
                ' Example: KK = 2, HTA = 0, dd = 10, ZR0 = 0 and yk0 = 1 give XA1 = 10 and ZA1 =
                ' 3.
                THETA = 0
                XG1 = 0
                YG1 = KK
                XA1 = -XG1 * Math.Cos(HTA) - YG1 * Math.Sin(HTA) + (dd - ZR0 * Math.Sin(DELTA)) / Math.Cos(DELTA)
                YA1 = 0
                ZA1 = -XG1 * Math.Sin(HTA) + YG1 * Math.Cos(HTA) + yk0
                ' A BETA of exactly 0 from slot 24 means EE from slot 3 is used instead. Since
                ' THETA is forced to 0, XG2 then equals ZR0·(DELTA − EE).
                If BETA = 0 Then
                    BETA = EE
                Else
                    BETA = BETA
                End If
                ' XG2 is added along X before the rotation by EE in the XY plane. With EE = 0 this
                ' gives XA = XA1 + XG2 and YA = ZR0, while ZA stays equal to ZA1.
                XG2 = ZR0 * (THETA + DELTA - BETA)
                XA = (XA1 + XG2) * Math.Cos(EE) + ZR0 * Math.Sin(EE)
                YA = -(XA1 + XG2) * Math.Sin(EE) + ZR0 * Math.Cos(EE)
                ZA = ZA1
                XL = XA1 + XG2
                XXA = XL

            ' Mode 4 moves the offset to Z instead: XG2 is divided by tan(HTA) and added to ZA,
            ' and the EE rotation uses XA1 alone. With HTA = 0 the tangent is 0, and Double
            ' division then yields an infinity or NaN rather than an exception.
            Case 4
                THETA = 0
                XG1 = 0
                YG1 = KK
                XA1 = -XG1 * Math.Cos(HTA) - YG1 * Math.Sin(HTA) + (dd - ZR0 * Math.Sin(DELTA)) / Math.Cos(DELTA)
                YA1 = 0
                ZA1 = -XG1 * Math.Sin(HTA) + YG1 * Math.Cos(HTA) + yk0
                XG2 = ZR0 * (THETA + DELTA - EE) / Math.Tan(HTA)
                XA = XA1 * Math.Cos(EE) + ZR0 * Math.Sin(EE)
                YA = -XA1 * Math.Sin(EE) + ZR0 * Math.Cos(EE)
                ZA = ZA1 + XG2
                XL = XA1
                XXA = XL
                ' When MS from slot 45 is 5, the same values are recomputed but the rotation uses
                ' DELTA instead of EE. Only XA and YA differ from the mode-4 result just above.
                If MS = 5 Then
                    XA1 = -XG1 * Math.Cos(HTA) - YG1 * Math.Sin(HTA) + (dd - ZR0 * Math.Sin(DELTA)) / Math.Cos(DELTA)
                    YA1 = 0
                    ZA1 = -XG1 * Math.Sin(HTA) + YG1 * Math.Cos(HTA) + yk0
                    XG2 = ZR0 * (THETA + DELTA - EE) / Math.Tan(HTA)
                    XA = XA1 * Math.Cos(DELTA) + ZR0 * Math.Sin(DELTA)
                    YA = -XA1 * Math.Sin(DELTA) + ZR0 * Math.Cos(DELTA)
                    ZA = ZA1 + XG2
                    XL = XA1
                    XXA = XL
                End If
        End Select

        ' Results go into slots 26, 27 and 28, which were read earlier as XRATA, RF0 and Z0, so
        ' those reads saw the caller's incoming values. XL and XXA hold the same value, and only
        ' XL is stored.
        XHAMEN1(25) = XA
        XHAMEN1(26) = YA
        XHAMEN1(27) = ZA

        XHAMEN1(28) = XL

        Return XHAMEN1

    End Function

    ''' <summary>
    ''' Makes two passes, n = 1 and n = 2, each drawing one pair of point files and saving the
    ''' PictureBox4 image. The text in 設定表示設定 TextBox8 is replaced during each pass and put back at
    ''' the end of it.
    ''' </summary>
    Sub 歯面1立体製作()
        Dim R() As Double
        Dim SE, RI, SNI, SETR, RF, ZR0, JD, W, FI, AL, DELTA, XRATA, YAB, SS, ZK0, ZKS, RA, GEN, WD, RH, AL2, ZR1, CM, QQ, DELO As Double
        Dim ZLS, YA, YB, XK0, YK0, FH0, A2, YL1, ZL1, ZN0, JR, JT, BETA, RSO, E1, GAMMA, PHI4, RL, RS1, XL1, ZL0, RT0, RI0, X6, Y6, Z6 As Double
        Dim MS, RF0, Z0, ROI, THETA As Double
        Dim Pi, HTA, PSI1, ryk, xk12, d0 As Double
        Dim CAM, SETI, ha, hp, hA0, hB0, hC0, hD0, RU, hef, hff, X8, Y8, Z8, RAA, RBB, BH, RSN, RCC, RFF, CCC As Double
        Dim RB As Double
        Dim RAS(), RBS(), RCS() As Double
        Dim RAAS(), RBBS(), RCCS() As Double
        Dim XG1, YG1, XG2, YG2, R1, R2, R3, XA, ZA As Double
        Dim R4 As Double
        Dim XA1, ZA1, ZL2, YA1, YK1Y, ZK1Y As String
        ' The 301-entry allocation is replaced below by the array that 諸元設計 returns.
        Dim XHAMEN1(300) As Double
        Dim XE() As Double
        Dim XN0, XN1, XK1, XK2, YJ1, ZJ1, JA, JB, MSA3, ZG1, XL, YL, ZL, NU0 As Double
        Dim YK1, XA11, YA11, ZL11 As Double
        Dim XK1B, YK1B, ZL21B, XA11B, YA11B, ZL11B As Double
        Dim rmtx, rmty, rmtz, rtmt, RTMX, tmtt As Double

        Dim SI, dall As Double
        Dim AMN, SB, SB0, BN, BJ As Double
        Dim XJ(), YJ(), ZJ() As Double
        Dim DUMMY As Double
        Dim XN(), YN(), ZN() As Double
        Dim XM(), YM(), ZM() As Double
        Dim XMT3(), YMT3(), ZMT3() As Double

        Dim XA2, YA2, ZA2 As Double

        Dim TH5, YK2, RK2, XB, ZM0, BETAO, FA, SDE, XK5, YK5, ZK5, BE0, Z2, MS0, X50, Y50, Z50, RT1, TH6, DH6, RD6, CA6, X52, Y52, Z52, TH2, DH2, RD2, CA2, E2000, E20, E2, NU3, X53, Y53, Z53 As Double
        Dim XW, JS(), YJS(), ZJS() As Double
        Dim MS2, CER(), NER(), RGD2, ZG2, ZL1B, RTH, CA1H, TH0, DHO, ZG, TAN1, TAN2, XM5, R50, X34, Y34, GAL5 As Double
        Dim RL0, RS0, RTC, RTN, TH1, DH1, RD1, CA1, NU1, XA0 As Double
        Dim XB2, YB2, ZB2, XB3, XB4, YB4, ROB, THERA, ROB1, LL, RB2, THEROB, TH4, THETA0, ROB2, X62, Y62, R6, TH3 As Double
        Dim Z41, ROB3, MSB3 As Double
        Dim XF, RF1, ZK1YA, RL1, Z41A, XP, YP, ZP, XP1, YP1, ZP1, NU2 As Double

        Dim XF1, RF2, ZK2Y, RL2, XCER(), YCNR(), ZCER() As Double
        Dim XF3, XF4, RF3, CCA, THETA1 As Double
        Dim BH2, bh3 As Double
        Dim RA1, RAA1, RAAA, BSG(), XB1 As Double

        Dim TH, RW As Double
        Dim XLK, YLK, ZLK As Double

        Dim THEROB2 As Double
        Dim RC As Double
        Dim RFT, ZK1YT, RK1T As Double
        Dim RD As Double

        Dim MS4, ERD, ERR As Double
        Dim xhan, xhan1 As Double
        Dim str As String
        Dim head As String
        Dim dataline As String
        Dim S_JIS As System.Text.Encoding
        Dim MS5 As Double
        Dim ZK0M, WN, ZL21, ZL1TH, DEL, KK, CL As Double
        Dim XLK3, YLK3 As Double
        Dim THERA4 As Double
        Dim kr, kr1 As Double
        Dim bMap As Bitmap
        Dim bMap1 As Bitmap
        Dim strdc As String
        Dim table1 As New 設定表示設定
        Dim jiaku1 As New 設計諸元設計
        Dim i, j, k, n, m, jj, N1, N2, N3, NN1, NN2, NN3, MSG, Z As Integer

        Dim XHAMEN2() As Double

        Dim N21 As Double
        Dim path As String
        Dim WW As Double
        Dim jj1, jj2 As Integer

        Dim LP As Double
        Dim R_r1, R_th1, R_z1, R_th, ss2 As Double
        Dim THETA00 As Double
        Dim FAI, FAI0 As Double
        Dim XK, YK, ZK, XK01, YK01, ZK01, R0 As Double
        Dim HM(), XHENM1(), xm1(), ym1(), zm1(), xhens() As Double
        Dim zk21 As Double
        Dim XN11, YN11, ZN11, USO5 As Double
        Dim XN12, YN12, ZN12 As Double
        Dim THETA1B As Double
        Dim MM, PP As Integer
        Dim jj3 As Integer

        Dim XLK1, YLK1, ZLK1, RK, R1B, XLK12, ALK2, XL7, YL7, ZL7, THEROB1, XLK13, YLK13, ZLK13 As Double
        Dim THETA5, XN13, XN14, YN14, ZN14 As Double

        Dim XN31, YN31, YN32, YA0, ZA0, X4, Y4, Z4 As Double

        Dim MSA5 As Double
        Dim R3X, R3Y, R3Z As Double
        Dim XA5, XA6, YA6, ZA6, X7, Y7, Z7, X9, Y9, Z9, NU4 As Double
        Dim X_P, Y_P, Z_P As Double

        Dim XN01, XN1001, XK101, YJ101, ZJ101, YJ21, ZJ21 As Double

        Dim XLK2, YLK2, ZLK2, XB_10, XN0_0, XN12_0, XM04 As Double
        Dim XNS() As Double
        Dim XLK0 As Double
        Dim XCIMA() As Double
        Dim XA_0, YA_0, ZA_0 As Double
        Dim MSG_Da As Double
        Dim xl_pin6, y_pin6, z_pin6 As Double
        Dim rmtx4, rmty4, rmtz4, rtmt4, tmtt4, tmtn4 As Double
        Dim C3, hle, tmtn3 As Double
        Dim XL8, YL8, ZL8 As Double
        Dim USO5_na, ZJ22 As Double
        Dim xl8_na, yl8_na, zl8_na As Double
        Dim GAL5_na As Double

        Dim XL10 As Double

        Dim RG As Double

        Dim XL_Pin13, ZL_Pin13 As Double
        Dim XL_Pin24, ZL_Pin24 As Double
        Dim YL10 As Double
        Dim XL_pin14, y_pin14, z_pin14, XL_pin44, y_pin44, z_pin44 As Double
        Dim NU21 As Double
        Dim XJ011, XJ012, XJ021, XJ022, YJ011, YJ012, YJ021, YJ022, ZJ011, ZJ012, ZJ021, ZJ022 As Double
        Dim L1 As Double

        Dim XM4, YM4, JD1 As Double
        Dim CNU4 As Double
        Dim XLK24 As Double
        Dim ZLK41, ZLK42 As Double

        Dim XE4, YE4, ZE4, X2, Y2, Z41B, Z62, XK3, YK3, ZK3, XK13 As Double
        Dim RSU, RII, RIS, RSO0, RS14, RSN14, RTTU, XA4B, Z5B As Double
        Dim strtnn As String

        Pi = 3.14159265358979
        ' The design array returned by 諸元設計 must have at least 53 entries, since slot 52 is the
        ' highest one read.
        XHAMEN1 = 設計諸元設計.Instance.諸元設計()
        XK0 = XHAMEN1(11)
        AL = XHAMEN1(1)
        E1 = XHAMEN1(3)
        THETA = XHAMEN1(4)
        YK0 = XHAMEN1(12)
        ZR0 = XHAMEN1(13)
        DELTA = XHAMEN1(14)
        ZKS = XHAMEN1(15)
        HTA = XHAMEN1(16)
        PSI1 = XHAMEN1(17)
        YAB = XHAMEN1(18)
        SS = XHAMEN1(19)
        RT0 = XHAMEN1(20)
        KK = XHAMEN1(2)
        YB = XHAMEN1(31)
        FH0 = XHAMEN1(32)
        A2 = XHAMEN1(33)
        YL1 = XHAMEN1(34)
        ZL1 = XHAMEN1(35)
        GAMMA = XHAMEN1(36)
        ryk = XHAMEN1(37)
        xk12 = XHAMEN1(38)
        RL = XHAMEN1(41)
        RS1 = XHAMEN1(42)
        XL1 = XHAMEN1(43)
        WD = XHAMEN1(44)
        MS = XHAMEN1(45)
        RSO = XHAMEN1(46)
        d0 = XHAMEN1(39)
        PHI4 = XHAMEN1(40)
        ROI = XHAMEN1(52)
        ' TextBox8 text is converted to a number implicitly, so non-numeric text throws here. The
        ' value, in degrees, is kept in radians in SI so the box can be restored after each pass.
        SETR = 設定表示設定.Instance.TextBox8.Text
        SE = Pi * SETR / 180
        SI = SE

        ' Each pass opens its own file pair, draws, saves one image and restores TextBox8; pass 1
        ' uses the 原歯面１ files and pass 2 the 原歯面２ files.
        For n = 1 To 2
            Dim strFile As String
            Dim strFile2 As String

            ' Each pass writes its own value into TextBox8 before drawing, 60 for the first pass
            ' and 56 for the second. Code that reads that box while the pass runs therefore sees
            ' this value rather than the user's setting.
            If n = 1 Then
                JD = 60
                設定表示設定.Instance.TextBox8.Text = JD
            End If
            If n = 2 Then
                JD = 56
                設定表示設定.Instance.TextBox8.Text = JD
            End If

            ' RadioButton16, 10, 9, 8 and 7 select the folders データ１ to データ５. The plain file and
            ' the Ｂ file always come from the same folder. With no button checked, both paths stay
            ' Nothing and the StreamReader constructor throws.
            If n = 1 Then

                If DetailSettingsForm.Instance.RadioButton16.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面１データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton10.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面１データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton9.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面１データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton8.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面１データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton7.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面１データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton16.Checked = True Then

                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面１データＢ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton10.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面１データＢ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton9.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面１データＢ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton8.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面１データＢ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton7.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面１データＢ.txt"
                End If
            End If


            If n = 2 Then

                If DetailSettingsForm.Instance.RadioButton16.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面２データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton10.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面２データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton9.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面２データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton8.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面２データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton7.Checked = True Then
                    strFile = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面２データ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton16.Checked = True Then

                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面２データＢ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton10.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面２データＢ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton9.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面２データＢ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton8.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面２データＢ.txt"

                End If
                If DetailSettingsForm.Instance.RadioButton7.Checked = True Then
                    strFile2 = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面２データＢ.txt"
                End If

            End If
            ' Both files are decoded as Shift_JIS. GetEncoding resolves that name on .NET
            ' Framework, whereas newer .NET runtimes need the code-pages encoding provider
            ' registered first.
            S_JIS = System.Text.Encoding.GetEncoding("Shift_JIS")

            ' Fresh bitmaps sized to each picture box replace the previous images, so each pass
            ' starts from empty images. 座標コントロール then runs before any point is drawn.
            bMap = New Bitmap(解析立体.Instance.PictureBox3.Width, 解析立体.Instance.PictureBox3.Height)
            解析立体.Instance.PictureBox3.Image = bMap
            bMap1 = New Bitmap(解析立体.Instance.PictureBox4.Width, 解析立体.Instance.PictureBox4.Height)
            解析立体.Instance.PictureBox4.Image = bMap1
            解析立体.Instance.座標コントロール()

            Dim swa As New StreamReader(strFile, S_JIS)
            Dim swb As New StreamReader(strFile2, S_JIS)

            ' Reads the plain file line by line until its end or a record whose control code is 9.
            While swa.Peek() > -1
                Dim strbuf = swa.ReadLine()

                Dim strs() As String
                Dim str1, str2, str3, str4, str5, str6, str7, str8 As String
                Dim str9, str10, str11, str12, str13, str14, str15, str16 As String
                Dim str110, str111, str112, str113, str114, str115, str116, str117 As String
                Dim str17, str18, str19, str20, str21, str22, str23, str24, str25, str26, str27, str28, str29, str30, str31 As String
                Dim str32, str33, str34, str35, str36, str37, str38, str39, str40, str41, str42, str43, str44, str45, str46 As String

                ' Each record needs at least 50 comma-separated fields, because index 49 is read;
                ' a shorter line throws IndexOutOfRangeException.
                strs = Split(strbuf, ",")
                str2 = strs(1)
                str1 = strs(0)
                str3 = strs(2)
                str4 = strs(3)
                str5 = strs(4)
                str6 = strs(5)
                str7 = strs(6)
                str8 = strs(7)
                str9 = strs(8)
                str10 = strs(9)
                str11 = strs(10)
                str12 = strs(11)
                str13 = strs(12)

                str14 = strs(13)
                str15 = strs(14)
                str16 = strs(15)
                str110 = strs(16)
                str111 = strs(17)
                str112 = strs(18)
                ' Empty fields 13 to 18 become 0 so the implicit string-to-number conversions
                ' below do not fail on them. Fields 8, 10 and 12 get no such default and must
                ' already be numeric.
                If str14 = "" Then
                    str14 = 0
                End If
                If str15 = "" Then
                    str15 = 0
                End If
                If str16 = "" Then
                    str16 = 0
                End If
                If str110 = "" Then
                    str110 = 0
                End If
                If str111 = "" Then
                    str111 = 0
                End If
                If str112 = "" Then
                    str112 = 0
                End If
                str17 = strs(19)
                str18 = strs(20)
                str19 = strs(21)
                str20 = strs(22)
                str21 = strs(23)
                str22 = strs(24)
                str23 = strs(25)

                str24 = strs(26)
                str25 = strs(27)
                str26 = strs(28)
                str27 = strs(29)
                str28 = strs(30)
                str29 = strs(31)
                str30 = strs(32)
                str31 = strs(33)
                str117 = strs(34)
                str32 = strs(35)
                str33 = strs(36)
                str34 = strs(37)
                str35 = strs(38)
                str36 = strs(39)
                str37 = strs(40)
                str38 = strs(41)
                str39 = strs(42)
                str40 = strs(43)
                str41 = strs(44)
                str42 = strs(45)
                str43 = strs(46)
                str44 = strs(47)
                str45 = strs(48)
                str46 = strs(49)

                ' Field 2 steers the loop: 0 starts a new run by resetting ZLS, 9 stops reading
                ' the file, and any other value is a point that is joined to the previous point of
                ' the run.
                If str3 = 0 Then
                    ZLS = 0
                ElseIf str3 = 9 Then
                    Exit While

                Else

                    ZLS = ZLS + 1

                    R4 = 1

                    ' R2 is saved in R3, set to 0 for the rotations and restored afterwards. The
                    ' rotation is therefore the identity (cos 0 = 1, sin 0 = 0), giving XA1 =
                    ' field 8, ZA1 = field 10, ZL2 = field 12, YA1 = field 14, YK1Y = field 16 and
                    ' ZK1Y = field 18.
                    R3 = R2
                    R2 = 0

                    ' XA1, ZA1, ZL2, YA1, YK1Y and ZK1Y are String variables. Each computed Double
                    ' is turned into text here and converted back to Double when stored in XHENM1.
                    XA1 = str9 * Math.Cos(R2) + str11 * Math.Sin(R2)
                    ZA1 = -str9 * Math.Sin(R2) + str11 * Math.Cos(R2)
                    ZL2 = str13

                    YA1 = str15 * Math.Cos(R2) + str110 * Math.Sin(R2)
                    YK1Y = -str15 * Math.Sin(R2) + str110 * Math.Cos(R2)
                    ZK1Y = str112

                    R2 = R3
                    ' On the first point of a run, the previous point is set to the current one.
                    ' The first call therefore draws a zero-length segment, and later calls join
                    ' each point to the one before it.
                    If ZLS = 1 Then
                        XK1 = XA1
                        YK1 = ZA1
                        ZL21 = ZL2


                        XA11 = YA1
                        YA11 = YK1Y
                        ZL11 = ZK1Y

                    End If

                    ' A new 46-element array is made for every point. Slots 0–2 and 10–12 carry
                    ' the current point's two coordinate triples, slots 3–5 and 13–15 the previous
                    ' ones, and slots 7 and 8 are both 1.
                    ReDim XHENM1(45)


                    XHENM1(0) = XA1
                    XHENM1(1) = ZA1
                    XHENM1(2) = ZL2


                    XHENM1(3) = XK1
                    XHENM1(4) = YK1
                    XHENM1(5) = ZL21

                    XHENM1(10) = YA1
                    XHENM1(11) = YK1Y
                    XHENM1(12) = ZK1Y

                    XHENM1(13) = XA11
                    XHENM1(14) = YA11
                    XHENM1(15) = ZL11

                    XHENM1(7) = R4
                    XHENM1(8) = 1
                    解析立体.Instance.個別線画(XHENM1)

                    ' The current point becomes the previous point for the next record. This must
                    ' come after the 個別線画 call so that the segment just drawn used the old values.
                    XK1 = XA1
                    YK1 = ZA1
                    ZL21 = ZL2


                    XA11 = YA1
                    YA11 = YK1Y
                    ZL11 = ZK1Y

                    解析立体.Instance.PictureBox3.Refresh()
                    解析立体.Instance.PictureBox4.Refresh()
                End If

            End While


            swa.Close()


            ' ZLS is shared with the loop above and is cleared only by a 0 record, so the Ｂ file
            ' needs a 0 record before its first point. Otherwise its first segment starts from
            ' XK1B, YK1B and ZL21B, which hold zeros on pass 1 and the last Ｂ point from pass 1 on
            ' pass 2.
            While swb.Peek() > -1
                Dim strbuf1 = swb.ReadLine()

                Dim strs1() As String
                Dim str11, str12, str13, str14, str15, str16, str17, str18 As String
                Dim str19, str20, str21, str22, str23, str24, str25, str26 As String
                Dim str1101, str1102, str1103, str1104, str1105, str1106, str1107, str1108 As String
                Dim str27, str28, str29, str30, str31, str32, str33, str34, str35, str36, str37, str38, str39 As String
                Dim str40, str41, str42, str43, str44, str45, str46, str47, str48, str49, str50, str51, str1117 As String

                ' Same record layout as the plain file with the variable names shifted. Field 2 is
                ' the control code, fields 8, 10, 12, 14, 16 and 18 give the point, and at least
                ' 50 fields are again required.
                strs1 = Split(strbuf1, ",")
                str12 = strs1(1)
                str11 = strs1(0)
                str13 = strs1(2)
                str14 = strs1(3)
                str15 = strs1(4)
                str16 = strs1(5)
                str17 = strs1(6)

                str18 = strs1(7)
                str19 = strs1(8)
                str20 = strs1(9)
                str21 = strs1(10)
                str22 = strs1(11)
                str23 = strs1(12)

                str24 = strs1(13)
                str25 = strs1(14)
                str26 = strs1(15)
                str1101 = strs1(16)
                str1102 = strs1(17)
                str1103 = strs1(18)
                If str24 = "" Then
                    str24 = 0
                End If
                If str25 = "" Then
                    str25 = 0
                End If
                If str26 = "" Then
                    str26 = 0
                End If
                If str1101 = "" Then
                    str1101 = 0
                End If
                If str1102 = "" Then
                    str1102 = 0
                End If
                If str1103 = "" Then
                    str1103 = 0
                End If
                str1104 = strs1(19)
                str1105 = strs1(20)
                str1106 = strs1(21)
                str1107 = strs1(22)
                str1108 = strs1(23)
                str27 = strs1(24)
                str28 = strs1(25)

                str29 = strs1(26)
                str30 = strs1(27)
                str31 = strs1(28)
                str32 = strs1(29)
                str33 = strs1(30)
                str34 = strs1(31)
                str35 = strs1(32)
                str36 = strs1(33)
                str1117 = strs1(34)
                str37 = strs1(35)
                str38 = strs1(36)
                str39 = strs1(37)
                str40 = strs1(38)
                str41 = strs1(39)
                str42 = strs1(40)
                str43 = strs1(41)
                str44 = strs1(42)
                str45 = strs1(43)
                str46 = strs1(44)
                str47 = strs1(45)
                str48 = strs1(46)
                str49 = strs1(47)
                str50 = strs1(48)
                str51 = strs1(49)


                If str13 = 0 Then
                    ZLS = 0
                ElseIf str13 = 9 Then
                    Exit While

                Else

                    ZLS = ZLS + 1

                    R4 = 1

                    R3 = R2
                    R2 = 0

                    XA1 = str19 * Math.Cos(R2) + str21 * Math.Sin(R2)
                    ZA1 = -str19 * Math.Sin(R2) + str21 * Math.Cos(R2)
                    ZL2 = str23

                    YA1 = str25 * Math.Cos(R2) + str1101 * Math.Sin(R2)
                    YK1Y = -str25 * Math.Sin(R2) + str1101 * Math.Cos(R2)
                    ZK1Y = str1103

                    R2 = R3
                    If ZLS = 1 Then
                        XK1B = XA1
                        YK1B = ZA1
                        ZL21B = ZL2


                        XA11B = YA1
                        YA11B = YK1Y
                        ZL11B = ZK1Y

                    End If
                    ' Uses the same slot layout as XHENM1, but the segment goes to 個別線画Ｂ of 解析立体Ｂ.
                    ' The previous point is kept in the separate B variables, so the two drawings
                    ' never share endpoints.
                    Dim XHENM2(45) As Double

                    XHENM2(0) = XA1
                    XHENM2(1) = ZA1
                    XHENM2(2) = ZL2

                    XHENM2(3) = XK1B
                    XHENM2(4) = YK1B
                    XHENM2(5) = ZL21B

                    XHENM2(10) = YA1
                    XHENM2(11) = YK1Y
                    XHENM2(12) = ZK1Y

                    XHENM2(13) = XA11B
                    XHENM2(14) = YA11B
                    XHENM2(15) = ZL11B

                    XHENM2(7) = R4
                    XHENM2(8) = 1
                    解析立体Ｂ.個別線画Ｂ(XHENM2)

                    XK1B = XA1
                    YK1B = ZA1
                    ZL21B = ZL2


                    XA11B = YA1
                    YA11B = YK1Y
                    ZL11B = ZK1Y

                    解析立体.Instance.PictureBox3.Refresh()
                    解析立体.Instance.PictureBox4.Refresh()
                End If


            End While


            swb.Close()
            解析立体.Instance.PictureBox3.Refresh()
            解析立体.Instance.PictureBox4.Refresh()

            Dim strFile3 As String
            Dim strFile4 As String

            ' Output paths use the same folder selection as the input files. The names end in
            ' .bmp, but the Save calls below write PNG data, which Image.FromFile in 歯面1立体
            ' recognises by content rather than by extension.
            If DetailSettingsForm.Instance.RadioButton16.Checked = True Then


                strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ１/立体データ３.bmp"
                strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ１/立体データ４.bmp"
            End If

            If DetailSettingsForm.Instance.RadioButton10.Checked = True Then
                strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ２/立体データ３.bmp"
                strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ２/立体データ４.bmp"
            End If

            If DetailSettingsForm.Instance.RadioButton9.Checked = True Then
                strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ３/立体データ３.bmp"
                strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ３/立体データ４.bmp"
            End If

            If DetailSettingsForm.Instance.RadioButton8.Checked = True Then
                strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ４/立体データ３.bmp"
                strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ４/立体データ４.bmp"
            End If

            If DetailSettingsForm.Instance.RadioButton7.Checked = True Then
                strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ５/立体データ３.bmp"
                strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ５/立体データ４.bmp"
            End If

            ' Only PictureBox4 is saved: pass 1 goes to 立体データ３ and pass 2 to 立体データ４, each
            ' overwriting any earlier file with that name.
            If n = 1 Then

                解析立体.Instance.PictureBox4.Image.Save(strFile3,
                System.Drawing.Imaging.ImageFormat.Png)
            End If

            If n = 2 Then

                解析立体.Instance.PictureBox4.Image.Save(strFile4,
                System.Drawing.Imaging.ImageFormat.Png)

            End If
            ' Progress shown in TextBox5 is 25·1 + 50 = 75 after pass 1 and 25·2 + 50 = 100 after
            ' pass 2. The number reaches the text box as text through strtnn.
            strtnn = 25 * n + 50

            解析立体.Instance.TextBox5.Text = strtnn
            解析立体.Instance.Refresh()

            ' SI still holds the radians taken from TextBox8 before the loop, so converting back
            ' gives the user's setting in degrees. After the round trip through radians, the last
            ' digits can differ from the original text.
            SE = SI
            SETR = SE * 180 / Pi
            設定表示設定.Instance.TextBox8.Text = SETR


        Next n
    End Sub

    ''' <summary>
    ''' Loads the two saved images for the folder selected on DetailSettingsForm. 立体データ３, saved from
    ''' PictureBox4 on pass 1, goes into PictureBox3, and 立体データ４ from pass 2 goes into PictureBox4.
    ''' Image.FromFile throws if a file is absent, or if no button is checked and the path is
    ''' Nothing.
    ''' </summary>
    Sub 歯面1立体()

        Dim strFile3 As String
        Dim strFile4 As String

        ' The path pairs follow the same radio-button-to-folder mapping that 歯面1立体製作 uses when
        ' saving.
        If DetailSettingsForm.Instance.RadioButton16.Checked = True Then
            strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ１/立体データ３.bmp"
            strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ１/立体データ４.bmp"
        End If

        If DetailSettingsForm.Instance.RadioButton10.Checked = True Then
            strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ２/立体データ３.bmp"
            strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ２/立体データ４.bmp"
        End If

        If DetailSettingsForm.Instance.RadioButton9.Checked = True Then
            strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ３/立体データ３.bmp"
            strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ３/立体データ４.bmp"
        End If

        If DetailSettingsForm.Instance.RadioButton8.Checked = True Then
            strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ４/立体データ３.bmp"
            strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ４/立体データ４.bmp"
        End If

        If DetailSettingsForm.Instance.RadioButton7.Checked = True Then
            strFile3 = GetExeAppPath() & "/User/歯面立体データ/データ５/立体データ３.bmp"
            strFile4 = GetExeAppPath() & "/User/歯面立体データ/データ５/立体データ４.bmp"
        End If
        ' The boxes get copies and the loaded images are disposed, since Image.FromFile keeps the
        ' file open for as long as the image exists and 歯面1立体製作 saves into the same files.
        Dim imgl As System.Drawing.Image = Image.FromFile(strFile3)
        解析立体.Instance.PictureBox3.Image = New Bitmap(imgl)
        imgl.Dispose()

        Dim img2 As System.Drawing.Image = Image.FromFile(strFile4)
        解析立体.Instance.PictureBox4.Image = New Bitmap(img2)
        img2.Dispose()

    End Sub

    ''' <summary>
    ''' Builds a 61-element array of view values. Fixed distances are scaled by SK = 1.5, angles
    ''' come from 設定表示設定 text boxes, and DS comes from 設計基本諸元設計 TextBox4. Every slot not assigned
    ''' here stays 0.
    ''' </summary>
    Function 座標基準() As Double()

        Dim PI As Double
        Dim BETA, BETAO, RS, RS1, PSI1, RS2, A1, SLB, AL0, RF, RF0 As Double
        Dim SF, SF1, AMX1, RA, RA1, RB, RB1, RX1, RY2 As Double
        Dim A, B, C, dall As Double
        Dim GJ, GS, DS, TETD, DTH, VN, HJT, CA1 As Double
        Dim THETA, THERA, MS As Double
        Dim S, RI, RI0, RII, RA0, SNS, NDY, AS6, GE As Double
        Dim GEN, WD, E0, E, CAM As Double
        Dim DH0, DS0, DHB, DLB As Double
        Dim NK, SK As Double
        Dim XHAMEN(60) As Double
        Dim RAS(), RBS(), RCS() As Double
        Dim RAAS(), RBBS(), RCCS() As Double

        PI = 3.14159265358979

        WD = 1.5
        NK = 1
        SK = WD * NK

        BETA = 50
        ' E has not been assigned yet, so BETAO keeps 0 and E is set back to 0 after DS is
        ' computed. The TextBox4 value therefore affects DS only.
        BETAO = E

        E = 設計基本諸元設計.TextBox4.Text
        ' DS = SK·BETA/E = 1.5·50/E = 75/E; for example, E = 25 gives DS = 3. A text of 0 gives an
        ' infinite DS rather than an exception, whereas non-numeric text throws on conversion.
        DS = SK * BETA / E
        E = BETAO

        TETD = 設定表示設定.Instance.TextBox8.Text
        GE = 設定表示設定.Instance.TextBox13.Text
        ' TextBox8 and TextBox13 hold degrees. THETA is converted directly and THERA with its sign
        ' flipped, so 30 in TextBox13 gives about −0.5236.
        THETA = PI * TETD / 180
        THERA = -PI * GE / 180
        GS = 設定表示設定.TextBox9.Text
        ' CA1 scales TextBox9 by 1.57079 per 90, slightly below an exact degree-to-radian factor;
        ' an input of 90 gives 1.57079.
        CA1 = 1.57079 * GS / 90

        ' With SK = 1.5 the four distances are DH0 = 120, DS0 = 240, DHB = 120 and DLB = 240.
        DH0 = 80 * SK
        DS0 = DH0 + 80 * SK
        DHB = 80 * SK
        DLB = DHB + 80 * SK

        ' Values are placed by index: slot 25 receives WD (1.5), slot 1 DS, slots 18, 19 and 21
        ' the angles, and slots 26 to 29 the distances.
        XHAMEN(25) = WD
        XHAMEN(1) = DS
        XHAMEN(18) = THETA
        XHAMEN(19) = THERA
        XHAMEN(21) = CA1
        XHAMEN(26) = DH0
        XHAMEN(27) = DS0
        XHAMEN(28) = DHB
        XHAMEN(29) = DLB

        座標基準 = XHAMEN

    End Function

    ''' <summary>
    ''' Shows 解析立体, runs DrawCoordinateAxes and then 基準点. 歯面1立体製作 calls this once per pass, right
    ''' after the picture boxes get their new bitmaps.
    ''' </summary>
    Sub 座標コントロール()
        解析立体.Instance.Show()
        解析立体.Instance.DrawCoordinateAxes()
        解析立体.Instance.Show()
        解析立体.Instance.基準点()

    End Sub

End Class
