Option Explicit On

Imports System.IO
Imports System.Text

Partial Public Class ToothSurfaceAnalysisForm

    ''' <summary>
    ''' Draws one flank of gear 2 (the wheel) through AnalysisDrawingFormB.線画Ｂ, turned about the
    ''' wheel axis by the 設定表示設定 TextBox12/TextBox11 angle, for the flank that RadioButton36
    ''' (right) or RadioButton35 (left) selects. Every source is the gear 2 one: the mirrored design
    ''' (ComputeGearDesignResults), GetToothSurfaceSpecs and ComputeContactGeometry. The face choice
    ''' (解析設定 slot 30) picks the sweep: 1 and 4 sweep the two surface variables (面表示１ and ２),
    ''' 2 draws the four outline curves (外形). The grid density is the wheel's 表示精度, TextBox5
    ''' and TextBox4. With r of 1 or 34 the rows go to the file named in DetailSettingsForm
    ''' TextBox14, and with flank display 2 or 4 to 歯面２.txt. Row numbers continue from
    ''' DetailSettingsForm TextBox13, which is left holding the last row written; the caller writes
    ''' the title row and the closing rows.
    ''' </summary>
    Sub 歯面１Ｂ()
        Dim radio22On, wasRadio6, wasRadio7, wasRadio8 As Double
        Dim r, cc3, fd, UI, UV, RR, a3, gearKind, cc8, cc9, rotation As Double
        Dim teeth, helixAngle, pitchRadius, spec13, spec18, spec19, normalModule, normalPressureAngle, faceWidth As Double
        Dim spec58, spec59, spec60, spec61, spec62, spec63, spec64, spec65, spec66, spec71, spec77 As Double
        Dim tipRadius, rootRadius, zBoundA, zBoundB, pitchRR, bandPitch, PWR As Double
        Dim toothSpec2, toothSpec4, surfaceSign, G4 As Double
        Dim RU0, RU2, RU4, RV0, RUL, RUR, UU0, UU2, UU4, VV0, VV2, VV4, UTP2R, UTP0 As Double
        Dim Tx, Ty, outerStart, outerEnd, outerStep, innerStart, innerEnd, innerStep, outerValue, innerValue As Double
        Dim anng, ap, DMx, DMy, FF3, FF5, FF8, FF10, XP2, YP2, ZP2 As Double
        Dim Ax, Ay, Az, Cx, Cy, Cz, Dx, Dy, Dz, Ex, Ey, Ez As Double
        Dim radialFlag, prevRadialFlag, axialFlag, prevAxialFlag, rho As Double
        Dim curveSet, fixedParam, sweepStart, sweepEnd, sweepStep, sweepValue As Double
        Dim FX, FY, FZ, FL, Px, Py, Pz, Qx, Qy, Qz As Double
        Dim lineKind, lineNo, curveNo, pointNo As Double
        Dim curveHeading, curveLabel, surfaceLabel As String
        Dim pi As Double = 3.14159265358979

        ' As in 歯面１動画データ, computing runs with RadioButton20, and RadioButton22 is put back only
        ' around each drawing call and at the end.
        If 設定表示設定.Instance.RadioButton22.Checked Then
            radio22On = 1
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        Dim TP(60) As Double
        TP = ホーム.Instance.解析設定()
        r = TP(5)
        cc3 = TP(30)
        fd = TP(33)

        Dim C1(60) As Double
        C1 = 設定歯車設定.Instance.歯車設定()
        UI = C1(11)
        UV = C1(12)

        Dim P3(60) As Double
        P3 = 設定表示設定.Instance.表示設定()
        RR = P3(48)
        a3 = P3(1)
        gearKind = P3(11)
        ' ホイール第1/第2変数倍率 (TextBox5, TextBox4).
        cc8 = P3(25)
        cc9 = P3(26)
        ' Slot 13 is TextBox12 and slot 49 TextBox11, both in radians with the sign flipped; the
        ' left flank takes TextBox11 the other way, as 歯面１立体データ does.
        rotation = P3(13) + UV * P3(49)

        Dim DS(300) As Double
        DS = 設計諸元設計.Instance.ComputeGearDesignResults()
        teeth = DS(3)
        spec13 = DS(13)
        helixAngle = DS(14)
        pitchRadius = DS(17)
        spec18 = DS(18)
        spec19 = DS(19)
        normalModule = DS(20)
        normalPressureAngle = DS(2)
        faceWidth = DS(31)
        spec58 = DS(58)
        spec59 = DS(59)
        spec60 = DS(60)
        spec61 = DS(61)
        spec62 = DS(62)
        spec63 = DS(63)
        spec64 = DS(64)
        spec65 = DS(65)
        spec66 = DS(66)
        spec71 = DS(71)
        spec77 = DS(77)
        rootRadius = DS(137)
        tipRadius = DS(152)
        zBoundB = DS(159)
        zBoundA = DS(161)

        Dim G1(45) As Double
        G1 = 設計各種.Instance.GetToothSurfaceSpecs()
        toothSpec2 = G1(2)
        toothSpec4 = G1(4)
        surfaceSign = G1(5)

        Dim K1(100) As Double
        K1 = 設計各種.Instance.ComputeContactGeometry()
        RUL = K1(1)
        RU0 = K1(2)
        RU2 = K1(3)
        RU4 = K1(4)
        RV0 = K1(5)
        UU0 = K1(12)
        UU2 = K1(13)
        UU4 = K1(14)
        VV0 = K1(15)
        VV2 = K1(16)
        VV4 = K1(17)
        UTP2R = K1(18)
        UTP0 = K1(19)
        RUR = K1(28)
        G4 = K1(32)

        ' The radial band for the grid. The wheel's pitch radius on the basic design form is the
        ' centre distance less the worm's (TextBox4 - TextBox7). With RadioButton23 the tip and root
        ' come from the RadioButton22 boxes of 設計諸元設計: pitch radius TextBox13 - TextBox14,
        ' addendum TextBox39, dedendum TextBox38.
        If RR = 4 Then
            設定表示設定.Instance.RadioButton22.Checked = True
            pitchRR = CDbl(設計諸元設計.Instance.TextBox13.Text) - CDbl(設計諸元設計.Instance.TextBox14.Text)
            tipRadius = pitchRR + CDbl(設計諸元設計.Instance.TextBox39.Text)
            rootRadius = pitchRR - CDbl(設計諸元設計.Instance.TextBox38.Text)
            設定表示設定.Instance.RadioButton23.Checked = True
        End If
        bandPitch = CDbl(設計基本諸元設計.Instance.TextBox4.Text) - CDbl(設計基本諸元設計.Instance.TextBox7.Text)
        PWR = pi / 2 - toothSpec2
        rootRadius = Math.Sqrt(rootRadius ^ 2 + ((bandPitch - rootRadius) / Math.Tan(PWR)) ^ 2)

        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then
            wasRadio7 = -1
        End If
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
            wasRadio6 = -1
        End If
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked Then
            wasRadio8 = -1
        End If

        ' The wheel is drawn green (line kind 2) and its upper and lower profiles magenta (5), as
        ' the 歯面 legend of 図解析図 gives them.
        lineKind = 2

        ' Rows go to every file named here, with one run of row numbers.
        Dim 出力先 As New List(Of String)
        If r = 1 Or r = 34 Then
            出力先.Add(DetailSettingsForm.Instance.TextBox14.Text)
        End If
        If fd = 2 Or fd = 4 Then
            出力先.Add(GetExeAppPath() & "\System\各種データ\歯面２.txt")
        End If
        lineNo = CDbl(DetailSettingsForm.Instance.TextBox13.Text)

        If cc3 = 1 And a3 = 1 Then
            curveHeading = "【歯面母線No.】"
            curveLabel = "歯面母線No.="
            surfaceLabel = "　　　　歯面母線の線織面　　面表示－方法１　　変数A"
        End If
        If cc3 = 1 And a3 = 2 Then
            curveHeading = "【ｲﾝﾎﾞリュート曲線No.】"
            curveLabel = "ｲﾝﾎﾞリュート曲線No.="
            surfaceLabel = "　　　　ｲﾝﾎﾞリュート曲線の曲線織面　　面表示－方法１　　変数B"
        End If
        If cc3 = 4 And a3 = 1 Then
            curveHeading = "【歯面母線No.】"
            curveLabel = "歯面母線No.="
            surfaceLabel = "　　　　歯面母線の曲線織面　　面表示－方法２　変数A"
        End If
        If cc3 = 4 And a3 = 2 Then
            curveHeading = "【つるまき線No.】"
            curveLabel = "つるまき線No.="
            surfaceLabel = "　　　　つるまき線の曲線織面　　面表示－方法２　　変数B"
        End If
        If cc3 = 2 Then
            curveHeading = "【外形線No.】"
            curveLabel = "外形線No.="
            surfaceLabel = "　　　　歯面の外形線"
        End If

        If 出力先.Count > 0 Then
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "●【歯面２データ】")
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
            If UI = 1 And UV = 1 Then
                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　右ねじれ　　右歯面")
            End If
            If UI = 1 And UV = -1 Then
                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　右ねじれ　　左歯面")
            End If
            If UI = 2 And UV = 1 Then
                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　左ねじれ　　右歯面")
            End If
            If UI = 2 And UV = -1 Then
                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　左ねじれ　　左歯面")
            End If
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, surfaceLabel)
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　歯車の種類＝", "ホイール")
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　ピッチ円直径（mm）＝", pitchRadius * 2)
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　歯幅（mm）＝", faceWidth)
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　歯数＝", teeth)
            ' The wheel's helix angle is slot 14 itself (the worm's lead angle is its complement).
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　ねじれ角（度）＝", Math.Abs(helixAngle) * 180 / pi)
            ' A left flank is shown as pi minus the angle, as in 歯面１動画データ.
            If UV = -1 Then
                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　歯直角圧力角（度）＝", (pi - normalPressureAngle) * 180 / pi)
            Else
                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　歯直角圧力角（度）＝", normalPressureAngle * 180 / pi)
            End If
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　歯直角モジュール（mm）＝", normalModule)
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　座標系＝", "歯車２の静止座標系（X，Y，Z）mm")
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "　　　　　　出力データ（X1，Y1，Z1）＝", "（X，Y，Z）")
            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
        End If

        Select Case cc3
            Case 1, 4

                ' The angle variable runs from K1(5) toward K1(4), as in 歯面１動画データ; the edge
                ' variable runs over RU0..RU2 for 面表示１ and RUL..RUR for 面表示２.
                Select Case a3
                    Case 1
                        Tx = 100 * cc8
                        Ty = 50 * cc9
                        outerStart = RV0
                        outerEnd = RU4
                        If cc3 = 1 Then
                            innerStart = RU0
                            innerEnd = RU2
                        Else
                            innerStart = RUL
                            innerEnd = RUR
                        End If
                    Case 2
                        Tx = 40 * cc8
                        Ty = 100 * cc9
                        If cc3 = 1 Then
                            outerStart = RU0
                            outerEnd = RU2
                        Else
                            outerStart = RUL
                            outerEnd = RUR
                        End If
                        innerStart = RV0
                        innerEnd = RU4
                End Select
                outerStep = (outerEnd - outerStart) / Tx
                innerStep = (innerEnd - innerStart) / Ty

                ' With 標準実測 2 the outer sweep collapses to one curve, as in 歯面１動画データ: at
                ' the pitch angle toothSpec2 (変数A) or at the middle of the face (変数B). Each loop
                ' end reaches a thousandth of a step past the last value, so rounding in the summed
                ' steps does not drop it in either direction, and a single curve takes one pass.
                If gearKind = 2 Then
                    Select Case a3
                        Case 1
                            outerStart = toothSpec2
                        Case 2
                            outerStart = 0
                    End Select
                    outerEnd = outerStart
                    outerStep = 1
                End If

                For outerValue = outerStart To outerEnd + outerStep * 0.001 Step outerStep

                    curveNo = curveNo + 1
                    pointNo = 0
                    If 出力先.Count > 0 Then
                        ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
                        ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, curveHeading, curveNo)
                        ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
                    End If

                    For innerValue = innerStart To innerEnd + innerStep * 0.001 Step innerStep

                        Select Case a3
                            Case 1
                                ap = outerValue
                                anng = innerValue
                            Case 2
                                anng = outerValue
                                ap = innerValue
                        End Select

                        ' Slot 2 is the edge variable and slot 3 the angle; the results come back
                        ' in slots 25 to 28.
                        Dim BY41(45) As Double
                        BY41(1) = normalPressureAngle
                        BY41(2) = anng
                        BY41(3) = ap
                        BY41(5) = spec13
                        BY41(6) = spec71
                        BY41(7) = spec58
                        BY41(8) = spec59
                        BY41(9) = spec60
                        BY41(10) = pitchRadius
                        BY41(11) = spec18
                        BY41(12) = spec19
                        BY41(13) = G4
                        BY41(14) = toothSpec2
                        BY41(16) = toothSpec4
                        BY41(17) = spec77
                        BY41(30) = spec61
                        BY41(31) = spec62
                        BY41(32) = spec63
                        BY41(33) = spec64
                        BY41(34) = spec65
                        BY41(35) = spec66
                        BY41(44) = cc3
                        BY41(45) = r
                        CalculateToothSurface(BY41)
                        FF3 = BY41(25)
                        FF8 = BY41(26)
                        FF10 = BY41(27)
                        FF5 = BY41(28)

                        ' For the file, the same point on the next outer curve is the neighbour
                        ' (fields 14, 16, 18).
                        If 出力先.Count > 0 Then
                            Select Case a3
                                Case 1
                                    DMx = 0
                                    DMy = outerStep
                                Case 2
                                    DMx = outerStep
                                    DMy = 0
                            End Select
                            Dim BY42(45) As Double
                            Array.Copy(BY41, BY42, 25)
                            BY42(2) = anng + DMx
                            BY42(3) = ap + DMy
                            For k As Integer = 30 To 45
                                BY42(k) = BY41(k)
                            Next
                            CalculateToothSurface(BY42)
                            XP2 = BY42(25)
                            YP2 = BY42(26)
                            ZP2 = BY42(27)
                        End If

                        Cx = Ax
                        Cy = Ay
                        Cz = Az
                        Ex = Dx
                        Ey = Dy
                        Ez = Dz
                        Ax = FF3 * Math.Cos(rotation) - FF8 * Math.Sin(rotation)
                        Ay = FF3 * Math.Sin(rotation) + FF8 * Math.Cos(rotation)
                        Az = FF10
                        Dx = XP2 * Math.Cos(rotation) - YP2 * Math.Sin(rotation)
                        Dy = XP2 * Math.Sin(rotation) + YP2 * Math.Cos(rotation)
                        Dz = ZP2

                        ' A segment is kept only when both ends lie between the root and tip radii
                        ' and within the face width, and the current point is on the flank's side.
                        prevRadialFlag = radialFlag
                        prevAxialFlag = axialFlag
                        radialFlag = 0
                        axialFlag = 0
                        rho = Math.Sqrt(FF3 * FF3 + FF8 * FF8)
                        If rootRadius > rho Then
                            radialFlag = 1
                        End If
                        If tipRadius < rho Then
                            radialFlag = 3
                        End If
                        If zBoundA > FF10 Then
                            axialFlag = 1
                        End If
                        If zBoundB < FF10 Then
                            axialFlag = 3
                        End If
                        If innerValue = innerStart Then
                            Continue For
                        End If
                        If radialFlag <> 0 Or prevRadialFlag <> 0 Or axialFlag <> 0 Or prevAxialFlag <> 0 Then
                            Continue For
                        End If
                        If surfaceSign > 0 And FF5 < 0 Then
                            Continue For
                        End If
                        If surfaceSign < 0 And FF5 > 0 Then
                            Continue For
                        End If
                        If FF5 = 0 Then
                            Continue For
                        End If

                        If radio22On = 1 Then
                            設定表示設定.Instance.RadioButton22.Checked = True
                        End If
                        Dim KB1(45) As Double
                        KB1(0) = Ax
                        KB1(1) = Ay
                        KB1(2) = Az
                        KB1(3) = Cx
                        KB1(4) = Cy
                        KB1(5) = Cz
                        KB1(7) = lineKind
                        KB1(8) = 1
                        AnalysisDrawingFormB.線画Ｂ(KB1)
                        If radio22On = 1 Then
                            設定表示設定.Instance.RadioButton20.Checked = True
                        End If

                        ' The first kept segment of a curve writes its start point as code 11, then
                        ' every segment writes its end point as code 1.
                        If 出力先.Count > 0 Then
                            pointNo = pointNo + 1
                            If pointNo = 1 Then
                                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 11, curveLabel, curveNo, "曲線上の点No.=", pointNo,
                                    "X1＝", Cx, "Y1＝", Cy, "Z1＝", Cz, "X13＝", Ex, "Y13＝", Ey, "Z13＝", Ez)
                                pointNo = pointNo + 1
                            End If
                            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 1, curveLabel, curveNo, "曲線上の点No.=", pointNo,
                                "X1＝", Ax, "Y1＝", Ay, "Z1＝", Az, "X13＝", Dx, "Y13＝", Dy, "Z13＝", Dz)
                        End If
                    Next

                    ' Progress is the share of the outer range done, shown after each curve.
                    図解析図.Instance.TextBox15.Text = Int(100 * (outerValue - outerStart + outerStep) / (outerEnd - outerStart + outerStep) + 0.5)
                    図解析図.Instance.Refresh()
                Next

            Case 2

                ' The outline: the upper and lower profiles at the face ends RU0 and RU2 with
                ' RadioButton7, then the tip and root edges at RUL and just inside RUR with
                ' RadioButton8.
                For curveSet = 1 To 4
                    Select Case curveSet
                        Case 1
                            fixedParam = RU0
                            sweepStart = UU0
                            sweepEnd = UU2
                            sweepStep = (sweepEnd - sweepStart) / (50 * cc9)
                            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                        Case 2
                            fixedParam = RU2
                            sweepStart = UU4
                            sweepEnd = VV0
                            sweepStep = (sweepEnd - sweepStart) / (50 * cc9)
                            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                        Case 3
                            fixedParam = RUL
                            sweepStart = VV2
                            sweepEnd = VV4
                            sweepStep = (sweepEnd - sweepStart) / (1000 * cc9)
                            HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                        Case 4
                            fixedParam = RUR / Math.Abs(RUR) * (Math.Abs(RUR) - 0.0001)
                            sweepStart = UTP2R
                            sweepEnd = UTP0
                            sweepStep = (sweepEnd - sweepStart) / (1000 * cc9)
                            HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                    End Select

                    curveNo = curveNo + 1
                    pointNo = 0
                    If 出力先.Count > 0 Then
                        ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
                        ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, curveHeading, curveNo)
                        ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 0, "")
                    End If

                    For sweepValue = sweepStart To sweepEnd + sweepStep * 0.001 Step sweepStep
                        Dim BY43(45) As Double
                        BY43(1) = normalPressureAngle
                        BY43(2) = fixedParam
                        BY43(3) = sweepValue
                        BY43(5) = spec13
                        BY43(6) = spec71
                        BY43(7) = spec58
                        BY43(8) = spec59
                        BY43(9) = spec60
                        BY43(10) = pitchRadius
                        BY43(11) = spec18
                        BY43(12) = spec19
                        BY43(13) = G4
                        BY43(14) = toothSpec2
                        BY43(16) = toothSpec4
                        BY43(17) = spec77
                        BY43(30) = spec61
                        BY43(31) = spec62
                        BY43(32) = spec63
                        BY43(33) = spec64
                        BY43(34) = spec65
                        BY43(35) = spec66
                        BY43(44) = cc3
                        BY43(45) = r
                        CalculateToothSurface(BY43)
                        FX = BY43(25)
                        FY = BY43(26)
                        FZ = BY43(27)
                        FL = BY43(28)

                        Px = Qx
                        Py = Qy
                        Pz = Qz
                        Qx = FX * Math.Cos(rotation) - FY * Math.Sin(rotation)
                        Qy = FX * Math.Sin(rotation) + FY * Math.Cos(rotation)
                        Qz = FZ

                        If sweepValue = sweepStart Then
                            Continue For
                        End If
                        If surfaceSign > 0 And FL < 0 Then
                            Continue For
                        End If
                        If surfaceSign < 0 And FL > 0 Then
                            Continue For
                        End If
                        If FL = 0 Then
                            Continue For
                        End If

                        If radio22On = 1 Then
                            設定表示設定.Instance.RadioButton22.Checked = True
                        End If
                        Dim KB2(45) As Double
                        KB2(0) = Qx
                        KB2(1) = Qy
                        KB2(2) = Qz
                        KB2(3) = Px
                        KB2(4) = Py
                        KB2(5) = Pz
                        KB2(7) = lineKind
                        If curveSet <= 2 Then
                            KB2(7) = 5
                        End If
                        KB2(8) = 1
                        AnalysisDrawingFormB.線画Ｂ(KB2)
                        If radio22On = 1 Then
                            設定表示設定.Instance.RadioButton20.Checked = True
                        End If

                        If 出力先.Count > 0 Then
                            pointNo = pointNo + 1
                            If pointNo = 1 Then
                                ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 11, curveLabel, curveNo, "曲線上の点No.=", pointNo,
                                    "X1＝", Px, "Y1＝", Py, "Z1＝", Pz)
                                pointNo = pointNo + 1
                            End If
                            ToothFlankAnalysisForm.歯面行出力(出力先, lineNo, 1, curveLabel, curveNo, "曲線上の点No.=", pointNo,
                                "X1＝", Qx, "Y1＝", Qy, "Z1＝", Qz)
                        End If
                    Next

                    図解析図.Instance.TextBox15.Text = 25 * curveSet
                    図解析図.Instance.Refresh()
                Next

        End Select
        ' 図解析図.Refresh does not repaint the picture boxes inside the group boxes under Mono.
        図解析図.Instance.PictureBox1.Refresh()
        図解析図.Instance.PictureBox2.Refresh()
        図解析図.Instance.PictureBox3.Refresh()
        図解析図.Instance.PictureBox4.Refresh()

        DetailSettingsForm.Instance.TextBox13.Text = lineNo

        ' The face choice seen on entry gets the last word.
        If wasRadio7 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        End If
        If wasRadio6 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        End If
        If wasRadio8 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        End If
        If radio22On = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
    End Sub

End Class
