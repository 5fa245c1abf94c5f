Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text

''' <summary>
''' The wheel (歯車２) twin of 解析動画's 歯面１動画データ and 個別線画. It reads the wheel's design
''' (ComputeGearDesignResults, GetToothSurfaceSpecs, ComputeContactGeometry) where the worm reads
''' 諸元設計, 歯面諸元 and 変数範囲, and computes the flank with ToothSurfaceAnalysisForm's
''' CalculateToothSurface. Callers use it through the default instance; it is never shown.
''' </summary>
Public Class 解析動画Ｂ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same two sections as 歯面１動画データ, written to 原歯面２データ.txt of the chosen data slot:
    ''' first the flank grid (curve type 1, variable A), then the four edge curves (curve type 2)
    ''' and the code 9 end row. The density factors are the wheel's, 設定表示設定 TextBox5 and
    ''' TextBox4 (表示設定 slots 25 and 26). Points are kept in the wheel's own frame, with Z on the
    ''' wheel axis, and drawn through 個別線画Ｂ.
    ''' </summary>
    Public Sub 歯面１動画データＢ()

        ' The `was…` flags are set to -1 only when that button was checked on entry, so the end of
        ' the routine can replay exactly those selections after this routine has forced others.
        ' `radio22On` uses 1 instead.
        Dim radio22On, wasRadio6, wasRadio7, wasRadio8, wasRadio12, wasRadio16 As Double
        Dim outputMode, cc3, cc3R, cc8, cc9 As Double
        Dim UI, UV, JK, JK14 As Double
        Dim gearKind As Integer
        Dim threadCount, spec13, pitchRadius, spec18, spec19, normalModule, normalPressureAngle, faceWidth As Double
        Dim spec58, spec59, spec60, spec61, spec62, spec63, spec64, spec65, spec66, spec71, spec77 As Double
        Dim tipRadius, rootRadius, zBoundA, zBoundB, toothSpec2, toothSpec4, surfaceSign, G4 As Double
        Dim RU0, RU2, RU4, RV0, RUL, RUR, UU0, UU2, UU4, VV0, VV2, VV4, UTP2R, UTP0 As Double
        Dim Tx, Ty, outerStart, outerEnd, outerStep, innerStart, innerEnd, innerStep, outerValue, innerValue As Double
        Dim lineKind, lineNo, lineNo2, curveNo, pointNo As Double
        Dim FF3, FF5, FF8, FF10, XP2, YP2, ZP2 As Double
        Dim Ax, Ay, Az, Cx, Cy, Cz, Dx, Dy, Dz, Ex, Ey, Ez As Double
        Dim radialFlag, prevRadialFlag, axialFlag, prevAxialFlag, savedPitchRadius, savedRootRadius, radius As Double
        Dim curveSet, fixedParam, sweepStart, sweepEnd, sweepCount, sweepStep, sweepValue As Double
        Dim FX, FY, FZ, FL, Px, Py, Pz, Qx, Qy, Qz As Double
        Dim FN, curveLabel, curveLabel2 As String
        ' Every writer below, both the truncating one and the appending ones, uses this same
        ' Shift_JIS encoding, so the header and all appended rows share one encoding.
        Dim PID As Encoding = Encoding.GetEncoding("Shift_JIS")
        Dim pi As Double = 3.14159265358979

        ' Computation runs with RadioButton20; 22 is put back around each drawing call and at the end.
        If 設定表示設定.Instance.RadioButton22.Checked Then
            radio22On = 1
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        ' Output mode `TP(5)` steers the whole routine. Modes 1 and 40 write headers and curve
        ' heads. Only mode 40 writes the flank-grid points. Mode 5 only changes the grid density.
        Dim TP() As Double = ホーム.Instance.解析設定()
        outputMode = TP(5)
        Dim C1() As Double = 設定歯車設定.Instance.歯車設定()
        UI = C1(11)
        UV = C1(12)
        JK = C1(13)
        JK14 = C1(14)
        ' `cc8` and `cc9` are the density factors, each being 2.5 times its 表示設定 slot. For
        ' example, slot 25 holding 2 gives `cc8` = 5. That makes `Tx` = 500 outer curves, or 50
        ' when the output mode is 5.
        Dim P3() As Double = 設定表示設定.Instance.表示設定()
        gearKind = CInt(P3(11))
        cc8 = P3(25) * 2.5
        cc9 = P3(26) * 2.5
        ' ComputeGearDesignResults holds the wheel at the slots where 諸元設計 holds the worm.
        Dim DS() As Double = 設計諸元設計.Instance.ComputeGearDesignResults()
        threadCount = DS(3)
        spec13 = DS(13)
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
        Dim G1() As Double = 設計各種.Instance.GetToothSurfaceSpecs()
        toothSpec2 = G1(2)
        toothSpec4 = G1(4)
        surfaceSign = G1(5)
        Dim K1() As Double = 設計各種.Instance.ComputeContactGeometry()
        RU0 = K1(2)
        RU2 = K1(3)
        RU4 = K1(4)
        RV0 = K1(5)
        RUL = K1(1)
        RUR = K1(28)
        UU0 = K1(12)
        UU2 = K1(13)
        UU4 = K1(14)
        VV0 = K1(15)
        VV2 = K1(16)
        VV4 = K1(17)
        UTP2R = K1(18)
        UTP0 = K1(19)
        G4 = K1(32)

        ' These selections are recorded before this routine forces RadioButton7, 12, 6 and 8, so
        ' the original choice can be replayed at the end.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then wasRadio7 = -1
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then wasRadio6 = -1
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked Then wasRadio8 = -1
        If 設定表示設定.Instance.RadioButton12.Checked Then wasRadio12 = -1
        If 設定表示設定.Instance.RadioButton16.Checked Then wasRadio16 = -1

        ' The data slot picks the folder, as for the worm's 原歯面１データ.txt.
        If DetailSettingsForm.Instance.RadioButton6.Checked Then FN = 解析動画.GetExeAppPath() & "\User\歯面動画データ\データ１\原歯面２データ.txt"
        If DetailSettingsForm.Instance.RadioButton5.Checked Then FN = 解析動画.GetExeAppPath() & "\User\歯面動画データ\データ２\原歯面２データ.txt"
        If DetailSettingsForm.Instance.RadioButton13.Checked Then FN = 解析動画.GetExeAppPath() & "\User\歯面動画データ\データ３\原歯面２データ.txt"
        If DetailSettingsForm.Instance.RadioButton14.Checked Then FN = 解析動画.GetExeAppPath() & "\User\歯面動画データ\データ４\原歯面２データ.txt"
        If DetailSettingsForm.Instance.RadioButton15.Checked Then FN = 解析動画.GetExeAppPath() & "\User\歯面動画データ\データ５\原歯面２データ.txt"

        '-------------------------------------------------------------------------------
        ' 第1部: the flank grid, curve type 1 and variable A, with the outer range run from RV0 to RU4.
        cc3 = 1
        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        設定表示設定.Instance.RadioButton12.Checked = True

        ' The outer and inner ranges are cut into `Tx` and `Ty` equal steps. For example, with
        ' `RV0` = 0, `RU4` = 1 and `cc8` = 2.5, `Tx` = 250 and `outerStep` = 0.004.
        Tx = 100 * cc8
        Ty = 50 * cc9
        If outputMode = 5 Then
            Tx = 10 * cc8
            Ty = 100 * cc9
        End If
        outerStart = RV0
        outerEnd = RU4
        outerStep = (outerEnd - outerStart) / Tx
        innerStart = RU0
        innerEnd = RU2
        innerStep = (innerEnd - innerStart) / Ty
        ' For gear kind 2 the outer range collapses to the single value `toothSpec2`, and the step
        ' becomes 0.001 / `toothSpec2`. For example, 0.5 gives a step of 0.002, while the padded
        ' end bound below is 0.5005, so exactly one outer curve runs.
        If gearKind = 2 Then
            outerStart = toothSpec2
            outerEnd = outerStart
            outerStep = outerStart / outerStart ^ 2 * 0.001
        End If
        ' `lineKind` reaches the drawing code in slot 7, so the left flank (`UV` = -1) is drawn
        ' with kind 3 and the right flank with kind 1.
        If UV = -1 Then
            lineKind = 3
        Else
            lineKind = 1
        End If

        ' Opening with append = False empties 原歯面２データ.txt. Every later writer opens with append =
        ' True, so the file holds only this run.
        Dim sw As New StreamWriter(FN, False, PID)
        Select Case outputMode
            Case 1, 40
                If UV = -1 Then
                    ' The pressure angle is mirrored only in modes 1 and 40. The mirrored value is
                    ' also what goes into slot 1 of every `CalculateToothSurface` call below, not
                    ' just the printed header.
                    normalPressureAngle = pi - normalPressureAngle
                End If
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "ＷＩウォームギヤ解析ソフト"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "●【歯面２データ】"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                lineNo = lineNo + 1
                ' Only `UI` values 1 and 2 with `UV` values ±1 produce a title line. Any other
                ' combination still consumes a line number but writes nothing for it.
                If UI = 1 And UV = 1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　右ねじれ　　右歯面"))
                If UI = 1 And UV = -1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　右ねじれ　　左歯面"))
                If UI = 2 And UV = 1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　左ねじれ　　右歯面"))
                If UI = 2 And UV = -1 Then sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　左ねじれ　　左歯面"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　歯面母線の線織面　　面表示－方法１　　変数A"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯車の種類＝", "ホイール"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　ピッチ円直径（mm）＝", pitchRadius * 2))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯幅（mm）＝", faceWidth))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯数＝", threadCount))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯直角圧力角（度）＝", normalPressureAngle * 180 / pi))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　歯直角モジュール（mm）＝", normalModule))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　座標系＝", "歯車２の静止座標系（X，Y，Z）mm"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "　　　　　　出力データ（X1，Y1，Z1）＝", "（X，Y，Z）"))
                lineNo = lineNo + 1 : sw.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
        End Select
        sw.Close()

        ' The end bound is pushed 0.1% of |`outerEnd`| further in the step direction so that
        ' accumulated rounding does not drop the last outer curve. For example, an end of 1 with a
        ' positive step gives a bound of 1.001.
        For outerValue = outerStart To outerEnd + Math.Abs(outerEnd) * 0.001 * Math.Sign(outerStep) Step outerStep
            Select Case outputMode
                Case 1, 40
                    ' A curve head is written for every outer value in modes 1 and 40, even when
                    ' none of its points later pass the filters.
                    curveNo = curveNo + 1
                    pointNo = 0
                    Dim SW2 As New StreamWriter(FN, True, PID)
                    lineNo = lineNo + 1 : SW2.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                    lineNo = lineNo + 1 : SW2.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0, "【歯面母線No.】", curveNo))
                    lineNo = lineNo + 1 : SW2.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 0))
                    SW2.Close()
            End Select

            For innerValue = innerStart To innerEnd Step innerStep
                ' BY41 is filled slot for slot as 歯面１動画データ fills it for 歯面計算; results come
                ' back in slots 25 to 28.
                Dim BY41(45) As Double
                BY41(1) = normalPressureAngle
                BY41(2) = innerValue
                BY41(3) = outerValue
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
                BY41(23) = JK
                BY41(30) = spec61
                BY41(31) = spec62
                BY41(32) = spec63
                BY41(33) = spec64
                BY41(34) = spec65
                BY41(35) = spec66
                BY41(44) = cc3
                BY41(45) = outputMode
                ' The returned array carries the point in slots 25 to 27. Slot 28 is a signed
                ' value whose sign decides below whether the point lies on the wanted side.
                BY41 = ToothSurfaceAnalysisForm.CalculateToothSurface(BY41)
                FF3 = BY41(25)
                FF8 = BY41(26)
                FF10 = BY41(27)
                FF5 = BY41(28)

                ' The neighbour point on the next outer curve, for the X13 to Z13 columns.
                Select Case outputMode
                    Case 1, 40
                        BY41(3) = outerValue + outerStep
                        BY41 = ToothSurfaceAnalysisForm.CalculateToothSurface(BY41)
                        XP2 = BY41(25)
                        YP2 = BY41(26)
                        ZP2 = BY41(27)
                End Select

                ' `C`/`E` take the previous point and its neighbour, and `A`/`D` take the current
                ' ones. Each drawn segment therefore joins consecutive points of one inner curve.
                Cx = Ax
                Cy = Ay
                Cz = Az
                Ex = Dx
                Ey = Dy
                Ez = Dz
                Ax = FF3
                Ay = FF8
                Az = FF10
                Dx = XP2
                Dy = YP2
                Dz = ZP2

                ' The same band as the worm's: from the widened root radius up to the tip radius,
                ' and between the two axial bounds. The wheel's reference radius is the centre
                ' distance less the worm's (設計基本諸元設計 TextBox4 - TextBox7).
                prevRadialFlag = radialFlag
                prevAxialFlag = axialFlag
                ' `rootRadius` and `pitchRadius` are only borrowed for the band test. They are
                ' restored afterwards because slot 10 of the next surface call must get the design
                ' pitch radius.
                savedRootRadius = rootRadius
                savedPitchRadius = pitchRadius
                pitchRadius = CDbl(設計基本諸元設計.Instance.TextBox4.Text) - CDbl(設計基本諸元設計.Instance.TextBox7.Text)
                ' (R−r)/tan(π/2−`toothSpec2`) equals (R−r)·tan(`toothSpec2`). For example, r = 40,
                ' R = 50 and tan(`toothSpec2`) = 0.3 give √(1600 + 9) ≈ 40.11.
                rootRadius = Math.Sqrt(rootRadius ^ 2 + ((pitchRadius - rootRadius) / Math.Tan(pi / 2 - toothSpec2)) ^ 2)
                radius = Math.Sqrt(FF3 * FF3 + FF8 * FF8)
                radialFlag = 0
                axialFlag = 0
                ' The flags are 1 below the root or under `zBoundA`, 3 above the tip or over
                ' `zBoundB`, and 0 inside the band.
                If rootRadius > radius Then radialFlag = 1
                If tipRadius < radius Then radialFlag = 3
                If zBoundA > FF10 Then axialFlag = 1
                If zBoundB < FF10 Then axialFlag = 3
                rootRadius = savedRootRadius
                pitchRadius = savedPitchRadius
                ' The flags are already stored before this skip, so the second point of the curve
                ' tests its predecessor correctly. Without the skip, the first point would be
                ' joined to the last point of the previous outer curve.
                If innerValue = innerStart Then
                    Continue For
                End If
                ' Both ends of a segment must lie inside the band, which is why the previous
                ' point's flags are tested as well.
                If radialFlag <> 0 Or prevRadialFlag <> 0 Or axialFlag <> 0 Or prevAxialFlag <> 0 Then
                    Continue For
                End If
                ' A point is kept only when the sign of `FF5` matches `surfaceSign`, and a zero
                ' `FF5` is always dropped. If `surfaceSign` is 0, only the zero test applies.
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
                ' Only the segment slots, the line kind (7) and the flag in slot 8 are filled. All
                ' other slots of the drawing array stay zero.
                Dim KB1(45) As Double
                KB1(0) = Ax
                KB1(1) = Ay
                KB1(2) = Az
                KB1(3) = Cx
                KB1(4) = Cy
                KB1(5) = Cz
                KB1(10) = Dx
                KB1(11) = Dy
                KB1(12) = Dz
                KB1(13) = Ex
                KB1(14) = Ey
                KB1(15) = Ez
                KB1(7) = lineKind
                KB1(8) = 1
                個別線画Ｂ(KB1)
                If radio22On = 1 Then
                    設定表示設定.Instance.RadioButton20.Checked = True
                End If

                ' The flank grid writes points only in mode 40. At the first kept point of a
                ' curve, the predecessor is written as point 1 with code 11, and the current point
                ' follows as point 2 with code 1.
                Select Case outputMode
                    Case 40
                        Dim SW1 As New StreamWriter(FN, True, PID)
                        curveLabel = "歯面母線No.="
                        pointNo = pointNo + 1
                        If pointNo = 1 Then
                            lineNo = lineNo + 1
                            SW1.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 11, curveLabel, curveNo, "曲線上の点No.=", pointNo, "X1＝", Cx, "Y1＝", Cy, "Z1＝", Cz, "X13＝", Ex, "Y13＝", Ey, "Z13＝", Ez))
                            pointNo = pointNo + 1
                        End If
                        lineNo = lineNo + 1
                        SW1.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo, 1, curveLabel, curveNo, "曲線上の点No.=", pointNo, "X1＝", Ax, "Y1＝", Ay, "Z1＝", Az, "X13＝", Dx, "Y13＝", Dy, "Z13＝", Dz))
                        SW1.Close()
                End Select
            Next
            解析動画.Instance.Refresh()
        Next
        ' The counters are reset for the edge curves, which number their lines with `lineNo2`
        ' starting again from 1, separately from the grid's `lineNo`.
        curveNo = 0
        pointNo = 0

        '-------------------------------------------------------------------------------
        ' 第2部: the four edge curves, curve type 2, appended to the same file.
        cc3 = 2
        cc3R = cc3
        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True

        ' Each set fixes one surface parameter and sweeps the other between two contact-geometry
        ' values. Sets 3 and 4 use twenty times as many steps as sets 1 and 2, and they switch to
        ' RadioButton8.
        For curveSet = 1 To 4
            If UV = -1 Then
                lineKind = 3
            Else
                lineKind = 1
            End If
            If curveSet = 1 Then
                fixedParam = RU0
                sweepStart = UU0
                sweepEnd = UU2
                sweepCount = 50 * cc9
                HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
            End If
            If curveSet = 2 Then
                fixedParam = RU2
                sweepStart = UU4
                sweepEnd = VV0
                sweepCount = 50 * cc9
                HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
            End If
            If curveSet = 3 Then
                fixedParam = RUL
                sweepStart = VV2
                sweepEnd = VV4
                sweepCount = 1000 * cc9
                ' Set 3 overrides the flank-based line kind with kind 4.
                lineKind = 4
                HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
            End If
            If curveSet = 4 Then
                ' `RUR` is moved 0.0001 toward zero while keeping its sign. For example, -2.5
                ' becomes -2.4999.
                fixedParam = RUR / Math.Abs(RUR) * (Math.Abs(RUR) - 0.0001)
                sweepStart = UTP2R
                sweepEnd = UTP0
                sweepCount = 1000 * cc9
                HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
            End If
            ' The step takes the sign of `sweepEnd` − `sweepStart`, so the sweep may also run
            ' downward. Unlike the outer grid loop, the end bound here is not padded.
            sweepStep = (sweepEnd - sweepStart) / sweepCount

            ' Each edge curve is separated only by two blank lines; no curve heading is written
            ' here.
            Select Case outputMode
                Case 1, 40
                    curveNo = curveNo + 1
                    pointNo = 0
                    Dim SW3 As New StreamWriter(FN, True, PID)
                    lineNo2 = lineNo2 + 1 : SW3.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo2, 0))
                    lineNo2 = lineNo2 + 1 : SW3.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo2, 0))
                    SW3.Close()
            End Select

            For sweepValue = sweepStart To sweepEnd Step sweepStep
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
                ' `JK14` is passed in slot 22 only for the edge curves.
                BY43(22) = JK14
                BY43(23) = JK
                BY43(30) = spec61
                BY43(31) = spec62
                BY43(32) = spec63
                BY43(33) = spec64
                BY43(34) = spec65
                BY43(35) = spec66
                BY43(44) = cc3
                BY43(45) = outputMode
                BY43 = ToothSurfaceAnalysisForm.CalculateToothSurface(BY43)
                FX = BY43(25)
                FY = BY43(26)
                FZ = BY43(27)
                FL = BY43(28)

                ' `P` is the previous point and `Q` the current one. `Q` still holds the last
                ' point of the previous set when a new set starts, which is why the first sweep
                ' value is skipped.
                Px = Qx
                Py = Qy
                Pz = Qz
                Qx = FX
                Qy = FY
                Qz = FZ
                If sweepValue = sweepStart Then
                    Continue For
                End If
                ' The edge curves apply only the sign filter. The radial and axial band test of
                ' the grid is not applied here.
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
                ' No neighbour slots are filled, so 個別線画Ｂ leaves slots 10 to 15 at zero.
                Dim KB2(45) As Double
                KB2(0) = Qx
                KB2(1) = Qy
                KB2(2) = Qz
                KB2(3) = Px
                KB2(4) = Py
                KB2(5) = Pz
                KB2(7) = lineKind
                KB2(8) = 1
                個別線画Ｂ(KB2)
                If radio22On = 1 Then
                    設定表示設定.Instance.RadioButton20.Checked = True
                End If

                ' Unlike the grid, the edge curves write their points in both mode 1 and mode 40.
                ' The first kept point again writes its predecessor first.
                Select Case outputMode
                    Case 1, 40
                        Dim SW4 As New StreamWriter(FN, True, PID)
                        pointNo = pointNo + 1
                        If pointNo = 1 Then
                            lineNo2 = lineNo2 + 1
                            SW4.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo2, 11, curveLabel2, curveNo, "曲線上の点No.=", pointNo, "X1＝", Px, "Y1＝", Py, "Z1＝", Pz))
                            pointNo = pointNo + 1
                        End If
                        lineNo2 = lineNo2 + 1
                        SW4.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo2, 1, curveLabel2, curveNo, "曲線上の点No.=", pointNo, "X1＝", Qx, "Y1＝", Qy, "Z1＝", Qz))
                        SW4.Close()
                End Select
            Next
            解析動画.Instance.Refresh()
        Next

        ' Row code 9 marks the end of the data. It is written only in modes 1 and 40.
        Select Case outputMode
            Case 1, 40
                Dim SW5 As New StreamWriter(FN, True, PID)
                lineNo2 = lineNo2 + 1 : SW5.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo2, 0))
                lineNo2 = lineNo2 + 1 : SW5.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo2, 9, "●終了"))
                lineNo2 = lineNo2 + 1 : SW5.WriteLine(ToothFlankAnalysisForm.歯面データ行(lineNo2, 0))
                SW5.Close()
        End Select

        '====================================================
        ' The forced selections are undone: curve type 2 leaves RadioButton6, then the states
        ' recorded on entry are replayed.
        If cc3R = 2 Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        ' The replay runs after RadioButton6 has been forced for curve type 2, so any selection
        ' recorded on entry is applied last.
        If wasRadio7 = -1 Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        If wasRadio6 = -1 Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        If wasRadio8 = -1 Then HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        If wasRadio12 = -1 Then 設定表示設定.Instance.RadioButton12.Checked = True
        If wasRadio16 = -1 Then 設定表示設定.Instance.RadioButton16.Checked = True
        ' If RadioButton22 was not on at entry, the buttons are left as this routine set them.
        If radio22On = 1 Then 設定表示設定.Instance.RadioButton22.Checked = True
    End Sub

    ''' <summary>
    ''' Draws one wheel segment into 解析動画.Instance.PictureBox4. The points (slots 0-2 and 3-5,
    ''' and the neighbour pair in 10-12 and 13-15 when given) are in the wheel's own frame; they are
    ''' taken into the worm's frame as AnalysisDrawingFormB.線画Ｂ does for 図解析図's PictureBox1-4
    ''' (X mirrored about the centre distance, Y and Z turned by the shaft angle), then drawn by
    ''' 個別線画 like the worm's.
    ''' </summary>
    Public Sub 個別線画Ｂ(ByVal XSEN() As Double)
        ' `DATA_H(11)` is the offset that X is mirrored about, and `DATA_H(1)` is the rotation
        ' angle for Y and Z.
        Dim DATA_H() As Double = 設計諸元設計.Instance.ComputeGearDesignResults()
        Dim Hz11 As Double = DATA_H(11)
        Dim Gw1 As Double = DATA_H(1)
        ' The copy carries every slot across unchanged, including line kind (7) and flag (8). Only
        ' the four point triples are rewritten below.
        Dim XSENＢ(45) As Double
        Array.Copy(XSEN, XSENＢ, XSEN.Length)
        ' Both the 10 and 13 start slots test the 10 to 12 triple. The 13 to 15 pair is therefore
        ' left untouched whenever the neighbour point is all zero.
        For Each k As Integer In New Integer() {0, 3, 10, 13}
            ' An all-zero neighbour (10-12) means "no neighbour" to 個別線画, so it stays zero.
            If k >= 10 And XSEN(10) = 0 And XSEN(11) = 0 And XSEN(12) = 0 Then
                Continue For
            End If
            ' X becomes `Hz11` − X, and (Y, Z) is mirrored in Y and turned by `Gw1`. For example,
            ' (10, 0, 5) with `Hz11` = 60 and `Gw1` = π/2 becomes (50, 5, 0).
            XSENＢ(k) = -XSEN(k) + Hz11
            XSENＢ(k + 1) = -XSEN(k + 1) * Math.Cos(Gw1) + XSEN(k + 2) * Math.Sin(Gw1)
            XSENＢ(k + 2) = XSEN(k + 1) * Math.Sin(Gw1) + XSEN(k + 2) * Math.Cos(Gw1)
        Next
        解析動画.Instance.個別線画(XSENＢ)
    End Sub

End Class
