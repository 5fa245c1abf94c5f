' Runs chained one-dimensional grid searches that turn gear settings held in a Double array into
' orientation angles, a position L and a final angle, and writes them back into that same array.
' Two more routines drive display routines over every pairing of four display-mode radio buttons
' with four gear radio-button pairs, then re-check the user's original buttons. The solver's
' searches run in a fixed order. The rotation angle and vector V from the first search feed the L
' search, whose Q and G results feed the Γ search, and the last step combines V with the solved Γ,
' φ and Z. Any search that misses its 0.001 tolerance sets the flag at index 42.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Reads indices 1–3, 5 and 7–11 and writes indices 30–42, so the array needs at least 43
    ''' elements or an IndexOutOfRangeException is thrown. An array is a reference type, so the
    ''' writes land in the caller's array and the returned value is that same array.
    ''' </summary>
    Public Function ComputeHelicalGearParameters(ByVal XｂψSw() As Double) As Double()

        Dim Rb As Double
        Dim βb As Double
        Dim α As Double
        Dim Γ As Double
        Dim Z As Double
        Dim Haaa As Double
        Dim th As Double
        Dim R As Double
        Dim β As Double
        Dim pi As Double

        Dim M11 As Double
        Dim M12 As Double
        Dim M13 As Double
        Dim M21 As Double
        Dim M22 As Double
        Dim M23 As Double
        Dim M31 As Double
        Dim M32 As Double
        Dim M33 As Double

        Dim N1 As Double
        Dim N2 As Double
        Dim N3 As Double
        Dim V1 As Double
        Dim V2 As Double
        Dim V3 As Double
        Dim 最適V1 As Double
        Dim 最適V2 As Double
        Dim 最適V3 As Double
        Dim E1 As Double
        Dim E2 As Double
        Dim E3 As Double

        Dim P1 As Double
        Dim P2 As Double
        Dim P3 As Double
        Dim Q1 As Double
        Dim Q2 As Double
        Dim Q3 As Double
        Dim 最適Q1 As Double
        Dim 最適Q2 As Double
        Dim 最適Q3 As Double
        Dim 結果Q1 As Double
        Dim 結果Q2 As Double
        Dim 結果Q3 As Double

        Dim G1 As Double
        Dim G2 As Double
        Dim G3 As Double
        Dim 最適G1 As Double
        Dim 最適G2 As Double
        Dim 最適G3 As Double
        Dim 結果G1 As Double
        Dim 結果G2 As Double
        Dim 結果G3 As Double
        Dim H1 As Double
        Dim H3 As Double

        Dim L As Double
        Dim L保存 As Double
        Dim Γ保存 As Double
        Dim Z保存 As Double
        Dim 下限L As Double
        Dim 上限L As Double
        Dim 分割L As Double
        Dim 刻みL As Double
        Dim 最適L As Double
        Dim 結果L As Double

        Dim φ As Double
        Dim 回転角 As Double
        Dim 最適角 As Double
        Dim 下限角 As Double
        Dim 上限角 As Double
        Dim 分割角 As Double
        Dim 刻み角 As Double

        Dim 下限Γ As Double
        Dim 上限Γ As Double
        Dim 分割Γ As Double
        Dim 刻みΓ As Double
        Dim 最適Γ As Double
        Dim 最適Z As Double
        Dim Tanφ As Double
        Dim SinZ As Double

        Dim 内積1 As Double
        Dim 内積2 As Double
        Dim 差1 As Double
        Dim 最小差1 As Double
        Dim 差2 As Double
        Dim 最小差2 As Double
        Dim 差Q2 As Double
        Dim 差Q3 As Double
        Dim 最小差Q2 As Double
        Dim 最小差Q3 As Double

        Dim 分母 As Double
        Dim ω As Double
        Dim ω2 As Double
        Dim 最適ω As Double
        Dim 計算β As Double
        Dim 最適計算β As Double
        Dim 傾斜角 As Double
        Dim 傾斜角2 As Double

        Dim 余弦 As Double
        Dim 結果角 As Double
        ' Local Doubles start at 0, so this flag stays 0 unless a search misses its tolerance.
        Dim 非収束 As Double
        Dim 反復 As Double

        Rb = XｂψSw(1)
        βb = XｂψSw(2)
        α = XｂψSw(3)
        Γ = XｂψSw(5)
        Z = XｂψSw(7)
        Haaa = XｂψSw(8)
        th = XｂψSw(9)
        R = XｂψSw(10)
        β = XｂψSw(11)
        ' Used only to form the ±90° search bounds, π·90/180 = π/2.
        pi = 3.14159265358979

        反復 = 1

        ' Coarse-to-fine search for the rotation angle. Pass 1 scans −π/2..π/2 in 100 steps of
        ' π/100 ≈ 0.0314. Each later pass scans one previous step either side of the best angle in
        ' 20 steps, so the step shrinks tenfold: 0.00314 on pass 2, and about 3.1e-9 after eight
        ' passes.
        Do
            下限角 = 最適角 - 刻み角
            上限角 = 最適角 + 刻み角
            分割角 = 20
            刻み角 = (上限角 - 下限角) / 分割角

            ' On the first pass the best angle and step are still 0, so the generic bounds above
            ' collapse to one point. This branch replaces them with the full range and sets the
            ' best difference to 1, so only differences smaller than 1 in magnitude are ever
            ' recorded.
            If 反復 = 1 Then
                下限角 = -pi * 90 / 180
                上限角 = pi * 90 / 180
                分割角 = 100
                刻み角 = (上限角 - 下限角) / 分割角
                最小差1 = 1
            End If

            For 回転角 = 下限角 To 上限角 Step 刻み角

                L = 0
                φ = 0

                ' With φ = 0 the matrix reduces to M11 = 1, M12 = M13 = M21 = 0, M22 = cos(Γ − Z)
                ' and M23 = sin(Z − Γ), so N depends only on Γ, Z and Haaa. The loop angle enters
                ' afterwards as a rotation of N.
                M11 = Math.Cos(φ)
                M12 = Math.Cos(Γ) * Math.Sin(φ)
                M13 = -Math.Sin(Γ) * Math.Sin(φ)
                M21 = -Math.Sin(φ) * Math.Cos(Z)
                M22 = Math.Cos(Γ) * Math.Cos(φ) * Math.Cos(Z) + Math.Sin(Γ) * Math.Sin(Z)
                M23 = -Math.Sin(Γ) * Math.Cos(φ) * Math.Cos(Z) + Math.Cos(Γ) * Math.Sin(Z)
                M31 = Math.Sin(φ) * Math.Sin(Z)
                M32 = -Math.Cos(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Sin(Γ) * Math.Cos(Z)
                M33 = Math.Sin(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Cos(Γ) * Math.Cos(Z)

                ' N is sin(Haaa) times row 1 of M minus cos(Haaa) times row 2.
                N1 = M11 * Math.Sin(Haaa) - M21 * Math.Cos(Haaa)
                N2 = M12 * Math.Sin(Haaa) - M22 * Math.Cos(Haaa)
                N3 = M13 * Math.Sin(Haaa) - M23 * Math.Cos(Haaa)

                φ = -回転角

                ' Rotates N about its third axis by φ = −回転角, so the third component is unchanged.
                V1 = N1 * Math.Cos(φ) + N2 * Math.Sin(φ)
                V2 = -N1 * Math.Sin(φ) + N2 * Math.Cos(φ)
                V3 = N3

                ' E is the unit vector (0, sin βb, cos βb), and 内積1 is the rotated vector's
                ' component along it.
                E1 = 0
                E2 = Math.Sin(βb)
                E3 = Math.Cos(βb)

                内積1 = V1 * E1 + V2 * E2 + V3 * E3

                ' The reference evaluation below overwrites L, Γ and Z. They are restored before
                ' the difference is taken, so later passes and later searches see the input Γ and
                ' Z.
                L保存 = L
                Γ保存 = Γ
                Z保存 = Z

                ' The reference vector uses Γ + th + R, with φ and Z both 0 and no rotation, so
                ' 内積2 comes out the same on every pass of the loop.
                L = 0
                Γ = Γ + th + R
                φ = 0
                Z = 0

                M11 = Math.Cos(φ)
                M12 = Math.Cos(Γ) * Math.Sin(φ)
                M13 = -Math.Sin(Γ) * Math.Sin(φ)
                M21 = -Math.Sin(φ) * Math.Cos(Z)
                M22 = Math.Cos(Γ) * Math.Cos(φ) * Math.Cos(Z) + Math.Sin(Γ) * Math.Sin(Z)
                M23 = -Math.Sin(Γ) * Math.Cos(φ) * Math.Cos(Z) + Math.Cos(Γ) * Math.Sin(Z)
                M31 = Math.Sin(φ) * Math.Sin(Z)
                M32 = -Math.Cos(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Sin(Γ) * Math.Cos(Z)
                M33 = Math.Sin(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Cos(Γ) * Math.Cos(Z)

                N1 = M11 * Math.Sin(Haaa) - M21 * Math.Cos(Haaa)
                N2 = M12 * Math.Sin(Haaa) - M22 * Math.Cos(Haaa)
                N3 = M13 * Math.Sin(Haaa) - M23 * Math.Cos(Haaa)

                E1 = 0
                E2 = Math.Sin(βb)
                E3 = Math.Cos(βb)

                内積2 = N1 * E1 + N2 * E2 + N3 * E3

                L = L保存
                Γ = Γ保存
                Z = Z保存

                差1 = 内積1 - 内積2

                ' Keeps the angle and V with the smallest |差1|. Because the comparison is strict,
                ' a tie keeps the earlier candidate.
                If Math.Abs(差1) < Math.Abs(最小差1) Then
                    最小差1 = 差1
                    最適角 = 回転角
                    最適V1 = V1
                    最適V2 = V2
                    最適V3 = V3
                End If

            Next

            反復 = 反復 + 1
        Loop While 反復 <= 8

        ' The best angle and V are adopted only when the tolerance is met. Otherwise 回転角 keeps the
        ' value the For loop left, one step past its upper bound, and V keeps the last step's
        ' vector; the next searches use those. A value of exactly 0.001 passes neither test.
        If Math.Abs(最小差1) < 0.001 Then
            回転角 = 最適角
            V1 = 最適V1
            V2 = 最適V2
            V3 = 最適V3
        End If

        If Math.Abs(最小差1) > 0.001 Then
            非収束 = 1
        End If

        反復 = 1

        ' Same tenfold refinement for L. Pass 1 covers −2Rb..2Rb in 100 steps of 0.04Rb; for Rb =
        ' 50 that is steps of 2, then 0.2 on pass 2. The best difference starts at Rb.
        Do
            下限L = 最適L - 刻みL
            上限L = 最適L + 刻みL
            分割L = 20
            刻みL = (上限L - 下限L) / 分割L

            If 反復 = 1 Then
                下限L = -2 * Rb
                上限L = 2 * Rb
                分割L = 100
                刻みL = (上限L - 下限L) / 分割L
                最小差2 = Rb
            End If

            ' Only G2 and G3 depend on L. Q, G1, ω and the tilt angle are identical for every L.
            For L = 下限L To 上限L Step 刻みL

                φ = 0

                ' P is the third row of M with φ = 0, which is (0, sin(Γ − Z), cos(Γ − Z)). It is
                ' rotated by the angle from the first search to give Q.
                P1 = Math.Sin(φ) * Math.Sin(Z)
                P2 = -Math.Cos(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Sin(Γ) * Math.Cos(Z)
                P3 = Math.Sin(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Cos(Γ) * Math.Cos(Z)

                φ = -回転角

                Q1 = P1 * Math.Cos(φ) + P2 * Math.Sin(φ)
                Q2 = -P1 * Math.Sin(φ) + P2 * Math.Cos(φ)
                Q3 = P3

                分母 = Q2 * Math.Sin(βb) + Q3 * (Math.Cos(βb) + α)

                ' If 分母 is 0 the Double divisions give infinity or NaN. A NaN 差2 fails the strict
                ' comparison below, so that L is never chosen.
                G1 = Rb * (Q2 * Math.Sin(βb) + Q3 * Math.Cos(βb)) / 分母
                G2 = (Q3 * L - Rb * Q1) * Math.Sin(βb) / 分母
                G3 = (Q3 * L * (Math.Cos(βb) + α) - Rb * Q1 * Math.Cos(βb)) / 分母

                ' ω = −atan(N2/N1) lies in −π/2..π/2, and N1 = 0 yields ±π/2 through the infinite
                ' quotient. 計算β equals G1·sin ω + G2·cos ω where tan ω is non-zero, but at ω = 0
                ' it becomes NaN. 傾斜角 is arcsin(N3) written with Atan.
                N1 = V1
                N2 = V2
                N3 = V3

                ω = -Math.Atan(N2 / N1)
                ω2 = ω

                計算β = (G1 + G2 / Math.Tan(ω)) * Math.Sin(ω)

                傾斜角 = Math.Atan(N3 / Math.Sqrt(-N3 * N3 + 1))
                傾斜角2 = 傾斜角

                H1 = G1 * Math.Cos(ω) - G2 * Math.Sin(ω)
                H3 = G3

                差2 = 計算β - β

                ' Records the L with the smallest |計算β − β|, together with its Q, G, 計算β and ω.
                If Math.Abs(差2) < Math.Abs(最小差2) Then
                    最小差2 = 差2
                    最適L = L
                    最適Q1 = Q1
                    最適Q2 = Q2
                    最適Q3 = Q3
                    最適G1 = G1
                    最適G2 = G2
                    最適G3 = G3
                    最適計算β = 計算β
                    最適ω = ω
                End If

            Next

            反復 = 反復 + 1
        Loop While 反復 <= 8

        ' Results are copied only on convergence. Otherwise 結果L, 結果Q and 結果G keep their initial 0,
        ' and the Γ search works from zeros.
        If Math.Abs(最小差2) < 0.001 Then
            結果L = 最適L
            結果Q1 = 最適Q1
            結果Q2 = 最適Q2
            結果Q3 = 最適Q3
            結果G1 = 最適G1
            結果G2 = 最適G2
            結果G3 = 最適G3
            計算β = 最適計算β
        End If

        If Math.Abs(最小差2) > 0.001 Then
            非収束 = 1
        End If

        反復 = 1

        ' Third search, over Γ from −π/2 to π/2 with the same tenfold refinement. Γ itself is the
        ' loop variable, so the input Γ is replaced from here on.
        Do
            下限Γ = 最適Γ - 刻みΓ
            上限Γ = 最適Γ + 刻みΓ
            分割Γ = 20
            刻みΓ = (上限Γ - 下限Γ) / 分割Γ

            If 反復 = 1 Then
                下限Γ = -pi * 90 / 180
                上限Γ = pi * 90 / 180
                分割Γ = 100
                刻みΓ = (上限Γ - 下限Γ) / 分割Γ
                最小差Q2 = 1
                最小差Q3 = 1
            End If

            For Γ = 下限Γ To 上限Γ Step 刻みΓ

                ' For each Γ, φ is solved from 結果L, βb and Rb. When 結果L is 0, φ is 0, sin φ is 0,
                ' SinZ turns infinite or NaN, and the candidate is skipped.
                Tanφ = 結果L * Math.Tan(βb) / ((Math.Cos(Γ) + Math.Tan(βb) * Math.Sin(Γ)) * Rb)
                φ = Math.Atan(Tanφ)

                ' Z = arcsin(SinZ) written with Atan. If |SinZ| > 1 the square root is NaN, Z is
                ' NaN, and the comparison below rejects it.
                SinZ = 結果Q1 / Math.Sin(φ)
                Z = Math.Atan(SinZ / Math.Sqrt(-SinZ * SinZ + 1))

                ' Third-row formulas with this φ and Z, but without the rotation used in the L
                ' search. They are matched against the stored 結果Q2 and 結果Q3.
                Q2 = -Math.Cos(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Sin(Γ) * Math.Cos(Z)
                Q3 = Math.Sin(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Cos(Γ) * Math.Cos(Z)

                差Q2 = Q2 - 結果Q2
                差Q3 = Q3 - 結果Q3

                ' Only the Q2 difference decides the best candidate. The Q3 difference is recorded
                ' alongside it.
                If Math.Abs(差Q2) < Math.Abs(最小差Q2) Then
                    最小差Q2 = 差Q2
                    最小差Q3 = 差Q3
                    最適Γ = Γ
                    最適角 = φ
                    最適Z = Z
                End If

            Next

            反復 = 反復 + 1
        Loop While 反復 <= 8

        ' On convergence Γ, φ and Z take the best values. Otherwise they keep the last loop
        ' values, with Γ one step past its upper bound.
        If Math.Abs(最小差Q2) < 0.001 Then
            Γ = 最適Γ
            φ = 最適角
            Z = 最適Z
        End If

        If Math.Abs(最小差Q2) > 0.001 Then
            非収束 = 1
        End If

        ' Final matrix, built from the solved Γ, φ and Z.
        M11 = Math.Cos(φ)
        M12 = Math.Cos(Γ) * Math.Sin(φ)
        M13 = -Math.Sin(Γ) * Math.Sin(φ)
        M21 = -Math.Sin(φ) * Math.Cos(Z)
        M22 = Math.Cos(Γ) * Math.Cos(φ) * Math.Cos(Z) + Math.Sin(Γ) * Math.Sin(Z)
        M23 = -Math.Sin(Γ) * Math.Cos(φ) * Math.Cos(Z) + Math.Cos(Γ) * Math.Sin(Z)
        M31 = Math.Sin(φ) * Math.Sin(Z)
        M32 = -Math.Cos(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Sin(Γ) * Math.Cos(Z)
        M33 = Math.Sin(Γ) * Math.Cos(φ) * Math.Sin(Z) + Math.Cos(Γ) * Math.Cos(Z)

        ' With Haaa = 0, N becomes minus row 2 of M, that is (−M21, −M22, −M23).
        Haaa = 0

        ' 余弦 is then V·N, and 結果角 = π/2 − arcsin(余弦) (2·atan(1) = π/2). That equals arccos(余弦) in
        ' 0..π, and it is NaN when |余弦| > 1.
        N1 = M11 * Math.Sin(Haaa) - M21 * Math.Cos(Haaa)
        N2 = M12 * Math.Sin(Haaa) - M22 * Math.Cos(Haaa)
        N3 = M13 * Math.Sin(Haaa) - M23 * Math.Cos(Haaa)

        余弦 = V1 * N1 + V2 * N2 + V3 * N3
        結果角 = Math.Atan(-余弦 / Math.Sqrt(-余弦 * 余弦 + 1)) + 2 * Math.Atan(1)

        ' 回転角 at index 34 is the first search's angle. 非収束 at index 42 is 1 if any search missed
        ' its tolerance.
        XｂψSw(30) = 結果L
        XｂψSw(31) = Γ
        XｂψSw(32) = φ
        XｂψSw(33) = Z
        XｂψSw(34) = 回転角
        XｂψSw(35) = 結果Q1
        XｂψSw(36) = 結果Q2
        XｂψSw(37) = 結果Q3
        XｂψSw(38) = 結果G1
        XｂψSw(39) = 結果G2
        XｂψSw(40) = 結果G3
        XｂψSw(41) = 結果角
        XｂψSw(42) = 非収束

        Return XｂψSw

    End Function


    ''' <summary>
    ''' Calls 主要諸元表示 sixteen times: each display mode (RadioButton21, 20, 22, 23) crossed with each
    ''' pairing of RadioButton56/55 and RadioButton36/35. Each combination is set before its call,
    ''' and the buttons checked on entry are re-checked at the end.
    ''' </summary>
    Public Sub 主要諸元コントロール()

        Dim OBJD As New 設計諸元表示
        Dim V0旧 As Double
        Dim Vr0旧 As Double
        Dim Cψsw旧 As Double
        Dim Cｑ0旧 As Double


        ' Records the currently checked buttons as 1 flags so the end of the method can re-check
        ' them.
        If 設定表示設定.Instance.RadioButton21.Checked = True Then

            V0旧 = 1

        End If

        If 設定表示設定.Instance.RadioButton20.Checked = True Then

            Vr0旧 = 1

        End If

        If 設定表示設定.Instance.RadioButton22.Checked = True Then

            Cψsw旧 = 1

        End If
        If 設定表示設定.Instance.RadioButton23.Checked = True Then

            Cｑ0旧 = 1

        End If

        Dim Bγ右SW旧 As Double
        Dim Bγ左SW旧 As Double
        Dim Bベ車右SW旧 As Double
        Dim Bベ車左SW旧 As Double


        If 設定歯車設定.Instance.RadioButton56.Checked = True Then

            Bベ車左SW旧 = 1

        End If

        If 設定歯車設定.Instance.RadioButton55.Checked = True Then

            Bベ車右SW旧 = 1

        End If

        If 設定歯車設定.Instance.RadioButton36.Checked = True Then

            Bγ左SW旧 = 1

        End If

        If 設定歯車設定.Instance.RadioButton35.Checked = True Then

            Bγ右SW旧 = 1

        End If


        '01

        設定表示設定.Instance.RadioButton21.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        '02

        設定表示設定.Instance.RadioButton20.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        '03

        設定表示設定.Instance.RadioButton22.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        '04

        設定表示設定.Instance.RadioButton23.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        主要諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        主要諸元表示()

        ' Re-checks each button that was checked on entry. A group with no checked button on entry
        ' stays at the last combination set above.
        If V0旧 = 1 Then

            設定表示設定.Instance.RadioButton21.Checked = True

        End If

        If Vr0旧 = 1 Then

            設定表示設定.Instance.RadioButton20.Checked = True

        End If

        If Cψsw旧 = 1 Then

            設定表示設定.Instance.RadioButton22.Checked = True

        End If

        If Cｑ0旧 = 1 Then

            設定表示設定.Instance.RadioButton23.Checked = True

        End If

        If Bベ車左SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton56.Checked = True

        End If

        If Bベ車右SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton55.Checked = True

        End If

        If Bγ左SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton36.Checked = True

        End If

        If Bγ右SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton35.Checked = True

        End If


    End Sub

    ''' <summary>
    ''' First calls 諸元D表示 for RadioButton21 and RadioButton20, then OBJD.諸元表示 over the same sixteen
    ''' combinations as 主要諸元コントロール. It then restores the entry buttons and ends with OBJD.諸量表示, so
    ''' that call sees the original selection.
    ''' </summary>
    Public Sub 諸元コントロール()

        Dim OBJD As New 設計諸元表示
        Dim V0旧 As Double
        Dim Vr0旧 As Double
        Dim Cψsw旧 As Double
        Dim Cｑ0旧 As Double


        If 設定表示設定.Instance.RadioButton21.Checked = True Then

            V0旧 = 1

        End If

        If 設定表示設定.Instance.RadioButton20.Checked = True Then

            Vr0旧 = 1

        End If

        If 設定表示設定.Instance.RadioButton22.Checked = True Then

            Cψsw旧 = 1

        End If
        If 設定表示設定.Instance.RadioButton23.Checked = True Then

            Cｑ0旧 = 1

        End If

        Dim Bγ右SW旧 As Double
        Dim Bγ左SW旧 As Double
        Dim Bベ車右SW旧 As Double
        Dim Bベ車左SW旧 As Double


        If 設定歯車設定.Instance.RadioButton56.Checked = True Then

            Bベ車左SW旧 = 1

        End If

        If 設定歯車設定.Instance.RadioButton55.Checked = True Then

            Bベ車右SW旧 = 1

        End If

        If 設定歯車設定.Instance.RadioButton36.Checked = True Then

            Bγ左SW旧 = 1

        End If

        If 設定歯車設定.Instance.RadioButton35.Checked = True Then

            Bγ右SW旧 = 1

        End If


        '01

        設定表示設定.Instance.RadioButton21.Checked = True

        諸元D表示()

        '02

        設定表示設定.Instance.RadioButton20.Checked = True

        ' The width text is converted to Double implicitly, so non-numeric text throws
        ' InvalidCastException after the radio buttons have changed but before the widths are
        ' zeroed.
        Dim 歯幅 As Double = 設計基本諸元設計.Instance.TextBox14.Text

        ' Both widths are zeroed only around the RadioButton20 call to 諸元D表示. They are written
        ' back from the Double, so the restored text is the number's default string form, not
        ' necessarily the original text.
        Dim 左歯幅 As Double = 設計基本諸元設計.Instance.TextBox13.Text

        設計基本諸元設計.Instance.TextBox14.Text = 0
        設計基本諸元設計.Instance.TextBox13.Text = 0


        諸元D表示()
        設計基本諸元設計.Instance.TextBox14.Text = 歯幅
        設計基本諸元設計.Instance.TextBox13.Text = 左歯幅

        設定表示設定.Instance.RadioButton21.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        ' One 設計諸元表示 instance serves all sixteen calls and the final 諸量表示.
        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        設定表示設定.Instance.RadioButton20.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        '03

        設定表示設定.Instance.RadioButton22.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        '04

        設定表示設定.Instance.RadioButton23.Checked = True

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton56.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton36.Checked = True

        OBJD.諸元表示()

        設定歯車設定.Instance.RadioButton55.Checked = True

        設定歯車設定.Instance.RadioButton35.Checked = True

        OBJD.諸元表示()

        ' Re-checks the buttons recorded on entry. Groups with nothing checked on entry keep
        ' RadioButton23, RadioButton55 and RadioButton35.
        If V0旧 = 1 Then

            設定表示設定.Instance.RadioButton21.Checked = True

        End If

        If Vr0旧 = 1 Then

            設定表示設定.Instance.RadioButton20.Checked = True

        End If

        If Cψsw旧 = 1 Then

            設定表示設定.Instance.RadioButton22.Checked = True

        End If

        If Cｑ0旧 = 1 Then

            設定表示設定.Instance.RadioButton23.Checked = True

        End If

        If Bベ車左SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton56.Checked = True

        End If

        If Bベ車右SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton55.Checked = True

        End If

        If Bγ左SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton36.Checked = True

        End If

        If Bγ右SW旧 = 1 Then

            設定歯車設定.Instance.RadioButton35.Checked = True

        End If

        OBJD.諸量表示()

    End Sub

    ''' <summary>
    ''' Forwards to 解析図説明 and does nothing else.
    ''' </summary>
    Public Sub 解析図説明コントロール()

        解析図説明()

    End Sub

End Class
