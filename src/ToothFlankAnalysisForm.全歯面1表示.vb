' Computes and draws gear tooth-flank geometry, with all three routines reading their settings
' from singleton Instance properties rather than from fields of this class. 歯面計算 reads parameters
' from a Double array at fixed indexes and picks a formula set from which HomeDetailSettingsForm
' radio button is checked. It writes four results back into slots 25–28 of that same array. 全歯面1表示
' reads comma-separated point rows from a fixed Shift_JIS file, rotates them once per pass and
' sends segments to 図解析図.Instance.線画. 歯面1入力 draws a user-chosen file the same way, as a single
' chained polyline.
Partial Public Class ToothFlankAnalysisForm
    Inherits Form

    ''' <summary>
    ''' The array is both input and output: slots 26, 27 and 28 are read into BETA0, F and SL before
    ''' being overwritten, so a second call on the same array sees the previous call's results in
    ''' those slots, and the caller's array is changed in place.
    ''' </summary>
    Function 歯面計算(ByVal XHAMEN1 As Double()) As Double()

        ' DH stays 0 when none of the three radio buttons is checked; no Case then matches, and
        ' slots 25–28 are overwritten with zeros.
        Dim DH As Double
        Dim NS As Double = XHAMEN1(2)      '抜きステップ
        Dim NN As Double = XHAMEN1(3)      '抜きステップ(DH+1)*NN
        Dim latest As Double = XHAMEN1(4)      '最新Z抜き数(Z加工済抜き数)
        Dim B1 As Double = XHAMEN1(1)      '理論式対象文字
        Dim ZY As Double = XHAMEN1(5)      '抜き数
        Dim TH2 As Double = XHAMEN1(6)      'ドレッサのねじり(°)
        Dim SH2 As Double = XHAMEN1(10)      'ワーク軸方向位置(mm)
        Dim XB2 As Double = XHAMEN1(11)      'ワーク中心距離
        Dim ZB2 As Double = XHAMEN1(12)      'ドレッサ軸上げ
        Dim B2 As Double = XHAMEN1(7)      '精度補正
        Dim H2 As Double = XHAMEN1(8)      '精度補正2e(°)
        Dim DH2 As Double = XHAMEN1(9)      '精度補正H(°)
        Dim R21 As Double = XHAMEN1(30)      'ドレッサピッチ円半径τa
        Dim R22 As Double = XHAMEN1(31)      'グローブ半径
        Dim H21 As Double = XHAMEN1(32)      'e1
        Dim H22 As Double = XHAMEN1(33)      'e2
        Dim HBETA1 As Double = XHAMEN1(34)      'β1
        Dim HBETA2 As Double = XHAMEN1(35)      'β2
        Dim AW As Double = XHAMEN1(22)      '中心距離aw2
        Dim BETA As Double = XHAMEN1(23)      'ビルトアングル2(β2軸)(°)
        Dim DWK As Double = XHAMEN1(13)      'ワーク軸直径
        Dim SHW As Double = XHAMEN1(14)      'ζ2(°)
        Dim AL1 As Double = XHAMEN1(16)      '軸角2(°)
        Dim AL2 As Double = XHAMEN1(17)      '軸角2(°)
        Dim DBW As Double = XHAMEN1(18)      '偏心量2
        Dim TH1 As Double = XHAMEN1(19)      '偏心角2(°)
        Dim LA1 As Double = XHAMEN1(36)      'レース45度巡回量
        Dim HAV As Double = XHAMEN1(37)      '歯厚
        Dim GOG As Double = XHAMEN1(38)      '語呂
        Dim Z As Double = XHAMEN1(39)      '歯幅
        Dim F As Double = XHAMEN1(27)     '偏差F
        Dim SL As Double = XHAMEN1(28)       '偏差Sl
        Dim H1 As Double = XHAMEN1(29)       '偏差H
        Dim HSBE As Double = XHAMEN1(40)       '歯先部面幅
        Dim RASK As Double = XHAMEN1(41)       'r1
        Dim RASB As Double = XHAMEN1(42)       'r2
        Dim HASB As Double = XHAMEN1(43)       'H1
        Dim Z3 As Double = XHAMEN1(24)
        Dim KEI As Double = XHAMEN1(45)
        Dim PI As Double = 3.14159265358979
        Dim BETA0 As Double = XHAMEN1(26)
        Dim Z2 As Double
        Dim ZK As Double
        Dim YH As Double
        Dim WR As Double
        Dim SBW As Double
        'ターンドレス
        Dim X1 As Double
        Dim ZX2 As Double
        Dim BETAE3 As Double
        Dim FEI3 As Double
        Dim YHE3 As Double
        Dim ZXE3 As Double
        ' Radio buttons map to formula sets: RadioButton7 gives 1, RadioButton6 gives 2 and
        ' RadioButton8 gives 4, checked in that order so the first checked one wins.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            DH = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            DH = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            DH = 4
        End If

        Select Case DH
            Case 1, 2, 3

                latest = 0
                X1 = 0
                Z2 = NS
                ' Math.Sin and Math.Cos take radians, so the angle slots are used as radians with
                ' no conversion. With X1 = 0, NS = 2, AL1 = 0, SH2 = 5 and SHW = 0, ZK = (5 − 0) /
                ' 1 = 5 and YH = 2 + ZB2.
                ZK = -X1 * Math.Cos(AL1) - Z2 * Math.Sin(AL1) + (SH2 - DWK * Math.Sin(SHW)) / Math.Cos(SHW)
                WR = 0
                YH = -X1 * Math.Sin(AL1) + Z2 * Math.Cos(AL1) + ZB2

                ' A zero Z3 falls back to NN, so with Z3 = 0, NN = 0.5, DWK = 10 and SHW = 0, SBW
                ' = 10 × (0 + 0 − 0.5) = −5.
                If Z3 = 0 Then
                    Z3 = NN
                Else
                    Z3 = Z3
                End If

                SBW = DWK * (latest + SHW - Z3)
                ' Rotates the pair (ZK + SBW, DWK) by angle NN. With NN = 0 this gives BETAE3 = ZK
                ' + SBW and FEI3 = DWK; with ZK = 5 and SBW = −5 that is 0 and DWK.
                BETAE3 = (ZK + SBW) * Math.Cos(NN) + DWK * Math.Sin(NN)
                FEI3 = -(ZK + SBW) * Math.Sin(NN) + DWK * Math.Cos(NN)
                YHE3 = YH
                ZXE3 = ZK + SBW
                ZX2 = ZXE3

            Case 4
                latest = 0
                X1 = 0
                Z2 = NS
                ZK = -X1 * Math.Cos(AL1) - Z2 * Math.Sin(AL1) + (SH2 - DWK * Math.Sin(SHW)) / Math.Cos(SHW)
                WR = 0
                YH = -X1 * Math.Sin(AL1) + Z2 * Math.Cos(AL1) + ZB2

                ' Unlike cases 1–3, the offset is divided by Tan(AL1). An AL1 of 0 makes the
                ' divisor zero, which for Double gives an infinite or NaN SBW rather than an
                ' exception.
                SBW = (DWK * (latest + SHW - NN)) / Math.Tan(AL1)
                BETAE3 = ZK * Math.Cos(NN) + DWK * Math.Sin(NN)
                FEI3 = -ZK * Math.Sin(NN) + DWK * Math.Cos(NN)
                ' In this case the offset moves the Y result (YHE3), while ZXE3 stays at plain ZK.
                ' Cases 1–3 instead add SBW to the Z result.
                YHE3 = YH + SBW
                ZXE3 = ZK
                ZX2 = ZXE3

                ' When KEI is 5, ZK, YH and SBW come out the same as just above because none of
                ' their inputs changed. Only BETAE3 and FEI3 differ, since they are rotated by SHW
                ' instead of NN.
                If KEI = 5 Then
                    'グローブ(インボリュート)の場合
                    ZK = -X1 * Math.Cos(AL1) - Z2 * Math.Sin(AL1) + (SH2 - DWK * Math.Sin(SHW)) / Math.Cos(SHW)
                    WR = 0
                    YH = -X1 * Math.Sin(AL1) + Z2 * Math.Cos(AL1) + ZB2

                    SBW = (DWK * (latest + SHW - NN)) / Math.Tan(AL1)
                    BETAE3 = ZK * Math.Cos(SHW) + DWK * Math.Sin(SHW)
                    FEI3 = -ZK * Math.Sin(SHW) + DWK * Math.Cos(SHW)
                    YHE3 = YH + SBW
                    ZXE3 = ZK
                    ZX2 = ZXE3
                End If

        End Select

        'ディスプレイ用
        XHAMEN1(25) = BETAE3
        ' These slot assignments overwrite BETA0, F and SL input positions, which is why those
        ' were read into locals first.
        XHAMEN1(26) = FEI3
        XHAMEN1(27) = YHE3
        XHAMEN1(28) = ZXE3

        Return XHAMEN1

    End Function
    ''' <summary>
    ''' Reads the design parameters, then for each of SBW passes re-reads 歯面１.txt and draws every
    ''' point row rotated by that pass's angle, so the same profile is drawn once per step around
    ''' the axis. Progress is shown in 図解析図.Instance.TextBox14.
    ''' </summary>
    Sub 全歯面1表示()
        Dim leadma1ini As 設定表示設定 = 設定表示設定.Instance
        Dim syogen As New 設計諸元設計
        '歯形U
        Dim XKAMEN(300) As Double            '計算前データの議長
        Dim TH2 As Double            '左ねじり
        Dim DBE As Double       '広げ幅
        Dim HBETA1 As Double ' 偏差ﾍﾞｰﾀ2角
        Dim PI As Double = 3.14159265358979
        Dim ZY As Double
        Dim BETA As Double    'ビルトアングル1(時計回り)(°)
        Dim AW As Double      '中心距離t
        Dim AL2 As Double ' 軸角域2
        Dim AL1 As Double     '軸角1(極大)(°)
        Dim XB2 As Double     'ワーク中心距離
        Dim ZB2 As Double     'ドレッサ軸上げ
        Dim HBETA2 As Double ' 偏差ﾍﾞｰﾀ2角
        Dim DH As Double
        Dim B1 As Double                '理論式対象文字
        Dim DH2 As Double
        Dim R21 As Double ' ドレッサピッチ円半径τａ
        Dim R22 As Double ' グローブ半径
        Dim H21 As Double ' e1
        Dim H22 As Double ' e2
        Dim Z As Double '歯幅
        Dim F2 As Double
        Dim SL As Double
        Dim HSBE As Double         '歯先部面幅
        Dim RASK As Double            'r1
        Dim RASB As Double            'r2
        Dim HASB As Double            'H1
        Dim DBW As Double
        Dim TH1 As Double
        Dim DSIBAN As Double
        Dim PARAM20 As Double
        Dim GOG As Double
        Dim PARAM44 As Double
        Dim KEI As Double
        Dim PARAM46 As Double

        ' Replaces the freshly allocated array with the shared design array. Of the values read
        ' from it, only ZY affects the drawing below.
        XKAMEN = 設計諸元設計.Instance.諸元設計
        DH = XKAMEN(11)            'ドレッサー幅Dh
        AL2 = XKAMEN(1)            '直面軸角2
        ZY = XKAMEN(3)               '抜き数
        TH2 = XKAMEN(4)                 'ドレッサのねじり(°)
        DBE = XKAMEN(12)         '広げ幅
        HBETA1 = XKAMEN(13) ' 偏差ヘーターの角
        DH2 = XKAMEN(14)
        B1 = XKAMEN(15)                '理論式補正値
        DBW = XKAMEN(16)             '偏心量
        TH1 = XKAMEN(17)             '偏心角度
        BETA = XKAMEN(18)     'ビルトアングル１(時計回り)(°
        AL1 = XKAMEN(19)            '軸角1(極大)(°)
        PARAM20 = XKAMEN(20)
        AW = XKAMEN(2)     '中心距離t
        HBETA2 = XKAMEN(31)
        ZB2 = XKAMEN(35)
        XB2 = XKAMEN(34)
        R21 = XKAMEN(32)
        R22 = XKAMEN(33)
        H21 = XKAMEN(36)
        H22 = XKAMEN(37)
        GOG = XKAMEN(38)
        RASK = XKAMEN(41)
        RASB = XKAMEN(42)
        HASB = XKAMEN(43)
        PARAM44 = XKAMEN(44)
        KEI = XKAMEN(45)
        PARAM46 = XKAMEN(46)
        Z = XKAMEN(39)
        HSBE = XKAMEN(40)
        DSIBAN = XKAMEN(52)
        ' GetExeAppPath() is joined with a backslash-separated relative path, so the data file
        ' must sit under the executable's System folder.
        Dim degfile As String = GetExeAppPath() + "\System\各種データ\歯面１.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' The TextBox text is converted implicitly to Double here, so non-numeric text throws. It
        ' is written back as a Double at the end, so "1.50" would come back as "1.5".
        F2 = leadma1ini.TextBox12.Text
        SL = leadma1ini.TextBox11.Text
        Dim SBW As Double
        ' SBW stays 0 unless RadioButton3 is checked, and the For loop then runs zero times. Abs
        ' lets a negative ZY still give a positive pass count.
        If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then

            SBW = System.Math.Abs(ZY)
        End If
        ' These previous-point values live outside the loop. The first segment of the first pass
        ' therefore starts at the origin, and the first segment of each later pass starts where
        ' the previous pass ended.
        Dim X1 As Double
        Dim Z1 As Double
        Dim Y1 As Double
        Dim X10 As Double
        Dim Z10 As Double
        Dim Y10 As Double
        ' With a non-integer count such as ZY = 2.5, the Double loop runs for nagedashi = 1 and 2
        ' only.
        For nagedashi As Double = 1 To SBW
            Using sr As New System.IO.StreamReader(degfile, enc)
            Dim line2 As String
            Dim zz As Double

            ' Uses the signed ZY, so a negative ZY steps the angle the other way. For ZY = 4 the
            ' passes use −2π, −1.5π, −π and −0.5π; a zero ZY never gets here because SBW is then
            ' 0.
            zz = -2 * PI + (nagedashi - 1) * 2 * PI / ZY

            While sr.Peek() > -1
                line2 = sr.ReadLine()
                ' Each row needs at least 50 comma-separated fields, because index 49 is read
                ' unconditionally. A shorter row throws IndexOutOfRangeException.
                Dim stSplit() As String = Split(line2, ",")

                Dim item1 As String = stSplit(0)
                Dim item2 As String = stSplit(1)
                Dim item3 As String = stSplit(2)
                Dim item4 As String = stSplit(3)
                Dim item5 As String = stSplit(4)
                Dim item6 As String = stSplit(5)
                Dim item7 As String = stSplit(6)
                Dim item8 As String = stSplit(7)
                Dim item9 As String = stSplit(8)
                Dim item10 As String = stSplit(9)
                Dim item11 As String = stSplit(10)
                Dim item12 As String = stSplit(11)

                Dim item122 As String = stSplit(12)
                Dim item13 As String = stSplit(13)
                Dim item14 As String = stSplit(14)

                Dim item15 As String = stSplit(15)
                Dim item16 As String = stSplit(16)
                Dim item165 As String = stSplit(17)
                Dim item166 As String = stSplit(18)
                ' Blank fields in the second point set are defaulted to "0" so CDbl does not throw
                ' on them. item9, item11 and item122 get no default, so a blank in those throws.
                If item13 = "" Then
                    item13 = CStr(0)
                End If
                If item14 = "" Then
                    item14 = CStr(0)
                End If
                If item15 = "" Then
                    item15 = CStr(0)
                End If
                If item16 = "" Then
                    item16 = CStr(0)
                End If
                If item165 = "" Then
                    item165 = CStr(0)
                End If
                If item166 = "" Then
                    item166 = CStr(0)
                End If


                Dim item17 As String = stSplit(19)
                Dim item18 As String = stSplit(20)
                Dim item19 As String = stSplit(21)
                Dim item20 As String = stSplit(22)
                Dim item21 As String = stSplit(23)
                Dim item22 As String = stSplit(24)
                Dim item23 As String = stSplit(25)
                Dim item24 As String = stSplit(26)
                Dim item25 As String = stSplit(27)
                Dim item26 As String = stSplit(28)
                Dim item27 As String = stSplit(29)
                Dim item28 As String = stSplit(30)
                Dim item29 As String = stSplit(31)
                Dim item30 As String = stSplit(32)
                Dim item31 As String = stSplit(33)
                Dim item32 As String = stSplit(34)
                Dim item33 As String = stSplit(35)
                Dim item34 As String = stSplit(36)
                Dim item35 As String = stSplit(37)
                Dim item36 As String = stSplit(38)
                Dim item37 As String = stSplit(39)
                Dim item38 As String = stSplit(40)
                Dim item39 As String = stSplit(41)

                Dim item40 As String = stSplit(42)
                Dim item41 As String = stSplit(43)
                Dim item42 As String = stSplit(44)
                Dim item43 As String = stSplit(45)
                Dim item44 As String = stSplit(46)
                Dim item45 As String = stSplit(47)
                Dim item46 As String = stSplit(48)
                Dim item47 As String = stSplit(49)

                ' item3 is converted to a number for comparison, so a non-numeric third field
                ' throws. Rows with 0 are skipped without touching the previous point, a 9 stops
                ' reading this file, and any other value is processed.
                If item3 = 0 Then

                ElseIf item3 = 9 Then
                    Exit While
                Else

                    Dim myName As Double = 1
                    Dim X9 As Double
                    Dim Z9 As Double
                    Dim Y9 As Double

                    ' Rotates the (item9, item11) point about the Y axis by zz, with Y taken
                    ' unchanged from item122. At zz = −2π, cos is 1 and sin is about 0, so the
                    ' point is drawn where the file puts it.
                    X9 = CDbl(item9) * Math.Cos(zz) + CDbl(item11) * Math.Sin(zz)
                    Z9 = -CDbl(item9) * Math.Sin(zz) + CDbl(item11) * Math.Cos(zz)
                    Y9 = CDbl(item122)

                    Dim X19 As Double
                    Dim Z19 As Double
                    Dim Y19 As Double

                    ' A second point from fields 13, 15 and 17 gets the same rotation, so both
                    ' point sets keep their relative position on every pass.
                    X19 = CDbl(item14) * Math.Cos(zz) + CDbl(item16) * Math.Sin(zz)
                    Z19 = -CDbl(item14) * Math.Sin(zz) + CDbl(item16) * Math.Cos(zz)
                    Y19 = CDbl(item166)

                    ' Rows with 11 are not drawn but still become the previous point below. The
                    ' next drawn segment therefore starts from them, which breaks the chain at
                    ' that row.
                    If item3 = 11 Then

                    Else
                        ' Slots 0–2 hold the current point and 3–5 the previous one; 10–12 and
                        ' 13–15 hold the same pair for the second point set, and slots 7 and 8 are
                        ' both set to 1.
                        Dim dbxxy(45) As Double

                        dbxxy(0) = X9  'x
                        dbxxy(1) = Z9 'z
                        dbxxy(2) = Y9
                        dbxxy(3) = X1
                        dbxxy(4) = Z1
                        dbxxy(5) = Y1
                        dbxxy(10) = X19  'x
                        dbxxy(11) = Z19 'z
                        dbxxy(12) = Y19
                        dbxxy(13) = X10
                        dbxxy(14) = Z10
                        dbxxy(15) = Y10
                        dbxxy(7) = myName
                        dbxxy(8) = 1
                        図解析図.Instance.線画(dbxxy)
                    End If
                    ' Kept after the draw so that each row's segment runs from the last processed
                    ' row to this one.
                    X1 = X9
                    Z1 = Z9
                    Y1 = Y9
                    X10 = X19
                    Z10 = Z19
                    Y10 = Y19


                End If
            End While
            sr.Close()
            End Using
            図解析図.Instance.Refresh()
            Dim NOW3 As Double
            ' Progress as a percentage of passes done: with SBW = 3, pass 1 gives 33.33.
            NOW3 = 100 * nagedashi / SBW   'パーセント換算

            ' With an interval of 1 the multiply and divide leave the value unchanged. Only the
            ' rounding step below has an effect.
            Dim intervalPercent2 As Double = 1               '進み状況表示の実行間隔(パーセント)
            Dim ZC2 As Double
            ZC2 = NOW3
            ZC2 = ZC2 * intervalPercent2
            Dim ZC5 As Double
            ZC5 = Int(ZC2)
            ' Rounds up only when the fraction exceeds 0.5, so 66.67 becomes 67, 33.33 becomes 33,
            ' and an exact .5 rounds down.
            If ZC2 - ZC5 > 0.5 Then
                ZC5 = ZC5 + 1
            End If
            ZC2 = ZC5 / intervalPercent2
            NOW3 = ZC2

            図解析図.Instance.TextBox14.Text = NOW3

            図解析図.Instance.Refresh()

        Next nagedashi

        ' Restores both TextBoxes with the values read at the start, now in Double string form.
        leadma1ini.TextBox12.Text = F2
        leadma1ini.TextBox11.Text = SL


    End Sub
    ''' <summary>
    ''' Lets the user pick a point file, starting in a folder chosen by the same radio buttons as
    ''' 歯面計算. It then draws the file's rows as chained segments and refreshes the four picture boxes
    ''' of 図解析図. Cancelling the dialog draws nothing.
    ''' </summary>
    Sub 歯面1入力()

        Dim leadma1ini As 設定表示設定 = 設定表示設定.Instance
        Dim syogen As New 設計諸元設計
        Dim XKAMEN(300) As Double
        Dim TH2 As Double            '左ねじり
        Dim DBE As Double       '広げ幅
        Dim HBETA1 As Double ' 偏差ﾍﾞｰﾀ2角
        Dim PI As Double = 3.14159265358979
        Dim ZY As Double
        Dim BETA As Double    'ビルトアングル1(時計回り)(°)
        Dim AW As Double      '中心距離t
        Dim AL2 As Double ' 軸角域2
        Dim AL1 As Double     '軸角1(極大)(°)
        Dim XB2 As Double     'ワーク中心距離
        Dim ZB2 As Double     'ドレッサ軸上げ
        Dim HBETA2 As Double ' 偏差ﾍﾞｰﾀ2角
        Dim DH As Double
        Dim B1 As Double                '理論式対象文字
        Dim DH2 As Double
        Dim R21 As Double ' ドレッサピッチ円半径τａ
        Dim R22 As Double ' グローブ半径
        Dim H21 As Double ' e1
        Dim H22 As Double ' e2
        Dim Z As Double '歯幅
        Dim F2 As String
        Dim SL As String
        Dim HSBE As Double         '歯先部面幅
        Dim RASK As Double            'r1
        Dim RASB As Double            'r2
        Dim HASB As Double            'H1
        Dim DBW As Double
        Dim TH1 As Double
        Dim DSIBAN As Double
        Dim PARAM20 As Double
        Dim GOG As Double
        Dim PARAM44 As Double
        Dim KEI As Double
        Dim PARAM46 As Double


        ' Loads the shared design array as in 全歯面1表示. None of these values are used in the drawing
        ' below.
        XKAMEN = 設計諸元設計.Instance.諸元設計
        DH = XKAMEN(11)            'ドレッサー幅Dh
        AL2 = XKAMEN(1)            '直面軸角2
        ZY = XKAMEN(3)               '抜き数
        TH2 = XKAMEN(4)                 'ドレッサのねじり(°)
        DBE = XKAMEN(12)         '広げ幅
        HBETA1 = XKAMEN(13) ' 偏差ヘーターの角
        DH2 = XKAMEN(14)
        B1 = XKAMEN(15)                '理論式補正値
        DBW = XKAMEN(16)             '偏心量
        TH1 = XKAMEN(17)             '偏心角度
        BETA = XKAMEN(18)     'ビルトアングル１(時計回り)(°
        AL1 = XKAMEN(19)            '軸角1(極大)(°)
        PARAM20 = XKAMEN(20)
        AW = XKAMEN(2)     '中心距離t
        HBETA2 = XKAMEN(31)
        ZB2 = XKAMEN(35)
        XB2 = XKAMEN(34)
        R21 = XKAMEN(32)
        R22 = XKAMEN(33)
        H21 = XKAMEN(36)
        H22 = XKAMEN(37)
        GOG = XKAMEN(38)
        RASK = XKAMEN(41)
        RASB = XKAMEN(42)
        HASB = XKAMEN(43)
        PARAM44 = XKAMEN(44)
        KEI = XKAMEN(45)
        PARAM46 = XKAMEN(46)
        Z = XKAMEN(39)
        HSBE = XKAMEN(40)

        DSIBAN = XKAMEN(52)

        Dim FDialog As New OpenFileDialog()
        Dim fpath As String
        ' RadioButton7 and RadioButton8 both open the same folder. If none of the three is
        ' checked, fpath is left unassigned.
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then   '	1980/5/21	１公法のみの時
            fpath = GetExeAppPath() + "\User\歯面１外形データ"
        End If
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then   '	1980/5/21	１公法のみの時
            fpath = GetExeAppPath() + "\User\歯面１織面データ"
        End If
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            fpath = GetExeAppPath() + "\User\歯面１織面データ"
        End If

        FDialog.InitialDirectory = fpath
        FDialog.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
        Dim alfa As String
        Dim alfa2 As Double
        If FDialog.ShowDialog(Me) = DialogResult.OK Then
            Dim file3 As String
            Dim file As String
            file3 = FDialog.FileName
            file = file3
            Dim enc = System.Text.Encoding.GetEncoding("Shift_JIS")
            ' Read as strings here and not written back, unlike in 全歯面1表示.
            F2 = leadma1ini.TextBox12.Text
            SL = leadma1ini.TextBox11.Text
            Using sr As New System.IO.StreamReader(file, enc)
            Dim item2 As String
            Dim line2 As String
            Dim X4 As Double
            Dim Z4 As Double
            Dim Y4 As Double
            While sr.Peek() > -1
                line2 = sr.ReadLine()
                ' As in 全歯面1表示, each row must have at least 50 fields or the fixed index reads
                ' throw.
                Dim stSplit() As String = Split(line2, ",")

                Dim item1 As String = stSplit(0)
                item2 = stSplit(1)
                Dim item3 As String = stSplit(2)
                Dim item4 As String = stSplit(3)

                Dim item5 As String = stSplit(4)
                Dim item6 As String = stSplit(5)
                Dim item7 As String = stSplit(6)
                Dim item8 As String = stSplit(7)

                Dim item9 As String = stSplit(8)
                Dim item10 As String = stSplit(9)
                Dim item11 As String = stSplit(10)
                Dim item12 As String = stSplit(11)

                Dim item13 As String = stSplit(12)
                Dim item14 As String = stSplit(13)
                Dim item15 As String = stSplit(14)

                Dim item16 As String = stSplit(15)
                Dim item17 As String = stSplit(16)
                Dim item18 As String = stSplit(17)
                Dim item19 As String = stSplit(18)


                Dim item20 As String = stSplit(19)
                Dim item21 As String = stSplit(20)
                Dim item22 As String = stSplit(21)
                Dim item23 As String = stSplit(22)
                Dim item24 As String = stSplit(23)
                Dim item25 As String = stSplit(24)
                Dim item26 As String = stSplit(25)
                Dim item27 As String = stSplit(26)
                Dim item28 As String = stSplit(27)
                Dim item29 As String = stSplit(28)
                Dim item30 As String = stSplit(29)
                Dim item31 As String = stSplit(30)
                Dim item32 As String = stSplit(31)
                Dim item33 As String = stSplit(32)
                Dim item34 As String = stSplit(33)
                Dim item35 As String = stSplit(34)
                Dim item36 As String = stSplit(35)
                Dim item37 As String = stSplit(36)
                Dim item38 As String = stSplit(37)
                Dim item39 As String = stSplit(38)
                Dim item40 As String = stSplit(39)
                Dim item41 As String = stSplit(40)
                Dim item42 As String = stSplit(41)
                Dim item43 As String = stSplit(42)
                Dim item44 As String = stSplit(43)
                Dim item45 As String = stSplit(44)
                Dim item46 As String = stSplit(45)
                Dim item47 As String = stSplit(46)
                Dim item48 As String = stSplit(47)
                Dim item49 As String = stSplit(48)
                Dim item50 As String = stSplit(49)


                ' alfa2 counts points since the last 0 row. Resetting it makes the next drawn
                ' point start a new chain instead of joining the point before the 0 row.
                If item3 = 0 Then
                    alfa2 = 0
                ElseIf item3 = 9 Then
                    Exit While
                Else
                    alfa2 = alfa2 + 1
                    Dim myName As Double = 1
                    Dim X19 As String
                    Dim Z19 As String
                    Dim Y19 As String

                    ' Rotates (item9, item11) about the Y axis by alfa. Y is taken as text
                    ' straight from field 12 and converted when stored.
                    X19 = CStr(CDbl(item9) * Math.Cos(CDbl(alfa)) + CDbl(item11) * Math.Sin(CDbl(alfa)))
                    Z19 = CStr(-CDbl(item9) * Math.Sin(CDbl(alfa)) + CDbl(item11) * Math.Cos(CDbl(alfa)))
                    Y19 = item13

                    ' The first point after a reset is copied into the previous point, so its own
                    ' segment has zero length. For example, rows 0, 5, 5 give alfa2 values 0, 1
                    ' and 2, and only the second 5 row draws a visible line.
                    If alfa2 = 1 Then
                        X4 = CDbl(X19)
                        Z4 = CDbl(Z19)
                        Y4 = CDbl(Y19)
                    End If

                    ' Only slots 0–5, 7 and 8 are filled here. Slots 10–15, used for the second
                    ' point set in 全歯面1表示, stay 0.
                    Dim dbxxy(45) As Double

                    dbxxy(0) = CDbl(X19)  'x
                    dbxxy(1) = CDbl(Z19) 'z
                    dbxxy(2) = CDbl(Y19)
                    dbxxy(3) = X4
                    dbxxy(4) = Z4
                    dbxxy(5) = Y4
                    dbxxy(7) = myName
                    dbxxy(8) = 1
                    図解析図.Instance.線画(dbxxy)

                    ' Saved after drawing so the next row's segment starts at this point.
                    X4 = CDbl(X19)
                    Z4 = CDbl(Z19)
                    Y4 = CDbl(Y19)


                End If

            End While
            sr.Close()
            End Using
            図解析図.Instance.PictureBox1.Refresh()
            図解析図.Instance.PictureBox2.Refresh()

            図解析図.Instance.PictureBox3.Refresh()
            図解析図.Instance.PictureBox4.Refresh()
        End If

    End Sub

End Class
