Option Explicit On
Imports System.Math
Imports System.IO
Imports System.Text

''' <summary>
''' Gear 2 (wheel) side of the 3-D view. Its members are called on the class name, so they run on
''' the default instance, and they draw into 解析立体.Instance.
''' </summary>
Public Class 解析立体Ｂ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The gear 2 version of 解析立体.歯面１立体データ: the same two passes, curves, window and
    ''' file rows, computed from ComputeGearDesignResults, GetToothSurfaceSpecs and
    ''' ComputeContactGeometry (the gear 2 counterparts of 諸元設計, 歯面諸元 and 変数範囲, read at
    ''' the same indices) and drawn through 個別線画Ｂ. When cc = 42 every drawn point is written to
    ''' 原歯面１データＢ and 原歯面２データＢ, which 歯面1立体製作 reads for its two views. The radio buttons it
    ''' overrides are reselected at the end as 歯面１立体データ does.
    ''' </summary>
    Public Sub 歯面１立体データＢ()
        Dim pai As Double = 3.14159265358979
        Dim cc, cf As Double
        Dim dz As Integer
        Dim rb22Flag, rb7Flag, rb6Flag, rb8Flag, rb12Flag, rb16Flag As Double
        Dim dc, da, lbb, gearKind, sai0, dSai, phiRot, m, n As Double
        Dim ca, ig, ft, modn, b, ab, tipR, rootR, PF11, PF12 As Double
        Dim zp01, PDtrans, surfSign As Double
        Dim Range62, Range63, Range64, Range65, Range68, Lg1 As Double
        Dim enc1 As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim filename1 As String = Nothing
        Dim sd2 As String = Nothing
        Dim PF, lineNo As Double
        Dim lineNoEnd(2) As Double
        Dim ff, ff2 As Integer
        Dim Lg, Lgg, KK, YYP, PP, kakudod, LgPos, YY11 As Double
        Dim XAB, YAB, ZAB, XBC, YBC, ZBC, XCD, YCD, ZCD, XAD, YAD, ZAD As Double
        Dim d0, dPF0YH, d0Prev, dPF0YHPrev, ftSave, rootSave As Double
        Dim curveNo, pointNo, curveNo2, pointNo2 As Double
        Dim ZP0, YFix, ZStart, ZEnd, Lgdd, ZPos As Double
        Dim XPrev2, YPrev2, ZPrev2, XCur2, YCur2, ZCur2 As Double
        Dim calcIn, calcIn2 As Double()
        Dim sw As StreamWriter

        ' RadioButton22 is selected again only around each drawing call and at the end.
        If 設定表示設定.Instance.RadioButton22.Checked = True Then rb22Flag = 1
        If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton20.Checked = True

        Dim analysisSet() As Double = ホーム.Instance.解析設定()
        cc = analysisSet(5)

        Dim gearSet() As Double = 設定歯車設定.Instance.歯車設定()
        dc = gearSet(11)
        da = gearSet(12)
        lbb = gearSet(13)
        gearKind = gearSet(14)

        Dim dispSet() As Double = 設定表示設定.Instance.表示設定()
        dz = CInt(dispSet(11))
        sai0 = dispSet(13)
        dSai = dispSet(49)
        ' The wheel's density factors (設定表示設定 TextBox5 and TextBox4), where the worm uses 23 and 24.
        m = dispSet(25)
        n = dispSet(26)

        Dim specSet() As Double = 設計諸元設計.Instance.ComputeGearDesignResults()
        ca = specSet(3)
        ig = specSet(14)
        ft = specSet(17)
        modn = specSet(20)
        b = specSet(2)
        ab = specSet(31)
        rootR = specSet(137)
        tipR = specSet(152)
        PF11 = specSet(159)
        PF12 = specSet(161)
        phiRot = sai0 + da * dSai

        Dim surfSpec() As Double = 設計各種.Instance.GetToothSurfaceSpecs()
        zp01 = surfSpec(2)
        PDtrans = surfSpec(4)
        surfSign = surfSpec(5)

        Dim varRange() As Double = 設計各種.Instance.ComputeContactGeometry()
        Range63 = varRange(2)
        Range65 = varRange(3)
        Range62 = varRange(4)
        Range64 = varRange(5)
        Range68 = varRange(28)

        ' The inputs of 解析立体.歯面計算 that stay the same for every point, in 歯面１立体データ's slots;
        ' slots 1, 2, 3, 22 and 44 are set per pass or per point.
        Dim calcBase As Double() = New Double(45) {}
        calcBase(5) = specSet(13)
        calcBase(6) = specSet(71)
        calcBase(7) = specSet(58)
        calcBase(8) = specSet(59)
        calcBase(9) = specSet(60)
        calcBase(10) = ft
        calcBase(11) = specSet(18)
        calcBase(12) = specSet(19)
        calcBase(13) = varRange(32)
        calcBase(14) = zp01
        calcBase(16) = PDtrans
        calcBase(17) = specSet(77)
        calcBase(23) = lbb
        For i As Integer = 0 To 5
            calcBase(30 + i) = specSet(61 + i)
        Next
        calcBase(45) = cc

        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then rb7Flag = -1
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then rb6Flag = -1
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then rb8Flag = -1
        If 設定表示設定.Instance.RadioButton12.Checked = True Then rb12Flag = -1
        If 設定表示設定.Instance.RadioButton16.Checked = True Then rb16Flag = -1

        ' First pass: a grid of tooth-line curves (cf = 1, cg = 1) with cross segments to the
        ' neighbouring curve, once for each of the two files.
        cf = 1
        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        設定表示設定.Instance.RadioButton16.Checked = True
        calcBase(44) = cf
        ' As in 歯面１立体データ, b is flipped once for a left flank, before both passes.
        If da = -1 Then b = pai - b

        For ff = 1 To 2
            filename1 = データファイル(ff, filename1)

            ' Range62 and Range64 are swapped for the pass and swapped back after it.
            Lg1 = Range62
            Range62 = Range64
            Range64 = Lg1
            Lg = Range62
            Lgg = Range64
            KK = (Lgg - Lg) / (50 * m)
            YYP = Range63
            PP = Range65
            kakudod = (PP - YYP) / (100 * n)
            If dz = 2 Then
                Lg = zp01
                Lgg = Lg
                KK = Lg / (Lg ^ 2) * 0.001
            End If
            If da = -1 Then PF = 3 Else PF = 1

            ' The file is emptied on every pass; the heading is written only when cc = 42.
            sw = New StreamWriter(filename1, False, enc1)
            If cc = 42 Then
                lineNo = 0
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "ＷＩウォームギヤ解析ソフト"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "●【歯面２データ】"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                lineNo = lineNo + 1
                If dc = 1 And da = 1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　右ねじれ　　右歯面"))
                If dc = 1 And da = -1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　右ねじれ　　左歯面"))
                If dc = 2 And da = 1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　左ねじれ　　右歯面"))
                If dc = 2 And da = -1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　左ねじれ　　左歯面"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　歯面母線の線織面　　面表示－方法１　　変数A"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯車の種類＝", "ホイール"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　ピッチ円直径（mm）＝", CStr(ft * 2)))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯幅（mm）＝", CStr(ab)))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯数＝", CStr(ca)))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　進み角（度）＝", CStr((pai / 2 - Abs(ig)) * 180 / pai)))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯直角圧力角（度）＝", CStr(b * 180 / pai)))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯直角モジュール（mm）＝", CStr(modn)))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　座標系＝", "歯車２の静止座標系（X，Y，Z）mm"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　出力データ（X2，Y2，Z2）＝", "（X，Y，Z）"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
            End If
            sw.Close()
            calcBase(1) = b

            For LgPos = Lg To Lgg + Abs(Lgg) * 0.001 * Sign(KK) Step KK
                If cc = 42 Then
                    sw = New StreamWriter(filename1, True, enc1)
                    curveNo = curveNo + 1
                    pointNo = 0
                    lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                    lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "【歯面母線No.】", CStr(curveNo)))
                    lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                    sw.Close()
                End If

                For YY11 = YYP To PP Step kakudod
                    ' Z is stepped outside and Y inside; the neighbour point is one outer step
                    ' further, on the next curve.
                    calcIn = CType(calcBase.Clone(), Double())
                    calcIn(2) = YY11
                    calcIn(3) = LgPos
                    解析立体.Instance.歯面計算(calcIn)
                    calcIn2 = CType(calcBase.Clone(), Double())
                    calcIn2(2) = YY11
                    calcIn2(3) = LgPos + KK
                    解析立体.Instance.歯面計算(calcIn2)

                    XAB = XCD
                    YAB = YCD
                    ZAB = ZCD
                    XBC = XAD
                    YBC = YAD
                    ZBC = ZAD
                    XCD = calcIn(25) * Cos(phiRot) - calcIn(26) * Sin(phiRot)
                    YCD = calcIn(25) * Sin(phiRot) + calcIn(26) * Cos(phiRot)
                    ZCD = calcIn(27)
                    XAD = calcIn2(25) * Cos(phiRot) - calcIn2(26) * Sin(phiRot)
                    YAD = calcIn2(25) * Sin(phiRot) + calcIn2(26) * Cos(phiRot)
                    ZAD = calcIn2(27)

                    ' The radial window runs from the root radius, widened as in 歯面１立体データ
                    ' about the wheel's reference radius (設計基本諸元設計 TextBox4 - TextBox7), to the
                    ' tip radius; the axial window from PF12 to PF11.
                    d0Prev = d0
                    dPF0YHPrev = dPF0YH
                    rootSave = rootR
                    ftSave = ft
                    ft = CDbl(設計基本諸元設計.Instance.TextBox4.Text) - CDbl(設計基本諸元設計.Instance.TextBox7.Text)
                    rootR = Sqrt(rootR ^ 2 + ((ft - rootR) / Tan(pai / 2 - zp01)) ^ 2)
                    d0 = 0
                    dPF0YH = 0
                    If rootR > Sqrt(calcIn(25) ^ 2 + calcIn(26) ^ 2) Then d0 = 1
                    If tipR < Sqrt(calcIn(25) ^ 2 + calcIn(26) ^ 2) Then d0 = 3
                    If PF12 > calcIn(27) Then dPF0YH = 1
                    If PF11 < calcIn(27) Then dPF0YH = 3
                    rootR = rootSave
                    ft = ftSave

                    If YY11 = YYP Then GoTo Jump51
                    If d0 = 1 Or d0Prev = 1 Or d0 = 3 Or d0Prev = 3 Then GoTo Jump51
                    If dPF0YH = 1 Or dPF0YHPrev = 1 Or dPF0YH = 3 Or dPF0YHPrev = 3 Then GoTo Jump51
                    If surfSign > 0 And calcIn(28) < 0 Then GoTo Jump51
                    If surfSign < 0 And calcIn(28) > 0 Then GoTo Jump51
                    If calcIn(28) = 0 Then GoTo Jump51

                    If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton22.Checked = True
                    Dim drawIn As Double() = New Double(45) {}
                    drawIn(0) = XCD
                    drawIn(1) = YCD
                    drawIn(2) = ZCD
                    drawIn(3) = XAB
                    drawIn(4) = YAB
                    drawIn(5) = ZAB
                    drawIn(10) = XAD
                    drawIn(11) = YAD
                    drawIn(12) = ZAD
                    drawIn(13) = XBC
                    drawIn(14) = YBC
                    drawIn(15) = ZBC
                    drawIn(7) = PF
                    drawIn(8) = 1
                    個別線画Ｂ(drawIn)
                    If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton20.Checked = True

                    If cc = 42 Then
                        ' The first accepted segment of a curve also writes its start point, with
                        ' row code 11.
                        sw = New StreamWriter(filename1, True, enc1)
                        pointNo = pointNo + 1
                        If pointNo = 1 Then
                            lineNo = lineNo + 1
                            sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 11, "歯面母線No.=", CStr(curveNo), "曲線上の点No.=", CStr(pointNo),
                                "X2＝", CStr(XAB), "Y2＝", CStr(YAB), "Z2＝", CStr(ZAB), "X23＝", CStr(XBC), "Y23＝", CStr(YBC), "Z23＝", CStr(ZBC)))
                            pointNo = pointNo + 1
                        End If
                        lineNo = lineNo + 1
                        sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 1, "歯面母線No.=", CStr(curveNo), "曲線上の点No.=", CStr(pointNo),
                            "X2＝", CStr(XCD), "Y2＝", CStr(YCD), "Z2＝", CStr(ZCD), "X23＝", CStr(XAD), "Y23＝", CStr(YAD), "Z23＝", CStr(ZAD)))
                        sw.Close()
                    End If
Jump51:
                Next YY11
                解析立体.Instance.Refresh()
            Next LgPos

            lineNoEnd(ff) = lineNo
            curveNo = 0
            pointNo = 0
            Lg1 = Range62
            Range62 = Range64
            Range64 = Lg1
        Next ff

        ' Second pass: four curves at a fixed Y (cf = 2), appended to the same two files, then the
        ' end rows. Row numbers continue from the first pass of the same file.
        cf = 2
        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        calcBase(44) = cf
        calcBase(22) = gearKind

        For ff2 = 1 To 2
            filename1 = データファイル(ff2, filename1)
            lineNo = lineNoEnd(ff2)

            For ZP0 = 1 To 4
                Select Case ZP0
                    Case 1
                        YFix = Range63
                        ZStart = varRange(12)
                        ZEnd = varRange(13)
                        Lgdd = (ZEnd - ZStart) / (50 * n)
                        If da = -1 Then PF = 3 Else PF = 1
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    Case 2
                        YFix = Range65
                        ZStart = varRange(14)
                        ZEnd = varRange(15)
                        Lgdd = (ZEnd - ZStart) / (50 * n)
                        If da = -1 Then PF = 3 Else PF = 1
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    Case 3
                        YFix = varRange(1)
                        ZStart = varRange(16)
                        ZEnd = varRange(17)
                        Lgdd = (ZEnd - ZStart) / (1000 * n)
                        PF = 4
                        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                    Case 4
                        YFix = Range68 / Abs(Range68) * (Abs(Range68) - 0.0001)
                        ZStart = varRange(18)
                        ZEnd = varRange(19)
                        Lgdd = (ZEnd - ZStart) / (1000 * n)
                        If da = -1 Then PF = 3 Else PF = 1
                        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                End Select

                ' These curves get no name row, as in 歯面１立体データ, whose labels are only for
                ' cf 1 and 4; the row number is still used.
                If cc = 42 Then
                    sw = New StreamWriter(filename1, True, enc1)
                    curveNo2 = curveNo2 + 1
                    pointNo2 = 0
                    lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                    lineNo = lineNo + 1
                    lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                    sw.Close()
                End If

                For ZPos = ZStart To ZEnd Step Lgdd
                    calcIn = CType(calcBase.Clone(), Double())
                    calcIn(2) = YFix
                    calcIn(3) = ZPos
                    解析立体.Instance.歯面計算(calcIn)

                    XPrev2 = XCur2
                    YPrev2 = YCur2
                    ZPrev2 = ZCur2
                    XCur2 = calcIn(25) * Cos(phiRot) - calcIn(26) * Sin(phiRot)
                    YCur2 = calcIn(25) * Sin(phiRot) + calcIn(26) * Cos(phiRot)
                    ZCur2 = calcIn(27)

                    If ZPos = ZStart Then GoTo Jump52
                    If surfSign > 0 And calcIn(28) < 0 Then GoTo Jump52
                    If surfSign < 0 And calcIn(28) > 0 Then GoTo Jump52
                    If calcIn(28) = 0 Then GoTo Jump52

                    If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton22.Checked = True
                    Dim drawIn2 As Double() = New Double(45) {}
                    drawIn2(0) = XCur2
                    drawIn2(1) = YCur2
                    drawIn2(2) = ZCur2
                    drawIn2(3) = XPrev2
                    drawIn2(4) = YPrev2
                    drawIn2(5) = ZPrev2
                    drawIn2(7) = PF
                    drawIn2(8) = 1
                    個別線画Ｂ(drawIn2)
                    If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton20.Checked = True

                    If cc = 42 Then
                        sw = New StreamWriter(filename1, True, enc1)
                        pointNo2 = pointNo2 + 1
                        If pointNo2 = 1 Then
                            lineNo = lineNo + 1
                            sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 11, sd2, CStr(curveNo2), "曲線上の点No.=", CStr(pointNo2),
                                "X2＝", CStr(XPrev2), "Y2＝", CStr(YPrev2), "Z2＝", CStr(ZPrev2)))
                            pointNo2 = pointNo2 + 1
                        End If
                        lineNo = lineNo + 1
                        sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 1, sd2, CStr(curveNo2), "曲線上の点No.=", CStr(pointNo2),
                            "X2＝", CStr(XCur2), "Y2＝", CStr(YCur2), "Z2＝", CStr(ZCur2)))
                        sw.Close()
                    End If
Jump52:
                Next ZPos

                解析立体.Instance.Refresh()
            Next ZP0

            If cc = 42 Then
                sw = New StreamWriter(filename1, True, enc1)
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 9, "●終了"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                sw.Close()
            End If

            curveNo2 = 0
            pointNo2 = 0
            HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        Next ff2

        If rb7Flag = -1 Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        If rb6Flag = -1 Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        If rb8Flag = -1 Then HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        If rb12Flag = -1 Then 設定表示設定.Instance.RadioButton12.Checked = True
        If rb16Flag = -1 Then 設定表示設定.Instance.RadioButton16.Checked = True
        If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton22.Checked = True
    End Sub

    ''' <summary>
    ''' The file of pass ff (1 → 原歯面１データＢ, 2 → 原歯面２データＢ) in the 立体 slot chosen on
    ''' DetailSettingsForm (RadioButton16, 10, 9, 8, 7 = データ１ to データ５). The last checked button
    ''' wins; with none checked the earlier name is kept.
    ''' </summary>
    Private Function データファイル(ByVal ff As Integer, ByVal filename1 As String) As String
        Dim 名前 As String = "原歯面１データＢ.txt"
        If ff = 2 Then 名前 = "原歯面２データＢ.txt"
        If DetailSettingsForm.Instance.RadioButton16.Checked = True Then filename1 = 解析立体.GetExeAppPath() & "\User\歯面立体データ\データ１\" & 名前
        If DetailSettingsForm.Instance.RadioButton10.Checked = True Then filename1 = 解析立体.GetExeAppPath() & "\User\歯面立体データ\データ２\" & 名前
        If DetailSettingsForm.Instance.RadioButton9.Checked = True Then filename1 = 解析立体.GetExeAppPath() & "\User\歯面立体データ\データ３\" & 名前
        If DetailSettingsForm.Instance.RadioButton8.Checked = True Then filename1 = 解析立体.GetExeAppPath() & "\User\歯面立体データ\データ４\" & 名前
        If DetailSettingsForm.Instance.RadioButton7.Checked = True Then filename1 = 解析立体.GetExeAppPath() & "\User\歯面立体データ\データ５\" & 名前
        Return filename1
    End Function

    ''' <summary>
    ''' The gear 2 version of 解析立体.個別線画. The points in XSEN (0..2, 3..5, 10..12, 13..15) are in
    ''' gear 2's frame; they are taken into gear 1's frame as 図解析図Ｂ's 線画Ｂ does for its common
    ''' view (X mirrored about the centre distance, Y and Z turned by the shaft angle) and drawn by
    ''' 個別線画, so both gears share one picture about the same reference point.
    ''' </summary>
    Public Sub 個別線画Ｂ(ByVal XSEN() As Double)
        Dim DATA_H() As Double = 設計諸元設計.Instance.ComputeGearDesignResults()
        Dim Hz11 As Double = DATA_H(11)
        Dim Gw1 As Double = DATA_H(1)
        Dim XSENＢ(45) As Double
        Array.Copy(XSEN, XSENＢ, XSEN.Length)
        For Each k As Integer In New Integer() {0, 3, 10, 13}
            XSENＢ(k) = -XSEN(k) + Hz11
            XSENＢ(k + 1) = -XSEN(k + 1) * Cos(Gw1) + XSEN(k + 2) * Sin(Gw1)
            XSENＢ(k + 2) = XSEN(k + 1) * Sin(Gw1) + XSEN(k + 2) * Cos(Gw1)
        Next
        解析立体.Instance.個別線画(XSENＢ)
    End Sub

End Class
