' Computes, for a Windows Forms form, the allowed ranges of five linked quantities read from text
' boxes: D1 (TextBox4), Alpha (TextBox5), Beta2 in degrees (TextBox6), B2 (TextBox7) and B
' (TextBox8), with Z1 (TextBox3) as a further fixed input. They are tied by B2 = D1·sinβ/(sinβ +
' Alpha·cosβ) and B = 2·B2·cosβ/Z1, and each candidate must also meet fixed size and ratio limits
' such as 0.1·D1 ≤ B2 ≤ 0.6·D1 and 60° ≤ β ≤ 89.5°. Three ticked check boxes pick a section, and
' nine of the ten sections run three sweeps. Each sweep varies one ticked quantity while the other
' two keep their typed values, derives the rest, and writes the first and last passing values into
' a result text-box pair. All sweeps share one hit counter, and every path ends by calling Show.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one long body joined by GoTo labels, so control enters one section, runs its three
    ''' sweeps in order and jumps to 結果. Output pairs are TextBox25/30 for D1, 24/29 for the Alpha
    ''' sweep, 23/28 for Beta2 in degrees, 22/27 for B2 and 21/26 for B. The first box of each pair
    ''' gets the lowest passing value and the second the highest. A pair the chosen section does not
    ''' compute is left untouched.
    ''' </summary>
    Public Sub CalculateSpecifications()
        ' Locals start at zero on every call, so each min/max variable is still 0 when its sweep
        ' finds no passing value; the blank-on-zero tests after each sweep rely on this.
        Dim D, D1, D1min, D1Max, M, G, Daa, J, PI As Double
        Dim M1a, M1i, M2, M3 As Double
        Dim Alpha, Beta, Z1, Neta, B, B2, X2j, X2k As Double
        ' Declared As Object only to hold the raw text-box strings before Double.TryParse turns
        ' them into numbers.
        Dim a2, aa, B2s, r, e As Object
        Dim Da1, a1maxmn, Alpha1a, A1mal As Double
        Dim Beta2, Beta2Do, Beta2ab, Beta2end, ab1, Kb, BetaR As Double
        Dim Beta2lo, Beta2hi, Beta2kei, Beta2mal, F As Double
        Dim Beta2min, Beta2max, Betab2min, Betab2max As Double
        Dim Z1a, Z1s, Z1e, L, Z1min, Z1Max As Double
        Dim D2, D2a, D2e, D2a1, D2e1, D2a2, D2e2, K, D2min, D2Max As Double
        Dim BE1, Bb, BE11, Aabs, Amin, Ac As Double
        Dim bb1, bb2, bb3, bb4, bb5, bbb1, bbb2 As Double
        Dim Bmal, Bmin, Bmax, Das, Datab, Mal As Double
        Dim Beta2k, D2mal, Beta2i, D2j, D1k, Bmal2, Z1b, Beta2n As Double
        Dim Bal As Integer


        PI = 3.14159265358979
        aa = TextBox4.Text
        ' Empty or non-numeric text yields 0 here rather than an error.
        If Double.TryParse(aa, D1) Then
        Else
            D1 = 0
        End If
        ' Unlike the TryParse reads, CDbl raises an exception on empty or non-numeric text, so
        ' TextBox1 and TextBox3 must hold numbers before any section runs.
        Da1 = CDbl(TextBox1.Text)
        a1maxmn = Da1 - 0.0000001
        Alpha1a = (PI / 180) * a1maxmn

        r = TextBox5.Text
        If Double.TryParse(r, Alpha) Then
        Else
            Alpha = 0
        End If
        ' Z1 divides every B formula (B = 2·B2·cosβ/Z1) and multiplies every inverse one, so a
        ' zero here gives infinite or NaN values downstream.
        Z1 = CDbl(TextBox3.Text)
        Neta = -(Alpha) * Z1

        D = 0
        e = TextBox6.Text
        If Double.TryParse(e, Beta2Do) Then
        Else
            Beta2Do = 0
        End If
        ' The value is typed in degrees, but Math.Sin, Math.Cos and Math.Tan take radians, hence
        ' the π/180 factor.
        Beta2 = (PI / 180) * Beta2Do
        Beta = 0
        a2 = TextBox7.Text
        If Double.TryParse(a2, B2) Then
        Else
            B2 = 0
        End If
        X2j = 0
        X2k = 0
        B2s = TextBox8.Text
        If Double.TryParse(B2s, B) Then
        Else
            B = 0
        End If

        ' Scale factor for three-decimal rounding. A value is multiplied by 1000, floored with
        ' Int, bumped by one if the dropped fraction exceeds 0.5, then divided by 1000 again.
        A1mal = 1000

        ' Each section needs a particular set of three ticked boxes. The pairs are tested in this
        ' order, so with four or five boxes ticked the first match wins. Boxes 1, 2 and 3, and any
        ' set that matches no line here (fewer than three ticked), fall through to the first
        ' section below.
        If CheckBox1.Checked And CheckBox2.Checked And CheckBox3.Checked Then

        ElseIf CheckBox1.Checked And CheckBox2.Checked And CheckBox4.Checked Then
            ' Each box stands for one quantity: box 1 D1, box 2 Alpha, box 3 Beta2, box 4 B2 and
            ' box 5 B. The ticked three are the ones swept, and the two unticked ones are derived
            ' in every sweep.
            GoTo 選択京Ⅰindexで基本諸元設計Ⅱ
        ElseIf CheckBox1.Checked And CheckBox2.Checked And CheckBox5.Checked Then
            GoTo 選択京ⅠD1inで基本諸元設計Ⅲ
        ElseIf CheckBox1.Checked And CheckBox3.Checked And CheckBox4.Checked Then
            GoTo 選択京ⅠBetaで基本諸元設計Ⅳ
        ElseIf CheckBox1.Checked And CheckBox3.Checked And CheckBox5.Checked Then
            GoTo 選択京ⅠBETAinD1で基本諸元設計Ⅴ
        ElseIf CheckBox1.Checked And CheckBox4.Checked And CheckBox5.Checked Then
            GoTo 選択京ⅠIndexinβで基本諸元設計Ⅵ
        ElseIf CheckBox2.Checked And CheckBox3.Checked And CheckBox4.Checked Then
            GoTo 選択京BalphainindexinIで基本諸元設計Ⅶ
        ElseIf CheckBox2.Checked And CheckBox3.Checked And CheckBox5.Checked Then
            GoTo 選択京βαindexのとき基本諸元設計Ⅷ
        ElseIf CheckBox2.Checked And CheckBox4.Checked And CheckBox5.Checked Then
            GoTo 選択京αindexD1D2aαで基本諸元設計Ⅸ
        ElseIf CheckBox3.Checked And CheckBox4.Checked And CheckBox5.Checked Then
            GoTo 基本諸元設計Ⅹ:
        End If
        ''''''''''''選択京ⅠD1inβ''''''''''''''

        D1 = D1
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        Alpha = Alpha
        Z1 = Z1
        Neta = -(Alpha) * Z1
        D = D
        Beta2 = Beta2
        Beta = Beta
        ' D1 candidates run over the whole numbers 1 to 1000, so D1min and D1Max can only be whole
        ' numbers here.
        G = 1
        Daa = 1000
        J = 1
        For M = G To Daa Step J
            ' Forward relation for B2. For example, M = 100, Alpha = 20 and β = 80° (sin 0.9848,
            ' cos 0.1736) give B2 = 98.48 / (0.9848 + 3.473) ≈ 22.09.
            B2 = M * Math.Sin(Beta2) / (Math.Sin(Beta2) + Alpha * Math.Cos(Beta2))
            ' B2 must lie between 0.1 and 600 and also between 0.1·D1 and 0.6·D1. With M = 100
            ' that band is 10 to 60, so the 22.09 example passes.
            If B2 < 0.1 Then
                GoTo 次の助
            End If

            If 600 < B2 Then
                GoTo 次の助
            End If
            If B2 < M * 0.1 Then
                GoTo 次の助
            End If
            If M * 0.6 < B2 Then

                GoTo 次の助

            End If

            ' The π factors cancel, leaving B = 2·B2·cosβ/Z1. Continuing the example with Z1 = 20,
            ' B = 2 · 22.09 · 0.1736 / 20 ≈ 0.384.
            B = 2 * PI * B2 * Math.Cos(Beta2) / (Z1 * PI)


            ' Rewrites of 0.01·B2 ≤ B ≤ 0.5·B2; the last two tests of this loop check the same
            ' band again. The example's 0.384 lies inside 0.22 to 11.04.
            If B2 < B / 0.5 Then
                GoTo 次の助
            End If
            If B / 0.01 < B2 Then
                GoTo 次の助
            End If
            ' B must also lie in 0.001 to 300 and in 0.001·D1 to 0.3·D1. For D1 = 100 that second
            ' band is 0.1 to 30.
            If B < 0.001 Then
                GoTo 次の助
            End If
            If 300 < B Then
                GoTo 次の助
            End If
            If B < M * 0.001 Then
                GoTo 次の助
            End If
            If M * 0.3 < B Then
                GoTo 次の助
            End If
            If B < B2 * 0.01 Then
                GoTo 次の助
            End If
            If B2 * 0.5 < B Then
                GoTo 次の助
            End If
            ' Mal counts hits in the current sweep. Only the first hit sets the minimum, and every
            ' hit overwrites the maximum, so the results are the lowest and highest passing values
            ' even if failing values lie between them.
            Mal = Mal + 1
            If Mal = 1 Then
                D1min = M
            End If
            D1Max = M

次の助:
        Next M
        ' Mal must go back to 0 after every sweep, or the next sweep's first hit would not be seen
        ' as its first and its minimum would stay 0.
        Mal = 0

        ' The Double is turned into text by implicit conversion, which uses the current culture's
        ' number format.
        TextBox25.Text = D1min

        TextBox30.Text = D1Max


        ' Every sweep starts above zero, so a 0 here means no candidate passed, and the box is
        ' cleared instead of showing 0.
        If D1min = 0 Then
            TextBox25.Text = ""
        End If
        If D1Max = 0 Then
            TextBox30.Text = ""
        End If

        ' The Alpha sweep tries whole values 10 to 100 and puts the loop value where Alpha stands
        ' in the B2 formula; results go to TextBox24/29.
        Z1s = 10
        Z1e = 100
        L = 1
        For Z1a = Z1s To Z1e Step L

            ' Same relation as the D1 sweep, now with D1 fixed at the typed value and the swept
            ' value in the Alpha position.
            B2 = D1 * Math.Sin(Beta2) / (Math.Sin(Beta2) + Z1a * Math.Cos(Beta2))
            If B2 < 0.1 Then
                GoTo 次の助理
            End If

            If 600 < B2 Then
                GoTo 次の助理
            End If
            If B2 < D1 * 0.1 Then
                GoTo 次の助理
            End If
            If D1 * 0.6 < B2 Then

                GoTo 次の助理

            End If

            ' B still divides by Z1 from TextBox3, not by the swept value.
            B = 2 * PI * B2 * Math.Cos(Beta2) / (Z1 * PI)


            If B2 < B / 0.5 Then
                GoTo 次の助理
            End If
            If B / 0.01 < B2 Then
                GoTo 次の助理
            End If
            If B < 0.001 Then
                GoTo 次の助理
            End If
            If 300 < B Then
                GoTo 次の助理
            End If
            If B < D1 * 0.001 Then
                GoTo 次の助理
            End If
            If D1 * 0.3 < B Then
                GoTo 次の助理
            End If
            If B < B2 * 0.01 Then
                GoTo 次の助理
            End If
            If B2 * 0.5 < B Then
                GoTo 次の助理
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Z1min = Z1a
            End If
            Z1Max = Z1a

次の助理:
        Next Z1a
        Mal = 0

        TextBox24.Text = Z1min

        TextBox29.Text = Z1Max


        If Z1min = 0 Then
            TextBox24.Text = ""
        End If
        If Z1Max = 0 Then
            TextBox29.Text = ""
        End If

        ' The Beta2 sweep covers 60° to 89.5°, the same window the other sections use as the β
        ' limit.
        Beta2ab = (PI / 180) * 60
        Beta2end = (PI / 180) * 89.5 ' 最大要素
        ab1 = 1000
        ' 29.5° is about 0.5149 rad, so each of the 1000 steps is about 0.000515 rad (0.0295°).
        ' Rounding in the repeated Double additions can leave the last value slightly off 89.5°.
        Kb = (Beta2end - Beta2ab) / ab1
        For Beta2k = Beta2ab To Beta2end Step Kb
            ' D1 and Alpha keep their typed values while the angle varies, so only β changes B2
            ' and B from one step to the next.
            B2 = D1 * Math.Sin(Beta2k) / (Math.Sin(Beta2k) + Alpha * Math.Cos(Beta2k))
            If B2 < 0.1 Then
                GoTo 助
            End If

            If 600 < B2 Then
                GoTo 助
            End If
            If B2 < D1 * 0.1 Then
                GoTo 助
            End If
            If D1 * 0.6 < B2 Then

                GoTo 助

            End If

            B = 2 * PI * B2 * Math.Cos(Beta2k) / (Z1 * PI)


            If B2 < B / 0.5 Then
                GoTo 助
            End If
            If B / 0.01 < B2 Then
                GoTo 助
            End If
            If B < 0.001 Then
                GoTo 助
            End If
            If 300 < B Then
                GoTo 助
            End If
            If B < D1 * 0.001 Then
                GoTo 助
            End If
            If D1 * 0.3 < B Then
                GoTo 助
            End If
            If B < B2 * 0.01 Then
                GoTo 助
            End If
            If B2 * 0.5 < B Then
                GoTo 助
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                ' Stored in degrees, so the rounding and display below work in degrees too.
                Beta2min = ((180) / (PI)) * Beta2k

            End If
            Beta2max = ((180) / (PI)) * Beta2k
助:
        Next Beta2k
        Mal = 0

        ' Rounds to three decimals: 62.34567 becomes 62345.67, floors to 62345, and the fraction
        ' 0.67 exceeds 0.5, so the result is 62346 / 1000 = 62.346. A fraction of exactly one half
        ' is dropped, not rounded up.
        Beta2min = Beta2min * A1mal
        Betab2min = Int(Beta2min)


        If Beta2min - Betab2min > 0.5 Then
            Betab2min = Betab2min + 1
        End If
        Beta2min = Betab2min / A1mal


        Beta2max = Beta2max * A1mal
        Betab2max = Int(Beta2max)
        If Beta2max - Betab2max > 0.5 Then
            Betab2max = Betab2max + 1
        End If
        Beta2max = Betab2max / A1mal

        TextBox23.Text = Beta2min
        TextBox28.Text = Beta2max


        If Beta2min = 0 Then
            TextBox23.Text = ""
        End If
        If Beta2max = 0 Then
            TextBox28.Text = ""
        End If
        ' Skips every later section; the same jump ends each computing section.
        GoTo 結果:
選択京Ⅰindexで基本諸元設計Ⅱ:
        ''''''''''''''''''''選択京ⅠBalphainindexで基本諸元設計Ⅱ'''''''''
        D1 = D1
        ' Section for boxes 1, 2, 4: D1, Alpha and B2 are swept, and Beta2 and B are derived from
        ' them.
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        Alpha = Alpha
        Z1 = Z1
        Neta = -(Alpha) * Z1
        B2 = B2
        X2j = X2j
        X2k = X2k
        ' Bounds the D1 sweep so that B2 can fall inside 0.1·D1 to 0.6·D1, i.e. D1 from B2/0.6 to
        ' B2/0.1. With B2 = 12 this gives about G = 21 and Daa = 120; values above 1000 are cut to
        ' 1000.
        G = Int(B2 / 0.6) + 1


        Daa = Int(B2 / 0.1)
        If G < 1 Then
            G = 1

        End If
        If 1000 < Daa Then
            Daa = 1000

        End If
        J = 1
        For M = G To Daa Step J
            D = D

            ' Inverse of the B2 relation: B2·(sinβ + Alpha·cosβ) = M·sinβ gives tanβ = Alpha·B2/(M
            ' − B2). M starts above B2/0.6, so the denominator is positive. For example, Alpha =
            ' 20, B2 = 12 and M = 100 give tanβ ≈ 2.73, which is β ≈ 69.9°.
            Beta2 = Math.Atan((Alpha * B2) / (M - B2))


            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2

            ' The derived angle must fall in the same 60° to 89.5° window the Beta2 sweeps cover.
            If Beta2Do < 60 Then
                GoTo 次
            End If
            If 89.5 < Beta2Do Then
                GoTo 次
            End If

            ' B depends only on the fixed B2 and the derived β, so M affects B only through β.
            B = 2 * PI * B2 * Math.Cos(Beta2) / (Z1 * PI)

            If B < 0.001 Then
                GoTo 次
            End If
            If 300 < B Then
                GoTo 次
            End If
            If B < M * 0.001 Then
                GoTo 次
            End If
            If M * 0.3 < B Then
                GoTo 次
            End If
            If B < B2 * 0.01 Then
                GoTo 次
            End If
            If B2 * 0.5 < B Then
                GoTo 次
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                D1min = M

            End If
            D1Max = M
次:
        Next M
        Mal = 0
        TextBox25.Text = D1min

        TextBox30.Text = D1Max


        If D1min = 0 Then
            TextBox25.Text = ""
        End If
        If D1Max = 0 Then
            TextBox30.Text = ""
        End If


        Z1s = 10
        Z1e = 100
        L = 1
        For Z1a = Z1s To Z1e Step L

            D = D
            ' With D1 fixed, the swept value takes Alpha's place in the tangent formula. If D1 <
            ' B2 the angle comes out negative, and the 60° test rejects it.
            Beta2 = Math.Atan((Z1a * B2) / (D1 - B2))
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2

            If Beta2Do < 60 Then
                GoTo 次Z1
            End If
            If 89.5 < Beta2Do Then
                GoTo 次Z1
            End If

            B = 2 * PI * B2 * Math.Cos(Beta2) / (Z1 * PI)

            If B < 0.001 Then
                GoTo 次Z1
            End If
            If 300 < B Then
                GoTo 次Z1
            End If
            If B < D1 * 0.001 Then
                GoTo 次Z1
            End If
            If D1 * 0.3 < B Then
                GoTo 次Z1
            End If
            If B < B2 * 0.01 Then
                GoTo 次Z1
            End If
            If B2 * 0.5 < B Then
                GoTo 次Z1
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Z1min = Z1a

            End If
            Z1Max = Z1a
次Z1:
        Next Z1a
        Mal = 0
        TextBox24.Text = Z1min

        TextBox29.Text = Z1Max
        If Z1min = 0 Then
            TextBox24.Text = ""
        End If
        If Z1Max = 0 Then
            TextBox29.Text = ""
        End If
        ' The B2 sweep spans 0.1·D1 + 0.1 to 0.6·D1, limited to 0.1 to 600, in 1000 equal steps.
        ' For D1 = 100 that is 10.1 to 60 with a step of about 0.0499.
        D2a = 0.1 * D1 + 0.1
        D2e = 0.6 * D1

        If D2a < 0.1 Then
            D2a = 0.1

        End If
        If 600 < D2e Then
            D2e = 600

        End If

        K = (D2e - D2a) / 1000
        For D2 = D2a To D2e Step K

            D = D
            ' For each trial B2 (here D2), the angle is solved from the typed D1 and Alpha, and B
            ' is then computed from that B2.
            Beta2 = Math.Atan((Alpha * D2) / (D1 - D2))
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2

            If Beta2Do < 60 Then
                GoTo 次D2
            End If
            If 89.5 < Beta2Do Then
                GoTo 次D2
            End If

            ' From here on D2 plays the part of B2 in both the B formula and the 0.01–0.5 band
            ' tests.
            B = 2 * PI * D2 * Math.Cos(Beta2) / (Z1 * PI)

            If B < 0.001 Then
                GoTo 次D2
            End If
            If 300 < B Then
                GoTo 次D2
            End If
            If B < D1 * 0.001 Then
                GoTo 次D2
            End If
            If D1 * 0.3 < B Then
                GoTo 次D2
            End If
            If B < D2 * 0.01 Then
                GoTo 次D2
            End If
            If D2 * 0.5 < B Then
                GoTo 次D2
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                D2min = D2

            End If
            D2Max = D2
次D2:
        Next D2
        Mal = 0
        TextBox22.Text = D2min

        TextBox27.Text = D2Max

        If D2min = 0 Then
            TextBox22.Text = ""
        End If
        If D2Max = 0 Then
            TextBox27.Text = ""
        End If

        GoTo 結果:
選択京ⅠD1inで基本諸元設計Ⅲ:
        ''''''''''''''''''''選択京ⅠD1inβで基本諸元設計Ⅲ''''''''''''''''''''''''''''
        D1 = D1
        ' Section for boxes 1, 2, 5: D1, Alpha and B are swept. β cannot be solved in closed form
        ' here, so for each candidate a nested search looks for the angle at which the two ways of
        ' getting B2 agree.
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        Alpha = Alpha
        Z1 = Z1
        Neta = -(Alpha) * Z1
        B = B
        ' Keeps 0.001·D1 ≤ B ≤ 0.3·D1 reachable, i.e. D1 from B/0.3 to B/0.001. For B = 3 this
        ' gives G = 11 and about 3000 for Daa, which is cut to 1000.
        G = Int(B / 0.3) + 1
        Daa = Int(B / 0.001)
        If G < 1 Then
            G = 1

        End If
        If 1000 < Daa Then
            Daa = 1000

        End If
        J = 1
        For M = G To Daa Step J
            B2 = B2
            X2j = X2j
            X2k = X2k
            D = D
            Beta2 = Beta2
            Beta = Beta
            ' Bal counts eight search passes per candidate. Pass 1 scans the whole angle window,
            ' and passes 2 to 8 each zoom in around the best angle so far.
            Bal = 1
            Do
                ' For passes 2 to 8 the window is the best angle ±1 previous step, split into 20,
                ' so each pass's step is one tenth of the previous one. Pass 1 replaces these
                ' values straight away.
                Beta2lo = Beta2mal - Beta2kei
                Beta2hi = Beta2mal + Beta2kei
                F = 20
                Beta2kei = (Beta2hi - Beta2lo) / F
                ' The coarse pass scans 60° to 89.5° in 1000 steps of 0.0295°; later steps become
                ' 0.00295°, and so on down to about 3e-9° in pass 8. Amin = M sets a starting
                ' mismatch that almost any angle beats.
                If Bal = 1 Then
                    Beta2lo = PI * 60 / 180
                    Beta2hi = PI * 89.5 / 180
                    F = 1000
                    Beta2kei = (Beta2hi - Beta2lo) / F

                    Amin = M

                End If

                For Beta2 = Beta2lo To Beta2hi Step Beta2kei
                    ' BE1 is B2 from D1, Alpha and β; Bb is B2 solved back from the typed B with B
                    ' = 2·B2·cosβ/Z1. Aabs is their gap relative to D1, so a zero Aabs means the
                    ' angle fits both relations.
                    BE1 = M * Math.Sin(Beta2) / (Math.Sin(Beta2) + Alpha * Math.Cos(Beta2))
                    Bb = B * (Z1 * PI) / (2 * PI * Math.Cos(Beta2))
                    Aabs = (BE1 - Bb) / M
                    ' Limit tests run only for an angle that beats the best gap so far. An angle
                    ' whose BE1 or Bb breaks a limit is skipped and does not become the best.
                    If Math.Abs(Aabs) < Math.Abs(Amin) Then

                        If BE1 < 0.1 Then
                            GoTo 次B21r
                        End If
                        If Bb < 0.1 Then
                            GoTo 次B21r
                        End If
                        If 600 < BE1 Then
                            GoTo 次B21r
                        End If
                        If 600 < Bb Then
                            GoTo 次B21r
                        End If
                        If BE1 < M * 0.1 Then
                            GoTo 次B21r
                        End If
                        If Bb < M * 0.1 Then
                            GoTo 次B21r
                        End If
                        If M * 0.6 < BE1 Then
                            GoTo 次B21r
                        End If
                        If M * 0.6 < Bb Then
                            GoTo 次B21r
                        End If
                        ' These apply the 0.01·B2 ≤ B ≤ 0.5·B2 band to both B2 estimates.
                        If BE1 < B / 0.5 Then
                            GoTo 次B21r
                        End If
                        If Bb < B / 0.5 Then
                            GoTo 次B21r
                        End If
                        If B / 0.01 < BE1 Then
                            GoTo 次B21r
                        End If
                        If B / 0.01 < Bb Then
                            GoTo 次B21r
                        End If

                        ' Saves the best gap, its angle (the centre for the next pass's window)
                        ' and its B2 value.
                        Amin = Aabs
                        Beta2mal = Beta2
                        BE11 = BE1
                    End If
次B21r:
                Next Beta2
                Bal = Bal + 1
            Loop While Bal <= 8
            ' A candidate passes only if the best angle after eight passes brings the two B2
            ' values within 0.1 percent of D1. B2 and Beta2 then hold that solution, or 0 when
            ' none was found.
            If Math.Abs(Amin) < 0.001 Then
                B2 = BE11
                Beta2 = Beta2mal

                Mal = Mal + 1
                If Mal = 1 Then
                    D1min = M

                End If
                D1Max = M
            Else
                B2 = 0
                Beta2 = 0
            End If
        Next M
        Mal = 0

        TextBox25.Text = D1min

        TextBox30.Text = D1Max
        If D1min = 0 Then
            TextBox25.Text = ""
        End If
        If D1Max = 0 Then
            TextBox30.Text = ""
        End If
        Z1s = 10
        Z1e = 100
        L = 1
        For Z1a = Z1s To Z1e Step L
            B2 = B2
            X2j = X2j
            X2k = X2k
            D = D
            Beta2 = Beta2
            Beta = Beta
            Bal = 1
            Do
                Beta2lo = Beta2mal - Beta2kei
                Beta2hi = Beta2mal + Beta2kei
                F = 20
                Beta2kei = (Beta2hi - Beta2lo) / F
                If Bal = 1 Then
                    Beta2lo = PI * 60 / 180
                    Beta2hi = PI * 89.5 / 180
                    F = 1000
                    Beta2kei = (Beta2hi - Beta2lo) / F

                    ' Same eight-pass angle search, with D1 fixed and the swept value in Alpha's
                    ' place. The gap is measured relative to the typed D1, so the starting
                    ' threshold is D1.
                    Amin = D1

                End If

                For Beta2 = Beta2lo To Beta2hi Step Beta2kei
                    BE1 = D1 * Math.Sin(Beta2) / (Math.Sin(Beta2) + Z1a * Math.Cos(Beta2))
                    Bb = B * (Z1 * PI) / (2 * PI * Math.Cos(Beta2))
                    Aabs = (BE1 - Bb) / D1
                    If Math.Abs(Aabs) < Math.Abs(Amin) Then

                        If BE1 < 0.1 Then
                            GoTo 次Z1B21r
                        End If
                        If Bb < 0.1 Then
                            GoTo 次Z1B21r
                        End If
                        If 600 < BE1 Then
                            GoTo 次Z1B21r
                        End If
                        If 600 < Bb Then
                            GoTo 次Z1B21r
                        End If
                        If BE1 < D1 * 0.1 Then
                            GoTo 次Z1B21r
                        End If
                        If Bb < D1 * 0.1 Then
                            GoTo 次Z1B21r
                        End If
                        If D1 * 0.6 < BE1 Then
                            GoTo 次Z1B21r
                        End If
                        If D1 * 0.6 < Bb Then
                            GoTo 次Z1B21r
                        End If
                        If BE1 < B / 0.5 Then
                            GoTo 次Z1B21r
                        End If
                        If Bb < B / 0.5 Then
                            GoTo 次Z1B21r
                        End If
                        If B / 0.01 < BE1 Then
                            GoTo 次Z1B21r
                        End If
                        If B / 0.01 < Bb Then
                            GoTo 次Z1B21r
                        End If

                        Amin = Aabs
                        Beta2mal = Beta2
                        BE11 = BE1
                    End If
次Z1B21r:
                Next Beta2

                Bal = Bal + 1
            Loop While Bal <= 8
            If Math.Abs(Amin) < 0.001 Then
                B2 = BE11
                Beta2 = Beta2mal

                Mal = Mal + 1
                If Mal = 1 Then
                    Z1min = Z1a

                End If
                Z1Max = Z1a
            Else
                B2 = 0
                Beta2 = 0
            End If
        Next Z1a
        Mal = 0

        TextBox24.Text = Z1min

        TextBox29.Text = Z1Max
        If Z1min = 0 Then
            TextBox24.Text = ""
        End If
        If Z1Max = 0 Then
            TextBox29.Text = ""
        End If
        ' The B sweep runs from 0.001·D1 + 0.01 to 0.3·D1, limited to 0.001 to 300, in 1000 steps.
        ' D2mal is the trial B here.
        bb1 = 0.001 * D1 + 0.01
        bb2 = 0.3 * D1
        If bb1 < 0.001 Then
            bb1 = 0.001

        End If
        If 300 < bb2 Then
            bb2 = 300

        End If
        bb3 = (bb2 - bb1) / 1000
        For D2mal = bb1 To bb2 Step bb3
            B2 = B2
            X2j = X2j
            X2k = X2k
            D = D
            Beta2 = Beta2
            Beta = Beta
            Bal = 1
            Do
                Beta2lo = Beta2mal - Beta2kei
                Beta2hi = Beta2mal + Beta2kei
                F = 20
                Beta2kei = (Beta2hi - Beta2lo) / F
                If Bal = 1 Then
                    Beta2lo = PI * 60 / 180
                    Beta2hi = PI * 89.5 / 180
                    F = 1000
                    Beta2kei = (Beta2hi - Beta2lo) / F

                    Amin = D1

                End If

                For Beta2 = Beta2lo To Beta2hi Step Beta2kei
                    BE1 = D1 * Math.Sin(Beta2) / (Math.Sin(Beta2) + Alpha * Math.Cos(Beta2))
                    ' Bb now solves B2 back from the trial B (D2mal) instead of the typed B; the
                    ' band tests below also use D2mal.
                    Bb = D2mal * (Z1 * PI) / (2 * PI * Math.Cos(Beta2))
                    Aabs = (BE1 - Bb) / D1
                    If Math.Abs(Aabs) < Math.Abs(Amin) Then

                        If BE1 < 0.1 Then
                            GoTo 次D2Z1B21r
                        End If
                        If Bb < 0.1 Then
                            GoTo 次D2Z1B21r
                        End If
                        If 600 < BE1 Then
                            GoTo 次D2Z1B21r
                        End If
                        If 600 < Bb Then
                            GoTo 次D2Z1B21r
                        End If
                        If BE1 < D1 * 0.1 Then
                            GoTo 次D2Z1B21r
                        End If
                        If Bb < D1 * 0.1 Then
                            GoTo 次D2Z1B21r
                        End If
                        If D1 * 0.6 < BE1 Then
                            GoTo 次D2Z1B21r
                        End If
                        If D1 * 0.6 < Bb Then
                            GoTo 次D2Z1B21r
                        End If
                        If BE1 < D2mal / 0.5 Then
                            GoTo 次D2Z1B21r
                        End If
                        If Bb < D2mal / 0.5 Then
                            GoTo 次D2Z1B21r
                        End If
                        If D2mal / 0.01 < BE1 Then
                            GoTo 次D2Z1B21r
                        End If
                        If D2mal / 0.01 < Bb Then
                            GoTo 次D2Z1B21r
                        End If

                        Amin = Aabs
                        Beta2mal = Beta2
                        BE11 = BE1
                    End If
次D2Z1B21r:
                Next Beta2

                Bal = Bal + 1
            Loop While Bal <= 8
            If Math.Abs(Amin) < 0.001 Then
                B2 = BE11
                Beta2 = Beta2mal

                Mal = Mal + 1
                If Mal = 1 Then
                    Bmin = D2mal

                End If
                Bmax = D2mal
            Else
                B2 = 0
                Beta2 = 0
            End If
        Next D2mal
        Mal = 0

        ' Same three-decimal rounding as the Beta2 result, applied to both B limits because the
        ' trial values are not whole numbers.
        Das = Bmin
        Das = Das * A1mal
        Datab = Int(Das)

        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Bmin = Das

        Das = Bmax
        Das = Das * A1mal
        Datab = Int(Das)

        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Bmax = Das
        TextBox21.Text = Bmin
        TextBox26.Text = Bmax

        If Bmin = 0 Then
            TextBox21.Text = ""
        End If
        If Bmax = 0 Then
            TextBox26.Text = ""
        End If

        GoTo 結果:
選択京ⅠBetaで基本諸元設計Ⅳ:
        ''''''''''''''''''''選択京ⅠBetaのindexで 基本諸元設計Ⅳ''''''''''''''
        D1 = D1
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        D = D
        Beta2 = Beta2
        Beta = Beta
        B2 = B2
        X2j = X2j
        X2k = X2k

        ' Section for boxes 1, 3, 4: D1, Beta2 and B2 are swept, and Alpha and B are derived. The
        ' D1 bounds come from B2 exactly as in the boxes-1-2-4 section.
        G = Int(B2 / 0.6) + 1

        Daa = Int(B2 / 0.1)
        If G < 1 Then
            G = 1

        End If
        If 1000 < Daa Then
            Daa = 1000

        End If
        J = 1
        For M = G To Daa Step J

            ' Alpha solved from the B2 relation: Alpha = (D1 − B2)·tanβ/B2. D1 = 100, B2 = 22.09
            ' and β = 80° (tan 5.671) give back Alpha ≈ 20.
            Alpha = (M - B2) * Math.Tan(Beta2) / B2
            ' A derived Alpha must lie between 10 and 100, the same range the Alpha sweeps cover.
            If Alpha < 10 Then
                GoTo 助D1H
            End If
            If 100 < Alpha Then
                GoTo 助D1H
            End If
            Z1 = Z1
            Neta = -(Alpha) * Z1

            B = 2 * PI * B2 * Math.Cos(Beta2) / (Z1 * PI)
            If B < 0.001 Then
                GoTo 助D1H
            End If
            If 300 < B Then
                GoTo 助D1H
            End If
            If B < M * 0.001 Then
                GoTo 助D1H
            End If
            If M * 0.3 < B Then
                GoTo 助D1H
            End If
            If B < B2 * 0.01 Then
                GoTo 助D1H
            End If
            If B2 * 0.5 < B Then
                GoTo 助D1H
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                D1min = M

            End If
            D1Max = M
助D1H:

        Next M
        Mal = 0
        TextBox25.Text = D1min

        TextBox30.Text = D1Max


        If D1min = 0 Then
            TextBox25.Text = ""
        End If
        If D1Max = 0 Then
            TextBox30.Text = ""
        End If

        Beta2ab = (PI / 180) * 60
        Beta2end = (PI / 180) * 89.5 ' 最大要素
        ab1 = 1000
        Kb = (Beta2end - Beta2ab) / ab1
        For Beta2i = Beta2ab To Beta2end Step Kb

            ' With D1 and B2 fixed, each angle gives its own Alpha and B, and both must pass their
            ' limits.
            Alpha = (D1 - B2) * Math.Tan(Beta2i) / B2
            If Alpha < 10 Then
                GoTo 助B
            End If
            If 100 < Alpha Then
                GoTo 助B
            End If

            B = 2 * PI * B2 * Math.Cos(Beta2i) / (Z1 * PI)
            If B < 0.001 Then
                GoTo 助B
            End If
            If 300 < B Then
                GoTo 助B
            End If
            If B < D1 * 0.001 Then
                GoTo 助B
            End If
            If D1 * 0.3 < B Then
                GoTo 助B
            End If
            If B < B2 * 0.01 Then
                GoTo 助B
            End If
            If B2 * 0.5 < B Then
                GoTo 助B
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Beta2min = ((180) / (PI)) * Beta2i

            End If
            Beta2max = ((180) / (PI)) * Beta2i
助B:
        Next Beta2i
        Mal = 0

        Das = Beta2min
        Das = Das * A1mal
        Datab = Int(Das)

        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2min = Das

        Das = Beta2max
        Das = Das * A1mal
        Datab = Int(Das)

        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2max = Das
        TextBox23.Text = Beta2min
        TextBox28.Text = Beta2max
        If Beta2min = 0 Then
            TextBox23.Text = ""
        End If
        If Beta2max = 0 Then
            TextBox28.Text = ""
        End If

        ' Same B2 window as the boxes-1-2-4 section, 0.1·D1 + 0.1 to 0.6·D1. Here the trial B2
        ' (D2j) and the typed β give Alpha and B.
        D2a = 0.1 * D1 + 0.1
        D2e = 0.6 * D1
        If D2a < 0.1 Then
            D2a = 0.1

        End If
        If 600 < D2e Then
            D2e = 600

        End If
        K = (D2e - D2a) / 1000
        For D2j = D2a To D2e Step K

            Alpha = (D1 - D2j) * Math.Tan(Beta2) / D2j
            If Alpha < 10 Then
                GoTo 助D2H
            End If
            If 100 < Alpha Then
                GoTo 助D2H
            End If

            B = 2 * PI * D2j * Math.Cos(Beta2) / (Z1 * PI)
            If B < 0.001 Then
                GoTo 助D2H
            End If
            If 300 < B Then
                GoTo 助D2H
            End If
            If B < D1 * 0.001 Then
                GoTo 助D2H
            End If
            If D1 * 0.3 < B Then
                GoTo 助D2H
            End If
            If B < D2j * 0.01 Then
                GoTo 助D2H
            End If
            If D2j * 0.5 < B Then
                GoTo 助D2H
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                D2min = D2j

            End If
            D2Max = D2j
助D2H:
        Next D2j
        Mal = 0
        TextBox22.Text = D2min

        TextBox27.Text = D2Max

        If D2min = 0 Then
            TextBox22.Text = ""
        End If
        If D2Max = 0 Then
            TextBox27.Text = ""
        End If
        GoTo 結果:
選択京ⅠBETAinD1で基本諸元設計Ⅴ:
        ''''''''''''''''''''選択京ⅠBetaのindexで基本諸元設計Ⅴ''''''''''''''
        D1 = D1
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        D = D
        Beta2 = Beta2
        Beta = Beta
        B = B

        ' Section for boxes 1, 3, 5: D1, Beta2 and B are swept. B2 comes from B and β, and Alpha
        ' from the B2 relation. The D1 bounds come from B as in the boxes-1-2-5 section.
        G = Int(B / 0.3) + 1

        Daa = Int(B / 0.001)
        If G < 1 Then
            G = 1

        End If
        If 1000 < Daa Then
            Daa = 1000

        End If
        J = 1
        For D1k = G To Daa Step J
            ' B2 uses only the typed B, Z1 and β, so it is the same for every D1k. Only the
            ' D1-relative tests and the derived Alpha vary across this loop.
            B2 = B * (Z1 * PI) / (2 * PI * Math.Cos(Beta2))
            X2j = X2j
            X2k = X2k

            If B2 < 0.1 Then
                GoTo 次Beta2BbD1
            End If
            If 600 < B2 Then
                GoTo 次Beta2BbD1
            End If
            If B2 < D1k * 0.1 Then
                GoTo 次Beta2BbD1
            End If
            If D1k * 0.6 < B2 Then
                GoTo 次Beta2BbD1
            End If
            If B2 < B / 0.5 Then
                GoTo 次Beta2BbD1
            End If
            If B / 0.01 < B2 Then
                GoTo 次Beta2BbD1
            End If
            ' Alpha comes only after all B2 tests pass, so a B2 near zero never reaches this
            ' division.
            Alpha = (D1k - B2) * Math.Tan(Beta2) / B2

            Z1 = Z1
            Neta = -(Alpha) * Z1
            If Alpha < 10 Then
                GoTo 次Beta2BbD1
            End If
            If 100 < Alpha Then
                GoTo 次Beta2BbD1
            End If

            Mal = Mal + 1
            If Mal = 1 Then
                D1min = D1k

            End If
            D1Max = D1k
次Beta2BbD1:
        Next D1k
        Mal = 0

        TextBox25.Text = D1min
        TextBox30.Text = D1Max

        If D1min = 0 Then
            TextBox25.Text = ""
        End If
        If D1Max = 0 Then
            TextBox30.Text = ""
        End If
        Beta2ab = (PI / 180) * 60
        Beta2end = (PI / 180) * 89.5 ' 最大要素
        ab1 = 1000
        Kb = (Beta2end - Beta2ab) / ab1
        For BetaR = Beta2ab To Beta2end Step Kb
            ' Here the angle varies, so B2 and then Alpha change at each step while D1 and B stay
            ' fixed.
            B2 = B * (Z1 * PI) / (2 * PI * Math.Cos(BetaR))
            X2j = X2j
            X2k = X2k

            If B2 < 0.1 Then
                GoTo 次Beta2Bb
            End If
            If 600 < B2 Then
                GoTo 次Beta2Bb
            End If
            If B2 < D1 * 0.1 Then
                GoTo 次Beta2Bb
            End If
            If D1 * 0.6 < B2 Then
                GoTo 次Beta2Bb
            End If
            If B2 < B / 0.5 Then
                GoTo 次Beta2Bb
            End If
            If B / 0.01 < B2 Then
                GoTo 次Beta2Bb
            End If
            Alpha = (D1 - B2) * Math.Tan(BetaR) / B2

            Z1 = Z1
            Neta = -(Alpha) * Z1
            If Alpha < 10 Then
                GoTo 次Beta2Bb
            End If
            If 100 < Alpha Then
                GoTo 次Beta2Bb
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Beta2min = ((180) / (PI)) * BetaR

            End If
            Beta2max = ((180) / (PI)) * BetaR
次Beta2Bb:
        Next BetaR
        Mal = 0
        Das = Beta2min
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2min = Das

        Das = Beta2max
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2max = Das

        TextBox23.Text = Beta2min
        TextBox28.Text = Beta2max
        If Beta2min = 0 Then
            TextBox23.Text = ""
        End If
        If Beta2max = 0 Then
            TextBox28.Text = ""
        End If
        ' The lower B limit adds 0.1 here, where the boxes-1-2-5 section adds 0.01; this changes
        ' which trial values the 1000-step grid covers.
        bb1 = 0.001 * D1 + 0.1
        bb2 = 0.3 * D1
        If bb1 < 0.001 Then
            bb1 = 0.001

        End If
        If 300 < bb2 Then
            bb2 = 300

        End If
        bb3 = (bb2 - bb1) / 1000
        For Bmal = bb1 To bb2 Step bb3
            ' The trial B (Bmal) and the typed β give B2, and the typed D1 then gives Alpha.
            B2 = Bmal * (Z1 * PI) / (2 * PI * Math.Cos(Beta2))
            X2j = X2j
            X2k = X2k

            If B2 < 0.1 Then
                GoTo 次D2BbD
            End If
            If 600 < B2 Then
                GoTo 次D2BbD
            End If
            If B2 < D1 * 0.1 Then
                GoTo 次D2BbD
            End If
            If D1 * 0.6 < B2 Then
                GoTo 次D2BbD
            End If
            If B2 < Bmal / 0.5 Then
                GoTo 次D2BbD
            End If
            If Bmal / 0.01 < B2 Then
                GoTo 次D2BbD
            End If
            Alpha = (D1 - B2) * Math.Tan(Beta2) / B2

            Z1 = Z1
            Neta = -(Alpha) * Z1
            If Alpha < 10 Then
                GoTo 次D2BbD
            End If
            If 100 < Alpha Then
                GoTo 次D2BbD
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Bmin = Bmal

            End If
            Bmax = Bmal
次D2BbD:
        Next Bmal
        Mal = 0

        TextBox21.Text = Bmin
        TextBox26.Text = Bmax
        If Bmin = 0 Then
            TextBox21.Text = ""
        End If
        If Bmax = 0 Then
            TextBox26.Text = ""
        End If

        GoTo 結果:
選択京ⅠIndexinβで基本諸元設計Ⅵ:
        D1 = D1
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        B2 = B2
        X2j = X2j
        X2k = X2k
        B = B
        ' Section for boxes 1, 4, 5: D1, B2 and B are swept. M1i and M2 are the D1 bounds implied
        ' by B2, and M1a and M3 those implied by B; the sweep keeps the tighter of each, the
        ' larger start and the smaller end.
        M1i = Int(B2 / 0.6) + 1
        M2 = Int(B2 / 0.1)
        M1a = Int(B / 0.3) + 1
        M3 = Int(B / 0.001)
        ' For B2 = 12 and B = 3: B2 gives about 21 to 120 and B about 11 to 3000, so D1 runs from
        ' 21 to 120.
        If M1i < M1a Then
            G = M1a
        Else
            G = M1i
        End If
        If M2 < M3 Then
            Daa = M2
        Else
            Daa = M3
        End If
        If G < 0.1 Then
            G = 0.1

        End If
        If 600 < Daa Then
            Daa = 600

        End If
        J = 1
        For M = G To Daa Step J
            D = D
            ' Ac = B·Z1/(2·B2), which is cosβ by the B relation, so the angle follows from the
            ' typed B and B2 alone and does not change with M.
            Ac = B * Z1 * PI / (2 * PI * B2)
            ' Arccos written with Atan and Sqrt: π/2 − arcsin(Ac). For example Ac = 0.5 gives
            ' atan(−0.577) + π/2 = −π/6 + π/2 = 60°. When Ac exceeds 1, Sqrt returns NaN, and Ac =
            ' 1 gives 0°.
            Beta2 = Math.Atan(-Ac / Math.Sqrt(-Ac * Ac + 1)) + 2 * Math.Atan(1)
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2
            ' NaN fails every comparison, so it must be tested explicitly; otherwise an angle with
            ' no arccos would pass both range tests.
            If Double.IsNaN(Beta2Do) OrElse Beta2Do < 60 Then
                GoTo 次D1塋
            End If
            If 89.5 < Beta2Do Then
                GoTo 次D1塋
            End If
            ' The only part that depends on M. Because β is fixed, the D1 range here is just the
            ' set of M values giving Alpha between 10 and 100.
            Alpha = (M - B2) * Math.Tan(Beta2) / B2
            Z1 = Z1
            Neta = -(Alpha) * Z1

            If Alpha < 10 Then
                GoTo 次D1塋
            End If
            If 100 < Alpha Then
                GoTo 次D1塋
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                D1min = M

            End If
            D1Max = M
次D1塋:
        Next M
        Mal = 0

        ' The trial D1 values are whole numbers, so this three-decimal rounding leaves them as
        ' they are.
        Das = D1min
        Das = Das * A1mal
        Datab = Int(Das)

        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        D1min = Das

        Das = D1Max
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        D1Max = Das

        TextBox25.Text = D1min
        TextBox30.Text = D1Max


        If D1min = 0 Then
            TextBox25.Text = ""
        End If
        If D1Max = 0 Then
            TextBox30.Text = ""
        End If

        ' The B2 window is the overlap of the D1 band (0.1·D1 to 0.6·D1) and the B band (B/0.5 to
        ' B/0.01). Both lower bounds get +0.1, and the result is then limited to 0.1 to 600.
        D2a1 = 0.1 * D1 + 0.1
        D2e1 = 0.6 * D1
        D2a2 = B / 0.5 + 0.1
        D2e2 = B / 0.01
        If D2a1 < D2a2 Then
            D2a = D2a2
        Else
            D2a = D2a1
        End If
        If D2e1 < D2e2 Then
            D2e = D2e1
        Else
            D2e = D2e2
        End If
        If D2a < 0.1 Then
            D2a = 0.1

        End If
        If 600 < D2e Then
            D2e = 600

        End If
        K = (D2e - D2a) / 1000
        For D2 = D2a To D2e Step K
            D = D
            ' Each trial B2 (D2) gives its own cosβ from the typed B, then Alpha from the typed
            ' D1.
            Ac = B * Z1 * PI / (2 * PI * D2)
            Beta2 = Math.Atan(-Ac / Math.Sqrt(-Ac * Ac + 1)) + 2 * Math.Atan(1)
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2
            If Double.IsNaN(Beta2Do) OrElse Beta2Do < 60 Then
                GoTo 次D2塋
            End If
            If 89.5 < Beta2Do Then
                GoTo 次D2塋
            End If
            Alpha = (D1 - D2) * Math.Tan(Beta2) / D2
            Z1 = Z1
            Neta = -(Alpha) * Z1

            If Alpha < 10 Then
                GoTo 次D2塋
            End If
            If 100 < Alpha Then
                GoTo 次D2塋
            End If

            Mal = Mal + 1
            If Mal = 1 Then
                D2min = D2

            End If
            D2Max = D2


次D2塋:
        Next D2
        Mal = 0

        Das = D2min
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        D2min = Das

        Das = D2Max
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        D2Max = Das


        TextBox22.Text = D2min
        TextBox27.Text = D2Max
        If D2min = 0 Then
            TextBox22.Text = ""
        End If
        If D2Max = 0 Then
            TextBox27.Text = ""
        End If

        ' The B window is the overlap of the D1 band (0.001·D1 to 0.3·D1) and the B2 band (0.01·B2
        ' to 0.5·B2). Both lower bounds get +0.1, and the result is then limited to 0.001 to 300.
        bb4 = 0.001 * D1 + 0.1
        bb5 = 0.3 * D1
        bbb1 = 0.01 * B2 + 0.1
        bbb2 = 0.5 * B2
        If bb4 < bbb1 Then
            bb1 = bbb1
        Else
            bb1 = bb4
        End If
        If bb5 < bbb2 Then
            bb2 = bb5
        Else
            bb2 = bbb2
        End If
        If bb1 < 0.001 Then
            bb1 = 0.001

        End If
        If 300 < bb2 Then
            bb2 = 300

        End If
        bb3 = (bb2 - bb1) / 1000
        For Bmal2 = bb1 To bb2 Step bb3
            D = D
            ' Each trial B gives its own angle with the typed B2; Alpha then uses the typed D1 and
            ' B2.
            Ac = Bmal2 * Z1 * PI / (2 * PI * B2)
            Beta2 = Math.Atan(-Ac / Math.Sqrt(-Ac * Ac + 1)) + 2 * Math.Atan(1)
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2
            If Double.IsNaN(Beta2Do) OrElse Beta2Do < 60 Then
                GoTo 次B塋
            End If
            If 89.5 < Beta2Do Then
                GoTo 次B塋
            End If
            Alpha = (D1 - B2) * Math.Tan(Beta2) / B2
            Z1 = Z1
            Neta = -(Alpha) * Z1

            If Alpha < 10 Then
                GoTo 次B塋
            End If
            If 100 < Alpha Then
                GoTo 次B塋
            End If

            Mal = Mal + 1
            If Mal = 1 Then
                Bmin = Bmal2

            End If
            Bmax = Bmal2


次B塋:
        Next Bmal2
        Mal = 0

        Das = Bmin
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Bmin = Das

        Das = Bmax
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Bmax = Das


        TextBox21.Text = Bmin
        TextBox26.Text = Bmax
        If Bmin = 0 Then
            TextBox21.Text = ""
        End If
        If Bmax = 0 Then
            TextBox26.Text = ""
        End If
        GoTo 結果:
選択京BalphainindexinIで基本諸元設計Ⅶ:
        ' Section for boxes 2, 3, 4: Alpha, Beta2 and B2 are swept, and D1 and B are derived.
        ' TextBox4 is not used here, and D1 is overwritten in every step.
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        Alpha = Alpha
        Z1 = Z1
        Neta = -(Alpha) * Z1
        D = D
        Beta2 = Beta2
        Beta = Beta
        B2 = B2
        X2j = X2j
        X2k = X2k
        Z1s = 10
        Z1e = 100
        L = 1
        For Z1b = Z1s To Z1e Step L

            ' Inverse of the B2 relation: D1 = B2·(sinβ + a·cosβ)/sinβ, with the swept value as a.
            ' B2 = 22.09, a = 20 and β = 80° give D1 ≈ 22.09 · 4.458 / 0.9848 ≈ 100.
            D1 = B2 * (Math.Sin(Beta2) + Z1b * Math.Cos(Beta2)) / Math.Sin(Beta2)
            ' A derived D1 must lie in 1 to 1000 and keep B2 inside 0.1·D1 to 0.6·D1, written here
            ' as D1 from B2/0.6 to B2/0.1.
            If D1 < 1 Then
                GoTo 次Z1D1
            End If
            If 1000 < D1 Then
                GoTo 次Z1D1
            End If
            If D1 < B2 / 0.6 Then
                GoTo 次Z1D1
            End If
            If B2 / 0.1 < D1 Then
                GoTo 次Z1D1
            End If
            ' B depends only on the typed B2 and β, so it is the same for every step of this
            ' sweep. Only the D1-based B tests vary.
            B = 2 * PI * B2 * Math.Cos(Beta2) / (Z1 * PI)

            If D1 < B / 0.3 Then
                GoTo 次Z1D1
            End If
            If B / 0.001 < D1 Then
                GoTo 次Z1D1
            End If
            If B < 0.001 Then
                GoTo 次Z1D1
            End If
            If 300 < B Then
                GoTo 次Z1D1
            End If
            If B < D1 * 0.001 Then
                GoTo 次Z1D1
            End If
            If D1 * 0.3 < B Then
                GoTo 次Z1D1
            End If
            If B < B2 * 0.01 Then
                GoTo 次Z1D1
            End If
            If B2 * 0.5 < B Then
                GoTo 次Z1D1
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Z1min = Z1b

            End If
            Z1Max = Z1b
次Z1D1:
        Next Z1b
        Mal = 0

        TextBox24.Text = Z1min

        TextBox29.Text = Z1Max
        If Z1min = 0 Then
            TextBox24.Text = ""
        End If
        If Z1Max = 0 Then
            TextBox29.Text = ""
        End If
        Beta2ab = (PI / 180) * 60
        Beta2end = (PI / 180) * 89.5 ' 最大要素
        ab1 = 1000
        Kb = (Beta2end - Beta2ab) / ab1
        For BetaR = Beta2ab To Beta2end Step Kb

            ' With Alpha and B2 fixed, the angle changes both D1 and B at each step.
            D1 = B2 * (Math.Sin(BetaR) + Alpha * Math.Cos(BetaR)) / Math.Sin(BetaR)
            If D1 < 1 Then
                GoTo 次βZ1D1
            End If
            If 1000 < D1 Then
                GoTo 次βZ1D1
            End If
            If D1 < B2 / 0.6 Then
                GoTo 次βZ1D1
            End If
            If B2 / 0.1 < D1 Then
                GoTo 次βZ1D1
            End If

            B = 2 * PI * B2 * Math.Cos(BetaR) / (Z1 * PI)

            If D1 < B / 0.3 Then
                GoTo 次βZ1D1
            End If
            If B / 0.001 < D1 Then
                GoTo 次βZ1D1
            End If
            If B < 0.001 Then
                GoTo 次βZ1D1
            End If
            If 300 < B Then
                GoTo 次βZ1D1
            End If
            If B < D1 * 0.001 Then
                GoTo 次βZ1D1
            End If
            If D1 * 0.3 < B Then
                GoTo 次βZ1D1
            End If
            If B < B2 * 0.01 Then
                GoTo 次βZ1D1
            End If
            If B2 * 0.5 < B Then
                GoTo 次βZ1D1
            End If


            Mal = Mal + 1
            If Mal = 1 Then
                Beta2min = ((180) / (PI)) * BetaR

            End If
            Beta2max = ((180) / (PI)) * BetaR
次βZ1D1:
        Next BetaR
        Mal = 0


        Das = Beta2min
        Das = Das * A1mal
        Datab = Int(Das)

        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2min = Das

        Das = Beta2max
        Das = Das * A1mal
        Datab = Int(Das)

        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2max = Das

        TextBox23.Text = Beta2min
        TextBox28.Text = Beta2max


        If Beta2min = 0 Then
            TextBox23.Text = ""
        End If
        If Beta2max = 0 Then
            TextBox28.Text = ""
        End If

        ' Reset after display; nothing later in this section reads them.
        Beta2min = 0
        Beta2max = 0
        ' No typed D1 exists to bound the B2 sweep, so it covers the full 0.1 to 600 range in 1000
        ' steps of about 0.6.
        D2a = 0.1
        D2e = 600
        K = (D2e - D2a) / 1000
        For D2 = D2a To D2e Step K

            ' Each trial B2 (D2) and the typed Alpha and β give D1; B then comes from D2, and both
            ' must pass the D1 and B2 bands.
            D1 = D2 * (Math.Sin(Beta2) + Alpha * Math.Cos(Beta2)) / Math.Sin(Beta2)
            If D1 < 1 Then
                GoTo 次βD1
            End If
            If 1000 < D1 Then
                GoTo 次βD1
            End If
            If D1 < D2 / 0.6 Then
                GoTo 次βD1
            End If
            If D2 / 0.1 < D1 Then
                GoTo 次βD1
            End If
            B = 2 * PI * D2 * Math.Cos(Beta2) / (Z1 * PI)
            If D1 < B / 0.3 Then
                GoTo 次βD1
            End If
            If B / 0.001 < D1 Then
                GoTo 次βD1
            End If
            If B < 0.001 Then
                GoTo 次βD1
            End If
            If 300 < B Then
                GoTo 次βD1
            End If
            If B < D1 * 0.001 Then
                GoTo 次βD1
            End If
            If D1 * 0.3 < B Then
                GoTo 次βD1
            End If
            If B < D2 * 0.01 Then
                GoTo 次βD1
            End If
            If D2 * 0.5 < B Then
                GoTo 次βD1
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                D2min = D2

            End If
            D2Max = D2
次βD1:
        Next D2
        Mal = 0

        TextBox22.Text = D2min
        TextBox27.Text = D2Max
        If D2min = 0 Then
            TextBox22.Text = ""
        End If
        If D2Max = 0 Then
            TextBox27.Text = ""
        End If
        GoTo 結果:
選択京βαindexのとき基本諸元設計Ⅷ:
        ' Section for boxes 2, 3, 5: Alpha, Beta2 and B are swept. B2 comes from B and β, and D1
        ' from B2 through the inverse relation.
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        Alpha = Alpha
        Z1 = Z1
        Neta = -(Alpha) * Z1
        D = D
        Beta2 = Beta2
        Beta = Beta
        B = B
        Z1s = 10
        Z1e = 100
        L = 1
        For Z1a = Z1s To Z1e Step L
            ' B2 uses only the typed B and β, so it is the same for all swept values; only the
            ' derived D1 varies.
            B2 = B * (Z1 * PI) / (2 * PI * Math.Cos(Beta2))
            X2j = X2j
            X2k = X2k
            If B2 < 0.1 Then
                GoTo 次D2D1
            End If
            If 600 < B2 Then
                GoTo 次D2D1
            End If
            If B2 < B / 0.5 Then
                GoTo 次D2D1
            End If
            If B / 0.01 < B2 Then
                GoTo 次D2D1
            End If

            ' D1 is derived after the B2 and B tests that do not need it. The D1-relative tests
            ' follow, as do the D1 limits of 1 to 1000, B2/0.6 to B2/0.1 and B/0.3 to B/0.001.
            D1 = B2 * (Math.Sin(Beta2) + Z1a * Math.Cos(Beta2)) / Math.Sin(Beta2)
            If B2 < D1 * 0.1 Then
                GoTo 次D2D1
            End If
            If D1 * 0.6 < B2 Then
                GoTo 次D2D1
            End If
            If D1 < 1 Then
                GoTo 次D2D1
            End If
            If 1000 < D1 Then
                GoTo 次D2D1
            End If
            If D1 < B2 / 0.6 Then
                GoTo 次D2D1
            End If
            If B2 / 0.1 < D1 Then
                GoTo 次D2D1
            End If
            If D1 < B / 0.3 Then
                GoTo 次D2D1
            End If
            If B / 0.001 < D1 Then
                GoTo 次D2D1
            End If


            Mal = Mal + 1
            If Mal = 1 Then
                Z1min = Z1a

            End If
            Z1Max = Z1a
次D2D1:
        Next Z1a
        Mal = 0

        TextBox24.Text = Z1min

        TextBox29.Text = Z1Max
        If Z1min = 0 Then
            TextBox24.Text = ""
        End If
        If Z1Max = 0 Then
            TextBox29.Text = ""
        End If
        Beta2ab = (PI / 180) * 60
        Beta2end = (PI / 180) * 89.5 ' 最大要素
        ab1 = 1000
        Kb = (Beta2end - Beta2ab) / ab1
        For Beta2n = Beta2ab To Beta2end Step Kb
            ' Both B2 and D1 change with the angle here, since B and Alpha are the fixed values.
            B2 = B * (Z1 * PI) / (2 * PI * Math.Cos(Beta2n))
            X2j = X2j
            X2k = X2k
            If B2 < 0.1 Then
                GoTo 次B2mal
            End If
            If 600 < B2 Then
                GoTo 次B2mal
            End If
            If B2 < B / 0.5 Then
                GoTo 次B2mal
            End If
            If B / 0.01 < B2 Then
                GoTo 次B2mal
            End If

            D1 = B2 * (Math.Sin(Beta2n) + Alpha * Math.Cos(Beta2n)) / Math.Sin(Beta2n)
            If B2 < D1 * 0.1 Then
                GoTo 次B2mal
            End If
            If D1 * 0.6 < B2 Then
                GoTo 次B2mal
            End If
            If D1 < 1 Then
                GoTo 次B2mal
            End If
            If 1000 < D1 Then
                GoTo 次B2mal
            End If
            If D1 < B2 / 0.6 Then
                GoTo 次B2mal
            End If
            If B2 / 0.1 < D1 Then
                GoTo 次B2mal
            End If
            If D1 < B / 0.3 Then
                GoTo 次B2mal
            End If
            If B / 0.001 < D1 Then
                GoTo 次B2mal
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Beta2min = ((180) / (PI)) * Beta2n

            End If
            Beta2max = ((180) / (PI)) * Beta2n
次B2mal:
        Next Beta2n
        Mal = 0

        Das = Beta2min

        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2min = Das

        Das = Beta2max
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Beta2max = Das

        TextBox23.Text = Beta2min
        TextBox28.Text = Beta2max


        If Beta2min = 0 Then
            TextBox23.Text = ""
        End If
        If Beta2max = 0 Then
            TextBox28.Text = ""
        End If

        Beta2min = 0
        Beta2max = 0
        ' The B sweep runs over the full 0.001 to 300 range in 1000 steps of about 0.3, because no
        ' D1 or B2 is typed to narrow it.
        bb1 = 0.001
        bb2 = 300
        bb3 = (bb2 - bb1) / 1000
        For Bmal = bb1 To bb2 Step bb3
            ' Each trial B gives B2 through the typed β; D1 then follows from B2 and the typed
            ' Alpha.
            B2 = Bmal * (Z1 * PI) / (2 * PI * Math.Cos(Beta2))
            X2j = X2j
            X2k = X2k
            If B2 < 0.1 Then
                GoTo 次D2D11
            End If
            If 600 < B2 Then
                GoTo 次D2D11
            End If
            If B2 < Bmal / 0.5 Then
                GoTo 次D2D11
            End If
            If Bmal / 0.01 < B2 Then
                GoTo 次D2D11
            End If

            D1 = B2 * (Math.Sin(Beta2) + Alpha * Math.Cos(Beta2)) / Math.Sin(Beta2)
            If B2 < D1 * 0.1 Then
                GoTo 次D2D11
            End If
            If D1 * 0.6 < B2 Then
                GoTo 次D2D11
            End If
            If D1 < 1 Then
                GoTo 次D2D11
            End If
            If 1000 < D1 Then
                GoTo 次D2D11
            End If
            If D1 < B2 / 0.6 Then
                GoTo 次D2D11
            End If
            If B2 / 0.1 < D1 Then
                GoTo 次D2D11
            End If
            If D1 < Bmal / 0.3 Then
                GoTo 次D2D11
            End If
            If Bmal / 0.001 < D1 Then
                GoTo 次D2D11
            End If

            Mal = Mal + 1
            If Mal = 1 Then
                Bmin = Bmal

            End If
            Bmax = Bmal

次D2D11:
        Next Bmal
        Mal = 0

        Das = Bmin
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Bmin = Das



        Das = Bmax
        Das = Das * A1mal
        Datab = Int(Das)


        If Das - Datab > 0.5 Then
            Datab = Datab + 1
        End If
        Das = Datab / A1mal
        Bmax = Das

        TextBox21.Text = Bmin
        TextBox26.Text = Bmax
        If Bmin = 0 Then
            TextBox21.Text = ""
        End If
        If Bmax = 0 Then
            TextBox26.Text = ""
        End If
        GoTo 結果:
選択京αindexD1D2aαで基本諸元設計Ⅸ:
        ' Section for boxes 2, 4, 5: Alpha, B2 and B are swept. The angle is the arccos of
        ' B·Z1/(2·B2), and D1 is derived through the inverse B2 relation.
        Da1 = Da1
        Alpha1a = (PI / 180) * a1maxmn
        Alpha = Alpha
        Z1 = Z1
        Neta = -(Alpha) * Z1
        B2 = B2
        X2j = X2j
        X2k = X2k
        B = B
        Z1s = 10
        Z1e = 100
        L = 1
        For Z1a = Z1s To Z1e Step L
            D = D
            ' The angle uses only the typed B and B2, so it is the same for every swept value;
            ' only D1 varies with it.
            Ac = B * Z1 * PI / (2 * PI * B2)
            Beta2 = Math.Atan(-Ac / Math.Sqrt(-Ac * Ac + 1)) + 2 * Math.Atan(1)
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2
            If Double.IsNaN(Beta2Do) OrElse Beta2Do < 60 Then
                GoTo 助理D1
            End If
            If 89.5 < Beta2Do Then
                GoTo 助理D1
            End If

            ' D1 must lie in 1 to 1000 and inside the bands set by the typed B2 and B. These are
            ' the only tests in this sweep.
            D1 = B2 * (Math.Sin(Beta2) + Z1a * Math.Cos(Beta2)) / Math.Sin(Beta2)
            If D1 < 1 Then
                GoTo 助理D1
            End If
            If 1000 < D1 Then
                GoTo 助理D1
            End If
            If D1 < B2 / 0.6 Then
                GoTo 助理D1
            End If
            If B2 / 0.1 < D1 Then
                GoTo 助理D1
            End If
            If D1 < B / 0.3 Then
                GoTo 助理D1
            End If
            If B / 0.001 < D1 Then
                GoTo 助理D1
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Z1min = Z1a

            End If
            Z1Max = Z1a
助理D1:
        Next Z1a
        Mal = 0
        TextBox24.Text = Z1min

        TextBox29.Text = Z1Max
        If Z1min = 0 Then
            TextBox24.Text = ""
        End If
        If Z1Max = 0 Then
            TextBox29.Text = ""
        End If
        ' The B2 sweep is bounded by the B band alone, B/0.5 + 0.1 to B/0.01, limited to 0.1 to
        ' 600. For B = 3 that is 6.1 to 300.
        D2a = B / 0.5 + 0.1
        D2e = B / 0.01
        If D2a < 0.1 Then
            D2a = 0.1

        End If
        If 600 < D2e Then
            D2e = 600

        End If
        K = (D2e - D2a) / 1000
        For D2 = D2a To D2e Step K
            D = D
            ' Each trial B2 (D2) gives its own angle, and D1 then follows from D2 and the typed
            ' Alpha.
            Ac = B * Z1 * PI / (2 * PI * D2)
            Beta2 = Math.Atan(-Ac / Math.Sqrt(-Ac * Ac + 1)) + 2 * Math.Atan(1)
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2
            If Beta2Do < 60 Then
                GoTo 助理D1右
            End If
            If 89.5 < Beta2Do Then
                GoTo 助理D1右
            End If

            D1 = D2 * (Math.Sin(Beta2) + Alpha * Math.Cos(Beta2)) / Math.Sin(Beta2)
            If D1 < 1 Then
                GoTo 助理D1右
            End If
            If 1000 < D1 Then
                GoTo 助理D1右
            End If
            If D1 < D2 / 0.6 Then
                GoTo 助理D1右
            End If
            If D2 / 0.1 < D1 Then
                GoTo 助理D1右
            End If
            If D1 < B / 0.3 Then
                GoTo 助理D1右
            End If
            If B / 0.001 < D1 Then
                GoTo 助理D1右
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                D2min = D2

            End If
            D2Max = D2
助理D1右:
        Next D2
        Mal = 0

        TextBox22.Text = D2min
        TextBox27.Text = D2Max
        If D2min = 0 Then
            TextBox22.Text = ""
        End If
        If D2Max = 0 Then
            TextBox27.Text = ""
        End If

        ' The B sweep is bounded by the B2 band alone, 0.01·B2 + 0.1 to 0.5·B2, limited to 0.001
        ' to 300, in 1000 steps.
        bb1 = 0.01 * B2 + 0.1
        bb2 = 0.5 * B2
        If bb1 < 0.001 Then
            bb1 = 0.001

        End If
        If 300 < bb2 Then
            bb2 = 300

        End If
        bb3 = (bb2 - bb1) / 1000
        For Bmal = bb1 To bb2 Step bb3
            D = D
            ' Each trial B gives the angle with the typed B2, and D1 then follows from B2 and the
            ' typed Alpha.
            Ac = Bmal * Z1 * PI / (2 * PI * B2)
            Beta2 = Math.Atan(-Ac / Math.Sqrt(-Ac * Ac + 1)) + 2 * Math.Atan(1)
            Beta = Beta
            Beta2Do = ((180) / (PI)) * Beta2
            If Double.IsNaN(Beta2Do) OrElse Beta2Do < 60 Then
                GoTo 助理B
            End If
            If 89.5 < Beta2Do Then
                GoTo 助理B
            End If

            D1 = B2 * (Math.Sin(Beta2) + Alpha * Math.Cos(Beta2)) / Math.Sin(Beta2)
            If D1 < 1 Then
                GoTo 助理B
            End If
            If 1000 < D1 Then
                GoTo 助理B
            End If
            If D1 < B2 / 0.6 Then
                GoTo 助理B
            End If
            If B2 / 0.1 < D1 Then
                GoTo 助理B
            End If
            If D1 < Bmal / 0.3 Then
                GoTo 助理B
            End If
            If Bmal / 0.001 < D1 Then
                GoTo 助理B
            End If
            Mal = Mal + 1
            If Mal = 1 Then
                Bmin = Bmal

            End If
            Bmax = Bmal
助理B:
        Next Bmal
        Mal = 0

        TextBox21.Text = Bmin
        TextBox26.Text = Bmax
        If Bmin = 0 Then
            TextBox21.Text = ""
        End If
        If Bmax = 0 Then
            TextBox26.Text = ""
        End If
        GoTo 結果:
基本諸元設計Ⅹ:
        ' Boxes 3, 4 and 5 compute nothing: the form is shown, then control falls into 結果 and Show
        ' is called again.
        Show()
結果:
        ' Each computing section jumps here after writing its results, so the form is shown with
        ' them.
        Show()

    End Sub

End Class
