Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets any method of the class attach handlers to these boxes through a
    ''' Handles clause, and assigning a different TextBox to one of these fields moves such handlers
    ''' from the old control to the new one. 主要諸元表示 sets the Text of many of them, always through
    ''' Instance rather than Me, so the values land on whichever form Instance returns.
    ''' </summary>
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents TextBox75 As TextBox
    ''' <summary>
    ''' F and G are shown as a pair in three display modes. TextBox49 and TextBox48 get them in mode
    ''' RadioButton22, TextBox47 and TextBox46 in mode RadioButton20, and TextBox16 and TextBox15 in
    ''' mode RadioButton21.
    ''' </summary>
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox50 As TextBox

    ''' <summary>
    ''' メインフォームに主要諸元値表示
    ''' </summary>
    Public Sub 主要諸元表示()
        ' Reads the gear settings and the computed design values, rounds each to three decimals,
        ' converts the angle entries from radians to degrees, and writes them into the text boxes
        ' for the checked display mode (RadioButton20 to 23) and gear options (RadioButton55 or 56
        ' together with RadioButton35 or 36). Text boxes outside the chosen combination are not
        ' touched, so they keep whatever text an earlier call left in them.
        Dim y(), G1, T1, Z1, d1, W1, S1, Y1, Q1, R1, A1, B1, C1, X1, U1, P1, V1, S, M, O, N, L, K, J, I, E1, H, Q, R, P, K1, L1, N1, O1, F, G As Double
        Dim youso() As Double
        ' K14, K15, K16 and K17 hold the degree forms of the angle entries youso(1), youso(14),
        ' youso(15) and youso(2). K13 is the rounding scale shared by every block below. pai
        ' serves both the degree conversion and the right-angle test in the display section.
        Dim K13, K14, K15, K16, K17, K2, K3, A, pai As Double

        ' The literal agrees with Math.PI to fourteen decimals. That gap is far smaller than the
        ' 0.0005 step that decides the three-decimal rounding.
        pai = 3.14159265358979
        ReDim y(60)
        ' The array made by ReDim is replaced by the returned array. Indices up to 24 are read
        ' from it, so it must have at least 25 elements, or an IndexOutOfRangeException is thrown.
        y = 設定歯車設定.Instance.歯車設定()
        Q1 = y(1)
        T1 = y(11)
        W1 = y(12)
        Y1 = y(13)
        A1 = y(14)
        U1 = y(21)
        X1 = y(22)
        Z1 = y(23)
        B1 = y(24)

        ReDim youso(60)
        ' The same applies here: indices up to 52 are read, so the returned array needs at least
        ' 53 elements.
        youso = Instance.諸元設計()               '共通ギア設計の計算

        ' Every variable copied here is read again from the same youso index in the rounding
        ' section before anything is displayed. An index changed only in this block would
        ' therefore not reach any text box; the rounding section is where the source index takes
        ' effect.
        K = youso(11)
        G1 = youso(1)
        M = youso(3)
        N = youso(4)
        R1 = youso(12)
        L = youso(13)
        S1 = youso(14)
        O = youso(15)
        O = youso(16)
        C1 = youso(17)
        d1 = youso(18)
        E1 = youso(19)
        P = youso(20)
        S = youso(2)
        J = youso(31)
        V1 = youso(32)
        K1 = youso(33)
        L1 = youso(34)
        N1 = youso(35)
        P1 = youso(36)
        H = youso(37)
        I = youso(38)
        K2 = youso(41)
        K3 = youso(42)
        Q = youso(43)
        R = youso(44)
        O1 = youso(45)
        Q1 = youso(46)
        F = youso(39)
        G = youso(40)
        A = youso(52)

        '共通ギア諸元
        K13 = &H3E8S
        ' Every value below is rounded with the same steps: multiply by K13 (1000), take Int, add
        ' one when the remainder is above 0.5, then divide by K13. Example: 2.3456 gives 2345.6,
        ' Int 2345, remainder 0.6, so 2346 and 2.346. A remainder of exactly 0.5 is not rounded
        ' up. Because Int floors, negatives work too: -1.2344 gives -1234.4, Int -1235, remainder
        ' 0.6, so -1234 and -1.234.
        K = youso(11)
        ' seisu_kiriage and seisu are declared once here and reused by every later block. Each
        ' block must load seisu_kiriage from its own source before multiplying, or it would round
        ' whatever the previous block left there.
        Dim seisu_kiriage As Double = K
        seisu_kiriage = seisu_kiriage * K13
        Dim seisu As Double = Int(seisu_kiriage)
        ' The remainder comes from a floating-point product. A value whose decimal form ends in
        ' exactly 5 at the fourth decimal may therefore land slightly above or below 0.5 and round
        ' either way.
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K = seisu_kiriage
        G1 = youso(1)
        ' Angles are converted to degrees before rounding, so the three decimals apply to the
        ' degree value. For example 0.5 rad becomes 28.6479, shown as 28.648.
        K14 = G1 * (180 / pai)
        seisu_kiriage = K14
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K14 = seisu_kiriage
        ' M and N, like every entry here that is not turned into K14 to K17, are rounded in their
        ' own units with no conversion.
        M = youso(3)
        seisu_kiriage = M
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        M = seisu_kiriage
        N = youso(4)
        seisu_kiriage = N
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        N = seisu_kiriage
        R1 = youso(12)
        seisu_kiriage = R1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        R1 = seisu_kiriage
        L = youso(13)
        seisu_kiriage = L
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        L = seisu_kiriage
        S1 = youso(14)
        ' K15 is the degree form of youso(14) and is the most widely shown value. Every display
        ' mode writes it, but only while RadioButton36 is checked.
        K15 = S1 * (180 / pai)
        seisu_kiriage = K15
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K15 = seisu_kiriage
        ' K16 is the degree form of youso(15). O is then reloaded from youso(16) and rounded, so O
        ' and K16 come from different entries.
        O = youso(15)
        K16 = O * (180 / pai)
        seisu_kiriage = K16
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K16 = seisu_kiriage
        O = youso(16)
        seisu_kiriage = O
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        O = seisu_kiriage
        C1 = youso(17)
        seisu_kiriage = C1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        C1 = seisu_kiriage
        d1 = youso(18)
        seisu_kiriage = d1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        d1 = seisu_kiriage
        E1 = youso(19)
        seisu_kiriage = E1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        E1 = seisu_kiriage
        P = youso(20)
        seisu_kiriage = P
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        P = seisu_kiriage
        S = youso(2)
        K17 = S * (180 / pai)
        seisu_kiriage = K17
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K17 = seisu_kiriage
        J = youso(31)
        seisu_kiriage = J
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        J = seisu_kiriage
        V1 = youso(32)
        seisu_kiriage = V1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        V1 = seisu_kiriage
        ' K1, L1, N1 and P1 are rounded in turn with no conversion. In every display mode they are
        ' written together, and only when RadioButton56 and RadioButton36 are both checked.
        K1 = youso(33)
        seisu_kiriage = K1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K1 = seisu_kiriage
        L1 = youso(34)
        seisu_kiriage = L1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        L1 = seisu_kiriage
        N1 = youso(35)
        seisu_kiriage = N1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        N1 = seisu_kiriage

        P1 = youso(36)
        seisu_kiriage = P1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        P1 = seisu_kiriage

        H = youso(37)
        ' This block loads H but rounds K a second time. K already has three decimals, so K times
        ' 1000 is within floating-point error of a whole number n. If it falls just below n, Int
        ' gives n−1 and the remainder near 1 adds one back; if at or just above n, Int gives n.
        ' Either way K comes back unchanged.
        seisu_kiriage = K
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K = seisu_kiriage
        I = youso(38)
        seisu_kiriage = H
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        H = seisu_kiriage
        K2 = youso(41)
        seisu_kiriage = K2
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K2 = seisu_kiriage
        K3 = youso(42)
        seisu_kiriage = K3
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        K3 = seisu_kiriage
        Q = youso(43)
        seisu_kiriage = Q
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        Q = seisu_kiriage
        R = youso(44)
        seisu_kiriage = R
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        R = seisu_kiriage
        O1 = youso(45)
        seisu_kiriage = O1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        O1 = seisu_kiriage
        Q1 = youso(46)
        seisu_kiriage = Q1
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        Q1 = seisu_kiriage
        ' F, G and the later A are written together in modes RadioButton20, 21 and 22, and never
        ' in mode RadioButton23.
        F = youso(39)
        seisu_kiriage = F
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        F = seisu_kiriage
        G = youso(40)
        seisu_kiriage = G
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        G = seisu_kiriage
        A = youso(52)
        seisu_kiriage = A
        seisu_kiriage = seisu_kiriage * K13
        seisu = Int(seisu_kiriage)
        If seisu_kiriage - seisu > 0.5 Then
            seisu = seisu + 1
        End If
        seisu_kiriage = seisu / K13
        A = seisu_kiriage
        '表示
        If 設定表示設定.Instance.RadioButton21.Checked Then
            ' And reads both Checked values every time, and with Boolean operands it gives the
            ' same result as AndAlso. If neither RadioButton55 nor 56 is checked, or neither 35
            ' nor 36, no inner block matches and the mode writes no box.
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                ' Assigning a Double to Text converts it with the current culture, so the decimal
                ' separator follows the system settings. Trailing zeros are dropped, so 2.300
                ' shows as "2.3" and 3 shows as "3".
                Instance.TextBox1.Text = K14
                ' The test uses the unrounded radian value S, not the rounded K17. When S is
                ' beyond a right angle in either direction, the shown angle is 180 minus its
                ' magnitude: S = 2.0 rad gives K17 = 114.592, shown as 65.408. This changes K17
                ' itself, so any later write of K17 in this method, such as TextBox50, gets the
                ' folded value.
                If pai / 2 < Math.Abs(S) Then
                    K17 = 180 - Math.Abs(K17)
                End If
                Instance.TextBox2.Text = K17
                ' Apart from K14, K17, K15 and K16, every value in this group is shown in its own
                ' units, rounded but not converted to degrees.
                Instance.TextBox3.Text = M
                Instance.TextBox19.Text = N
                Instance.TextBox4.Text = K
                Instance.TextBox5.Text = R1
                Instance.TextBox20.Text = L
                Instance.TextBox6.Text = K15
                Instance.TextBox21.Text = K16
                Instance.TextBox7.Text = C1
                Instance.TextBox22.Text = d1
                Instance.TextBox23.Text = E1
                Instance.TextBox8.Text = P
                Instance.TextBox9.Text = K1
                Instance.TextBox12.Text = L1
                ' Here N1 and P1 go to TextBox11 and TextBox10. In modes 20, 22 and 23 the four
                ' values K1, L1, N1 and P1 go to four boxes numbered in descending order instead.
                Instance.TextBox11.Text = N1
                Instance.TextBox10.Text = P1
                Instance.TextBox16.Text = F
                Instance.TextBox15.Text = G
                Instance.TextBox75.Text = A
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
            End If
            ' With RadioButton55 and RadioButton36, this mode shows only the degree value K15, in
            ' a box of its own.
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                Instance.TextBox68.Text = K15
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
            End If
        End If

        ' Mode RadioButton20 shows a narrower set than mode 21. With RadioButton56 and 36 it shows
        ' only K15, K1, L1, N1, P1, F, G and A, each in a box of its own. Writing a value in one
        ' mode does not update the boxes another mode uses.
        If 設定表示設定.Instance.RadioButton20.Checked Then
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                Instance.TextBox65.Text = K15
                Instance.TextBox37.Text = K1
                Instance.TextBox36.Text = L1
                Instance.TextBox25.Text = N1
                Instance.TextBox24.Text = P1
                Instance.TextBox47.Text = F
                Instance.TextBox46.Text = G
                Instance.TextBox72.Text = A
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                ' As in modes 21 and 22, the RadioButton55 with RadioButton36 case writes K15
                ' alone.
                Instance.TextBox33.Text = K15
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
            End If
        End If

        ' Mode RadioButton22 repeats the mode 20 set and adds K in TextBox13 and C1 in TextBox14.
        ' Mode 21 is the only other mode that shows K and C1.
        If 設定表示設定.Instance.RadioButton22.Checked Then
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                Instance.TextBox13.Text = K
                Instance.TextBox32.Text = K15
                Instance.TextBox14.Text = C1
                Instance.TextBox41.Text = K1
                Instance.TextBox40.Text = L1
                Instance.TextBox39.Text = N1
                Instance.TextBox38.Text = P1
                Instance.TextBox49.Text = F
                Instance.TextBox48.Text = G
                Instance.TextBox69.Text = A
            End If
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                Instance.TextBox28.Text = K15
            End If
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
            End If
        End If

        ' This is the only mode that writes values for all four combinations of RadioButton55 or
        ' 56 with RadioButton35 or 36. Each combination fills a different group of boxes.
        If 設定表示設定.Instance.RadioButton23.Checked Then

            ' This is the fullest of the four mode 23 groups. It holds the angles K17, K15 and
            ' K16, the values L, d1 and E1, and K1, L1, N1 and P1.
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                Instance.TextBox50.Text = K17
                Instance.TextBox17.Text = L
                Instance.TextBox29.Text = K15
                Instance.TextBox27.Text = K16
                Instance.TextBox31.Text = d1
                Instance.TextBox35.Text = E1
                Instance.TextBox45.Text = K1
                Instance.TextBox44.Text = L1
                Instance.TextBox43.Text = N1
                Instance.TextBox42.Text = P1
            End If

            ' With RadioButton56 and RadioButton35, this mode shows no K17 or K15, only L, K16, d1
            ' and E1.
            If 設定歯車設定.Instance.RadioButton56.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
                Instance.TextBox18.Text = L
                Instance.TextBox26.Text = K16
                Instance.TextBox30.Text = d1
                Instance.TextBox34.Text = E1
            End If

            ' This group lacks L and E1, which the other three mode 23 groups all include. It has
            ' K15 because RadioButton36 is checked, matching the rule that K15 is written only
            ' under RadioButton36.
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton36.Checked Then
                Instance.TextBox73.Text = K15
                Instance.TextBox71.Text = K16
                Instance.TextBox67.Text = d1
            End If

            ' Under either RadioButton35 case, mode 23 writes the same four values L, K16, d1 and
            ' E1. Only the target boxes differ, depending on whether RadioButton55 or 56 is
            ' checked.
            If 設定歯車設定.Instance.RadioButton55.Checked And 設定歯車設定.Instance.RadioButton35.Checked Then
                Instance.TextBox74.Text = L
                Instance.TextBox70.Text = K16
                Instance.TextBox66.Text = d1
                Instance.TextBox64.Text = E1
            End If
        End If

    End Sub

End Class
