''' <summary>
''' Analysis window for the mesh: 会線 (code 5), 触線 (7), すべり (10), 曲率 (21) and 歯あたり (24).
''' It is made with New and never shown; 接触面等コントロール draws on 図解析図 through 線画 and on
''' AnalysisDrawingFormB through 線画Ｂ. Both flanks are involute helicoids, so they touch a common
''' plane rack flank (normal n at the design point P) along straight contact lines that lie in the
''' two base planes; the contact point of the pair runs along the 会線 P + s·n, the line where the
''' base planes cross. Points are in the frame of 設計諸元設計.諸元設計: gear-1 axis z through the
''' origin, gear-2 axis through (a, 0, 0) along (0, sin Σ, cos Σ); a point or direction X is an
''' array with X(1), X(2), X(3) = x, y, z.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class 解析接触面等
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the job picked on ホーム: 会線 (5), 触線 (7), すべり (10), 曲率 (21) or 歯あたり (24).
    ''' </summary>
    Public Sub 接触面等コントロール()
        Dim s() As Double
        s = ホーム.Instance.解析設定()
        Select Case s(5)
            Case 5
                会線()
            Case 7
                触線()
            Case 10
                すべり解析()
            Case 21
                曲率解析()
            Case 24
                歯あたり解析()
        End Select
    End Sub

#Region "共通（会線諸元）"

    ''' <summary>
    ''' The mesh at the design point, from 設計諸元設計.諸元設計 (index in brackets). Slots:
    '''  1–3 P (17–19); 4–6 the unit common normal n = e1·sin α − e2·cos α (67–69), the direction
    '''  of the 会線; 7–9 e1, 10–12 e2, 13–15 e3 = tooth trace (58–66), the frame of 解析図Ｓ;
    '''  16 centre distance a (11); 17 shaft angle Σ (1); 18 normal pressure angle α (2);
    '''  19–21 C2 = (a, 0, 0) on the gear-2 axis; 22–24 gear-2 axis (0, sin Σ, cos Σ);
    '''  25 base radius 1 (as 設計各種.歯面諸元(3)) and 26 base radius 2 (as GetToothSurfaceSpecs(3)):
    '''  the distances of the 会線 from the axes;
    '''  27 k1 = z·(P × n) and 28 k2 = a2·((P − C2) × n): the travel of the flank along n per
    '''  radian of gear 1 and of gear 2; 29 ω2 = k1 / k2, the turn of gear 2 per turn of gear 1;
    '''  30 tip and 31 root radius of gear 1 (56 ± 33, 34), 32 and 33 of gear 2 (57 ± 35, 36),
    '''  34 and 35 half face widths (31, 32 over 2), both centred on the common perpendicular;
    '''  36 sB and 37 sD: the active 会線 P + s·n, s from sB to sD, where it lies inside both tip
    '''  cylinders and face widths and on P's side of both base-cylinder tangencies;
    '''  38 normal pitch π·m·cos α (設計基本諸元設計.基本諸元 20, 2); 39 contact ratio
    '''  (sD − sB) / normal pitch (as 設計各種.ComputeContactGeometry(29) gives it);
    '''  40–42 c1 and 43–45 c2: unit directions of the contact lines of the rack flank with gear 1
    '''  and gear 2 (the axis less its part along n);
    '''  46 1 when the flank of 諸元設計 is the right flank (設定歯車設定 歯面の左右), −1 when left.
    ''' The other flank is this one turned half round the common perpendicular (反対歯面).
    ''' </summary>
    Friend Function 会線諸元() As Double()
        Dim e(), b(), k(), r(), n(3), C(3), a2(3), z(3), w(3) As Double
        Dim 会(60) As Double
        Dim i As Integer
        Dim 長 As Double

        e = 設計諸元設計.Instance.諸元設計()
        k = 設定歯車設定.Instance.歯車設定()

        For i = 1 To 3
            会(i) = e(16 + i)
            会(6 + i) = e(57 + i)
            会(9 + i) = e(60 + i)
            会(12 + i) = e(63 + i)
        Next
        長 = Math.Sqrt(e(67) ^ 2 + e(68) ^ 2 + e(69) ^ 2)
        会(4) = e(67) / 長 : 会(5) = e(68) / 長 : 会(6) = e(69) / 長
        会(16) = e(11)
        会(17) = e(1)
        会(18) = e(2)
        会(19) = e(11)
        会(23) = Math.Sin(e(1))
        会(24) = Math.Cos(e(1))

        n(1) = 会(4) : n(2) = 会(5) : n(3) = 会(6)
        z(3) = 1
        C(1) = 会(19)
        a2(2) = 会(23) : a2(3) = 会(24)
        会(25) = 軸からの距離(会, n, New Double(3) {}, z)
        会(26) = 軸からの距離(会, n, C, a2)
        w(1) = 会(1) : w(2) = 会(2) : w(3) = 会(3)
        会(27) = 内積(z, 外積(w, n))
        w(1) = 会(1) - C(1)
        会(28) = 内積(a2, 外積(w, n))
        会(29) = 会(27) / 会(28)

        会(30) = e(56) + e(33)
        会(31) = e(56) - e(34)
        会(32) = e(57) + e(35)
        会(33) = e(57) - e(36)
        会(34) = e(31) / 2
        会(35) = e(32) / 2

        ' Gear 1 bounds s from its base-cylinder tangency (radius 0 is never reached, so the
        ' inner end falls on the tangency) to its tip cylinder; gear 2 likewise. The 会線 is the
        ' part both allow.
        w(1) = 会(1) : w(2) = 会(2) : w(3) = 会(3)
        r = 直線範囲(w, n, New Double(3) {}, z, 0, 会(30), 会(34))
        会(36) = r(1) : 会(37) = r(2)
        r = 直線範囲(w, n, C, a2, 0, 会(32), 会(35))
        If r(1) > 会(36) Then 会(36) = r(1)
        If r(2) < 会(37) Then 会(37) = r(2)

        ' The normal pitch keeps the module and pressure angle as designed (設計基本諸元設計); the
        ' 諸元設計 angle is the working one in かみあい諸元.
        b = 設計基本諸元設計.Instance.基本諸元()
        会(38) = Math.Abs(Math.PI * b(20) * Math.Cos(b(2)))
        会(39) = (会(37) - 会(36)) / 会(38)

        For i = 1 To 3
            会(39 + i) = z(i) - 内積(z, n) * n(i)
            会(42 + i) = a2(i) - 内積(a2, n) * n(i)
        Next
        長 = Math.Sqrt(会(40) ^ 2 + 会(41) ^ 2 + 会(42) ^ 2)
        For i = 40 To 42
            会(i) = 会(i) / 長
        Next
        長 = Math.Sqrt(会(43) ^ 2 + 会(44) ^ 2 + 会(45) ^ 2)
        For i = 43 To 45
            会(i) = 会(i) / 長
        Next

        会(46) = 1
        If k(12) = -1 Then 会(46) = -1
        Return 会
    End Function

    ''' <summary>
    ''' The point P + s·n of the 会線 (slots 1–3).
    ''' </summary>
    Friend Function 会線点(ByVal 会() As Double, ByVal s As Double) As Double()
        Dim X(3) As Double
        X(1) = 会(1) + s * 会(4)
        X(2) = 会(2) + s * 会(5)
        X(3) = 会(3) + s * 会(6)
        Return X
    End Function

    ''' <summary>
    ''' X turned by 角 (radians, right-handed about the axis) about the axis of gear 1 or 2.
    ''' </summary>
    Friend Function 軸回転(ByVal 会() As Double, ByVal X() As Double, ByVal 歯車 As Integer, ByVal 角 As Double) As Double()
        Dim a(3), C(3), W(3), Y(3) As Double
        Dim aw As Double
        Dim i As Integer
        If 歯車 = 1 Then
            a(3) = 1
        Else
            C(1) = 会(19) : a(2) = 会(23) : a(3) = 会(24)
        End If
        For i = 1 To 3
            W(i) = X(i) - C(i)
        Next
        aw = 内積(a, W)
        Dim 外() As Double = 外積(a, W)
        For i = 1 To 3
            Y(i) = C(i) + W(i) * Math.Cos(角) + 外(i) * Math.Sin(角) + a(i) * aw * (1 - Math.Cos(角))
        Next
        Return Y
    End Function

    ''' <summary>
    ''' The point of gear 1 or 2 that meets the other gear at the 会線 point s, as it stands at the
    ''' design instant (s = 0): gear i has turned s / k_i (slots 27, 28) by the time the contact
    ''' reaches s, so the point is turned back by that. Over sB..sD it traces the 触線 of that gear.
    ''' </summary>
    Friend Function 触線点(ByVal 会() As Double, ByVal s As Double, ByVal 歯車 As Integer) As Double()
        Return 軸回転(会, 会線点(会, s), 歯車, -s / 会(26 + 歯車))
    End Function

    ''' <summary>
    ''' The velocity at X of gear 1 (turning at 1 rad per unit time) or gear 2 (at ω2, slot 29).
    ''' </summary>
    Friend Function 歯車速度(ByVal 会() As Double, ByVal X() As Double, ByVal 歯車 As Integer) As Double()
        Dim a(3), W(3), V() As Double
        Dim ω As Double = 1
        Dim i As Integer
        W(1) = X(1) : W(2) = X(2) : W(3) = X(3)
        If 歯車 = 1 Then
            a(3) = 1
        Else
            W(1) = X(1) - 会(19) : a(2) = 会(23) : a(3) = 会(24) : ω = 会(29)
        End If
        V = 外積(a, W)
        For i = 1 To 3
            V(i) = ω * V(i)
        Next
        Return V
    End Function

    ''' <summary>
    ''' The other flank: X turned half round the common perpendicular of the axes (the x axis),
    ''' which takes the pair onto itself and one flank onto the other. Serves for points and
    ''' directions alike.
    ''' </summary>
    Friend Function 反対歯面(ByVal X() As Double) As Double()
        Dim Y(3) As Double
        Y(1) = X(1) : Y(2) = -X(2) : Y(3) = -X(3)
        Return Y
    End Function

    ''' <summary>
    ''' The stretch u1..u2 (slots 1, 2) of the line X + u·d on the side of u = 0 (measured from its
    ''' nearest approach to the axis) where its distance from the axis (point C, unit direction a)
    ''' runs from r下 to r上, cut to the half width 半幅 along the axis. An r下 below the nearest
    ''' approach gives the nearest approach itself.
    ''' </summary>
    Friend Function 直線範囲(ByVal X() As Double, ByVal d() As Double, ByVal C() As Double, ByVal a() As Double, ByVal r下 As Double, ByVal r上 As Double, ByVal 半幅 As Double) As Double()
        Dim W(3), Wp(3), dp(3) As Double
        Dim r(2) As Double
        Dim wa, da, A2, B2, C2, 頂, 側, 判, u1, u2 As Double
        Dim i As Integer
        For i = 1 To 3
            W(i) = X(i) - C(i)
        Next
        wa = 内積(W, a)
        da = 内積(d, a)
        For i = 1 To 3
            Wp(i) = W(i) - wa * a(i)
            dp(i) = d(i) - da * a(i)
        Next
        ' Squared distance from the axis: A2·u² + B2·u + C2.
        A2 = 内積(dp, dp)
        B2 = 2 * 内積(Wp, dp)
        C2 = 内積(Wp, Wp)
        If A2 < 0.000000000001 Then
            r(1) = -1000000000.0 : r(2) = 1000000000.0
        Else
            頂 = -B2 / (2 * A2)
            側 = 1
            If 0 < 頂 Then 側 = -1
            u2 = (-B2 + 側 * Math.Sqrt(B2 ^ 2 - 4 * A2 * (C2 - r上 ^ 2))) / (2 * A2)
            判 = B2 ^ 2 - 4 * A2 * (C2 - r下 ^ 2)
            u1 = 頂
            If 判 > 0 Then u1 = (-B2 + 側 * Math.Sqrt(判)) / (2 * A2)
            r(1) = Math.Min(u1, u2) : r(2) = Math.Max(u1, u2)
        End If
        If Math.Abs(da) > 0.000000000001 Then
            u1 = (-半幅 - wa) / da
            u2 = (半幅 - wa) / da
            r(1) = Math.Max(r(1), Math.Min(u1, u2))
            r(2) = Math.Min(r(2), Math.Max(u1, u2))
        End If
        Return r
    End Function

    ''' <summary>
    ''' Draws the segment X1–X2 (gear-1 frame) in colour 色 (0 black, 1 blue, 2 green, 3 cyan,
    ''' 4 red, 5 magenta) on 図解析図 and, taken into the gear-2 frame as 図解析図.線画 takes its B
    ''' views (x' = a − x, y' = −y·cos Σ + z·sin Σ, z' = y·sin Σ + z·cos Σ), on AnalysisDrawingFormB.
    ''' </summary>
    Friend Sub 接触面線画(ByVal 会() As Double, ByVal X1() As Double, ByVal X2() As Double, ByVal 色 As Double)
        Dim ln() As Double
        ReDim ln(30)
        ln(0) = X1(1)
        ln(1) = X1(2)
        ln(2) = X1(3)
        ln(3) = X2(1)
        ln(4) = X2(2)
        ln(5) = X2(3)
        ln(7) = 色
        図解析図.Instance.線画(ln)

        ReDim ln(30)
        ln(0) = 会(16) - X1(1)
        ln(1) = -X1(2) * Math.Cos(会(17)) + X1(3) * Math.Sin(会(17))
        ln(2) = X1(2) * Math.Sin(会(17)) + X1(3) * Math.Cos(会(17))
        ln(3) = 会(16) - X2(1)
        ln(4) = -X2(2) * Math.Cos(会(17)) + X2(3) * Math.Sin(会(17))
        ln(5) = X2(2) * Math.Sin(会(17)) + X2(3) * Math.Cos(会(17))
        ln(7) = 色
        AnalysisDrawingFormB.線画Ｂ(ln)
    End Sub

    Private Function 内積(ByVal A() As Double, ByVal B() As Double) As Double
        Return A(1) * B(1) + A(2) * B(2) + A(3) * B(3)
    End Function

    Private Function 外積(ByVal A() As Double, ByVal B() As Double) As Double()
        Dim V(3) As Double
        V(1) = A(2) * B(3) - A(3) * B(2)
        V(2) = A(3) * B(1) - A(1) * B(3)
        V(3) = A(1) * B(2) - A(2) * B(1)
        Return V
    End Function

    ' Distance of the 会線 from the axis through C along a: |(P − C)·(n × a)| / |n × a|.
    Private Function 軸からの距離(ByVal 会() As Double, ByVal n() As Double, ByVal C() As Double, ByVal a() As Double) As Double
        Dim W(3), m() As Double
        W(1) = 会(1) - C(1) : W(2) = 会(2) - C(2) : W(3) = 会(3) - C(3)
        m = 外積(n, a)
        Return Math.Abs(内積(W, m)) / Math.Sqrt(内積(m, m))
    End Function

#End Region

#Region "会線・触線"

    ''' <summary>
    ''' 会線 (code 5), in the colours of its legend (設計諸元設計.解析項目): for both flanks the 会線
    ''' from sB to sD in red; the contact line of gear 1 with the rack through P, and its locus face
    ''' (the same line at 11 points of the 会線, in base plane 1, with the curves joining their
    ''' ends), blue for the right flank and cyan for the left; the same for gear 2 and the rack in
    ''' green. Each contact line runs between the root and tip cylinders and within the face width
    ''' of its gear.
    ''' </summary>
    Sub 会線()
        Dim 会(), X(), r(), c(3), 端1(), 端2(), 前1(), 前2() As Double
        Dim 面, 歯車, j, i As Integer
        Dim s, 色 As Double
        Dim a(3), C0(3) As Double

        会 = 会線諸元()
        For 面 = 1 To 2
            For 歯車 = 1 To 2
                If 歯車 = 1 Then
                    色 = 1
                    If 会(46) * (3 - 2 * 面) < 0 Then 色 = 3
                Else
                    色 = 2
                End If
                For i = 1 To 3
                    c(i) = 会(36 + 3 * 歯車 + i)
                Next
                軸取得(会, 歯車, C0, a)
                ' j = 0 is the contact line through P; j = 1..11 are the lines of the locus face
                ' from sB to sD.
                For j = 0 To 11
                    s = 0
                    If j > 0 Then s = 会(36) + (会(37) - 会(36)) * (j - 1) / 10
                    X = 会線点(会, s)
                    r = 直線範囲(X, c, C0, a, 会(29 + 2 * 歯車), 会(28 + 2 * 歯車), 会(33 + 歯車))
                    端1 = 線上点(X, c, r(1))
                    端2 = 線上点(X, c, r(2))
                    接触面線画(会, 面の点(端1, 面), 面の点(端2, 面), 色)
                    If j > 1 Then
                        接触面線画(会, 面の点(前1, 面), 面の点(端1, 面), 色)
                        接触面線画(会, 面の点(前2, 面), 面の点(端2, 面), 色)
                    End If
                    前1 = 端1
                    前2 = 端2
                Next
            Next
            ' The 会線 goes last, so the contact lines don't hide it.
            接触面線画(会, 面の点(会線点(会, 会(36)), 面), 面の点(会線点(会, 会(37)), 面), 4)
        Next
    End Sub

    ''' <summary>
    ''' 触線 (code 7), for both flanks: with HomeDetailSettingsForm RadioButton10 (slot 36 = 1) the
    ''' 触線 of gear 1 (blue) and gear 2 (green), the paths of the contact point over each flank
    ''' (触線点), and the path over the rack flank (black), which moves with the pitch velocity of
    ''' gear 2 at P; with RadioButton9 (slot 36 = 2) their locus faces: each 触線 drawn as its gear
    ''' stands when the contact is at 11 points of the 会線 from sB to sD, every pair touching
    ''' there.
    ''' </summary>
    Sub 触線()
        Dim 会(), sx(), X(), 前() As Double
        Dim 面, 歯車, j, i, 位置数 As Integer
        Dim s, t As Double
        Dim 色 As Double

        会 = 会線諸元()
        sx = ホーム.Instance.解析設定()
        位置数 = 0
        If sx(36) = 2 Then 位置数 = 10

        For 面 = 1 To 2
            For 歯車 = 1 To 3
                色 = 歯車
                If 歯車 = 3 Then 色 = 0
                For j = 0 To 位置数
                    t = 0
                    If 位置数 > 0 Then t = 会(36) + (会(37) - 会(36)) * j / 位置数
                    For i = 0 To 60
                        s = 会(36) + (会(37) - 会(36)) * i / 60
                        X = 触線上(会, s, 歯車, t)
                        If i > 0 Then 接触面線画(会, 面の点(前, 面), 面の点(X, 面), 色)
                        前 = X
                    Next
                Next
            Next
        Next
    End Sub

    ' The point of the 触線 of gear 1, 2 or the rack (3) met at the 会線 point s, with the gear
    ' standing as when the contact is at t.
    Private Function 触線上(ByVal 会() As Double, ByVal s As Double, ByVal 歯車 As Integer, ByVal t As Double) As Double()
        Dim X(), V() As Double
        If 歯車 < 3 Then Return 軸回転(会, 触線点(会, s, 歯車), 歯車, t / 会(26 + 歯車))
        ' The rack moves with gear 2's velocity at P (gear 1 turning at 1) for the time (s − t) / k1
        ' the contact takes from t to s; k1 = k2·ω2.
        X = 会線点(会, s)
        V = 歯車速度(会, 会線点(会, 0), 2)
        Return 線上点(X, V, -(s - t) / (会(28) * 会(29)))
    End Function

    ' The point X + u·d.
    Private Function 線上点(ByVal X() As Double, ByVal d() As Double, ByVal u As Double) As Double()
        Dim Y(3) As Double
        Y(1) = X(1) + u * d(1)
        Y(2) = X(2) + u * d(2)
        Y(3) = X(3) + u * d(3)
        Return Y
    End Function

    ' X on flank 1 (as 諸元設計 gives it) or on the other flank 2.
    Private Function 面の点(ByVal X() As Double, ByVal 面 As Integer) As Double()
        If 面 = 1 Then Return X
        Return 反対歯面(X)
    End Function

    ' A point C0 on the axis of gear 1 or 2 and its direction a.
    Private Sub 軸取得(ByVal 会() As Double, ByVal 歯車 As Integer, ByVal C0() As Double, ByVal a() As Double)
        C0(1) = 0 : C0(2) = 0 : C0(3) = 0
        a(1) = 0 : a(2) = 0 : a(3) = 1
        If 歯車 = 2 Then
            C0(1) = 会(19) : a(2) = 会(23) : a(3) = 会(24)
        End If
    End Sub

#End Region

#Region "Windows フォーム デザイナー"

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "接触面等"
    End Sub

#End Region

End Class
