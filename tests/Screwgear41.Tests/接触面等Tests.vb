Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' ホームの 会線（RB6）・触線（RB7）・すべり（RB11）・曲率（RB10）・歯あたり（RB9）＋ 解析ＧＯ:
''' 解析接触面等.接触面等コントロール．
''' </summary>
Public Class 接触面等Tests

    ' 設計基本諸元設計の設計（軸角 90°）から独立に求めたかみあい．歯車１の軸は z 軸，歯車２の軸は
    ' (a, 0, 0) を通る y 軸向き．P は共通垂線上で a をピッチ円半径の比 r1 : r2 = z1/cosβP : z2/sinβP
    ' に分ける．P での歯すじ (0, sinβP, cosβP) の歯直角断面で，ラック歯面の法線 n は半径方向から αn
    ' 傾く．会線 P + s·n は s > 0 側で歯車１の歯先円筒（半径 r1 + m），s < 0 側で歯車２の歯先円筒
    ' （r2 + m）に切られる（sD, sB）．インボリュートねじ面は母線（軸から n 方向を除いた向き c）に沿って
    ' 曲がらず，それと直角に cosβb / (r·sinαt) 曲がる（tanαt = tanαn / cosβ，sinβb = sinβ·cosαn；
    ' β は軸から測ったねじれ角，n は歯車１から出る向きなので歯車２の曲率は負）．
    Private Class 設計値
        ''' <summary>
        ''' The fields are filled once from 設計基本諸元設計 in the constructor, so an instance must be
        ''' created after any input change and after analysis; 会線 creates a new one for each
        ''' pressure angle.
        ''' </summary>
        Public αn, z1, z2, a, m, βP, r1, r2, sB, sD, K1, K2 As Double
        Public P(), n(), c1(), c2() As Double
        Sub New()
            Dim d = 設計基本諸元設計.Instance
            ' The geometry below assumes perpendicular shafts; any other shaft angle fails here
            ' instead of producing wrong expected values.
            Assert.Equal("90", d.TextBox1.Text)
            αn = CDbl(d.TextBox2.Text) * Math.PI / 180
            z1 = CDbl(d.TextBox3.Text)
            a = CDbl(d.TextBox4.Text)
            z2 = CDbl(d.TextBox5.Text)
            βP = CDbl(d.TextBox6.Text) * Math.PI / 180
            m = CDbl(d.TextBox8.Text)
            ' r1 : r2 = z1/cosβP : z2/sinβP becomes r1 = a·z1·tanβP / (z1·tanβP + z2) after
            ' multiplying by sinβP. Example: z1 = 1, z2 = 20 and βP = 85.68° give tanβP ≈ 13.24,
            ' so r1 ≈ 0.398·a.
            r1 = a * z1 * Math.Tan(βP) / (z1 * Math.Tan(βP) + z2)
            r2 = a - r1
            ' Vectors are indexed 1–3 for x, y, z; element 0 is unused padding, and 内, 単位, 線 and
            ' the other helpers skip it.
            P = {0, r1, 0, 0}
            ' n is a unit vector, since sin²αn + cos²αn·(cos²βP + sin²βP) = 1. Its x part sinαn is
            ' positive, so n points from gear 1 toward gear 2 at x = a.
            n = {0, Math.Sin(αn), -Math.Cos(αn) * Math.Cos(βP), Math.Cos(αn) * Math.Sin(βP)}
            ' This substitutes x = r1 + s·n1 and y = s·n2 into x² + y² = (r1 + m)². The constant
            ' term is negative, so the roots have opposite signs and the positive one is the exit
            ' through gear 1's tip cylinder.
            sD = 根(n(1) ^ 2 + n(2) ^ 2, 2 * r1 * n(1), r1 ^ 2 - (r1 + m) ^ 2, 1)
            ' This substitutes x − a = r1 − a + s·n1 and z = s·n3 into gear 2's tip cylinder about
            ' the y axis. Here (r1 − a)² = r2², so the constant is again negative, and the
            ' negative root gives sB.
            sB = 根(n(1) ^ 2 + n(3) ^ 2, 2 * (r1 - a) * n(1), (r1 - a) ^ 2 - (r2 + m) ^ 2, -1)
            K1 = 曲率(r1, βP)
            ' Gear 2's helix angle from its own axis is 90° − βP, and its curvature is negated
            ' because n points out of gear 1.
            K2 = -曲率(r2, Math.PI / 2 - βP)
            ' Each generator is the gear axis with its n component removed, normalized; c1 is
            ' built from the z axis and c2 from the y axis.
            c1 = 母線({0, 0, 0, 1})
            c2 = 母線({0, 0, 1, 0})
        End Sub

        ' a·s² + b·s + c = 0 の正（符号 1）または負（−1）の根．
        Private Shared Function 根(a As Double, b As Double, c As Double, 符号 As Integer) As Double
            ' This is the quadratic formula. 符号 picks the root, and that choice is valid only when
            ' the discriminant is positive, as it is for both tip-cylinder calls.
            Return (-b + 符号 * Math.Sqrt(b * b - 4 * a * c)) / (2 * a)
        End Function

        ' 半径 r，軸から測ったねじれ角 β の歯面の曲率．
        Private Function 曲率(r As Double, β As Double) As Double
            Dim αt = Math.Atan(Math.Tan(αn) / Math.Cos(β))
            ' The numerator is cosβb, because sinβb = sinβ·cosαn, so the result is cosβb /
            ' (r·sinαt).
            Return Math.Sqrt(1 - (Math.Sin(β) * Math.Cos(αn)) ^ 2) / (r * Math.Sin(αt))
        End Function

        Private Function 母線(軸() As Double) As Double()
            Dim an = 内(軸, n)
            ' Subtracting (axis·n)·n projects the axis onto the tangent plane, which gives the
            ' straight generator direction of the involute helicoid.
            Return 単位({0, 軸(1) - an * n(1), 軸(2) - an * n(2), 軸(3) - an * n(3)})
        End Function
    End Class

    Private Shared Function 内(A() As Double, B() As Double) As Double
        Return A(1) * B(1) + A(2) * B(2) + A(3) * B(3)
    End Function

    Private Shared Function 単位(A() As Double) As Double()
        Dim l = Math.Sqrt(内(A, A))
        Return {0, A(1) / l, A(2) / l, A(3) / l}
    End Function

    ' X + s·d．
    Private Shared Function 線(X() As Double, s As Double, d() As Double) As Double()
        Return {0, X(1) + s * d(1), X(2) + s * d(2), X(3) + s * d(3)}
    End Function

    ' 他方の歯面: x 軸（共通垂線）まわりの半回転．
    Private Shared Function 反(X() As Double) As Double()
        ' This gives (x, y, z) → (x, −y, −z); it maps the contact line of one flank onto the other
        ' flank's line, and both are checked in 会線.
        Return {0, X(1), -X(2), -X(3)}
    End Function

    ' n × c（接平面で c と直角の向き）．
    Private Shared Function 直角(n() As Double, c() As Double) As Double()
        ' This is the ordinary cross product on elements 1–3; when n and c are perpendicular unit
        ' vectors the result is a unit vector.
        Return {0, n(2) * c(3) - n(3) * c(2), n(3) * c(1) - n(1) * c(3), n(1) * c(2) - n(2) * c(1)}
    End Function

    ' 図解析図の図 i（1: x–y，2: x–z，3: y–z）での X の画素（座標基準と線画: 原点（軸，RB2 なら P）は
    ' (160, 160)，1 mm = 2·50 / a 画素 × 解析図表示倍率；表示設定の傾き 0）．
    Private Shared Function 画素(i As Integer, X() As Double) As PointF
        ' Scale in pixels per mm: for example, a = 50 with magnification 3 gives 100/50·3 = 6
        ' px/mm.
        Dim k = 100 / CDbl(設計基本諸元設計.Instance.TextBox4.Text) * CDbl(図解析図.Instance.TextBox1.Text)
        ' When RadioButton2 is checked, element 17 of 諸元設計() is subtracted from x, so the picture
        ' origin moves away from the axis as the header describes.
        Dim x0 = If(図解析図.Instance.RadioButton2.Checked, 設計諸元設計.Instance.諸元設計()(17), 0)
        Dim u = If(i = 3, X(2), X(1) - x0)
        Dim v = If(i = 1, X(2), X(3))
        ' v is subtracted from 160 because screen y grows downward.
        Return New PointF(CSng(160 + k * u), CSng(160 - k * v))
    End Function

    ' 図 i の色 c の画素．
    Private Shared Function 画素群(i As Integer, c As Color) As List(Of PointF)
        ' Colours are compared as exact ARGB values, so only pixels drawn in exactly colour c are
        ' collected.
        Dim b = CType(CType(図解析図.Instance.Controls.Find("PictureBox" & i, True)(0), PictureBox).Image, Bitmap)
        Dim r As New List(Of PointF)
        For y = 0 To b.Height - 1
            For x = 0 To b.Width - 1
                If b.GetPixel(x, y).ToArgb() = c.ToArgb() Then r.Add(New PointF(x, y))
            Next
        Next
        Return r
    End Function

    Private Shared Function 距離(p As PointF, A As PointF, B As PointF) As Double
        Dim dx = B.X - A.X, dy = B.Y - A.Y
        Dim t = 0.0
        ' The projection parameter is clamped to [0, 1], so distances are measured to the segment
        ' and not the infinite line. A zero-length segment (A = B) gives the plain point distance,
        ' which 線分 and 触線 use for radii and end checks.
        If dx * dx + dy * dy > 0 Then t = Math.Max(0, Math.Min(1, ((p.X - A.X) * dx + (p.Y - A.Y) * dy) / (dx * dx + dy * dy)))
        Return Math.Sqrt((p.X - A.X - t * dx) ^ 2 + (p.Y - A.Y - t * dy) ^ 2)
    End Function

    ' 図 i に色 c の画素があり，みな線分 点(0)–点(1)，点(2)–点(3)… のどれかから 1.5 画素以内にあること．
    ' 画素を返す．
    Private Shared Function 線上(i As Integer, c As Color, ParamArray 点 As Double()()) As List(Of PointF)
        ' The points are taken in pairs; with an odd count the last point has no partner and is
        ' ignored.
        Dim q = 点.Select(Function(X) 画素(i, X)).ToArray()
        Dim r = 画素群(i, c)
        ' Without this check, a figure with no pixels of colour c would pass the loop below
        ' without testing anything.
        Assert.NotEmpty(r)
        For Each p In r
            Dim 近 = False
            For j = 0 To q.Length - 2 Step 2
                If 距離(p, q(j), q(j + 1)) <= 1.5 Then 近 = True
            Next
            Assert.True(近, $"図{i}の{c.Name}の画素 {p} が線から外れている")
        Next
        Return r
    End Function

    ' 図 i で P から E への色 c の線だけが描かれ，E まで届いていること．画素を返す．
    Private Shared Function 線分(i As Integer, c As Color, P() As Double, E() As Double) As List(Of PointF)
        Dim q = 画素(i, E)
        Dim r = 線上(i, c, P, E)
        ' The segment check alone would accept a line that stops short, so at least one pixel must
        ' lie within 1.5 px of E.
        Assert.Contains(r, Function(x) 距離(x, q, q) <= 1.5)
        Return r
    End Function

    ' 画面クリア（解析ＧＯ は前の図に重ねて描く）と 解析ＧＯ．
    Private Shared Sub 解析()
        ホーム.Instance.Button18.PerformClick()
        ホーム.Instance.Button2.PerformClick()
    End Sub

    ' 設定の控え: 戻すとテキストを戻し，選ばれていたラジオを選び直す．
    Private Shared Function 控え(ParamArray 群 As IEnumerable(Of Control)()) As Action
        Dim c = 群.SelectMany(Function(g) g).ToArray()
        ' Radio buttons store their Checked state and every other control stores its Text, both
        ' boxed as Object so one array holds them all.
        Dim 値 = c.Select(Function(k) If(TypeOf k Is RadioButton, CObj(CType(k, RadioButton).Checked), k.Text)).ToArray()
        Return Sub()
                   For i = 0 To c.Length - 1
                       ' Only buttons that were checked are checked again; checking one clears its
                       ' siblings in the same container, so the others need no action.
                       If Not TypeOf c(i) Is RadioButton Then
                           c(i).Text = 値(i)
                       ElseIf CBool(値(i)) Then
                           CType(c(i), RadioButton).Checked = True
                       End If
                   Next
               End Sub
    End Function

    Private Shared Function ラジオ(f As Control) As IEnumerable(Of Control)
        ' Controls lists only direct children, so radio buttons nested deeper inside the panel are
        ' not saved.
        Return f.Controls.OfType(Of RadioButton)()
    End Function

    ' 会線の端 sB, sD とかみあい率（会線の長さ / 法線ピッチ π·m·cosαn）．図２（x–z，表示倍率 3）の
    ' 赤の会線は両歯面の会線 P + s·n（sB ≤ s ≤ sD）の上にだけあり（他の線が大半を覆う），どちらの
    ' 歯面の会線にも見える．圧力角を変えると会線が変わり，描き直される．
    <Fact>
    Public Sub 会線_両歯先円筒で切れる会線とかみあい率()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim d = 設計基本諸元設計.Instance
        Dim 戻す = 控え(ラジオ(ホ.Panel2), {d.TextBox2, 図解析図.Instance.TextBox1})
        Dim 前 As List(Of PointF) = Nothing
        Try
            ホ.RadioButton6.Checked = True
            図解析図.Instance.TextBox1.Text = "3"
            ' 設計値 is rebuilt after each analysis because TextBox2 changes the pressure angle and
            ' so n, sB and sD.
            For Each α In {"20", "25"}
                d.TextBox2.Text = α
                解析()
                Dim g As New 設計値
                Dim 会 = New 解析接触面等().会線諸元()
                Assert.Equal(g.sB, 会(36), 0.0001)
                Assert.Equal(g.sD, 会(37), 0.0001)
                Assert.Equal((g.sD - g.sB) / (Math.PI * g.m * Math.Cos(g.αn)), 会(39), 0.0001)
                Dim 始 = 線(g.P, g.sB, g.n), 終 = 線(g.P, g.sD, g.n)
                ' Every red pixel must lie near one of the two flanks' segments, but this alone
                ' would pass if only one flank were drawn.
                Dim 赤 = 線上(2, Color.Red, 始, 終, 反(始), 反(終))
                ' Some pixels lie more than 3 px from one flank's segment (and, on the next line,
                ' from the other's), so both flanks really have red pixels.
                Assert.Contains(赤, Function(x) 距離(x, 画素(2, 始), 画素(2, 終)) > 3)
                Assert.Contains(赤, Function(x) 距離(x, 画素(2, 反(始)), 画素(2, 反(終))) > 3)
                ' Changing αn must change the red pixels; identical images would mean the figure
                ' was not redrawn.
                If 前 IsNot Nothing Then Assert.NotEqual(前, 赤)
                前 = 赤
            Next
        Finally
            戻す()
        End Try
    End Sub

    ' 会線上 s で接する歯車１の点（触線点）は，接触が P から s へ進む間に歯車１が回った角
    ' s / k1 だけ戻した会線の点（k1 = n·(ẑ × P): 歯車１が 1 rad 回るときの歯面の n 方向の進み）．
    ' 図１（x–y，歯車１の軸直角面）の青（歯車１の触線，両歯面）は軸から会線の始め sB の半径と
    ' 歯先半径 r1 + m の間にわたる．軌跡面（ホーム詳細設定Ⅰ RB9）は同じ間により多く描く．
    <Fact>
    Public Sub 触線_歯車１の触線は会線の始めから歯先までを軸まわりに戻した点()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳細 = HomeDetailSettingsForm.Instance
        Dim 戻す = 控え(ラジオ(ホ.Panel2), {詳細.RadioButton10, 詳細.RadioButton9, 図解析図.Instance.TextBox1})
        Dim 数 = 0
        Try
            ホ.RadioButton7.Checked = True
            図解析図.Instance.TextBox1.Text = "3"
            Dim g As New 設計値
            For Each rb In {詳細.RadioButton10, 詳細.RadioButton9}
                rb.Checked = True
                解析()
                ' This is the pixel of gear 1's axis; each blue pixel's distance to it is its
                ' radius in figure 1.
                Dim O = 画素(1, {0, 0, 0, 0})
                Dim 半径 = 画素群(1, Color.Blue).Select(Function(p) 距離(p, O, O)).ToList()
                ' The inner end of the blue curve is at the radius of the contact-line start sB,
                ' and the outer end (next line) at the tip radius; the tolerance is 1.5 px.
                Assert.Equal(距離(画素(1, 線(g.P, g.sB, g.n)), O, O), 半径.Min(), 1.5)
                Assert.Equal(距離(画素(1, {0, g.r1 + g.m, 0, 0}), O, O), 半径.Max(), 1.5)
                ' The loop checks RadioButton10 first and RadioButton9 second, so the count must
                ' rise when the trajectory surface is drawn.
                Assert.True(半径.Count > 数)
                数 = 半径.Count
            Next

            Dim f As New 解析接触面等
            Dim 終 = 線(g.P, g.sD, g.n)
            ' ẑ × P = (0, r1, 0), so k1 = r1·n(2) and the angle turned back is −sD/k1. n(2) =
            ' −cosαn·cosβP is negative, so φ is positive for sD > 0.
            Dim φ = -g.sD / (g.r1 * g.n(2))
            Dim T = f.触線点(f.会線諸元(), g.sD, 1)
            ' This is a rotation by φ about the z axis: x and y are rotated, and z stays unchanged
            ' (next-but-one line).
            Assert.Equal(終(1) * Math.Cos(φ) - 終(2) * Math.Sin(φ), T(1), 0.0001)
            Assert.Equal(終(1) * Math.Sin(φ) + 終(2) * Math.Cos(φ), T(2), 0.0001)
            Assert.Equal(終(3), T(3), 0.0001)
        Finally
            戻す()
        End Try
    End Sub

    ' 歯車１が 1 rad/単位時間で回るとき P の速度は V1 = ẑ × P = (0, r1, 0)．歯車２の P の速度は
    ' y 軸まわりで z 向き，n 成分は V1 に等しい（離れも食い込みもしない）．相対速度 V2 − V1 は
    ' 大きさ r1 / sinβP．相対速度（ホーム詳細設定Ⅱ RB3）は図３（y–z）に P から倍率 1 で赤紫に
    ' 描く．会線上（RB2）では表示数 + 1 本描く．
    <Fact>
    Public Sub すべり_設計基準点の相対速度()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳 = DetailSettingsFormII.Instance
        Dim 戻す = 控え(ラジオ(ホ.Panel2), {詳.RadioButton9, 詳.RadioButton10, 詳.RadioButton3, 詳.RadioButton1, 詳.RadioButton2})
        Try
            ホ.RadioButton11.Checked = True
            詳.RadioButton3.Checked = True
            Assert.Equal("1", 詳.TextBox3.Text)
            解析()
            Dim g As New 設計値
            ' V2 has only a z part, fixed by n·V2 = n·V1 = r1·n(2), which gives V2z = r1·n2/n3.
            ' Then |V| = r1·√(1 + cot²βP) = r1/sinβP, because n2/n3 = −cotβP.
            Dim V = {0, 0, -g.r1, g.r1 * g.n(2) / g.n(3)}
            Dim f As New 解析接触面等
            Dim 会 = f.会線諸元()
            Dim V1 = f.歯車速度(会, g.P, 1), V2 = f.歯車速度(会, g.P, 2)
            For i = 1 To 3
                Assert.Equal(V(i), V2(i) - V1(i), 0.0001)
            Next
            Assert.Equal(g.r1 / Math.Sin(g.βP), Math.Sqrt(内(V, V)), 0.0001)
            ' This is the pixel count of one magnification-1 arrow from P; it serves as the unit
            ' for the many-line check below.
            Dim 一本 = 線分(3, Color.Magenta, g.P, 線(g.P, 1, V)).Count

            詳.RadioButton2.Checked = True
            解析()
            ' With RadioButton2 the arrows are drawn along the contact line, so the magenta count
            ' must be well above one arrow's count.
            Assert.True(画素群(3, Color.Magenta).Count > 5 * 一本)
        Finally
            戻す()
        End Try
    End Sub

    ' 母線から 90°（ホーム詳細設定Ⅱ 任意方向 RB11，TextBox4）の向き d = n × c の曲率を倍率 500 倍
    ' の長さで描く（負なら逆向き）．曲率１（青）は K1，曲率２（緑，歯車２の母線から）は K2，相対
    ' 曲率（赤紫，歯車１の母線から）は K2·(1 − (c2·d)²) − K1（オイラーの式）．n × c1 は x–y 面に
    ' あるので図１に，n × c2 は x–z 面にあるので図２に見る．
    <Fact>
    Public Sub 曲率_設計基準点の主曲率と相対曲率()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳 = DetailSettingsFormII.Instance
        Dim 戻す = 控え(ラジオ(ホ.Panel2), {詳.RadioButton6, 詳.RadioButton5, 詳.RadioButton4, 詳.RadioButton7, 詳.RadioButton8,
                                            詳.RadioButton12, 詳.RadioButton11, 詳.TextBox2, 詳.TextBox4})
        Try
            ホ.RadioButton10.Checked = True
            詳.RadioButton11.Checked = True
            詳.TextBox4.Text = "90"
            詳.TextBox2.Text = "500"
            Dim g As New 設計値
            ' d1 lies in the x–y plane and d2 in the x–z plane, which is why cases 1 and 3 are
            ' checked in figure 1 and case 2 in figure 2.
            Dim d1 = 直角(g.n, g.c1), d2 = 直角(g.n, g.c2)
            ' Each tuple holds the radio button, the colour, the figure number, the expected
            ' curvature and the direction.
            Dim 場合 = {Tuple.Create(詳.RadioButton6, Color.Blue, 1, g.K1, d1),
                        Tuple.Create(詳.RadioButton5, Color.Green, 2, g.K2, d2),
                        Tuple.Create(詳.RadioButton4, Color.Magenta, 1, g.K2 * (1 - 内(g.c2, d1) ^ 2) - g.K1, d1)}
            For Each c In 場合
                c.Item1.Checked = True
                解析()
                線分(c.Item3, c.Item2, g.P, 線(g.P, 500 * c.Item4, c.Item5))
            Next
        Finally
            戻す()
        End Try
    End Sub

    ' 接するところで歯面のすきまは相対曲率 κr で −κr·d²/2 と開くので，歯あたりは向き d に
    ' √(2·すきま / |κr|) まで届く．歯車１の母線 c1 の向き（任意方向 0°）では歯車１は曲がらず，
    ' κr = K2·(1 − (c1·c2)²)．図１（x–y，原点 P，表示倍率 15）に P から赤紫で描き，すきまを 1/4 にすると半分．
    <Fact>
    Public Sub 歯あたり_設計基準点の母線向きの長さ()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳 = DetailSettingsFormII.Instance
        Dim 図 = 図解析図.Instance
        Dim 戻す = 控え(ラジオ(ホ.Panel2), {詳.RadioButton12, 詳.RadioButton11, 詳.TextBox4, 詳.TextBox8, 図.TextBox1, 図.RadioButton1, 図.RadioButton2})
        Try
            ホ.RadioButton9.Checked = True
            詳.RadioButton11.Checked = True
            詳.TextBox4.Text = "0"
            図.RadioButton2.Checked = True
            図.TextBox1.Text = "15"
            Dim g As New 設計値
            ' Along c1, gear 1 has zero curvature, so only gear 2's term remains, reduced by the
            ' angle between c1 and c2.
            Dim κr = g.K2 * (1 - 内(g.c1, g.c2) ^ 2)
            ' The contact length is √(2·gap/|κr|), so cutting the gap to 1/4 halves the length;
            ' both cases are checked against the same κr.
            For Each すきま In {1, 0.25}
                詳.TextBox8.Text = すきま.ToString()
                解析()
                線分(1, Color.Magenta, g.P, 線(g.P, Math.Sqrt(2 * すきま / Math.Abs(κr)), g.c1))
            Next
        Finally
            戻す()
        End Try
    End Sub
End Class
