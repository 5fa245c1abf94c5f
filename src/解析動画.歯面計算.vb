' Computes one tooth-flank point for the analysis view from a packed array of gear and tool
' parameters and writes the result back into that same array. The only method reads its inputs
' from fixed indices and lets radio buttons on the shared HomeDetailSettingsForm instance override
' the tool-tooth count. It picks a formula by that count and stores four results at indices 25 to
' 28. Because arrays are passed by reference, the caller's array is changed in place and also
' returned.
Partial Public Class 解析動画
    Inherits Form

#Region "歯面の計算"
    ''' <summary>
    ''' Expects XHAMEN1 to have at least 46 elements, because index 45 is read. Indices 25 to 28 are
    ''' outputs; index 26 is read into XH26 before it is overwritten.
    ''' </summary>
    Function 歯面計算(ByVal XHAMEN1 As Double()) As Double()
        Dim modn As Double                           ' 歯直角モジュール
        Dim B11 As Double                            ' 歯幅
        Dim L0 As Double                             ' LO
        Dim BETA As Double                   ' ねじれ角ベータ
        Dim BZ As Double                ' BZ方向の歯厚
        Dim BX As Double                ' BX方向の歯厚
        Dim ALFN As Double              ' 歯車圧力角
        Dim AT0 As Double               ' AT0
        Dim ION As Double               ' 入力軸
        Dim [IN] As Double
        Dim RR As Double              ' 計算に使用する添字
        Dim PI As Double
        Dim alb As Double                 ' 刃先アール
        Dim ALFK As Double               ' アルファＫ
        Dim ALFKK As Double              ' アルファKK
        Dim CC As Double                 ' 中心距離
        Dim BKS As Double                ' クラウニングの山(0.0003)
        Dim GR As Double                 ' 上死点の歯面
        Dim TOP As Double                ' 始点終点用
        Dim BNS As Double                ' BNS定数
        Dim BNSN As Double                ' BNSN定数
        Dim KBK As Double                'クラウニング選択番号
        Dim KBBK As Double               ' クラニング
        Dim KS As Double                 'ヘリカル 干渉回避
        Dim KK1 As Double                ' 拡大率　
        Dim YI As Double
        Dim ZI As Double
        Dim XXX As Double
        Dim Q2 As Double
        Dim Q As Double                   ' 基礎ナメクジ数
        Dim KJ As Double                  ' 工具刃数
        Dim XH8 As Double
        Dim XH26 As Double
        Dim XH27 As Double
        Dim XH28 As Double
        Dim XH29 As Double
        Dim XH30 As Double
        Dim XH39 As Double
        Dim XH40 As Double
        Dim XH41 As Double
        Dim XH42 As Double
        Dim XH43 As Double
        Dim XI As Double
        Dim ZETA As Double
        Dim XKZI As Double
        Dim ETA As Double
        Dim ZKZI As Double
        Dim ION0 As Double
        Dim TETA As Double
        Dim ZKT As Double
        Dim YT As Double
        Dim XI1 As Double
        Dim ブランクキーXI As Double

        ' (0)歯面用変数
        RR = XHAMEN1(2)
        B11 = XHAMEN1(5)
        L0 = XHAMEN1(6)
        ALFN = XHAMEN1(22)
        Q = XHAMEN1(11)
        KJ = XHAMEN1(44)
        modn = XHAMEN1(7)
        CC = XHAMEN1(12)
        BETA = XHAMEN1(4)
        [IN] = XHAMEN1(3)
        ION = XHAMEN1(24)
        BNS = XHAMEN1(31)
        BZ = XHAMEN1(32)
        BX = XHAMEN1(33)
        alb = XHAMEN1(34)
        ALFK = XHAMEN1(35)
        ALFKK = XHAMEN1(1)
        YI = XHAMEN1(10)
        ZI = XHAMEN1(23)
        XXX = XHAMEN1(13)
        Q2 = XHAMEN1(14)
        AT0 = XHAMEN1(16)
        KBK = XHAMEN1(17)
        KBBK = XHAMEN1(18)
        BKS = XHAMEN1(19)
        GR = XHAMEN1(9)
        KS = XHAMEN1(36)
        TOP = XHAMEN1(37)
        BNSN = XHAMEN1(38)
        XH8 = XHAMEN1(8)
        XH30 = XHAMEN1(30)
        XH39 = XHAMEN1(39)
        XH27 = XHAMEN1(27)
        XH28 = XHAMEN1(28)
        XH29 = XHAMEN1(29)
        XH40 = XHAMEN1(40)
        XH41 = XHAMEN1(41)
        XH42 = XHAMEN1(42)
        XH43 = XHAMEN1(43)
        XH26 = XHAMEN1(26)
        PI = 3.14159265358979
        KK1 = XHAMEN1(45)

        ' A checked radio button replaces the count taken from index 44, giving 1, 2 or 4. If none
        ' of the three is checked, the array value is kept.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            KJ = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            KJ = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            KJ = 4
        End If

        ' A KJ outside 1 to 4, such as 0 or 2.5, matches no case. TETA, ZKT, YT and XI1 then keep
        ' their default of 0, and zeros are written to indices 25 to 28.
        Select Case KJ

            Case 1, 2, 3

                BETA = 0
                XI = 0
                ZETA = RR
                ' Because XI is 0, this reduces to -RR*Sin(AT0) + (YI - XXX*Sin(Q2))/Cos(Q2). For
                ' example, AT0 = 0, Q2 = 0, RR = 2, YI = 3 and CC = 10 give XKZI = 3 and ZKZI =
                ' 12.
                XKZI = -XI * Math.Cos(AT0) - ZETA * Math.Sin(AT0) + (YI - XXX * Math.Sin(Q2)) / Math.Cos(Q2)
                ETA = 0
                ZKZI = -XI * Math.Sin(AT0) + ZETA * Math.Cos(AT0) + CC
                ' A zero input-shaft value falls back to [IN], so ION0 becomes XXX*(Q2 - [IN]).
                If ION = 0.0 Then
                    ION = [IN]
                Else
                    ION = ION
                End If
                ION0 = XXX * (BETA + Q2 - ION)
                ' The shifted point (XKZI + ION0, XXX) is rotated by angle [IN]. With the numbers
                ' above, XXX = 1 and [IN] = 0, the results are TETA = 3, ZKT = 1 and YT = 12.
                TETA = (XKZI + ION0) * Math.Cos([IN]) + XXX * Math.Sin([IN])
                ZKT = -(XKZI + ION0) * Math.Sin([IN]) + XXX * Math.Cos([IN])
                YT = ZKZI
                XI1 = XKZI + ION0
                ブランクキーXI = XI1
                GoTo 10

            Case 4

                BETA = 0
                XI = 0
                ZETA = RR
                XKZI = -XI * Math.Cos(AT0) - ZETA * Math.Sin(AT0) + (YI - XXX * Math.Sin(Q2)) / Math.Cos(Q2)
                ETA = 0
                ZKZI = -XI * Math.Sin(AT0) + ZETA * Math.Cos(AT0) + CC
                ' The shift divides by Tan(AT0) and is applied to YT instead of XKZI. If AT0 is 0,
                ' Double division yields an infinity or NaN rather than an exception.
                ION0 = XXX * (BETA + Q2 - [IN]) / Math.Tan(AT0)
                TETA = XKZI * Math.Cos([IN]) + XXX * Math.Sin([IN])
                ZKT = -XKZI * Math.Sin([IN]) + XXX * Math.Cos([IN])
                YT = ZKZI + ION0
                XI1 = XKZI
                ブランクキーXI = XI1

                ' When KK1 equals 5, only TETA and ZKT change from the values above, because the
                ' rotation uses Q2 in place of [IN].
                If KK1 = 5.0 Then
                    XKZI = -XI * Math.Cos(AT0) - ZETA * Math.Sin(AT0) + (YI - XXX * Math.Sin(Q2)) / Math.Cos(Q2)
                    ETA = 0
                    ZKZI = -XI * Math.Sin(AT0) + ZETA * Math.Cos(AT0) + CC
                    ION0 = XXX * (BETA + Q2 - [IN]) / Math.Tan(AT0)
                    TETA = XKZI * Math.Cos(Q2) + XXX * Math.Sin(Q2)
                    ZKT = -XKZI * Math.Sin(Q2) + XXX * Math.Cos(Q2)
                    YT = ZKZI + ION0
                    XI1 = XKZI
                    ブランクキーXI = XI1
                End If

        End Select

10:     XHAMEN1(25) = TETA
        ' The outputs go to indices 25 to 28 in the order TETA, ZKT, YT, XI1. The GoTo in the
        ' first case arrives here as well.
        XHAMEN1(26) = ZKT
        XHAMEN1(27) = YT
        XHAMEN1(28) = XI1

        歯面計算 = XHAMEN1

    End Function

#End Region

End Class
