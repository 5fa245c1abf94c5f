' Builds the tooth surface 1 animation data. It samples a tooth surface over a grid of two
' parameters, draws each accepted segment on the form and, in some output modes, writes numbered
' comma-separated rows to a Shift_JIS text file under the application's User folder. Settings come
' from arrays returned by several form singletons and from text boxes. The method then forces its
' own surface type and radio button choices and runs two phases: a grid phase with cc3 = 1, then a
' boundary-curve phase with cc3 = 2 that appends to the same file. Points come from 歯面計算 through
' slot arrays, segments go to 個別線画, and the radio buttons checked on entry are checked again at
' the end.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text

Partial Public Class 解析動画
    Inherits Form

    ''' <summary>
    ''' All inputs are read from form singletons, and all output goes to drawing calls and a text
    ''' file. The forms named below must therefore exist, and the text boxes parsed here must hold
    ''' numbers. CDbl throws InvalidCastException on text that is not a number, and that would stop
    ''' the method with the radio buttons already changed partway through.
    ''' </summary>
    Public Sub 歯面１動画データ()

        '======================================================
        Dim radio22On, wasRadio6, wasRadio7, wasRadio8, wasRadio12, wasRadio16 As Double
        Dim outputMode, cc3, cc3R As Double
        Dim detailValue2, detailValue3, detailValue4, detailValue5 As Double
        Dim UI, UV, JK, C14, JK14 As Double
        Dim RR, a3, gearKind As Integer
        Dim a3R, cc8, cc9 As Double
        Dim threadCount, threads, spec13, helixAngle, pitchRadius, spec18, spec19, normalModule, normalPressureAngle, faceWidth As Double
        Dim spec41, spec43, spec58, spec59, spec60, spec61, spec62, spec63, spec64, spec65, spec66, spec71, spec77 As Double
        Dim addendum, dedendum, tipRadius, rootRadius, zBoundA, zBoundB As Double
        Dim toothSpec2, toothSpec4, surfaceSign As Double
        Dim RU0, RU2, RU4, RV0, RUL, RUR, UU0, UU2, UU4, VV0, VV2, VV4, UTP2R, UTP0, G4 As Double
        ' rotation, surfaceAngle, surfaceAngle2, uOffset, vOffset, the u and v parameters declared
        ' here and those declared with tParam2 are given no value in this method. They therefore
        ' enter the calculation arrays and the rotation formulas as the Double default 0.
        Dim rotation, surfaceAngle, surfaceAngle2, uOffset, vOffset, uParam0, uParam2, uParam4, vParam0 As Double
        Dim tParam2, pitchParam, gParam3, fParam3, gParam2, gvParam2, gvParam0, guParam0, baseParam As Double
        Dim CC9R, dAX, Tx, Ty As Double
        Dim outerStart, outerEnd, outerStep, innerStart, innerEnd, innerStep, outerValue, innerValue As Double
        Dim lineKind, lineNo, lineNo2, curveNo, pointNo As Double
        Dim anng, ap, FF3, FF5, FF8, FF10, DMx, DMy, XP2, YP2, ZP2 As Double
        Dim Ax, Ay, Az, Cx, Cy, Cz, Dx, Dy, Dz, Ex, Ey, Ez As Double
        Dim radialFlag, prevRadialFlag, axialFlag, prevAxialFlag As Double
        Dim savedPitchRadius, savedAddendum, savedDedendum, savedTipRadius, savedRootRadius, PWR, crossRadius As Double
        Dim LQ, curveSet, fixedParam, sweepStart, sweepEnd, sweepCount, sweepStep, signValue, sweepValue, paramA, paramB As Double
        Dim savedG4, savedNormalModule, ratioH, arcCosValue, transverseAngle, thicknessAngle5, thicknessAngle6 As Double
        Dim textOffset, offsetAngle, heightOffset, shiftWidth, shiftWidth2, shiftAngle As Double
        Dim FX, FY, FZ, FL, Px, Py, Pz, Qx, Qy, Qz As Double
        Dim FN, FN1, SCh, curveLabel, curveLabel2 As String
        Dim PID, PID1 As Encoding

        ' radio22On records whether RadioButton22 was checked on entry, because the next step
        ' moves the selection to RadioButton20. Both drawing loops check RadioButton22 again just
        ' around each 個別線画 call and go back to RadioButton20 afterwards. The end of the method
        ' checks RadioButton22 once more when it was on at entry.
        If 設定表示設定.Instance.RadioButton22.Checked Then
            radio22On = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        ' pi is a literal with 15 significant digits. It converts radians to degrees for the
        ' header, where 0.349066 rad times 180 / pi gives 20 degrees, and it also appears in the
        ' tooth thickness angle of curve sets 5 and 6.
        Dim pi As Double = 3.14159265358979
        '==========================================================
        Dim TP(60) As Double
        ' Only two slots of the analysis settings are read. TP(5) becomes outputMode: 1 and 40
        ' enable file output, 40 also enables point rows in the grid phase, and 5 changes the grid
        ' density. TP(30) is the starting cc3, which is copied to cc3R before cc3 is overwritten.
        TP = ホーム.Instance.解析設定()
        outputMode = TP(5)
        cc3 = TP(30)
        ' These four parse the detail form's text boxes. An empty or non-numeric box makes CDbl
        ' throw before any drawing or file output starts.
        detailValue3 = CDbl(DetailSettingsFormII.Instance.TextBox3.Text)
        detailValue2 = CDbl(DetailSettingsFormII.Instance.TextBox2.Text)
        detailValue4 = CDbl(DetailSettingsFormII.Instance.TextBox4.Text)
        detailValue5 = CDbl(DetailSettingsFormII.Instance.TextBox5.Text)
        '=======================================================
        Dim C1(60) As Double
        ' From the gear settings, UI and UV choose the hand and flank text in the header. UV = -1
        ' also selects line kind 3 and, in file modes, mirrors the pressure angle. JK goes to slot
        ' 23 of every calculation array, and C14, through JK14, goes to slot 22 of the
        ' boundary-curve array only.
        C1 = 設定歯車設定.Instance.歯車設定()
        UI = C1(11)
        UV = C1(12)
        JK = C1(13)
        C14 = C1(14)
        JK14 = C14
        '========================================================
        Dim P3(60) As Double
        P3 = 設定表示設定.Instance.表示設定()
        ' From the display settings, RR = 4 swaps in radii typed on the design form for the band
        ' tests. a3 is saved in a3R and then forced to 1. gearKind = 2 collapses the outer sweep
        ' to a single value. Slots 23 and 24 are the density factors scaled just below.
        RR = CInt(P3(48))
        a3 = CInt(P3(1))
        gearKind = CInt(P3(11))
        cc8 = P3(23)
        cc9 = P3(24)
        ' Each density factor is scaled by 2.5. Example: P3(23) = 2 and P3(24) = 1 give cc8 = 5
        ' and cc9 = 2.5, so Tx = 500 and Ty = 125.
        cc8 = cc8 * 2.5
        cc9 = cc9 * 2.5
        '========================================================
        Dim DS(300) As Double
        ' In the design data, normalPressureAngle and helixAngle are in radians, since the header
        ' converts them with 180 / pi. pitchRadius is a radius, printed doubled as the pitch
        ' diameter: 20 mm is printed as 40 mm.
        DS = 設計諸元設計.Instance.諸元設計()
        threadCount = DS(3)
        threads = threadCount
        spec13 = DS(13)
        helixAngle = DS(14)
        pitchRadius = DS(17)
        spec18 = DS(18)
        spec19 = DS(19)
        normalModule = DS(20)
        normalPressureAngle = DS(2)
        faceWidth = DS(31)
        addendum = DS(33)
        dedendum = DS(34)
        textOffset = DS(39)
        spec41 = DS(41)
        spec43 = DS(43)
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
        ' Several locals are assigned more than once from DS, and only the last assignment counts.
        ' addendum and dedendum end as DS(111) and DS(112), tipRadius as DS(152), zBoundA as
        ' DS(161) and zBoundB as DS(159), while rootRadius comes from DS(137).
        addendum = DS(111)
        dedendum = DS(112)
        tipRadius = DS(132)
        zBoundB = DS(135)
        rootRadius = DS(137)
        zBoundA = DS(140)
        zBoundB = DS(147)
        tipRadius = DS(152)
        zBoundA = DS(153)
        zBoundA = DS(157)
        zBoundB = DS(158)
        zBoundB = DS(159)
        zBoundA = DS(161)
        '====================
        Dim G1(45) As Double
        ' From the tooth surface data, toothSpec2 sets the angle PWR used for the corrected root
        ' radius, and it is the single outer value when gearKind is 2. surfaceSign decides which
        ' sign of the fourth calculation result is kept. The G4 taken here is replaced from K1(32)
        ' a few lines later.
        G1 = 設計各種.Instance.歯面諸元()
        toothSpec2 = G1(2)
        G4 = G1(3)
        toothSpec4 = G1(4)
        surfaceSign = G1(5)
        Dim G3(45) As Double
        G3 = 設計各種.Instance.GetToothSurfaceSpecs()
        '====================================================
        Dim K1(45) As Double
        ' The variable ranges: RU4 and RV0 bound the outer sweep, and their order is swapped
        ' below. RU0 to RU2 bound the inner sweep. RUL and RUR give the fixed parameters of
        ' boundary sets 3 and 4, and they are also the inner range when cc3 is 4. The UU, VV and
        ' UTP values are the sweep ends of the boundary curve sets.
        K1 = 設計各種.Instance.変数範囲()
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
        ' cc3R holds cc3 as read from TP(30) so that it can be put back at the end, because cc3 is
        ' set to 1 and then to 2 below.
        cc3R = cc3

        '=========================================
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked Then
            ' Each was* flag becomes -1 when its radio button is checked on entry. The method
            ' checks other buttons itself further down, and it uses these flags at the end to
            ' check again the ones that were on.
            wasRadio7 = -1
        End If
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked Then
            wasRadio6 = -1
        End If
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked Then
            wasRadio8 = -1
        End If
        '======================================================
        a3R = a3
        '=======================================================
        If 設定表示設定.Instance.RadioButton12.Checked Then
            wasRadio12 = -1
        End If
        If 設定表示設定.Instance.RadioButton16.Checked Then
            wasRadio16 = -1
        End If

        ' cc3 and a3 are forced to 1 for the grid phase whatever the settings say, and
        ' RadioButton7 and RadioButton12 are checked to match. The saved copies cc3R and a3R and
        ' the was* flags carry the earlier choice to the restore at the end.
        cc3 = 1 'ウォーム歯面曲線か　歯面1　曲線か
        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        a3 = 1
        設定表示設定.Instance.RadioButton12.Checked = True

        Select Case cc3
            Case 1, 4

                ' RU4 and RV0 swap places through CC9R and dAX, so the outer sweep runs from the
                ' value read as K1(5) to the one read as K1(4). For K1(4) = -3 and K1(5) = 5 it
                ' goes from 5 down to -3 with a negative step. The same swap after the loops puts
                ' them back in read order.
                CC9R = RU4
                dAX = RV0
                RU4 = dAX
                RV0 = CC9R

                Select Case a3
                    Case 1

                        ' Tx and Ty count intervals, not points: with cc8 = 5 and an outer range
                        ' of 2, Tx = 500 gives an outer step of 0.004. Output mode 5 uses 10 * cc8
                        ' outer intervals and 100 * cc9 inner intervals instead.
                        Tx = 100 * cc8
                        Ty = 50 * cc9
                        If outputMode = 5 Then

                            Tx = 10 * cc8
                            Ty = 100 * cc9
                        End If

                        outerStart = RU4
                        outerEnd = RV0
                        outerStep = (outerEnd - outerStart) / Tx

                        ' With cc3 = 1 the inner sweep runs over RU0 to RU2, and with cc3 = 4 over
                        ' RUL to RUR. For any other cc3, innerStart and innerEnd stay 0 and
                        ' innerStep is 0.
                        Select Case cc3
                            Case 1
                                innerStart = RU0
                                innerEnd = RU2
                            Case 4
                                innerStart = RUL
                                innerEnd = RUR
                        End Select

                        innerStep = (innerEnd - innerStart) / Ty
                    ' With a3 = 2 the roles change. The RU0 or RUL range becomes the outer sweep
                    ' with 40 * cc8 intervals, and the swapped RU4 to RV0 range becomes the inner
                    ' sweep with 100 * cc9 intervals.
                    Case 2
                        Tx = 40 * cc8
                        Ty = 100 * cc9
                        Select Case cc3
                            Case 1
                                outerStart = RU0
                                outerEnd = RU2
                            Case 4
                                outerStart = RUL
                                outerEnd = RUR
                        End Select
                        outerStep = (outerEnd - outerStart) / Tx

                        innerStart = RU4
                        innerEnd = RV0
                        innerStep = (innerEnd - innerStart) / Ty
                End Select

                ' For gearKind 2 the outer sweep is a single value. For a3 = 1 the step toothSpec2
                ' / toothSpec2 ^ 2 * 0.001 equals 0.001 / toothSpec2. With toothSpec2 = 0.5 the
                ' step is 0.002 and the loop limit is 0.5005, so 0.5 is visited and 0.502 ends the
                ' loop. With -0.5, step and limit both flip sign, and again only one value is
                ' visited.
                Select Case gearKind
                    Case 2
                        Select Case a3
                            Case 1
                                outerStart = toothSpec2
                                outerEnd = outerStart
                                outerStep = outerStart / outerStart ^ 2 * 0.001
                            Case 2
                                outerStart = 0
                                outerEnd = outerStart
                                outerStep = outerStart / outerStart ^ 2 * 0.0001
                        End Select
                End Select

                ' lineKind is passed to the drawing call as slot 7. The grid phase uses 3 when UV
                ' is -1 and 1 otherwise.
                If UV = -1 Then
                    lineKind = 3
                Else
                    lineKind = 1
                End If

                PID = Encoding.GetEncoding("Shift_JIS")
                ' FN follows the last checked of the five data-folder buttons, and the file name
                ' is the same in every folder. If none of the five is checked, FN stays Nothing
                ' and the StreamWriter constructor throws ArgumentNullException.
                If DetailSettingsForm.Instance.RadioButton6.Checked Then
                    FN = GetExeAppPath() & "\User\歯面動画データ\データ１\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton5.Checked Then
                    FN = GetExeAppPath() & "\User\歯面動画データ\データ２\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton13.Checked Then
                    FN = GetExeAppPath() & "\User\歯面動画データ\データ３\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton14.Checked Then
                    FN = GetExeAppPath() & "\User\歯面動画データ\データ４\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton15.Checked Then
                    FN = GetExeAppPath() & "\User\歯面動画データ\データ５\原歯面１データ.txt"
                End If

                'StreamWriter オブジェクトの作成
                Dim sw As New StreamWriter(FN, False, PID)
                ' sw was opened without append, so the file is emptied on every call whatever
                ' outputMode is. In modes 1 and 40 the title row goes through sw, which is closed
                ' before a second writer opens the same path for appending. Any other mode only
                ' closes it, leaving an empty file.
                Select Case outputMode
                    Case 1, 40
                        lineNo = 0
                        lineNo = lineNo + 1
                        ' Each row joins a counter, "D=", a row code, a text cell and padding with
                        ' commas into 50 fields; rows that carry a value cell have one padding
                        ' cell fewer, so the count stays 50. Row code 0 marks header and spacer
                        ' rows, 11 a curve's first point, 1 a following point and 9 the end
                        ' marker. Numbers become strings through Option Strict Off conversion.
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "ＷＩウォームギヤ解析ソフト",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        sw.WriteLine(SCh)
                        'ファイルを閉じる
                        sw.Close()
                        'StreamWriter オブジェクトの作成2
                        Dim TR As New StreamWriter(FN, True, PID)

                        ' lineNo continues from the title row, so the header rows are numbered 2,
                        ' 3 and onward.
                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "●【歯面１データ】",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        ' One of the four hand and flank rows is written when UI is 1 or 2 and UV
                        ' is 1 or -1. With any other values none is written, although lineNo has
                        ' already advanced.
                        If UI = 1 And UV = 1 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　右ねじれ　　右歯面",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If
                        If UI = 1 And UV = -1 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　右ねじれ　　左歯面",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If
                        If UI = 2 And UV = 1 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　左ねじれ　　右歯面",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If
                        If UI = 2 And UV = -1 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　左ねじれ　　左歯面",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If

                        lineNo = lineNo + 1
                        ' The method label follows cc3 and a3. Both are 1 in this phase, so the
                        ' first of the four labels is the one written.
                        If cc3 = 1 And a3 = 1 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　歯面母線の線織面　　面表示－方法１　　変数A",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If
                        If cc3 = 1 And a3 = 2 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　ｲﾝﾎﾞリュート曲線の曲線織面　　面表示－方法１　　変数B",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If
                        If cc3 = 4 And a3 = 1 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　歯面母線の曲線織面　　面表示－方法２　変数A",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If
                        If cc3 = 4 And a3 = 2 Then
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　つるまき線の曲線織面　　面表示－方法２　　変数B",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            TR.WriteLine(SCh)
                        End If

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　歯車の種類＝", "ウォーム",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        ' The header prints pitchRadius doubled as a diameter, then faceWidth,
                        ' threadCount, and the lead angle derived below.
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　ピッチ円直径（mm）＝", pitchRadius * 2,
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　歯幅（mm）＝", faceWidth,
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　条数＝", threadCount,
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        ' The printed lead angle is the complement of the helix angle: helixAngle
                        ' = 1.4 rad gives (1.5708 - 1.4) * 180 / pi, about 9.79 degrees. Math.Abs
                        ' makes a negative helixAngle print the same value.
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　進み角（度）＝", (pi / 2 - Math.Abs(helixAngle)) * 180 / pi,
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        ' For the left flank (UV = -1) the pressure angle is replaced by pi minus
                        ' itself, so 20 degrees prints as 160. The changed value stays in
                        ' normalPressureAngle: it is passed in slot 1 of every later calculation
                        ' and used for the transverse angle. Because this sits inside the header
                        ' branch, that value depends on outputMode as well as on UV.
                        If UV = -1 Then
                            normalPressureAngle = pi - normalPressureAngle
                        End If

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　歯直角圧力角（度）＝", normalPressureAngle * 180 / pi,
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　歯直角モジュール（mm）＝", normalModule,
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　座標系＝", "歯車１の静止座標系（X，Y，Z）mm",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "　　　　　　出力データ（X1，Y1，Z1）＝", "（X，Y，Z）",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", ""})
                        TR.WriteLine(SCh)

                        lineNo = lineNo + 1
                        SCh = String.Join(",", New String() {lineNo, "D=", 0, "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        TR.WriteLine(SCh)
                        ' TR closes the header before the loop opens its own writers on the same
                        ' path.
                        TR.Close()
                    Case Else
                        ' In modes other than 1 and 40 the grid phase writes nothing more to the
                        ' file.
                        sw.Close()
                End Select

                ' The limit lies 0.1 % of Abs(outerEnd) beyond outerEnd in the step direction,
                ' so the last outer value is reached despite rounding in the accumulated step.
                ' Example: end 2, step 0.004, limit 2.002, so 2.0 is included.
                For outerValue = outerStart To outerEnd + Math.Abs(outerEnd) * 0.001 * Math.Sign(outerStep) Step outerStep

                    ' In file modes each outer value starts a new curve. curveNo counts up,
                    ' pointNo restarts at 0, and a blank row, a label row carrying curveNo and
                    ' another blank row are appended before the curve's points.
                    Select Case outputMode
                        Case 1, 40

                            ' Every writer in this loop appends and is closed before the next one
                            ' opens on the same path. A StreamWriter keeps the file open for
                            ' writing, so a second writer on that path would fail while the first
                            ' is still open.
                            Dim SW2 As New StreamWriter(FN, True, PID)

                            curveNo = curveNo + 1
                            pointNo = 0
                            lineNo = lineNo + 1
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            ' ファイルに書き込む
                            SW2.WriteLine(SCh)

                            lineNo = lineNo + 1
                            If cc3 = 1 And a3 = 1 Then
                                SCh = String.Join(",", New String() {lineNo, "D=", 0, "【歯面母線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW2.WriteLine(SCh)
                            End If

                            'ｲﾝﾎﾞリュート曲線の曲線織面
                            If cc3 = 1 And a3 = 2 Then
                                SCh = String.Join(",", New String() {lineNo, "D=", 0, "【ｲﾝﾎﾞリュート曲線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW2.WriteLine(SCh)
                            End If

                            '歯面母線の曲線織面
                            If cc3 = 4 And a3 = 1 Then
                                SCh = String.Join(",", New String() {lineNo, "D=", 0, "【歯面母線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW2.WriteLine(SCh)
                            End If

                            'つるまき線の曲線織面
                            If cc3 = 4 And a3 = 2 Then
                                SCh = String.Join(",", New String() {lineNo, "D=", 0, "【つるまき線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW2.WriteLine(SCh)
                            End If

                            lineNo = lineNo + 1
                            SCh = String.Join(",", New String() {lineNo, "D=", 0, "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            ' ファイルに書き込む
                            SW2.WriteLine(SCh)
                            SW2.Close()
                    End Select

                    ' Each inner value yields one surface point. With a3 = 1 the outer value goes
                    ' to ap and the inner value to anng, so one outer pass traces one curve at a
                    ' fixed ap.
                    For innerValue = innerStart To innerEnd Step innerStep

                        Select Case a3
                            Case 1
                                ap = outerValue
                                anng = innerValue
                            Case 2
                                anng = outerValue
                                ap = innerValue
                        End Select

                        ' A new array is built for each point because the results are read back
                        ' from slots 25 to 28 of the same array after the call. Slots 26 to 28
                        ' also carry the inputs tParam2, pitchParam and gParam3, so reusing an
                        ' array would feed results back in as inputs. The slot numbers must match
                        ' those 歯面計算 uses. Slots 15, 20, 21 and 22 stay 0 in this array.
                        Dim BY41(45) As Double
                        BY41(1) = normalPressureAngle
                        BY41(2) = anng
                        BY41(3) = ap
                        BY41(4) = surfaceAngle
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
                        BY41(18) = uOffset
                        BY41(19) = vOffset
                        BY41(23) = JK
                        BY41(30) = spec61
                        BY41(31) = spec62
                        BY41(32) = spec63
                        BY41(33) = spec64
                        BY41(34) = spec65
                        BY41(35) = spec66
                        BY41(36) = uParam0
                        BY41(37) = uParam2
                        BY41(38) = uParam4
                        BY41(39) = vParam0
                        BY41(26) = tParam2
                        BY41(27) = pitchParam
                        BY41(28) = gParam3
                        BY41(29) = fParam3
                        BY41(40) = gParam2
                        BY41(41) = gvParam2
                        BY41(42) = gvParam0
                        BY41(43) = guParam0
                        BY41(24) = baseParam
                        BY41(44) = cc3
                        BY41(45) = outputMode
                        歯面計算(BY41)

                        ' FF3 and FF8 serve as the point's X and Y and FF10 as its Z, as the
                        ' rotation and the band tests below use them. FF5 only serves the sign
                        ' test against surfaceSign.
                        FF3 = BY41(25)
                        FF8 = BY41(26)
                        FF10 = BY41(27)
                        FF5 = BY41(28)

                        ' In file modes a second point is computed one outer step further along
                        ' the parameter the outer loop walks. With a3 = 1 the outer value is ap,
                        ' so DMy shifts slot 3; with a3 = 2 it is anng, so DMx shifts slot 2. With
                        ' outerValue 2.0 and step 0.004 the partner lies at ap 2.004, the point on
                        ' the next curve at the same inner value.
                        Select Case outputMode
                            Case 1, 40

                                Select Case a3
                                    Case 1
                                        DMx = 0
                                        DMy = outerStep
                                    Case 2
                                        DMx = outerStep
                                        DMy = 0
                                End Select

                                ' This array has the same layout as BY41 with one parameter
                                ' shifted. Slots 25 to 27 come back as the partner point's X, Y
                                ' and Z, which later fill the X13, Y13 and Z13 columns.
                                Dim BY42(45) As Double
                                BY42(1) = normalPressureAngle
                                BY42(2) = anng + DMx
                                BY42(3) = ap + DMy
                                BY42(4) = surfaceAngle
                                BY42(5) = spec13
                                BY42(6) = spec71
                                BY42(7) = spec58
                                BY42(8) = spec59
                                BY42(9) = spec60
                                BY42(10) = pitchRadius
                                BY42(11) = spec18
                                BY42(12) = spec19
                                BY42(13) = G4
                                BY42(14) = toothSpec2
                                BY42(16) = toothSpec4
                                BY42(17) = spec77
                                BY42(18) = uOffset
                                BY42(19) = vOffset
                                BY42(23) = JK
                                BY42(30) = spec61
                                BY42(31) = spec62
                                BY42(32) = spec63
                                BY42(33) = spec64
                                BY42(34) = spec65
                                BY42(35) = spec66
                                BY42(36) = uParam0
                                BY42(37) = uParam2
                                BY42(38) = uParam4
                                BY42(39) = vParam0
                                BY42(26) = tParam2
                                BY42(27) = pitchParam
                                BY42(28) = gParam3
                                BY42(29) = fParam3
                                BY42(40) = gParam2
                                BY42(41) = gvParam2
                                BY42(42) = gvParam0
                                BY42(43) = guParam0
                                BY42(44) = cc3
                                BY42(45) = outputMode
                                歯面計算(BY42)

                                XP2 = BY42(25)
                                YP2 = BY42(26)
                                ZP2 = BY42(27)
                        End Select
                        '===============================================================
                        Cx = Ax
                        Cy = Ay
                        Cz = Az
                        Ex = Dx
                        Ey = Dy
                        Ez = Dz

                        ' C and E were just given the previous A and D, so each drawn segment
                        ' joins two consecutive inner points of a curve. rotation turns the point
                        ' about the Z axis with the usual 2D rotation. With rotation at 0, cos is
                        ' 1 and sin is 0, so A is simply (FF3, FF8, FF10).
                        Ax = FF3 * Math.Cos(rotation) - FF8 * Math.Sin(rotation)
                        Ay = FF3 * Math.Sin(rotation) + FF8 * Math.Cos(rotation)
                        Az = FF10

                        Dx = XP2 * Math.Cos(rotation) - YP2 * Math.Sin(rotation)
                        Dy = XP2 * Math.Sin(rotation) + YP2 * Math.Cos(rotation)
                        Dz = ZP2

                        '======================================================

                        prevRadialFlag = radialFlag
                        ' The previous point's flags are kept so that a segment can be rejected
                        ' when either of its two ends lies outside the bands.
                        prevAxialFlag = axialFlag
                        ' With RR = 4 the radii come from the design form instead: pitchRadius 20,
                        ' addendum 2 and dedendum 2.5 typed there give tipRadius 22 and rootRadius
                        ' 17.5. The current values are saved first and put back after the band
                        ' tests. RadioButton22 and then RadioButton23 are checked around the read.
                        If RR = 4 Then
                            設定表示設定.Instance.RadioButton22.Checked = True
                            savedPitchRadius = pitchRadius
                            savedAddendum = addendum
                            savedDedendum = dedendum
                            savedTipRadius = tipRadius
                            savedRootRadius = rootRadius
                            pitchRadius = CDbl(設計諸元設計.Instance.TextBox14.Text)
                            addendum = CDbl(設計諸元設計.Instance.TextBox41.Text)
                            dedendum = CDbl(設計諸元設計.Instance.TextBox40.Text)
                            tipRadius = pitchRadius + addendum
                            rootRadius = pitchRadius - dedendum
                            設定表示設定.Instance.RadioButton23.Checked = True
                        End If
                        '==========================================================

                        ' With RR = 4 the values saved in that block are kept, so the restore
                        ' further down puts back the radii from before the text-box values.
                        If RR <> 4 Then
                            savedRootRadius = rootRadius
                            savedPitchRadius = pitchRadius
                        End If
                        ' For the band test only, pitchRadius takes the basic design form's
                        ' TextBox7 value, and rootRadius is raised to crossRadius = Sqrt(root ^ 2
                        ' + ((pitch - root) / Tan(pi / 2 - toothSpec2)) ^ 2). For example, root
                        ' 17, pitch 20 and toothSpec2 = pi / 4 give Tan 1 and crossRadius Sqrt(289
                        ' + 9), about 17.26. Both radii are put back right after the tests, so
                        ' each point starts from the saved values.
                        pitchRadius = CDbl(設計基本諸元設計.Instance.TextBox7.Text)
                        PWR = pi / 2 - toothSpec2
                        crossRadius = Math.Sqrt(rootRadius ^ 2 + ((pitchRadius - rootRadius) / Math.Tan(PWR)) ^ 2)
                        rootRadius = crossRadius

                        ' The flags restart at 0 for each point. The radial flag compares r =
                        ' Sqrt(FF3² + FF8²) with the corrected root radius and the tip radius, and
                        ' a later test overwrites an earlier one. With root 17.26 and tip 22, r =
                        ' 16 gives 1, r = 23 gives 3, and r = 18 stays 0.
                        radialFlag = 0
                        axialFlag = 0

                        If rootRadius > Math.Sqrt(FF3 * FF3 + FF8 * FF8) Then
                            radialFlag = 1
                        End If
                        If rootRadius > Math.Sqrt(FF3 * FF3 + FF8 * FF8) And tipRadius < Math.Sqrt(FF3 * FF3 + FF8 * FF8) Then
                            radialFlag = 2
                        End If
                        If tipRadius < Math.Sqrt(FF3 * FF3 + FF8 * FF8) Then
                            radialFlag = 3
                        End If

                        ' The axial flag does the same for Z. With zBoundA = -10 and zBoundB = 10,
                        ' Z = -12 gives 1, Z = 12 gives 3, and Z = 0 stays 0.
                        If zBoundA > FF10 Then
                            axialFlag = 1
                        End If
                        If zBoundA > FF10 And zBoundB < FF10 Then
                            axialFlag = 2
                        End If
                        If zBoundB < FF10 Then
                            axialFlag = 3
                        End If

                        rootRadius = savedRootRadius
                        pitchRadius = savedPitchRadius
                        If RR = 4 Then
                            pitchRadius = savedPitchRadius
                            addendum = savedAddendum
                            dedendum = savedDedendum
                            tipRadius = savedTipRadius
                            rootRadius = savedRootRadius
                        End If

                        ' The first inner point has no partner on this curve, because C still
                        ' holds the last point of the previous curve. It only seeds A and D and
                        ' the flags that the second point's segment is tested with.
                        If innerValue = innerStart Then
                            Continue For
                        End If
                        ' A segment is skipped when either end has radial flag 1 or 3 or axial
                        ' flag 1 or 3, so only segments with both ends inside both bands are
                        ' drawn. These tests use Continue For only after C, A, E, D and the flags
                        ' have been updated, so the next segment still starts from this point.
                        If radialFlag = 1 Then
                            Continue For
                        End If
                        If prevRadialFlag = 1 Then
                            Continue For
                        End If
                        If radialFlag = 3 Then
                            Continue For
                        End If
                        If prevRadialFlag = 3 Then
                            Continue For
                        End If
                        If axialFlag = 1 Then
                            Continue For
                        End If
                        If prevAxialFlag = 1 Then
                            Continue For
                        End If
                        If axialFlag = 3 Then
                            Continue For
                        End If
                        If prevAxialFlag = 3 Then
                            Continue For
                        End If
                        ' Only points whose fourth result FF5 has the sign of surfaceSign are
                        ' kept, and FF5 = 0 is always dropped. With surfaceSign 1, FF5 = -0.2 is
                        ' skipped and 0.3 is drawn. If surfaceSign is 0, only the zero test
                        ' applies.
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
                        '======================================================
                        Dim KB1(45) As Double
                        ' The drawing array carries the current point A in slots 0 to 2 and the
                        ' previous point C in 3 to 5. The partner points D and E go in 10 to 12
                        ' and 13 to 15, the line kind in slot 7 and 1 in slot 8. 個別線画 is called on
                        ' the shared Instance.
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
                        Instance.個別線画(KB1)
                        '======================================================

                        If radio22On = 1 Then
                            設定表示設定.Instance.RadioButton20.Checked = True
                        End If

                        ' In this phase point rows are written only in mode 40; mode 1 gets the
                        ' curve label blocks alone. The first kept segment of a curve writes two
                        ' rows: its start C with E under code 11, then its end A with D under code
                        ' 1, so pointNo goes 1 and 2. Each later segment adds one row with A and
                        ' D.
                        Select Case outputMode
                            Case 40

                                'ファイルがなければ新規作成、あれば追加書込する
                                Dim SW1 As New StreamWriter(FN, True, PID)
                                pointNo = pointNo + 1
                                If cc3 = 1 And a3 = 1 Then
                                    curveLabel = "歯面母線No.="
                                End If
                                If cc3 = 1 And a3 = 2 Then
                                    curveLabel = "ｲﾝﾎﾞリュート曲線No.="
                                End If
                                If cc3 = 4 And a3 = 1 Then
                                    curveLabel = "歯面母線No.="
                                End If
                                If cc3 = 4 And a3 = 2 Then
                                    curveLabel = "つるまき線No.="
                                End If
                                If pointNo = 1 Then
                                    lineNo = lineNo + 1
                                    SCh = String.Join(",", New String() {lineNo, "D=", 11, curveLabel, curveNo, "曲線上の点No.=", pointNo,
                                        "X1＝", Cx, "Y1＝", Cy, "Z1＝", Cz, "X13＝", Ex, "Y13＝", Ey, "Z13＝", Ez,
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        ""})
                                    SW1.WriteLine(SCh)
                                    pointNo = pointNo + 1
                                End If
                                lineNo = lineNo + 1
                                SCh = String.Join(",", New String() {lineNo, "D=", 1, curveLabel, curveNo, "曲線上の点No.=", pointNo,
                                    "X1＝", Ax, "Y1＝", Ay, "Z1＝", Az, "X13＝", Dx, "Y13＝", Dy, "Z13＝", Dz,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    ""})
                                SW1.WriteLine(SCh)
                                'ファイルを閉じる
                                SW1.Close()
                        End Select
                    Next

                    ' Refresh repaints the form once per outer curve, so the drawing grows curve
                    ' by curve.
                    Instance.Refresh()
                Next

                ' The counters restart for the second phase, and RU4 and RV0 are swapped back into
                ' the order read from K1.
                curveNo = 0
                pointNo = 0
                CC9R = RU4
                dAX = RV0
                RU4 = dAX
                RV0 = CC9R
        End Select

        '=======================================
        cc3 = 2
        ' The second phase runs with cc3 = 2 and RadioButton6 checked. Its rows are appended to
        ' the file chosen by the same five buttons and are numbered by lineNo2 starting from 1.
        ' Its segments go through the same drawing method.
        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True

        '-------------------------------------------------------------------------------
        '歯面２動画作成
        Select Case cc3
            Case 2

                ' cc3R is overwritten with 2 here, so the value read from TP(30) no longer reaches
                ' the end of the method. There cc3 becomes 2, and RadioButton6 is checked before
                ' the was* flags are applied.
                cc3R = cc3
                PID1 = Encoding.GetEncoding("Shift_JIS")
                If DetailSettingsForm.Instance.RadioButton6.Checked Then
                    FN1 = GetExeAppPath() & "\User\歯面動画データ\データ１\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton5.Checked Then
                    FN1 = GetExeAppPath() & "\User\歯面動画データ\データ２\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton13.Checked Then
                    FN1 = GetExeAppPath() & "\User\歯面動画データ\データ３\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton14.Checked Then
                    FN1 = GetExeAppPath() & "\User\歯面動画データ\データ４\原歯面１データ.txt"
                End If
                If DetailSettingsForm.Instance.RadioButton15.Checked Then
                    FN1 = GetExeAppPath() & "\User\歯面動画データ\データ５\原歯面１データ.txt"
                End If

                If HomeDetailSettingsForm.Instance.RadioButton3.Checked And UV = 1 Then
                    LQ = 9
                Else
                    LQ = 4
                End If
                If HomeDetailSettingsForm.Instance.RadioButton2.Checked And UV = 1 Then
                    LQ = 9
                End If

                LQ = 4

                ' curveSet runs from 1 to LQ, which holds 4 when the loop starts. Each set fixes
                ' one parameter, picks a sweep range and count, a line kind and one of two radio
                ' buttons, then samples one curve. The branches are separate If blocks, so a value
                ' without a branch keeps the previous set's choices.
                For curveSet = 1 To LQ

                    ' Sets 1 and 2 use 50 * cc9 intervals, 125 with cc9 = 2.5. They sweep the UU0
                    ' to UU2 and UU4 to VV0 ranges at the fixed values RU0 and RU2.
                    If curveSet = 1 Then
                        fixedParam = RU0
                        sweepStart = UU0
                        sweepEnd = UU2
                        sweepCount = 50 * cc9
                        sweepStep = (sweepEnd - sweepStart) / sweepCount
                        If UV = -1 Then
                            lineKind = 3
                        Else
                            lineKind = 1
                        End If
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    End If

                    If curveSet = 2 Then
                        fixedParam = RU2
                        sweepStart = UU4
                        sweepEnd = VV0
                        sweepCount = 50 * cc9
                        sweepStep = (sweepEnd - sweepStart) / sweepCount
                        If UV = -1 Then
                            lineKind = 3
                        Else
                            lineKind = 1
                        End If
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    End If

                    ' Set 3 is sampled twenty times finer, at 1000 * cc9 intervals (2500 with cc9
                    ' = 2.5), at the fixed value RUL. It always uses line kind 4 with
                    ' RadioButton8.
                    If curveSet = 3 Then
                        fixedParam = RUL
                        sweepStart = VV2
                        sweepEnd = VV4
                        sweepCount = 1000 * cc9
                        sweepStep = (sweepEnd - sweepStart) / sweepCount
                        lineKind = 4
                        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                    End If

                    If curveSet = 4 Then
                        ' signValue is +1 or -1 from the sign of RUR, so the fixed parameter lies
                        ' 0.0001 inside RUR toward zero: RUR = -3 gives -2.9999, and RUR = 3 gives
                        ' 2.9999.
                        signValue = RUR / Math.Abs(RUR)
                        fixedParam = signValue * (Math.Abs(RUR) - 0.0001)
                        sweepStart = UTP2R
                        sweepEnd = UTP0
                        sweepCount = 1000 * cc9
                        sweepStep = (sweepEnd - sweepStart) / sweepCount
                        If UV = -1 Then
                            lineKind = 3
                        Else
                            lineKind = 1
                        End If
                        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                    End If

                    ' Set 5 recomputes UU2 as UU0 minus a tooth thickness angle. normalModule
                    ' temporarily holds the TextBox37 value, so ratioH = G4 / (pitchRadius + that
                    ' value). arcCosValue is the arccosine of ratioH, written as Atan(-x / Sqrt(1
                    ' - x²)) + pi / 2. The transverse angle is Atan(Tan(normal angle) /
                    ' Cos(helix)). ratioH must lie strictly between -1 and 1, and G4 must be
                    ' nonzero and not exceed pitchRadius, or Sqrt and the division give NaN or
                    ' infinity.
                    If curveSet = 5 Then
                        fixedParam = RU0
                        sweepStart = UU0
                        savedG4 = G4
                        savedNormalModule = normalModule
                        addendum = CDbl(設計諸元設計.Instance.TextBox37.Text)
                        normalModule = addendum
                        ratioH = G4 / (pitchRadius + normalModule)
                        arcCosValue = Math.Atan(-ratioH / Math.Sqrt(-ratioH * ratioH + 1)) + 2 * Math.Atan(1)
                        transverseAngle = Math.Atan(Math.Tan(normalPressureAngle) / Math.Cos(helixAngle))
                        ' The angle is 2 * (Acos(ratioH) + pi / (2 * |threads|) + Sqrt(r² - G4²) /
                        ' G4 - transverse angle - Sqrt((r + value)² - G4²) / G4). The middle term,
                        ' written 2 * pi / |threads| / 4, is pi / 4 for threads = 2.
                        thicknessAngle5 = 2 * (arcCosValue + 2 * pi / Math.Abs(threads) / 4 + (Math.Sqrt(pitchRadius ^ 2 - G4 ^ 2) / G4 - transverseAngle) - Math.Sqrt((pitchRadius + normalModule) ^ 2 - G4 ^ 2) / G4)
                        UU2 = UU0 - thicknessAngle5
                        normalModule = savedNormalModule
                        textOffset = CDbl(設計諸元設計.Instance.TextBox49.Text) / Math.Cos(helixAngle)
                        offsetAngle = textOffset / pitchRadius
                        If 設定表示設定.Instance.RadioButton22.Checked Then
                            heightOffset = CDbl(設計諸元設計.Instance.TextBox14.Text) - pitchRadius
                        End If
                        ' The end of set 5 is moved by two angles. The first is the TextBox49
                        ' value divided by Cos(helix) and by pitchRadius, for example 0.1 / 20 =
                        ' 0.005 rad at zero helix. The second is a shift of -normalModule *
                        ' (spec41 + spec43) * 2 * Tan(pressure angle), divided by Cos(helix) and
                        ' by pitchRadius. baseParam = UU0 then reaches slot 24 of every later
                        ' calculation.
                        shiftWidth = -normalModule * (spec41 + spec43) * 2 * Math.Tan(normalPressureAngle)
                        shiftWidth2 = shiftWidth
                        shiftAngle = shiftWidth2 / Math.Cos(helixAngle) / pitchRadius
                        sweepEnd = UU2 + offsetAngle + shiftAngle
                        sweepCount = 50 * cc9
                        sweepStep = (sweepEnd - sweepStart) / sweepCount
                        baseParam = UU0
                        G4 = savedG4
                        lineKind = 1
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    End If

                    ' Set 6 repeats the set 5 computation from RU2 and UU4, writes its result into
                    ' VV0, and uses UU4 as baseParam.
                    If curveSet = 6 Then
                        fixedParam = RU2
                        sweepStart = UU4
                        savedG4 = G4
                        savedNormalModule = normalModule
                        addendum = CDbl(設計諸元設計.Instance.TextBox37.Text)
                        normalModule = addendum
                        ratioH = G4 / (pitchRadius + normalModule)
                        arcCosValue = Math.Atan(-ratioH / Math.Sqrt(-ratioH * ratioH + 1)) + 2 * Math.Atan(1)
                        transverseAngle = Math.Atan(Math.Tan(normalPressureAngle) / Math.Cos(helixAngle))
                        thicknessAngle6 = 2 * (arcCosValue + 2 * pi / Math.Abs(threads) / 4 + (Math.Sqrt(pitchRadius ^ 2 - G4 ^ 2) / G4 - transverseAngle) - Math.Sqrt((pitchRadius + normalModule) ^ 2 - G4 ^ 2) / G4)
                        VV0 = UU4 - thicknessAngle6
                        normalModule = savedNormalModule
                        textOffset = CDbl(設計諸元設計.Instance.TextBox49.Text) / Math.Cos(helixAngle)
                        offsetAngle = textOffset / pitchRadius
                        If 設定表示設定.Instance.RadioButton22.Checked Then
                            heightOffset = CDbl(設計諸元設計.Instance.TextBox14.Text) - pitchRadius
                        End If
                        shiftWidth = -normalModule * (spec41 + spec43) * 2 * Math.Tan(normalPressureAngle)
                        shiftWidth2 = shiftWidth
                        shiftAngle = shiftWidth2 / Math.Cos(helixAngle) / pitchRadius
                        sweepEnd = VV0 + offsetAngle + shiftAngle
                        sweepCount = 50 * cc9
                        sweepStep = (sweepEnd - sweepStart) / sweepCount
                        baseParam = UU4
                        G4 = savedG4
                        lineKind = 1
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    End If

                    ' In file modes 1 and 40 each curve set opens a block. curveNo counts the
                    ' sets, pointNo restarts, and a blank row comes before and after the label
                    ' rows.
                    Select Case outputMode
                        Case 1, 40
                            Dim SW3 As New StreamWriter(FN1, True, PID1)
                            curveNo = curveNo + 1
                            pointNo = 0
                            lineNo2 = lineNo2 + 1
                            SCh = String.Join(",", New String() {lineNo2, "D=", 0, "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            SW3.WriteLine(SCh)

                            lineNo2 = lineNo2 + 1
                            If cc3 = 1 And a3 = 1 Then
                                SCh = String.Join(",", New String() {lineNo2, "D=", 0, "【歯面母線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW3.WriteLine(SCh)
                            End If
                            If cc3 = 1 And a3 = 2 Then
                                SCh = String.Join(",", New String() {lineNo2, "D=", 0, "【ｲﾝﾎﾞリュート曲線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW3.WriteLine(SCh)
                            End If
                            If cc3 = 4 And a3 = 1 Then
                                SCh = String.Join(",", New String() {lineNo2, "D=", 0, "【歯面母線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW3.WriteLine(SCh)
                            End If
                            If cc3 = 4 And a3 = 2 Then
                                SCh = String.Join(",", New String() {lineNo2, "D=", 0, "【つるまき線No.】", curveNo,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", ""})
                                SW3.WriteLine(SCh)
                            End If

                            lineNo2 = lineNo2 + 1
                            SCh = String.Join(",", New String() {lineNo2, "D=", 0, "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", ""})
                            SW3.WriteLine(SCh)
                            SW3.Close()
                    End Select

                    ' Each sample pairs the fixed parameter with the sweep value in slots 2 and 3.
                    ' Unlike the grid phase, this array also sets slot 22 from JK14 and uses
                    ' surfaceAngle2. No radial or axial band test follows, only the sign test on
                    ' FL.
                    For sweepValue = sweepStart To sweepEnd Step sweepStep
                        paramA = fixedParam
                        paramB = sweepValue

                        Dim BY43(45) As Double
                        BY43(1) = normalPressureAngle
                        BY43(2) = paramA
                        BY43(3) = paramB
                        BY43(4) = surfaceAngle2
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
                        BY43(18) = uOffset
                        BY43(19) = vOffset
                        BY43(22) = JK14
                        BY43(23) = JK
                        BY43(30) = spec61
                        BY43(31) = spec62
                        BY43(32) = spec63
                        BY43(33) = spec64
                        BY43(34) = spec65
                        BY43(35) = spec66
                        BY43(36) = uParam0
                        BY43(37) = uParam2
                        BY43(38) = uParam4
                        BY43(39) = vParam0
                        BY43(26) = tParam2
                        BY43(27) = pitchParam
                        BY43(28) = gParam3
                        BY43(29) = fParam3
                        BY43(40) = gParam2
                        BY43(41) = gvParam2
                        BY43(42) = gvParam0
                        BY43(43) = guParam0
                        BY43(24) = baseParam
                        BY43(44) = cc3
                        BY43(45) = outputMode
                        歯面計算(BY43)

                        FX = BY43(25)
                        FY = BY43(26)
                        FZ = BY43(27)
                        FL = BY43(28)
                        ' Curve sets 7 and 8 replace the computed point with a circle of radius
                        ' pitchRadius - dedendum, at angle paramB and height paramA. With 20 and
                        ' 2.5 and paramB = pi / 2, the point is (0, 17.5, paramA).
                        If curveSet = 7 Or curveSet = 8 Then
                            FX = (pitchRadius - dedendum) * Math.Cos(paramB)
                            FY = (pitchRadius - dedendum) * Math.Sin(paramB)
                            FZ = paramA
                        End If

                        ' P takes the previous Q before Q is recomputed, so each segment joins
                        ' consecutive samples. At the first sample of a set, P still holds the
                        ' previous set's last point, which is why that sample is only stored and
                        ' not drawn.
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

                        ' The boundary drawing array fills only the current point Q in slots 0 to
                        ' 2, the previous point P in 3 to 5, the line kind in 7 and 1 in 8. The
                        ' partner slots 10 to 15 stay 0.
                        Dim KB2(45) As Double
                        KB2(0) = Qx
                        KB2(1) = Qy
                        KB2(2) = Qz
                        KB2(3) = Px
                        KB2(4) = Py
                        KB2(5) = Pz
                        KB2(7) = lineKind
                        KB2(8) = 1
                        Instance.個別線画(KB2)

                        If radio22On = 1 Then
                            設定表示設定.Instance.RadioButton20.Checked = True
                        End If

                        ' This phase writes point rows in both file modes. Each row carries three
                        ' coordinates and seven trailing padding cells to keep 50 fields. The
                        ' first kept segment of a set also writes its start P under code 11.
                        Select Case outputMode
                            Case 1, 40
                                Dim SW4 As New StreamWriter(FN1, True, PID1)
                                pointNo = pointNo + 1
                                If cc3 = 1 And a3 = 1 Then
                                    curveLabel2 = "歯面母線No.="
                                End If
                                If cc3 = 1 And a3 = 2 Then
                                    curveLabel2 = "ｲﾝﾎﾞリュート曲線No.="
                                End If
                                If cc3 = 4 And a3 = 1 Then
                                    curveLabel2 = "歯面母線No.="
                                End If
                                If cc3 = 4 And a3 = 2 Then
                                    curveLabel2 = "つるまき線No.="
                                End If
                                If pointNo = 1 Then
                                    lineNo2 = lineNo2 + 1
                                    SCh = String.Join(",", New String() {lineNo2, "D=", 11, curveLabel2, curveNo, "曲線上の点No.=", pointNo,
                                        "X1＝", Px, "Y1＝", Py, "Z1＝", Pz,
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", ""})
                                    SW4.WriteLine(SCh)
                                    pointNo = pointNo + 1
                                End If
                                lineNo2 = lineNo2 + 1
                                SCh = String.Join(",", New String() {lineNo2, "D=", 1, curveLabel2, curveNo, "曲線上の点No.=", pointNo,
                                    "X1＝", Qx, "Y1＝", Qy, "Z1＝", Qz,
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", ""})
                                SW4.WriteLine(SCh)
                                SW4.Close()
                        End Select
                    Next

                    ' Refresh repaints the form once per curve set.
                    Instance.Refresh()
                Next

                ' In file modes the data ends with a blank row, the end marker with row code 9,
                ' and another blank row.
                Select Case outputMode
                    Case 1, 40
                        Dim SW5 As New StreamWriter(FN1, True, PID1)
                        lineNo2 = lineNo2 + 1
                        SCh = String.Join(",", New String() {lineNo2, "D=", 0, "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        SW5.WriteLine(SCh)

                        lineNo2 = lineNo2 + 1
                        SCh = String.Join(",", New String() {lineNo2, "D=", 9, "●終了",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        SW5.WriteLine(SCh)

                        lineNo2 = lineNo2 + 1
                        SCh = String.Join(",", New String() {lineNo2, "D=", 0, "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", "", "", "", "", "",
                            "", "", "", "", "", ""})
                        SW5.WriteLine(SCh)
                        'ファイルを閉じる
                        SW5.Close()
                End Select

                ' The counters restart. cc3R is 2 at this point, so RadioButton6 is the button
                ' checked here.
                curveNo = 0
                pointNo = 0
                If cc3R = 1 Then
                    HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                End If
                If cc3R = 2 Then
                    HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
                End If
                If cc3R = 4 Then
                    HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                End If
        End Select

        '====================================================
        cc3 = cc3R
        ' These check again the buttons that were checked on entry, overriding the selections the
        ' two phases made. a3 gets its saved value back as an Integer.
        If wasRadio7 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        End If
        If wasRadio6 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        End If
        If wasRadio8 = -1 Then
            HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        End If
        a3 = CInt(a3R)
        If wasRadio12 = -1 Then
            設定表示設定.Instance.RadioButton12.Checked = True
        End If
        If wasRadio16 = -1 Then
            設定表示設定.Instance.RadioButton16.Checked = True
        End If
        ' RadioButton22 is checked again if it was on at entry, undoing the switch to
        ' RadioButton20 made at the start and after each drawing call.
        If radio22On = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
    End Sub
End Class
