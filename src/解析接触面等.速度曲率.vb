''' <summary>
''' すべり (code 10), 曲率 (21) and 歯あたり (24), at the design point P or along the 会線
''' P + s·n from sB to sD of 会線諸元, for the flank that 諸元設計 gives (設定歯車設定 歯面の左右).
''' Each segment is drawn by 接触面線画 on 図解析図 and AnalysisDrawingFormB.
''' </summary>
Partial Public Class 解析接触面等
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws velocity 1, velocity 2 or the relative velocity of gear 2 against gear 1 (slot 40 =
    ''' 1, 2, 3) at the design point or at TextBox1 + 1 points of the 会線 (slot 41 = 1, 2), gear 1
    ''' turning at 1 rad per unit time (歯車速度). Each line starts at its point, points along the
    ''' velocity and is TextBox3 times its magnitude long: blue and green, the colours of the
    ''' gears, and magenta for the relative velocity, which lies in the tangent plane (the
    ''' sliding).
    ''' </summary>
    Sub すべり解析()
        Dim s(), 会(), X(), V1(), V2() As Double
        Dim 速度選択, 場所選択, 表示数, j As Integer
        Dim 倍率, 色 As Double
        Dim E(3) As Double

        s = ホーム.Instance.解析設定()
        速度選択 = CInt(s(40))
        場所選択 = CInt(s(41))
        表示数 = CInt(DetailSettingsFormII.Instance.TextBox1.Text)
        倍率 = CDbl(DetailSettingsFormII.Instance.TextBox3.Text)
        If 場所選択 <> 2 Then 表示数 = 0

        会 = 会線諸元()
        For j = 0 To 表示数
            X = 会線点(会, 表示点(会, 表示数, j))
            V1 = 歯車速度(会, X, 1)
            V2 = 歯車速度(会, X, 2)
            If 速度選択 = 1 Then
                E(1) = V1(1) : E(2) = V1(2) : E(3) = V1(3) : 色 = 1
            ElseIf 速度選択 = 2 Then
                E(1) = V2(1) : E(2) = V2(2) : E(3) = V2(3) : 色 = 2
            Else
                E(1) = V2(1) - V1(1) : E(2) = V2(2) - V1(2) : E(3) = V2(3) - V1(3) : 色 = 5
            End If
            E(1) = X(1) + 倍率 * E(1)
            E(2) = X(2) + 倍率 * E(2)
            E(3) = X(3) + 倍率 * E(3)
            有限線画(会, X, E, 色)
        Next
        ' The 会線 in red, as in its legend.
        If 場所選択 = 2 Then 接触面線画(会, 会線点(会, 会(36)), 会線点(会, 会(37)), 4)
    End Sub

    ''' <summary>
    ''' Draws curvature 1, curvature 2 or the relative curvature 2 − 1 (slot 2 = 1, 2, 3) at the
    ''' design point or at TextBox1 + 1 points of the 会線 (slot 10 = 1, 2), in the direction
    ''' TextBox4 (slot 15 = 5) or in 36·TextBox5 directions over 0–360° (slot 15 = 4). A direction
    ''' is the angle from the generating line of flank 1 (of flank 2 for curvature 2), positive
    ''' about n. Curvature is positive where a flank is convex toward n, which points out of
    ''' gear 1, so curvature 1 is positive and curvature 2 and the relative curvature negative.
    ''' Each line is TextBox2 times the curvature long and points along its direction when
    ''' positive, against it when negative.
    ''' </summary>
    Sub 曲率解析()
        Dim s(), 会(), X(), 基準(), d(), 曲率1(), 曲率2() As Double
        Dim 曲率選択, 場所選択, 表示数, 方向数, j, k As Integer
        Dim 倍率, κ, 色 As Double
        Dim E(3) As Double

        s = ホーム.Instance.解析設定()
        曲率選択 = CInt(s(2))
        場所選択 = CInt(s(10))
        表示数 = CInt(DetailSettingsFormII.Instance.TextBox1.Text)
        倍率 = CDbl(DetailSettingsFormII.Instance.TextBox2.Text)
        方向数 = 方向の数(s)
        If 場所選択 <> 2 Then 表示数 = 0

        会 = 会線諸元()
        基準 = 母線(会, 1)
        色 = 5
        If 曲率選択 = 1 Then 色 = 1
        If 曲率選択 = 2 Then
            基準 = 母線(会, 2)
            色 = 2
        End If

        For j = 0 To 表示数
            X = 会線点(会, 表示点(会, 表示数, j))
            曲率1 = 主曲率(会, X, 1)
            曲率2 = 主曲率(会, X, 2)
            For k = 0 To 方向数 - 1
                d = 方向(会, 基準, 方向角(方向数, k))
                If 曲率選択 = 1 Then
                    κ = 法曲率(曲率1, d)
                ElseIf 曲率選択 = 2 Then
                    κ = 法曲率(曲率2, d)
                Else
                    κ = 法曲率(曲率2, d) - 法曲率(曲率1, d)
                End If
                E(1) = X(1) + 倍率 * κ * d(1)
                E(2) = X(2) + 倍率 * κ * d(2)
                E(3) = X(3) + 倍率 * κ * d(3)
                有限線画(会, X, E, 色)
            Next
        Next
        If 場所選択 = 2 Then 接触面線画(会, 会線点(会, 会(36)), 会線点(会, 会(37)), 4)
    End Sub

    ''' <summary>
    ''' Draws the bearing of flank 1 or 2 (slot 11 = 1, 2) for the gap TextBox8, at the design
    ''' point or at TextBox1 + 1 points of the 触線 (slot 12 = 1, 2), in the directions of 曲率
    ''' (measured from the generating line of the chosen flank). Where the flanks touch, their gap
    ''' grows as −κr·d²/2 with the relative curvature κr, so the bearing reaches √(2·gap/|κr|)
    ''' from the point in each direction (magenta lines); with all directions their tips are
    ''' joined into the bearing curve. On the 触線 each contact point and its bearing are turned
    ''' back with the gear onto the chosen flank as it stands at the design instant (as 触線点),
    ''' and the 触線 itself is drawn over them in the gear's colour.
    ''' </summary>
    Sub 歯あたり解析()
        Dim s(), 会(), X(), 基準(), d(), 曲率1(), 曲率2(), Y(), Q(), Q0(), Q1() As Double
        Dim 歯面選択, 場所選択, 表示数, 方向数, j, k As Integer
        Dim すきま, t, κr, 長さ As Double
        Dim E(3) As Double

        s = ホーム.Instance.解析設定()
        歯面選択 = CInt(s(11))
        場所選択 = CInt(s(12))
        表示数 = CInt(DetailSettingsFormII.Instance.TextBox1.Text)
        すきま = CDbl(DetailSettingsFormII.Instance.TextBox8.Text)
        方向数 = 方向の数(s)
        If 場所選択 <> 2 Then 表示数 = 0

        会 = 会線諸元()
        基準 = 母線(会, 歯面選択)
        For j = 0 To 表示数
            t = 表示点(会, 表示数, j)
            X = 会線点(会, t)
            曲率1 = 主曲率(会, X, 1)
            曲率2 = 主曲率(会, X, 2)
            Y = 触線点(会, t, 歯面選択)
            For k = 0 To 方向数 - 1
                d = 方向(会, 基準, 方向角(方向数, k))
                κr = 法曲率(曲率2, d) - 法曲率(曲率1, d)
                長さ = Math.Sqrt(2 * すきま / Math.Abs(κr))
                E(1) = X(1) + 長さ * d(1)
                E(2) = X(2) + 長さ * d(2)
                E(3) = X(3) + 長さ * d(3)
                Q = 軸回転(会, E, 歯面選択, -t / 会(26 + 歯面選択))
                有限線画(会, Y, Q, 5)
                If k = 0 Then Q0 = Q Else 有限線画(会, Q1, Q, 5)
                Q1 = Q
            Next
            If 方向数 > 1 Then 有限線画(会, Q1, Q0, 5)
        Next

        If 場所選択 = 2 Then
            For j = 1 To 40
                接触面線画(会, 触線点(会, 会(36) + (会(37) - 会(36)) * (j - 1) / 40, 歯面選択), 触線点(会, 会(36) + (会(37) - 会(36)) * j / 40, 歯面選択), 歯面選択)
            Next
        End If
    End Sub

    ' The 会線 parameter s of point j of 表示数 + 1 points from sB to sD; a single point is P.
    Private Function 表示点(ByVal 会() As Double, ByVal 表示数 As Integer, ByVal j As Integer) As Double
        If 表示数 = 0 Then Return 0
        Return 会(36) + (会(37) - 会(36)) * j / 表示数
    End Function

    ''' <summary>
    ''' Principal curvature of flank 1 or 2 at X (slot 0) and its direction m (slots 1–3). An
    ''' involute helicoid is straight along its generating line; across it, along m = unit(axis ×
    ''' n), it bends by cos βb / ρ, ρ being the radius of the involute in the transverse plane.
    ''' With np = n − (n·axis)·axis that is |np|² / ((X − C)·np), C on the axis: positive for the
    ''' convex flank 1, negative for flank 2, whose centre of curvature lies on the side n points
    ''' to, and without bound at a base-cylinder tangency.
    ''' </summary>
    Private Function 主曲率(ByVal 会() As Double, ByVal X() As Double, ByVal 歯車 As Integer) As Double()
        Dim n(3), a(3), C(3), W(3), np(3), m() As Double
        Dim i As Integer
        a(3) = 1
        If 歯車 = 2 Then
            a(2) = 会(23) : a(3) = 会(24) : C(1) = 会(19)
        End If
        For i = 1 To 3
            n(i) = 会(3 + i)
            W(i) = X(i) - C(i)
        Next
        For i = 1 To 3
            np(i) = n(i) - 内積(n, a) * a(i)
        Next
        m = 外積(a, n)
        Dim 長 As Double = Math.Sqrt(内積(m, m))
        m(0) = 内積(np, np) / 内積(W, np)
        For i = 1 To 3
            m(i) = m(i) / 長
        Next
        Return m
    End Function

    ' Normal curvature in the unit tangent direction d: K·cos² of its angle to m (Euler).
    Private Function 法曲率(ByVal m() As Double, ByVal d() As Double) As Double
        Return m(0) * (m(1) * d(1) + m(2) * d(2) + m(3) * d(3)) ^ 2
    End Function

    ' The generating line of flank 1 or 2 (会線諸元 slots 40–42, 43–45).
    Private Function 母線(ByVal 会() As Double, ByVal 歯車 As Integer) As Double()
        Dim r(3) As Double
        Dim i As Integer
        For i = 1 To 3
            r(i) = 会(36 + 3 * 歯車 + i)
        Next
        Return r
    End Function

    ' The tangent direction θ from the line r, turned about n.
    Private Function 方向(ByVal 会() As Double, ByVal r() As Double, ByVal θ As Double) As Double()
        Dim n(3), d(3), nr() As Double
        Dim i As Integer
        n(1) = 会(4) : n(2) = 会(5) : n(3) = 会(6)
        nr = 外積(n, r)
        For i = 1 To 3
            d(i) = Math.Cos(θ) * r(i) + Math.Sin(θ) * nr(i)
        Next
        Return d
    End Function

    ' One direction, TextBox4 (slot 15 = 5), or 36·TextBox5 of them over 0–360° (slot 15 = 4).
    Private Function 方向の数(ByVal s() As Double) As Integer
        If s(15) = 5 Then Return 1
        Return CInt(36 * CDbl(DetailSettingsFormII.Instance.TextBox5.Text))
    End Function

    Private Function 方向角(ByVal 方向数 As Integer, ByVal k As Integer) As Double
        If 方向数 = 1 Then Return CDbl(DetailSettingsFormII.Instance.TextBox4.Text) * Math.PI / 180
        Return 2 * Math.PI * k / 方向数
    End Function

    ' 接触面線画, leaving out a line whose end is not a number or beyond 100 000 (a curvature or
    ' bearing without bound at a base-cylinder tangency), which the drawing could not place.
    Private Sub 有限線画(ByVal 会() As Double, ByVal X1() As Double, ByVal X2() As Double, ByVal 色 As Double)
        Dim i As Integer
        For i = 1 To 3
            If Not (Math.Abs(X1(i)) < 100000 And Math.Abs(X2(i)) < 100000) Then Exit Sub
        Next
        接触面線画(会, X1, X2, 色)
    End Sub

End Class
