' Computes points on the first tooth surface, draws them segment by segment on this form and, when
' cc is 42, writes them as numbered rows of 50 comma-separated fields to two Shift_JIS text files
' chosen by the DetailSettingsForm radio buttons. Inputs come from the arrays returned by the
' settings forms and from a few text boxes. The method sets cf and cg to 1, checks radio buttons
' on two settings forms, and at the end re-checks the buttons that were checked on entry. A first
' pass runs once per file: an outer variable steps across curves and an inner one along each
' curve, with 歯面計算 called for every point and, when cc is 42, again one curve step away. Each
' result is rotated by phiRot and a segment is kept only when both ends lie between the root and
' tip radii, between PF12 and PF11 in Z, and on the side given by surfSign. A second pass appends
' four fixed-Y curves to each file, continues its row numbering from lineNoEnd, and ends the file
' with a closing marker row.
Option Explicit On
Imports System.Math
Imports System.IO
Imports System.Text

Partial Public Class 解析立体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing. Input comes from the settings forms and output goes
    ''' to Instance.個別線画 and the text files. The radio-button changes made during the run are undone
    ''' only by the lines at the end of the method.
    ''' </summary>
    Sub 歯面１立体データ()
        Dim pai As Double
        Dim cc, cf, cfSaved, cgSaved As Double
        Dim cg, dispKind, dz As Integer
        ' The rb flags stay 0 unless their button is checked on entry (1 for RadioButton22, -1 for
        ' the others). The end of the method re-checks just the buttons whose flag was set.
        Dim rb22Flag, rb7Flag, rb6Flag, rb8Flag, rb12Flag, rb16Flag As Double
        Dim detail3Value, detail2Value, detail4Value, detail5Value As Double
        Dim dc, da, lbb, gearKind As Double
        Dim sai0, dSai, phiRot, m, n As Double
        Dim ca, kt, Sa, ig, ft, dt, du, modn, b, ab As Double
        Dim addendum, dedendum, PDx30, PDx18 As Double
        Dim thetaP1, thetaP2, thetaP3, B0, B1, B2, B3, B4, B5 As Double
        Dim sai2, AngleB, tipR, rootR, PF12, PF11 As Double
        Dim zp01, PDtrans, surfSign, a0 As Double
        Dim Range62, Range63, Range64, Range65, Range66, Range68 As Double
        Dim Range91, Range92, Range94, Range95, Range96, Range97, Range98, Range99 As Double
        Dim enc1 As System.Text.Encoding
        Dim filename1 As String
        Dim ss As String
        Dim sd1, sd2 As String
        Dim PF, lineNo As Double
        ' lineNoEnd(1) and lineNoEnd(2) hold the last row number the first pass wrote to each of
        ' the two files, so the second pass can continue the numbering. Index 0 is not used.
        Dim lineNoEnd(2) As Double
        Dim ff, ff2 As Integer
        Dim Lg1, Lg2, Lgd, YL, Lg, Lgg, KK, YYP, PP, kakudod As Double
        Dim LgPos, YY11, YCurve, ZCurve, dYCurve, dZCurve As Double
        Dim ph1, ph2, ph3, ph4, xph1, xph2, xph3, xph4 As Double
        Dim XAB, YAB, ZAB, XBC, YBC, ZBC, XCD, YCD, ZCD, XAD, YAD, ZAD As Double
        ' d0 and dPF0YH classify the current point against the radius and Z bounds. The Prev
        ' copies hold the previous point's class, so a segment can require both of its ends to
        ' pass.
        Dim d0, dPF0YH, d0Prev, dPF0YHPrev As Double
        Dim ftSave, addSave, dedSave, tipSave, rootSave, Fs, PDT1 As Double
        Dim curveNo, pointNo, curveNo2, pointNo2 As Double
        Dim ZP0Max, ZP0, YFix, ZStart, ZEnd, Lgd2, Lgdd, dKK As Double
        Dim ZPos, YCurve2, ZCurve2, qph1, qph2, qph3, qph4 As Double
        Dim XPrev2, YPrev2, ZPrev2, XCur2, YCur2, ZCur2 As Double
        ' RR, RR2, ya, za, zll, zlb, zlr, zLg, xpt, ypt, zphai and C1, and the zp values on the
        ' next line, are not assigned in this method. Every calcIn slot they fill therefore
        ' carries 0.0 into 歯面計算.
        Dim RR, RR2, ya, za, zll, zlb, zlr, zLg, xpt, ypt, zphai, C1 As Double
        Dim zpx1, zpy1, zpz1, zpx13, zpy13 As Double

        ' rb22Flag records whether RadioButton22 was checked on entry. RadioButton20 is then
        ' checked. Around every draw call RadioButton22 is checked before the call and
        ' RadioButton20 after it, and RadioButton22 is checked again as the last step of the
        ' method.
        If 設定表示設定.Instance.RadioButton22.Checked = True Then rb22Flag = 1
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        'π
        pai = 3.14159265358979
        ' The values copied out below are Doubles held in locals, so the radio-button changes this
        ' method makes later cannot alter them during this call.
        Dim analysisSet() As Double = New Double(60) {}
        analysisSet = ホーム.Instance.解析設定()
        ' cc selects the output mode. With 42, rows are written to the files and a second 歯面計算
        ' call gives the neighbouring point. With any other value the file is still created or
        ' emptied, but no rows are written. With 5, the first pass uses 10*m curve steps instead
        ' of 50*m. cc is also passed to 歯面計算 as slot 45.
        cc = analysisSet(5)
        ' cf picks the inner span and the label rows, and it reaches 歯面計算 as slot 44. Its value
        ' read here is saved in cfSaved and then replaced, with 1 for the first pass and 2 for the
        ' second.
        cf = analysisSet(30)
        ' CDbl throws if one of these boxes does not hold a number, which stops the method before
        ' any file is opened.
        detail3Value = CDbl(DetailSettingsFormII.Instance.TextBox3.Text)
        detail2Value = CDbl(DetailSettingsFormII.Instance.TextBox2.Text)
        detail4Value = CDbl(DetailSettingsFormII.Instance.TextBox4.Text)
        detail5Value = CDbl(DetailSettingsFormII.Instance.TextBox5.Text)

        Dim gearSet() As Double = New Double(60) {}
        gearSet = 設定歯車設定.Instance.歯車設定()
        ' dc and da choose which of the four orientation rows goes into the header. da = -1 also
        ' replaces b with π − b, sets PF to 3 instead of 1, and reverses the sign of dSai in
        ' phiRot.
        dc = gearSet(11)
        da = gearSet(12)
        lbb = gearSet(13)
        ' lbb goes to 歯面計算 in slot 23 in both passes. gearKind is set only in calcIn3, slot 22, so
        ' it reaches the second pass alone.
        gearKind = gearSet(14)

        Dim dispSet() As Double = New Double(60) {}
        dispSet = 設定表示設定.Instance.表示設定()
        ' dispKind 4 turns on the override of ft, addendum, dedendum, tipR and rootR from the
        ' 設計諸元設計 text boxes during the per-point range test. dz = 2 collapses the first pass to a
        ' single curve.
        dispKind = CInt(dispSet(48))
        ' cg decides which variable steps across curves and which steps along them. It is saved in
        ' cgSaved and set to 1 before the first pass.
        cg = CInt(dispSet(1))
        dz = CInt(dispSet(11))
        sai0 = dispSet(13)
        dSai = dispSet(49)
        ' n also sets the step count of the second pass: 50*n steps for its first two curves and
        ' 1000*n for the last two.
        m = dispSet(23)
        n = dispSet(24)

        Dim specSet() As Double = New Double(300) {}
        specSet = 設計諸元設計.Instance.諸元設計()
        ' Most specSet values only pass through to 歯面計算 in fixed calcIn slots. ca, ig, b, modn, ft
        ' and ab also appear in header rows. addendum, dedendum, rootR, tipR, PF11 and PF12 set
        ' the bounds that decide which points are drawn.
        ca = specSet(3)
        kt = ca
        Sa = specSet(13)
        ig = specSet(14)
        ft = specSet(17)
        dt = specSet(18)
        du = specSet(19)
        modn = specSet(20)
        b = specSet(2)
        ab = specSet(31)
        PDx30 = specSet(41)
        PDx18 = specSet(43)
        thetaP1 = specSet(58)
        thetaP2 = specSet(59)
        thetaP3 = specSet(60)
        B0 = specSet(61)
        B1 = specSet(62)
        B2 = specSet(63)
        B3 = specSet(64)
        B4 = specSet(65)
        B5 = specSet(66)
        sai2 = specSet(71)
        AngleB = specSet(77)
        addendum = specSet(111)
        dedendum = specSet(112)
        rootR = specSet(137)
        tipR = specSet(152)
        PF11 = specSet(159)
        PF12 = specSet(161)
        ' phiRot is the angle every computed point is turned through about the Z axis. Example:
        ' sai0 = 0.2, dSai = 0.05 and da = -1 give phiRot = 0.15 rad.
        phiRot = sai0 + da * dSai

        Dim surfSpec() As Double = New Double(45) {}
        surfSpec = 設計各種.Instance.歯面諸元()
        ' zp01 goes to 歯面計算 as slot 14. It is also the single outer value when dz is 2, and it
        ' sets Fs = π/2 − zp01 in the root-radius test.
        zp01 = surfSpec(2)
        PDtrans = surfSpec(4)
        ' surfSign is compared only by sign with the fourth result of 歯面計算. A point is dropped
        ' when that result has the opposite sign or is 0.
        surfSign = surfSpec(5)
        Dim surfSpecB() As Double = New Double(45) {}
        surfSpecB = 設計各種.Instance.GetToothSurfaceSpecs()

        Dim varRange() As Double = New Double(45) {}
        varRange = 設計各種.Instance.変数範囲()
        ' In the first pass, Range62 and Range64 bound the outer variable for cg 1 and
        ' Range63/Range65 bound the inner one for cf 1. In the second pass, Range63, Range65,
        ' Range66 and Range68 give the fixed Y of its four curves, and Range91 to Range99 give
        ' their Z spans.
        Range63 = varRange(2)
        Range65 = varRange(3)
        Range62 = varRange(4)
        Range64 = varRange(5)
        Range66 = varRange(1)
        Range68 = varRange(28)
        Range91 = varRange(12)
        Range92 = varRange(13)
        Range94 = varRange(14)
        Range95 = varRange(15)
        Range96 = varRange(16)
        Range97 = varRange(17)
        Range98 = varRange(18)
        Range99 = varRange(19)
        ' a0 is passed through as slot 13 of every calcIn array.
        a0 = varRange(32)

        ' Every writer in this method uses this encoding, so the Japanese labels in the rows are
        ' stored in Shift_JIS.
        enc1 = System.Text.Encoding.GetEncoding("Shift_JIS")

        ' cfSaved, cgSaved and the flags record the entry state before cf, cg and the buttons are
        ' changed below.
        cfSaved = cf
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then rb7Flag = -1
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then rb6Flag = -1
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then rb8Flag = -1
        cgSaved = cg
        If 設定表示設定.Instance.RadioButton12.Checked = True Then rb12Flag = -1
        If 設定表示設定.Instance.RadioButton16.Checked = True Then rb16Flag = -1

        ' With cf and cg both 1, the Select Case cf below takes its Case 1, 4 arm and the Select
        ' Case cg inside it takes Case 1.
        cf = 1
        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        cg = 1
        設定表示設定.Instance.RadioButton16.Checked = True
        ' The flipped b is restored from specSet(2) before the second pass, so the four fixed-Y
        ' curves use b as read.
        If da = -1 Then b = pai - b

        Select Case cf
            Case 1, 4
                ' ff = 1 writes the 原歯面１ file and ff = 2 the 原歯面２ file in the same numbered
                ' folder. The folder follows the checked DetailSettingsForm button. The five tests
                ' run in order, so a later match would overwrite an earlier one.
                For ff = 1 To 2
                    If ff = 1 Then
                        If DetailSettingsForm.Instance.RadioButton16.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton10.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton9.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton8.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton7.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面１データ.txt"
                    End If
                    If ff = 2 Then
                        If DetailSettingsForm.Instance.RadioButton16.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton10.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton9.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton8.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton7.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面２データ.txt"
                    End If

                    ' The two ranges are exchanged here and exchanged back at the end of the ff
                    ' loop body. Both ff passes therefore run with Range62 and Range64 swapped,
                    ' and the original values return after the loop.
                    Lg1 = Range62
                    Lg2 = Range64
                    Range62 = Lg2
                    Range64 = Lg1

                    ' With cg 1, the outer variable is Z (one curve per value) and the inner
                    ' variable is Y along the curve. With cg 2 the roles are exchanged.
                    Select Case cg
                        Case 1
                            Lgd = 50 * m
                            YL = 100 * n
                            If cc = 5 Then
                                Lgd = 10 * m
                                YL = 100 * n
                            End If
                            ' Because of the swap above, Lg starts at the value read as
                            ' varRange(5) and Lgg ends at the one read as varRange(4).
                            Lg = Range62
                            Lgg = Range64
                            ' KK is the step of the outer variable and also the spacing
                            ' between neighbouring curves. Example: Lg = -10, Lgg = 10 and m =
                            ' 1 give Lgd = 50 and KK = 0.4, so 51 curves. The loop end lies
                            ' 0.1 % of Abs(Lgg) beyond Lgg in the step direction, leaving
                            ' room for rounding in the repeated additions. Lgd and YL divide
                            ' the spans, so m and n must be nonzero.
                            KK = (Lgg - Lg) / Lgd
                            ' For cf 1 the inner span runs from Range63 to Range65 in YL steps.
                            ' Example: Range63 = -5, Range65 = 5 and n = 1 give YL = 100 and
                            ' kakudod = 0.1, so the inner loop visits Y = -5, -4.9, … up to about
                            ' 5.
                            Select Case cf
                                Case 1
                                    YYP = Range63
                                    PP = Range65
                                Case 4
                                    YYP = Range66
                                    PP = Range68
                            End Select
                            kakudod = (PP - YYP) / YL
                        Case 2
                            Lgd = 40 * m
                            YL = 100 * n
                            Select Case cf
                                Case 1
                                    Lg = Range63
                                    Lgg = Range65
                                Case 4
                                    Lg = Range66
                                    Lgg = Range68
                            End Select
                            KK = (Lgg - Lg) / Lgd
                            YYP = Range62
                            PP = Range64
                            kakudod = (PP - YYP) / YL
                    End Select

                    ' dz = 2 reduces the outer loop to one value. Example: zp01 = 0.35 gives KK =
                    ' 0.35 / 0.1225 × 0.001 ≈ 0.002857 and a loop end of 0.35 + 0.00035 = 0.35035.
                    ' The second value, 0.352857, is past that end, so only Z = zp01 is computed.
                    ' KK keeps the sign of zp01, so a negative zp01 also gives one curve.
                    If dz = 2 Then
                        Select Case cg
                            Case 1
                                Lg = zp01
                                Lgg = Lg
                                KK = Lg / (Lg ^ 2) * 0.001
                            Case 2
                                Lg = 0
                                Lgg = Lg
                                KK = Lg / (Lg ^ 2) * 0.0001
                        End Select
                    End If
                    ' PF is handed to 個別線画 in slot 7. The second pass sets it per curve and uses 4
                    ' for its third curve.
                    If da = -1 Then PF = 3 Else PF = 1

                    ' Opening with append False creates or empties the file before the Select
                    ' Case. With cc other than 42 the writer is closed straight away, leaving an
                    ' empty file.
                    Dim xxx1 As System.IO.StreamWriter = New System.IO.StreamWriter(filename1, False, enc1)
                    Select Case cc
                        Case 42
                            ' lineNo restarts at 0 for each file, so each file's rows are numbered
                            ' from 1. The last number is kept in lineNoEnd for the second pass.
                            lineNo = 0
                            lineNo = lineNo + 1
                            ' Each row holds the row number, the literal "D=", a record code and
                            ' then content, padded with empty strings to 50 fields. Codes used
                            ' here: 0 for text and blank rows, 11 for the first written point of a
                            ' curve, 1 for later points, and 9 for the closing row.
                            Dim strArray1() As String = {
                                CStr(lineNo), "D=", CStr(0), "ＷＩウォームギヤ解析ソフト", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray1)
                            xxx1.WriteLine(ss)
                            ' The first row goes through the writer that emptied the file. That
                            ' writer is closed, and every later block opens its own writer in
                            ' append mode, so rows accumulate after this one.
                            xxx1.Close()

                            Dim xxx As System.IO.StreamWriter = New System.IO.StreamWriter(filename1, True, enc1)
                            lineNo = lineNo + 1
                            Dim strArray2() As String = {
                                CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            Dim ss1 As String = String.Join(",", strArray2)
                            xxx.WriteLine(ss1)

                            lineNo = lineNo + 1
                            Dim strArray3() As String = {
                                CStr(lineNo), "D=", CStr(0), "●【歯面１データ】", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray3)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray4() As String = {
                                CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            Dim ss2 As String = String.Join(",", strArray4)
                            xxx.WriteLine(ss2)

                            ' One row number serves the four mutually exclusive dc/da rows. At
                            ' most one of them is written, and only when dc is 1 or 2 and da is 1
                            ' or -1.
                            lineNo = lineNo + 1
                            If dc = 1 And da = 1 Then
                                Dim strArray5() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　右ねじれ　　右歯面", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray5)
                                xxx.WriteLine(ss)
                            End If

                            If dc = 1 And da = -1 Then
                                Dim strArray6() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　右ねじれ　　左歯面", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray6)
                                xxx.WriteLine(ss)
                            End If

                            If dc = 2 And da = 1 Then
                                Dim strArray7() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　左ねじれ　　右歯面", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray7)
                                xxx.WriteLine(ss)
                            End If

                            If dc = 2 And da = -1 Then
                                Dim strArray8() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　左ねじれ　　左歯面", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray8)
                                xxx.WriteLine(ss)
                            End If

                            ' With cf and cg set to 1 above, this pass writes the first of these
                            ' four label rows.
                            lineNo = lineNo + 1
                            If cf = 1 And cg = 1 Then
                                Dim strArray9() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　歯面母線の線織面　　面表示－方法１　　変数A", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray9)
                                xxx.WriteLine(ss)
                            End If

                            If cf = 1 And cg = 2 Then
                                Dim strArray10() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　ｲﾝﾎﾞリュート曲線の曲線織面　　面表示－方法１　　変数B", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray10)
                                xxx.WriteLine(ss)
                            End If

                            If cf = 4 And cg = 1 Then
                                Dim strArray11() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　歯面母線の曲線織面　　面表示－方法２　変数A", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray11)
                                xxx.WriteLine(ss)
                            End If

                            If cf = 4 And cg = 2 Then
                                Dim strArray12() As String = {
                                    CStr(lineNo), "D=", CStr(0), "　　　　つるまき線の曲線織面　　面表示－方法２　　変数B", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray12)
                                xxx.WriteLine(ss)
                            End If

                            lineNo = lineNo + 1
                            Dim strArray13() As String = {
                                CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray13)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray14() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　歯車の種類＝", "ウォーム", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray14)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            ' ft is at its specSet value here for the second file too. The range
                            ' test in the point loop puts ft back after every point.
                            Dim strArray15() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　ピッチ円直径（mm）＝", CStr(ft * 2), "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray15)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray16() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　歯幅（mm）＝", CStr(ab), "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray16)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray17() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　条数＝", CStr(ca), "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray17)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            ' The lead-angle cell is 90° minus |ig| in degrees. Example: ig = 1.4
                            ' rad gives (1.5708 − 1.4) × 180/π ≈ 9.786.
                            Dim strArray18() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　進み角（度）＝", CStr((pai / 2 - Abs(ig)) * 180 / pai), "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray18)
                            xxx.WriteLine(ss)

                            ' For da = -1, b already holds π − b here, set once before both
                            ' ff passes. The current b reaches 歯面計算 through calcIn(1).
                            ' Example: b = 0.35 becomes 2.7916 rad, written as about 159.95
                            ' degrees.

                            lineNo = lineNo + 1
                            Dim strArray19() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　歯直角圧力角（度）＝", CStr(b * 180 / pai), "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray19)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray20() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　歯直角モジュール（mm）＝", CStr(modn), "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray20)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray21() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　座標系＝", "歯車１の静止座標系（X，Y，Z）mm", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray21)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray22() As String = {
                                CStr(lineNo), "D=", CStr(0), "　　　　　　出力データ（X1，Y1，Z1）＝", "（X，Y，Z）", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray22)
                            xxx.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray23() As String = {
                                CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray23)
                            xxx.WriteLine(ss)
                            ' The header writer is closed before the point loop, which reopens the
                            ' file in append mode for each block it writes.
                            xxx.Close()
                        Case Else
                            xxx1.Close()
                    End Select

                    '**************************************************
                    '歯面１データの計算
                    '**************************************************
                    For LgPos = Lg To Lgg + Abs(Lgg) * 0.001 * Sign(KK) Step KK
                        Select Case cc
                            Case 42
                                ' curveNo counts curves within the current file and pointNo
                                ' restarts for each curve. Each block opens an append writer and
                                ' closes it at its end, so the rows are flushed before drawing
                                ' continues.
                                Dim xxx2 As System.IO.StreamWriter = New System.IO.StreamWriter(filename1, True, enc1)
                                curveNo = curveNo + 1
                                pointNo = 0
                                lineNo = lineNo + 1
                                Dim strArray24() As String = {
                                    CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray24)
                                xxx2.WriteLine(ss)

                                lineNo = lineNo + 1
                                If cf = 1 And cg = 1 Then
                                    Dim strArray25() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【歯面母線No.】", CStr(curveNo), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray25)
                                    xxx2.WriteLine(ss)
                                End If

                                If cf = 1 And cg = 2 Then
                                    Dim strArray26() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【ｲﾝﾎﾞリュート曲線No.】", CStr(curveNo), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray26)
                                    xxx2.WriteLine(ss)
                                End If

                                If cf = 4 And cg = 1 Then
                                    Dim strArray27() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【歯面母線No.】", CStr(curveNo), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray27)
                                    xxx2.WriteLine(ss)
                                End If

                                If cf = 4 And cg = 2 Then
                                    Dim strArray28() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【つるまき線No.】", CStr(curveNo), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray28)
                                    xxx2.WriteLine(ss)
                                End If

                                lineNo = lineNo + 1
                                Dim strArray29() As String = {
                                    CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray29)
                                xxx2.WriteLine(ss)
                                xxx2.Close()
                        End Select

                        'curve行
                        For YY11 = YYP To PP Step kakudod
                            Select Case cg
                                Case 1
                                    ZCurve = LgPos
                                    YCurve = YY11
                                Case 2
                                    YCurve = LgPos
                                    ZCurve = YY11
                            End Select
                            ' calcIn carries the inputs by fixed slot and is passed to 歯面計算. After
                            ' the call, ph1 to ph4 are read back from slots 25 to 28 of the same
                            ' array. Slots 26 to 28 also carry xpt, ypt and zphai in.
                            Dim calcIn As Double() = New Double(45) {}
                            calcIn(1) = b
                            calcIn(2) = YCurve
                            calcIn(3) = ZCurve
                            calcIn(4) = RR
                            calcIn(5) = Sa
                            calcIn(6) = sai2
                            calcIn(7) = thetaP1
                            calcIn(8) = thetaP2
                            calcIn(9) = thetaP3
                            calcIn(10) = ft
                            calcIn(11) = dt
                            calcIn(12) = du
                            calcIn(13) = a0
                            calcIn(14) = zp01
                            calcIn(16) = PDtrans
                            calcIn(17) = AngleB
                            calcIn(18) = ya
                            calcIn(19) = za
                            calcIn(23) = lbb
                            calcIn(30) = B0
                            calcIn(31) = B1
                            calcIn(32) = B2
                            calcIn(33) = B3
                            calcIn(34) = B4
                            calcIn(35) = B5
                            calcIn(36) = zll
                            calcIn(37) = zlb
                            calcIn(38) = zlr
                            calcIn(39) = zLg
                            calcIn(26) = xpt
                            calcIn(27) = ypt
                            calcIn(28) = zphai
                            calcIn(29) = C1
                            calcIn(40) = zpx1
                            calcIn(41) = zpy1
                            calcIn(42) = zpz1
                            calcIn(43) = zpx13
                            calcIn(24) = zpy13
                            calcIn(44) = cf
                            calcIn(45) = cc
                            Call 歯面計算(calcIn)
                            ph1 = calcIn(25)
                            ph2 = calcIn(26)
                            ph3 = calcIn(27)
                            ph4 = calcIn(28)

                            'curve行終わり
                            Select Case cc
                                ' A second evaluation one outer step further on gives the matching
                                ' point on the next curve. For cg 1 that is Z + KK; for example,
                                ' KK = 0.4 at Z = -10 evaluates Z = -9.6. Its rotated position
                                ' becomes XAD/YAD/ZAD and is written as X13, Y13, Z13.
                                Case 42
                                    Select Case cg
                                        Case 1
                                            dYCurve = 0
                                            dZCurve = KK
                                        Case 2
                                            dYCurve = KK
                                            dZCurve = 0
                                    End Select

                                    Dim calcIn2 As Double() = New Double(45) {}
                                    calcIn2(1) = b
                                    calcIn2(2) = YCurve + dYCurve
                                    calcIn2(3) = ZCurve + dZCurve
                                    calcIn2(4) = RR
                                    calcIn2(5) = Sa
                                    calcIn2(6) = sai2
                                    calcIn2(7) = thetaP1
                                    calcIn2(8) = thetaP2
                                    calcIn2(9) = thetaP3
                                    calcIn2(10) = ft
                                    calcIn2(11) = dt
                                    calcIn2(12) = du
                                    calcIn2(13) = a0
                                    calcIn2(14) = zp01
                                    calcIn2(16) = PDtrans
                                    calcIn2(17) = AngleB
                                    calcIn2(18) = ya
                                    calcIn2(19) = za
                                    calcIn2(23) = lbb
                                    calcIn2(30) = B0
                                    calcIn2(31) = B1
                                    calcIn2(32) = B2
                                    calcIn2(33) = B3
                                    calcIn2(34) = B4
                                    calcIn2(35) = B5
                                    calcIn2(36) = zll
                                    calcIn2(37) = zlb
                                    calcIn2(38) = zlr
                                    calcIn2(39) = zLg
                                    calcIn2(26) = xpt
                                    calcIn2(27) = ypt
                                    calcIn2(28) = zphai
                                    calcIn2(29) = C1
                                    calcIn2(40) = zpx1
                                    calcIn2(41) = zpy1
                                    calcIn2(42) = zpz1
                                    calcIn2(43) = zpx13
                                    calcIn(24) = zpy13
                                    calcIn2(44) = cf
                                    calcIn2(45) = cc
                                    Call 歯面計算(calcIn2)
                                    xph1 = calcIn2(25)
                                    xph2 = calcIn2(26)
                                    xph3 = calcIn2(27)
                                    xph4 = calcIn2(28)
                            End Select

                            ' Before the new point is computed, the previous current point (CD)
                            ' becomes AB and the previous neighbour point (AD) becomes BC. The
                            ' segment AB–CD runs along this curve and BC–AD runs along the
                            ' neighbouring one.
                            XAB = XCD
                            YAB = YCD
                            ZAB = ZCD
                            XBC = XAD
                            YBC = YAD
                            ZBC = ZAD
                            ' Both points are rotated about Z by phiRot, and Z is kept. Example:
                            ' ph1 = 30, ph2 = 0 and phiRot = 0.15 give X ≈ 29.663 and Y ≈ 4.483.
                            XCD = ph1 * Cos(phiRot) - ph2 * Sin(phiRot)
                            YCD = ph1 * Sin(phiRot) + ph2 * Cos(phiRot)
                            ZCD = ph3
                            XAD = xph1 * Cos(phiRot) - xph2 * Sin(phiRot)
                            YAD = xph1 * Sin(phiRot) + xph2 * Cos(phiRot)
                            ZAD = xph3

                            ' The first point of each curve has no predecessor on that curve,
                            ' so it is not drawn or written. d0 and dPF0YH are still
                            ' evaluated for it below, so the second point's d0Prev and
                            ' dPF0YHPrev describe the first point of the same curve.

                            '表示面の判断とファイル出力
                            d0Prev = d0
                            ' After these copies, d0 and dPF0YH are recomputed for the current
                            ' point, so a segment is kept only when both of its ends pass.
                            dPF0YHPrev = dPF0YH
                            ' The override is redone for every point and reads text boxes on each
                            ' pass. CDbl throws there if a box is not numeric, after some rows may
                            ' already be in the file.
                            If dispKind = 4 Then
                                設定表示設定.Instance.RadioButton22.Checked = True
                                ftSave = ft
                                addSave = addendum
                                dedSave = dedendum
                                tipSave = tipR
                                rootSave = rootR
                                ft = CDbl(設計諸元設計.Instance.TextBox14.Text)
                                addendum = CDbl(設計諸元設計.Instance.TextBox41.Text)
                                dedendum = CDbl(設計諸元設計.Instance.TextBox40.Text)
                                tipR = ft + addendum
                                rootR = ft - dedendum
                                設定表示設定.Instance.RadioButton23.Checked = True
                            End If
                            ' With dispKind 4 the values saved in that block are kept, so the
                            ' restore below puts back rootR and ft from before the override.
                            If dispKind <> 4 Then
                                rootSave = rootR
                                ftSave = ft
                            End If
                            ' For this test only, ft is read from 設計基本諸元設計 and rootR is
                            ' replaced by PDT1; the restore below puts back rootSave and
                            ' ftSave. CDbl throws if the box does not hold a number. Example:
                            ' rootR = 20, ft = 25 and zp01 = 0.35 give Fs ≈ 1.2208 and Tan(Fs)
                            ' ≈ 2.7395. PDT1 is then Sqrt(400 + 1.825²) ≈ 20.083.
                            ft = CDbl(設計基本諸元設計.Instance.TextBox7.Text)
                            Fs = pai / 2 - zp01
                            PDT1 = Sqrt(rootR ^ 2 + ((ft - rootR) / Tan(Fs)) ^ 2)
                            rootR = PDT1

                            ' Both classes are reset for every point. 0 means the point lies
                            ' inside the bounds.
                            d0 = 0
                            dPF0YH = 0
                            ' The later lines override the earlier ones. d0 ends as 3 when the
                            ' radius r exceeds tipR, otherwise as 1 when r is below rootR,
                            ' otherwise as 0. The middle line needs tipR < r, which also triggers
                            ' the last line, so 2 is not a final value. Example: rootR = 20.083
                            ' and tipR = 28 give 0 for r = 24, 1 for r = 19 and 3 for r = 30.
                            If rootR > Sqrt(ph1 * ph1 + ph2 * ph2) Then d0 = 1
                            If rootR > Sqrt(ph1 * ph1 + ph2 * ph2) And tipR < Sqrt(ph1 * ph1 + ph2 * ph2) Then d0 = 2
                            If tipR < Sqrt(ph1 * ph1 + ph2 * ph2) Then d0 = 3

                            ' The same order applies to Z. dPF0YH ends as 3 when ph3 > PF11,
                            ' otherwise as 1 when ph3 < PF12, otherwise as 0. Example: PF12 = -15
                            ' and PF11 = 15 give 0 for ph3 = 4, 1 for -20 and 3 for 20.
                            If PF12 > ph3 Then dPF0YH = 1
                            If PF12 > ph3 And PF11 < ph3 Then dPF0YH = 2
                            If PF11 < ph3 Then dPF0YH = 3

                            ' The restore comes before the skip tests below, so every path to the
                            ' next point leaves ft, rootR and the overridden values as they were.
                            rootR = rootSave
                            ft = ftSave
                            If dispKind = 4 Then
                                ft = ftSave
                                addendum = addSave
                                dedendum = dedSave
                                tipR = tipSave
                                rootR = rootSave
                            End If

                            ' The first point of each curve is skipped. This also keeps the last
                            ' point of the previous curve, still held in AB and BC, from being
                            ' joined to the new curve.
                            If YY11 = YYP Then GoTo Jump51

                            ' A segment is drawn only when both ends are inside the radius and Z
                            ' bounds and the current ph4 is nonzero with the sign of surfSign. The
                            ' sign test looks at the current point alone. With surfSign 0, only
                            ' ph4 = 0 removes a point.
                            If d0 = 1 Then GoTo Jump51
                            If d0Prev = 1 Then GoTo Jump51
                            If d0 = 3 Then GoTo Jump51
                            If d0Prev = 3 Then GoTo Jump51
                            If dPF0YH = 1 Then GoTo Jump51
                            If dPF0YHPrev = 1 Then GoTo Jump51
                            If dPF0YH = 3 Then GoTo Jump51
                            If dPF0YHPrev = 3 Then GoTo Jump51
                            If surfSign > 0 And ph4 < 0 Then GoTo Jump51
                            If surfSign < 0 And ph4 > 0 Then GoTo Jump51
                            If ph4 = 0 Then GoTo Jump51

                            If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton22.Checked = True
                            ' drawIn holds the end point in slots 0 to 2 and the start point in
                            ' slots 3 to 5. The neighbouring curve's end and start go in slots 10
                            ' to 12 and 13 to 15. Slot 7 carries PF and slot 8 is 1.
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
                            Instance.個別線画(drawIn)

                            If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton20.Checked = True

                            Select Case cc
                                Case 42
                                    ' Point rows are written only for segments that were drawn,
                                    ' since the skip tests above jump past this block.
                                    Dim xxx3 As System.IO.StreamWriter = New System.IO.StreamWriter(filename1, True, enc1)
                                    pointNo = pointNo + 1
                                    If cf = 1 And cg = 1 Then sd1 = "歯面母線No.="
                                    If cf = 1 And cg = 2 Then sd1 = "ｲﾝﾎﾞリュート曲線No.="
                                    If cf = 4 And cg = 1 Then sd1 = "歯面母線No.="
                                    If cf = 4 And cg = 2 Then sd1 = "つるまき線No.="
                                    ' The first drawn segment of a curve also writes its start
                                    ' point as a code 11 row. The end point follows as point 2
                                    ' with code 1. Later segments add only their end point, so a
                                    ' skipped stretch leaves no start row for the next segment.
                                    If pointNo = 1 Then
                                        lineNo = lineNo + 1
                                        Dim strArray30() As String = {
                                            CStr(lineNo), "D=", CStr(11), sd1, CStr(curveNo), "曲線上の点No.=", CStr(pointNo), "X1＝", CStr(XAB), "Y1＝",
                                            CStr(YAB), "Z1＝", CStr(ZAB), "X13＝", CStr(XBC), "Y13＝", CStr(YBC), "Z13＝", CStr(ZBC), "",
                                            "", "", "", "", "", "", "", "", "", "",
                                            "", "", "", "", "", "", "", "", "", "",
                                            "", "", "", "", "", "", "", "", "", ""
                                        }
                                        ss = String.Join(",", strArray30)
                                        xxx3.WriteLine(ss)
                                        pointNo = pointNo + 1
                                    End If
                                    lineNo = lineNo + 1
                                    Dim strArray31() As String = {
                                        CStr(lineNo), "D=", CStr(1), sd1, CStr(curveNo), "曲線上の点No.=", CStr(pointNo), "X1＝", CStr(XCD), "Y1＝",
                                        CStr(YCD), "Z1＝", CStr(ZCD), "X13＝", CStr(XAD), "Y13＝", CStr(YAD), "Z13＝", CStr(ZAD), "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray31)
                                    xxx3.WriteLine(ss)
                                    xxx3.Close()
                            End Select
Jump51:
                        Next YY11
                        ' Refresh repaints the form after each curve, so curves appear as they are
                        ' computed.
                        Instance.Refresh()
                    Next LgPos

                    ' The last row number of this file is stored so the second pass can append
                    ' rows numbered after it. The counters are reset so the second file starts at
                    ' curve 1.
                    lineNoEnd(ff) = lineNo
                    curveNo = 0
                    pointNo = 0
                    ' This swap undoes the one at the top of the loop body, returning Range62 and
                    ' Range64 to their order before the next pass swaps them again.
                    Lg1 = Range62
                    Lg2 = Range64
                    Range62 = Lg2
                    Range64 = Lg1
                Next ff
        End Select

        ' Second pass: four curves, each at a fixed Y while stepping Z, appended to the same
        ' two files after the first pass's rows. No heading is written and lineNo is
        ' taken back from the last row number written to the same file.
        b = specSet(2)
        ' cf = 2 reaches 歯面計算 as slot 44 of calcIn3 for all four curves of this pass.
        cf = 2
        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True

        Select Case cf
            Case 2
                ' The same file names are chosen as in the first pass, and every writer below
                ' appends, so these curves follow the first pass's rows in each file.
                For ff2 = 1 To 2
                    If ff2 = 1 Then
                        If DetailSettingsForm.Instance.RadioButton16.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton10.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton9.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton8.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面１データ.txt"
                        If DetailSettingsForm.Instance.RadioButton7.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面１データ.txt"
                    End If
                    If ff2 = 2 Then
                        If DetailSettingsForm.Instance.RadioButton16.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ１\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton10.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ２\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton9.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ３\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton8.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ４\原歯面２データ.txt"
                        If DetailSettingsForm.Instance.RadioButton7.Checked = True Then filename1 = GetExeAppPath() & "\User\歯面立体データ\データ５\原歯面２データ.txt"
                    End If

                    ' Numbering continues from the last first-pass row of this file. With cc other
                    ' than 42, lineNoEnd holds whatever lineNo reached, since no rows are written.
                    lineNo = lineNoEnd(ff2)
                    cfSaved = cf
                    ZP0Max = 4

                    ' The four curves each fix Y and step Z. Curves 1 and 2 use Range63 and
                    ' Range65 with 50*n steps. Curves 3 and 4 use Range66 and a value just inside
                    ' Range68 with 1000*n steps.
                    For ZP0 = 1 To ZP0Max
                        Select Case ZP0
                            Case 1
                                ' Example: Range91 = -20, Range92 = 20 and n = 1 give Lgd2 = 50
                                ' and Lgdd = 0.8, so Z runs -20, -19.2, … toward 20.
                                YFix = Range63
                                ZStart = Range91
                                ZEnd = Range92
                                Lgd2 = 50 * n
                                Lgdd = (ZEnd - ZStart) / Lgd2
                                If da = -1 Then PF = 3 Else PF = 1
                                ' The button is checked before this curve's points are computed
                                ' and drawn: RadioButton7 for the first two curves and
                                ' RadioButton8 for the last two.
                                HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                            Case 2
                                YFix = Range65
                                ZStart = Range94
                                ZEnd = Range95
                                Lgd2 = 50 * n
                                Lgdd = (ZEnd - ZStart) / Lgd2
                                If da = -1 Then PF = 3 Else PF = 1
                                HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                            Case 3
                                YFix = Range66
                                ZStart = Range96
                                ZEnd = Range97
                                ' The third curve uses a 20-times finer step and draws with PF 4
                                ' whatever the value of da.
                                Lgd2 = 1000 * n
                                Lgdd = (ZEnd - ZStart) / Lgd2
                                PF = 4
                                HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                            Case 4
                                ' dKK is the sign of Range68, and YFix is pulled 0.0001 toward
                                ' zero from it. Example: Range68 = -2.5 gives dKK = -1 and YFix =
                                ' -2.4999.
                                dKK = Range68 / Abs(Range68)
                                YFix = dKK * (Abs(Range68) - 0.0001)
                                ZStart = Range98
                                ZEnd = Range99
                                Lgd2 = 1000 * n
                                Lgdd = (ZEnd - ZStart) / Lgd2
                                If da = -1 Then PF = 3 Else PF = 1
                                HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                        End Select

                        Select Case cc
                            Case 42
                                ' curveNo2 numbers the four curves within the current file.
                                ' pointNo2 restarts for each curve.
                                Dim xxx4 As System.IO.StreamWriter = New System.IO.StreamWriter(filename1, True, enc1)
                                curveNo2 = curveNo2 + 1
                                pointNo2 = 0
                                lineNo = lineNo + 1
                                Dim strArray32() As String = {
                                    CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray32)
                                xxx4.WriteLine(ss)

                                lineNo = lineNo + 1
                                If cf = 1 And cg = 1 Then
                                    Dim strArray33() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【歯面母線No.】", CStr(curveNo2), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray33)
                                    xxx4.WriteLine(ss)
                                End If

                                If cf = 1 And cg = 2 Then
                                    Dim strArray34() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【ｲﾝﾎﾞリュート曲線No.】", CStr(curveNo2), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray34)
                                    xxx4.WriteLine(ss)
                                End If

                                If cf = 4 And cg = 1 Then
                                    Dim strArray35() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【歯面母線No.】", CStr(curveNo2), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray35)
                                    xxx4.WriteLine(ss)
                                End If

                                If cf = 4 And cg = 2 Then
                                    Dim strArray36() As String = {
                                        CStr(lineNo), "D=", CStr(0), "【つるまき線No.】", CStr(curveNo2), "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray36)
                                    xxx4.WriteLine(ss)
                                End If

                                lineNo = lineNo + 1
                                Dim strArray37() As String = {
                                    CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", "",
                                    "", "", "", "", "", "", "", "", "", ""
                                }
                                ss = String.Join(",", strArray37)
                                xxx4.WriteLine(ss)
                                xxx4.Close()
                        End Select

                        ' Y stays at YFix while Z sweeps the span. As in the inner first-pass
                        ' loop, there is no margin past ZEnd.
                        For ZPos = ZStart To ZEnd Step Lgdd
                            YCurve2 = YFix
                            ZCurve2 = ZPos
                            ' Apart from the Y/Z inputs, calcIn3 matches calcIn except for RR2 in
                            ' slot 4 and gearKind in slot 22. The results are read back from slots
                            ' 25 to 28 in the same way.
                            Dim calcIn3 As Double() = New Double(45) {}
                            calcIn3(1) = b
                            calcIn3(2) = YCurve2
                            calcIn3(3) = ZCurve2
                            calcIn3(4) = RR2
                            calcIn3(5) = Sa
                            calcIn3(6) = sai2
                            calcIn3(7) = thetaP1
                            calcIn3(8) = thetaP2
                            calcIn3(9) = thetaP3
                            calcIn3(10) = ft
                            calcIn3(11) = dt
                            calcIn3(12) = du
                            calcIn3(13) = a0
                            calcIn3(14) = zp01
                            calcIn3(16) = PDtrans
                            calcIn3(17) = AngleB
                            calcIn3(18) = ya
                            calcIn3(19) = za
                            calcIn3(22) = gearKind
                            calcIn3(23) = lbb
                            calcIn3(30) = B0
                            calcIn3(31) = B1
                            calcIn3(32) = B2
                            calcIn3(33) = B3
                            calcIn3(34) = B4
                            calcIn3(35) = B5
                            calcIn3(36) = zll
                            calcIn3(37) = zlb
                            calcIn3(38) = zlr
                            calcIn3(39) = zLg
                            calcIn3(26) = xpt
                            calcIn3(27) = ypt
                            calcIn3(28) = zphai
                            calcIn3(29) = C1
                            calcIn3(40) = zpx1
                            calcIn3(41) = zpy1
                            calcIn3(42) = zpz1
                            calcIn3(43) = zpx13
                            calcIn3(24) = zpy13
                            calcIn3(44) = cf
                            calcIn3(45) = cc
                            Call 歯面計算(calcIn3)
                            qph1 = calcIn3(25)
                            qph2 = calcIn3(26)
                            qph3 = calcIn3(27)
                            qph4 = calcIn3(28)

                            ' The previous current point becomes the start of the segment. No
                            ' neighbouring-curve point is computed in this pass.
                            XPrev2 = XCur2
                            YPrev2 = YCur2
                            ZPrev2 = ZCur2
                            XCur2 = qph1 * Cos(phiRot) - qph2 * Sin(phiRot)
                            YCur2 = qph1 * Sin(phiRot) + qph2 * Cos(phiRot)
                            ZCur2 = qph3

                            ' This pass skips the first point of each curve and points whose qph4
                            ' is zero or of the wrong sign. It applies no radius or Z bound test.
                            If ZPos = ZStart Then GoTo Jump52
                            If surfSign > 0 And qph4 < 0 Then GoTo Jump52
                            If surfSign < 0 And qph4 > 0 Then GoTo Jump52
                            If qph4 = 0 Then GoTo Jump52

                            If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton22.Checked = True
                            ' Only the segment ends are filled. Slots 10 to 15 stay 0, and slots 7
                            ' and 8 carry PF and 1 as in the first pass.
                            Dim drawIn2 As Double() = New Double(45) {}
                            drawIn2(0) = XCur2
                            drawIn2(1) = YCur2
                            drawIn2(2) = ZCur2
                            drawIn2(3) = XPrev2
                            drawIn2(4) = YPrev2
                            drawIn2(5) = ZPrev2
                            drawIn2(7) = PF
                            drawIn2(8) = 1
                            Instance.個別線画(drawIn2)
                            If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton20.Checked = True

                            Select Case cc
                                Case 42
                                    Dim xxx5 As System.IO.StreamWriter = New System.IO.StreamWriter(filename1, True, enc1)
                                    pointNo2 = pointNo2 + 1
                                    If cf = 1 And cg = 1 Then sd2 = "歯面母線No.="
                                    If cf = 1 And cg = 2 Then sd2 = "ｲﾝﾎﾞリュート曲線No.="
                                    If cf = 4 And cg = 1 Then sd2 = "歯面母線No.="
                                    If cf = 4 And cg = 2 Then sd2 = "つるまき線No.="
                                    ' As in the first pass, the first drawn segment also writes
                                    ' its start point with code 11. These rows carry only X1, Y1
                                    ' and Z1.
                                    If pointNo2 = 1 Then
                                        lineNo = lineNo + 1
                                        Dim strArray38() As String = {
                                            CStr(lineNo), "D=", CStr(11), sd2, CStr(curveNo2), "曲線上の点No.=", CStr(pointNo2), "X1＝", CStr(XPrev2), "Y1＝",
                                            CStr(YPrev2), "Z1＝", CStr(ZPrev2), "", "", "", "", "", "", "",
                                            "", "", "", "", "", "", "", "", "", "",
                                            "", "", "", "", "", "", "", "", "", "",
                                            "", "", "", "", "", "", "", "", "", ""
                                        }
                                        ss = String.Join(",", strArray38)
                                        xxx5.WriteLine(ss)
                                        pointNo2 = pointNo2 + 1
                                    End If
                                    lineNo = lineNo + 1
                                    Dim strArray39() As String = {
                                        CStr(lineNo), "D=", CStr(1), sd2, CStr(curveNo2), "曲線上の点No.=", CStr(pointNo2), "X1＝", CStr(XCur2), "Y1＝",
                                        CStr(YCur2), "Z1＝", CStr(ZCur2), "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", "",
                                        "", "", "", "", "", "", "", "", "", ""
                                    }
                                    ss = String.Join(",", strArray39)
                                    xxx5.WriteLine(ss)
                                    xxx5.Close()
                            End Select
Jump52:
                        Next ZPos

                        ' Refresh after each of the four curves shows the new lines before the
                        ' next curve starts.
                        Instance.Refresh()
                    Next ZP0

                    ' Each file ends with a blank row, a code 9 row holding the closing marker,
                    ' and another blank row.
                    Select Case cc
                        Case 42
                            Dim xxx6 As System.IO.StreamWriter = New System.IO.StreamWriter(filename1, True, enc1)
                            lineNo = lineNo + 1
                            Dim strArray40() As String = {
                                CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray40)
                            xxx6.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray41() As String = {
                                CStr(lineNo), "D=", CStr(9), "●終了", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray41)
                            xxx6.WriteLine(ss)

                            lineNo = lineNo + 1
                            Dim strArray42() As String = {
                                CStr(lineNo), "D=", CStr(0), "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", "",
                                "", "", "", "", "", "", "", "", "", ""
                            }
                            ss = String.Join(",", strArray42)
                            xxx6.WriteLine(ss)
                            xxx6.Close()
                    End Select

                    ' The counters are reset so the second file numbers its four curves and their
                    ' points from 1.
                    curveNo2 = 0
                    pointNo2 = 0
                    ' cfSaved was set from cf at the top of this pass and holds 2, so of these
                    ' three lines it is RadioButton6 that gets checked.
                    If cfSaved = 1 Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    If cfSaved = 2 Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
                    If cfSaved = 4 Then HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                Next ff2
        End Select

        cf = cfSaved
        ' Only buttons that were checked on entry are checked again. No button is unchecked
        ' directly here.
        If rb7Flag = -1 Then HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        If rb6Flag = -1 Then HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        If rb8Flag = -1 Then HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
        cg = CInt(cgSaved)
        If rb12Flag = -1 Then 設定表示設定.Instance.RadioButton12.Checked = True
        If rb16Flag = -1 Then 設定表示設定.Instance.RadioButton16.Checked = True
        ' RadioButton22 is re-checked last, so if it was checked on entry it ends checked, after
        ' the draw loops left RadioButton20 checked.
        If rb22Flag = 1 Then 設定表示設定.Instance.RadioButton22.Checked = True
    End Sub

End Class
