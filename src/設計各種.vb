Option Strict Off
Imports System.Math
Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    Public Shared ReadOnly Property Instance() As 設計各種
        Get
            ' A missing or disposed form is replaced, so callers never get a disposed one.
            ' Show and MdiParent happen only on creation; later callers must call Show themselves.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' My.Forms keeps its own default instance, so after this line _instance and
                ' My.Forms.設計各種 are the same object.
                _instance = My.Forms.設計各種
                _instance.MdiParent = My.Forms.MDIParent1
                ' 版 is a Single, so the concatenation yields the title "設計各種 18".
                Dim 版 As Single = 18
                _instance.Text = "設計各種 " & 版
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Calling Show and then BringToFront raises the home form even when it is already open behind
    ''' other MDI children.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens 設計基本諸元設計, the form that the copy buttons below write into, without copying anything.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Option Strict Off converts Text to Double implicitly. Empty or non-numeric text throws
        ' InvalidCastException. The round trip also normalises the text, so "1.50" arrives as
        ' "1.5".
        Dim 値A As Double = Instance.TextBox23.Text
        設計基本諸元設計.Instance.TextBox16.Text = 値A
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' TextBox33 holds the rounded GetToothSurfaceSpecs(8) value from
        ' CalculateToothDimensionsA. It goes to TextBox15 of 設計基本諸元設計, while Button21 sends
        ' TextBox23 to TextBox16.
        Dim 値A As Double = Instance.TextBox33.Text
        設計基本諸元設計.Instance.TextBox15.Text = 値A
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button1, Button14, Button15, Button10, Button11 and Button12 all overwrite the same two
        ' boxes of 設計基本諸元設計, TextBox11 and TextBox10, so the last button pressed decides them. An
        ' empty or non-numeric source box throws before either box is written.
        Dim 値A As Double = Instance.TextBox3.Text
        Dim 値B As Double = Instance.TextBox6.Text
        設計基本諸元設計.Instance.TextBox11.Text = 値A
        設計基本諸元設計.Instance.TextBox10.Text = 値B
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' TextBox4 and TextBox2 hold index 30 of 変数範囲 and of ComputeContactGeometry, both rounded
        ' to 3 places, which are the same values Button11 sends.
        Dim 値A As Double = Instance.TextBox4.Text
        Dim 値B As Double = Instance.TextBox2.Text
        設計基本諸元設計.Instance.TextBox11.Text = 値A
        設計基本諸元設計.Instance.TextBox10.Text = 値B
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' TextBox1 and TextBox5 hold index 31 of the same two arrays, matching what Button12
        ' sends.
        Dim 値A As Double = Instance.TextBox1.Text
        Dim 値B As Double = Instance.TextBox5.Text
        設計基本諸元設計.Instance.TextBox11.Text = 値A
        設計基本諸元設計.Instance.TextBox10.Text = 値B
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' TextBox20 is a sum that CalculateSectionParameters builds from this same TextBox16 of
        ' 設計基本諸元設計, so each send followed by a recalculation adds the offset again.
        Dim 値A As Double = Instance.TextBox20.Text
        設計基本諸元設計.Instance.TextBox16.Text = 値A
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' TextBox7 feeds TextBox15 of 設計基本諸元設計, the box its own sum was built from, so it repeats
        ' in the same way as Button16.
        Dim 値A As Double = Instance.TextBox7.Text
        設計基本諸元設計.Instance.TextBox15.Text = 値A
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Example: TextBox15 = 0.25 puts -0.25 in TextBox16. Empty or non-numeric text there
        ' throws InvalidCastException before anything is written.
        Dim 値A As Double
        ' This reads the base-specification form, not this one. It writes the negated TextBox15
        ' value into TextBox16 there. Button19 does the reverse.
        Dim 値B As Double = 設計基本諸元設計.Instance.TextBox15.Text
        値A = -値B
        設計基本諸元設計.Instance.TextBox16.Text = 値A
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Pressing Button17 and then Button19 returns TextBox15 to its starting value in normalised
    ''' form, for example 0.25, then -0.25, then 0.25.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim 値A As Double = 設計基本諸元設計.Instance.TextBox16.Text
        Dim 値B As Double = -値A
        設計基本諸元設計.Instance.TextBox15.Text = 値B
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' TextBox14 and TextBox16 of this form hold the pitch and string length from
        ' CalculateSectionParameters, which equal TextBox3 and TextBox6 sent by Button1.
        Dim 値A As Double = Instance.TextBox14.Text
        Dim 値B As Double = Instance.TextBox16.Text
        設計基本諸元設計.Instance.TextBox11.Text = 値A
        設計基本諸元設計.Instance.TextBox10.Text = 値B
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim 値A As Double = Instance.TextBox13.Text
        Dim 値B As Double = Instance.TextBox15.Text
        設計基本諸元設計.Instance.TextBox11.Text = 値A
        設計基本諸元設計.Instance.TextBox10.Text = 値B
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim 値A As Double = Instance.TextBox12.Text
        Dim 値B As Double = Instance.TextBox17.Text
        設計基本諸元設計.Instance.TextBox11.Text = 値A
        設計基本諸元設計.Instance.TextBox10.Text = 値B
        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Runs the three calculations in a fixed order, forcing RadioButton21 for the first two and
    ''' RadioButton23 for the last. Each calculation writes through the shared Instance, so calling
    ''' this from another form still fills the 設計各種 window.
    ''' </summary>
    Public Sub 各種設計コントロール()
        ' These remember which display settings were checked, so the forced choices below can be
        ' undone after the calculations.
        Dim randi, Lradio, Kradio, Jradio As Double
        ' Reading 設定表示設定.Instance creates and shows that window if it is closed, so this method
        ' may open it. Each flag stays 0 unless its button was checked.
        If 設定表示設定.Instance.RadioButton21.Checked Then
            Jradio = 1
        End If
        If 設定表示設定.Instance.RadioButton20.Checked Then
            Kradio = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked Then
            Lradio = 1
        End If
        If 設定表示設定.Instance.RadioButton23.Checked Then
            randi = 1
        End If
        Instance.Show()
        Instance.BringToFront()
        設定表示設定.Instance.RadioButton21.Checked = True
        ' This and the next calculation run while RadioButton21 is checked.
        Instance.CalculateToothDimensionsA()
        ' This repaints so each group of results shows before the next step runs.
        Instance.Refresh()
        Instance.CalculateBoundaryDimensions()
        Instance.Refresh()
        設定表示設定.Instance.RadioButton23.Checked = True
        Instance.CalculateSectionParameters()
        Instance.Refresh()
        ' Only buttons that were checked before are re-checked here. If they share a group, the
        ' last one set wins.
        If Jradio = 1 Then
            設定表示設定.Instance.RadioButton21.Checked = True
        End If
        If Kradio = 1 Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        If Lradio = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        ' If the user had none of the four buttons checked, RadioButton23 stays checked after the
        ' run.
        If randi = 1 Then
            設定表示設定.Instance.RadioButton23.Checked = True
        End If
    End Sub

    Public Sub バックラッシュ()
        ' 諸元設計 is also read as 中心 in CalculateSectionParameters, where index 52 is shown without
        ' rounding.
        Dim di(300), 変数, ベ As Double
        ' The declared bound is discarded and the array comes from 諸元設計. It must have at least 53
        ' elements, or di(52) throws.
        di = 設計諸元設計.Instance.諸元設計
        変数 = di(52)
        ベ = Int(変数 * 10 ^ 6): If 変数 * 10 ^ 6 - ベ > 0.5 Then ベ = ベ + 1
        変数 = ベ / 10 ^ 6
        ' Rounds to 6 places. Example: 0.12345678 scales to 123456.78, Int gives 123456, and the
        ' 0.78 remainder adds one, so 0.123457 is shown. A remainder of exactly 0.5 is dropped.
        Instance.TextBox8.Text = 変数
    End Sub

    Public Sub CalculateToothDimensionsA()
        ' The declared bounds are replaced by the returned arrays. 歯面諸元 and GetToothSurfaceSpecs
        ' must each return at least 9 elements for index 8, and GetToothSurfaceSpecs at least 3
        ' for 歯面b.
        Dim di2(45) As Double, 変数2, ベ2 As Double
        ' 変数範囲 must return at least 30 elements for di2(29).
        di2 = Instance.変数範囲
        変数2 = di2(29)
        ベ2 = Int(変数2 * 10 ^ 3): If 変数2 * 10 ^ 3 - ベ2 > 0.5 Then ベ2 = ベ2 + 1
        変数2 = ベ2 / 10 ^ 3
        ' Example of the 3-place rounding: 2.3456 scales to 2345.6, Int gives 2345, and the 0.6
        ' remainder adds one, giving 2.346.
        Instance.TextBox31.Text = 変数2
        Dim di3(45) As Double, 変数3, ベ3 As Double
        di3 = Instance.歯面諸元
        変数3 = di3(8)
        ベ3 = Int(変数3 * 10 ^ 3): If 変数3 * 10 ^ 3 - ベ3 > 0.5 Then ベ3 = ベ3 + 1
        変数3 = ベ3 / 10 ^ 3
        Instance.TextBox32.Text = 変数3
        ' The copy in TextBox23 is what Button21 sends to TextBox16 of 設計基本諸元設計.
        Instance.TextBox23.Text = 変数3
        Dim di4(45) As Double, 歯面b, 変数6, ベ6 As Double
        ' These methods use the shared Instance, not Me, so results always land on the singleton
        ' form.
        di4 = Instance.GetToothSurfaceSpecs
        歯面b = di4(2)
        変数6 = di4(8)
        ベ6 = Int(変数6 * 10 ^ 3): If 変数6 * 10 ^ 3 - ベ6 > 0.5 Then ベ6 = ベ6 + 1
        変数6 = ベ6 / 10 ^ 3
        Instance.TextBox34.Text = 変数6
        ' The copy in TextBox33 is what Button20 sends to TextBox15 of 設計基本諸元設計.
        Instance.TextBox33.Text = 変数6

        Dim pai, tθ1, θφb, θφb2, ld, 角度m As Double
        pai = 3.14159265358979

        Dim di5(300) As Double, 変数4 As Double
        ' 諸元設計 must return at least 15 elements here for index 14.
        di5 = 設計諸元設計.Instance.諸元設計
        変数4 = di5(14)
        tθ1 = 変数4
        ' cos(π/2 − tθ1) = sin tθ1 and sin(π/2 − 歯面b) = cos 歯面b. So 角度m = |2.5·sin tθ1 / cos²
        ' 歯面b|, with angles in radians.
        ld = pai / 2 - tθ1
        θφb = pai / 2 - 歯面b
        θφb2 = θφb

        角度m = 2 * Cos(ld) * 1.25 / (Sin(θφb2) * Sin(θφb2))
        角度m = Abs(角度m)
        ' This rounds up to the next whole number, leaving exact integers unchanged. Example: tθ1
        ' = 0.5236 (30°) and 歯面b = 0 give 1.25, then 2.
        If 角度m - Int(角度m) = 0 Then
            角度m = Int(角度m)
        Else
            角度m = Int(角度m) + 1
        End If
        Instance.TextBox36.Text = 角度m
        ' A zero result is shown as blank rather than "0".
        If 角度m = 0 Then
            Instance.TextBox36.Text = ""
        End If
    End Sub

    Public Sub CalculateBoundaryDimensions()
        Dim di(300) As Double, t1, t2, t3, t4, 歯先, 標準, 基本 As Double, di2(45) As Double, 標準m, m As Double
        ' 諸元設計 must hold at least 21 elements, since index 20 is the highest read.
        di = 設計諸元設計.Instance.諸元設計
        基本 = di(11)
        標準 = di(17)
        歯先 = di(18)
        m = di(19)
        標準m = di(20)


        ' t1 = 2·(基本 − 標準 + 標準m) and t2 = 2·(標準 + 標準m). Example: 10, 4 and 0.5 give 13 and 9.
        ' Pitch and string length in CalculateSectionParameters use the same formulas.
        t1 = ((基本 - 標準 + 標準m) * (2)) : t2 = ((標準 + 標準m) * (2))
        ' t3 fixes 3-place rounding for every value this method shows.
        t3 = 1000
        ' Round-half-down to 3 places, as in バックラッシュ.
        t1 = t1 * t3 : t4 = Int(t1)
        If t1 - t4 > 0.5 Then t4 = t4 + 1
        t1 = t4 / t3
        t2 = t2 * t3 : t4 = Int(t2)
        If t2 - t4 > 0.5 Then t4 = t4 + 1
        t2 = t4 / t3
        ' TextBox3 and TextBox6 are the pair Button1 sends to TextBox11 and TextBox10 of 設計基本諸元設計.
        Instance.TextBox3.Text = t1
        Instance.TextBox6.Text = t2

        ' Index 30 goes to TextBox4 and index 31 to TextBox1. Button14 and Button15 send them
        ' together with TextBox2 and TextBox5, which are filled below.
        di2 = Instance.変数範囲
        Dim 変数3, 変数4, 変数5, ベ1, ベ2, ベ3 As Double
        変数3 = di2(29)
        変数4 = di2(30) : ベ1 = 変数4
        ベ1 = ベ1 * t3 : ベ2 = Int(ベ1)
        ' Because Int floors, exact halves always round down. A scaled 12.5 becomes 12, and a
        ' scaled -12.5 becomes -13.
        If ベ1 - ベ2 > 0.5 Then ベ2 = ベ2 + 1
        ベ1 = ベ2 / t3
        Instance.TextBox4.Text = ベ1
        変数5 = di2(31) : ベ3 = 変数5
        ベ3 = ベ3 * t3 : ベ2 = Int(ベ3)
        If ベ3 - ベ2 > 0.5 Then ベ2 = ベ2 + 1
        ベ3 = ベ2 / t3
        Instance.TextBox1.Text = ベ3

        Dim di3(45) As Double, 変数6, 変数7, 変数8, ベ4, ベ5, ベ6 As Double
        ' Indices 30 and 31 are read the same way as from 変数範囲 above. The array must hold at least
        ' 32 elements.
        di3 = Instance.ComputeContactGeometry
        変数6 = di3(29)
        変数7 = di3(30) : ベ4 = 変数7
        ベ4 = ベ4 * t3 : ベ5 = Int(ベ4)
        If ベ4 - ベ5 > 0.5 Then ベ5 = ベ5 + 1
        ベ4 = ベ5 / t3
        ' TextBox2 and TextBox5 hold the ComputeContactGeometry counterparts of TextBox4 and
        ' TextBox1.
        Instance.TextBox2.Text = ベ4
        変数8 = di3(31) : ベ6 = 変数8
        ベ6 = ベ6 * t3 : ベ5 = Int(ベ6)
        If ベ6 - ベ5 > 0.5 Then ベ5 = ベ5 + 1
        ベ6 = ベ5 / t3
        Instance.TextBox5.Text = ベ6

    End Sub

    ''' <summary>
    ''' Fills three groups on this form. First come values from 変数範囲, 歯面諸元 and GetToothSurfaceSpecs,
    ''' combined with TextBox16 and TextBox15 of 設計基本諸元設計, at 3 places. Next come lengths from 諸元設計
    ''' and their angle equivalents at 6 places, using 内径T and the angle in TextBox6 of 設計基本諸元設計.
    ''' Last come the pitch, string length and the index 30 and 31 values at 3 places again.
    ''' </summary>
    Public Sub CalculateSectionParameters()
        Dim di2(45), di3(45) As Double
        Dim pai, tθ3, 角度, 内径T, 基本, 中心, 高さh, 高さh2 As Double
        Dim ミリか, m, t1, t2, t3, tt1, tt2, tt3, tt4 As Double
        Dim 歯面基本1, 歯面基本2, 歯面a1, 歯面a2, 歯面b1, 歯面b2, 基本1, 基本2 As Double
        Dim 歯面基本1b, 歯面基本2b, 歯面a1b, 歯面a2b, 歯面b1b, 歯面b2b, 基本3, 基本4, 基本b2, 基本a1b As Double
        Dim 間隙, 間隙a, 間隙差, 間隙2, 間隙b, 間隙差b As Double
        Dim 一ピッチ, 紐長, 内径Ac, 内径A, 内径B, 内径Bc As Double
        Dim randi, Lradio, Kradio, Jradio As Double
        pai = 3.14159265358979

        di2 = Instance.変数範囲
        m = di2(29)
        ミリか = 1000
        m = m * ミリか
        t1 = Int(m)
        If m - t1 > 0.5 Then t1 = t1 + 1
        m = t1 / ミリか
        ' This form's TextBox11 gets 変数範囲(29) at 3 places, the same value
        ' CalculateToothDimensionsA puts in TextBox31.
        Instance.TextBox11.Text = m
        '表示１
        di3 = Instance.歯面諸元
        間隙差 = di3(8)


        間隙 = 設計基本諸元設計.Instance.TextBox16.Text
        ' The value is written back to TextBox42 after the Double conversion. Empty or non-numeric
        ' text in TextBox16 of 設計基本諸元設計 throws InvalidCastException and ends the method here.
        Instance.TextBox42.Text = 間隙
        tt1 = 間隙差 : tt1 = tt1 * ミリか : tt3 = Int(tt1)
        If tt1 - tt3 > 0.5 Then tt3 = tt3 + 1
        ' tt1 equals the rounded 歯面諸元(8) that CalculateToothDimensionsA shows in TextBox32.
        tt1 = tt3 / ミリか : Instance.TextBox10.Text = tt1
        間隙a = 設計基本諸元設計.Instance.TextBox16.Text : 間隙a = 間隙a + tt1
        ' Example: with TextBox16 of 設計基本諸元設計 at 2 and 歯面諸元(8) at 0.125, TextBox20 shows 2.125.
        ' After Button16 sends that value back, the next run shows 2.25.
        Instance.TextBox20.Text = 間隙a
        Dim di4(45) As Double
        di4 = Instance.GetToothSurfaceSpecs
        間隙差b = di4(8)


        間隙2 = 設計基本諸元設計.Instance.TextBox15.Text
        ' The same steps run for TextBox15 of 設計基本諸元設計 with GetToothSurfaceSpecs(8). The input is
        ' shown in TextBox43, the offset in TextBox9 and the sum in TextBox7.
        Instance.TextBox43.Text = 間隙2
        tt2 = 間隙差b : tt2 = tt2 * ミリか : tt4 = Int(tt2)
        If tt2 - tt4 > 0.5 Then tt4 = tt4 + 1
        tt2 = tt4 / ミリか : Instance.TextBox9.Text = tt2
        間隙b = 設計基本諸元設計.Instance.TextBox15.Text : 間隙b = 間隙b + tt2
        Instance.TextBox7.Text = 間隙b

        ' When called from 各種設計コントロール, RadioButton23 is already forced. So this saves the forced
        ' state, and the caller restores the user's choice.
        If 設定表示設定.Instance.RadioButton21.Checked Then
            Jradio = 1
        End If
        If 設定表示設定.Instance.RadioButton20.Checked Then
            Kradio = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked Then
            Lradio = 1
        End If
        If 設定表示設定.Instance.RadioButton23.Checked Then
            randi = 1
        End If

        設定表示設定.Instance.RadioButton23.Checked = True
        Dim di5(300) As Double
        ' 諸元設計 needs at least 53 elements, since index 52 is read as 中心. TextBox6 of 設計基本諸元設計 must
        ' hold numeric text, or the conversion below throws.
        di5 = 設計諸元設計.Instance.諸元設計
        内径T = di5(17)
        基本 = di5(11)
        歯面基本1 = di5(37)
        歯面基本2 = di5(38)
        歯面a1 = di5(7)
        歯面a2 = di5(8)
        歯面b1 = di5(9)
        歯面b2 = di5(10)
        基本1 = di5(39)
        基本2 = di5(40)
        中心 = di5(52)
        角度 = 設計基本諸元設計.Instance.TextBox6.Text
        ' TextBox6 holds the angle in degrees.
        tθ3 = 角度 * (pai / 180)
        高さh = 中心 / Cos(tθ3)
        高さh2 = 中心 / Cos(pai / 2 - tθ3)
        If Jradio = 1 Then
            設定表示設定.Instance.RadioButton21.Checked = True
        End If
        If Kradio = 1 Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        If Lradio = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        If randi = 1 Then
            設定表示設定.Instance.RadioButton23.Checked = True
        End If

        歯面基本1b = 歯面基本1 / 内径T * (180 / pai) / Cos(tθ3)
        歯面基本2b = 歯面基本2 / 内径T * (180 / pai) / Cos(tθ3)

        歯面a1b = 歯面a1 / 内径T * (180 / pai) / Cos(tθ3)
        歯面a2b = 歯面a2 / 内径T * (180 / pai) / Cos(tθ3)
        歯面b1b = 歯面b1 / 内径T * (180 / pai) / Cos(tθ3)
        歯面b2b = 歯面b2 / 内径T * (180 / pai) / Cos(tθ3)

        基本3 = 基本1 / 内径T * (180 / pai) / Cos(tθ3)
        基本4 = 基本2 / 内径T * (180 / pai) / Cos(tθ3)


        基本b2 = 高さh / 内径T * (180 / pai)
        基本a1b = 高さh2 / (基本 - 内径T) * (180 / pai)

        ミリか = 10 ^ 6 : t1 = 歯面a1
        ' The angles above are computed before the lengths are rounded, so this 6-place rounding
        ' does not feed into them.
        t1 = t1 * ミリか : t2 = Int(t1)
        ' The angles above convert a length divided by 内径T into degrees and divide by cos tθ3.
        ' 基本b2 skips the cosine, and 基本a1b divides by 基本 − 内径T instead. Example: 歯面基本1 = 1, 内径T =
        ' 10 and TextBox6 = 0 give 0.1 × 57.2957795, which rounds to 5.729578. A 内径T of 0 gives
        ' Double infinities rather than an exception.
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面a1 = t1
        t1 = 歯面a2
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面a2 = t1

        t1 = 歯面b1
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面b1 = t1
        t1 = 歯面b2
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面b2 = t1

        t1 = 基本1
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        基本1 = t1
        t1 = 基本2
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        基本2 = t1

        t1 = 高さh
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        高さh = t1
        t1 = 高さh2
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        高さh2 = t1

        t1 = 歯面基本1b
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面基本1b = t1
        t1 = 歯面基本2b
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面基本2b = t1

        t1 = 歯面a1b
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面a1b = t1
        t1 = 歯面a2b
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面a2b = t1

        t1 = 歯面b1b
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面b1b = t1
        t1 = 歯面b2b
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        歯面b2b = t1

        t1 = 基本3
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        基本3 = t1
        t1 = 基本4
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        基本4 = t1

        t1 = 基本b2
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        基本b2 = t1
        t1 = 基本a1b
        t1 = t1 * ミリか : t2 = Int(t1)
        If t1 - t2 > 0.5 Then t2 = t2 + 1
        t1 = t2 / ミリか
        基本a1b = t1

        ' 歯面基本1 and 歯面基本2 are not included in the 6-place rounding and are shown as read from
        ' 諸元設計.
        Instance.TextBox38.Text = 歯面基本1
        Instance.TextBox37.Text = 歯面基本2

        Instance.TextBox25.Text = 歯面a1
        Instance.TextBox30.Text = 歯面a2
        Instance.TextBox26.Text = 歯面b1
        Instance.TextBox29.Text = 歯面b2

        Instance.TextBox27.Text = 基本1
        Instance.TextBox28.Text = 基本2
        Instance.TextBox151.Text = 中心
        ' バックラッシュ also writes TextBox8, rounded to 6 places. Here it gets di(52) unrounded, so
        ' whichever runs last decides the display.
        Instance.TextBox8.Text = 中心

        ' Each height fills two boxes. Example: 中心 = 0.1 and 30° give 高さh = 0.11547 and 高さh2 =
        ' 0.2, since cos(π/2 − tθ3) is sin tθ3. An angle of 0 divides 高さh2 by a cosine near zero,
        ' which produces a very large value.
        Instance.TextBox39.Text = 高さh
        Instance.TextBox44.Text = 高さh
        Instance.TextBox46.Text = 高さh2
        Instance.TextBox45.Text = 高さh2

        Instance.TextBox120.Text = 歯面基本1b
        Instance.TextBox130.Text = 歯面基本2b

        Instance.TextBox121.Text = 歯面a1b
        Instance.TextBox127.Text = 歯面a2b
        Instance.TextBox126.Text = 歯面b1b
        Instance.TextBox123.Text = 歯面b2b

        Instance.TextBox113.Text = 基本3
        Instance.TextBox118.Text = 基本4
        Instance.TextBox114.Text = 基本b2

        ' Example: 高さh2 = 0.2, 基本 = 12 and 内径T = 10 give 0.1 rad, shown as 5.729578. When 基本
        ' equals 内径T, the Double division yields Infinity or NaN instead of throwing, and the
        ' rounding passes that value through.
        Instance.TextBox24.Text = 基本a1b

        '表示２
        Dim di6(300) As Double
        di6 = 設計諸元設計.Instance.諸元設計
        内径Ac = di6(11)
        内径A = di6(17)
        内径B = di6(18)
        m = di6(19)
        内径Bc = di6(20)
        '一ピッチ
        一ピッチ = (内径Ac - 内径A + 内径Bc) * (2)
        ミリか = 1000
        一ピッチ = 一ピッチ * ミリか
        ' ミリか is back to 1000 here, so pitch and string length round to 3 places, not the 6 used
        ' above.
        t1 = Int(一ピッチ)
        If 一ピッチ - t1 > 0.5 Then t1 = t1 + 1
        一ピッチ = t1 / ミリか

        紐長 = (内径A + 内径Bc) * 2

        紐長 = 紐長 * ミリか
        t3 = Int(紐長)
        If 紐長 - t3 > 0.5 Then t3 = t3 + 1
        紐長 = t3 / ミリか

        ' These repeat TextBox3 and TextBox6 from CalculateBoundaryDimensions, so Button10 and
        ' Button1 send the same pair unless 諸元設計 changed between the two methods.
        Instance.TextBox14.Text = 一ピッチ
        Instance.TextBox16.Text = 紐長

        Dim di2c(45) As Double
        di2c = Instance.変数範囲
        Dim 変数c3, 変数c4, 変数c5, べc1, べc2, べc3 As Double
        変数c3 = di2c(29)
        変数c4 = di2c(30) : べc1 = 変数c4
        べc1 = べc1 * ミリか : べc2 = Int(べc1)
        If べc1 - べc2 > 0.5 Then べc2 = べc2 + 1
        べc1 = べc2 / ミリか
        ' TextBox13 and TextBox12 repeat TextBox4 and TextBox1 from CalculateBoundaryDimensions.
        ' Button11 and Button12 send them.
        Instance.TextBox13.Text = べc1
        変数c5 = di2c(31) : べc3 = 変数c5
        べc3 = べc3 * ミリか : べc2 = Int(べc3)
        If べc3 - べc2 > 0.5 Then べc2 = べc2 + 1
        べc3 = べc2 / ミリか
        Instance.TextBox12.Text = べc3
        '表示ＢＣについて
        Dim di3c(45) As Double
        ' These are the same indices 30 and 31 that CalculateBoundaryDimensions shows in TextBox2
        ' and TextBox5. Here they go to TextBox15 and TextBox17.
        di3c = Instance.ComputeContactGeometry
        Dim 変数c6, 変数c7, 変数c8, べc4, べc5, べc6 As Double
        変数c6 = di3c(29)
        変数c7 = di3c(30) : べc4 = 変数c7
        べc4 = べc4 * ミリか : べc5 = Int(べc4)
        If べc4 - べc5 > 0.5 Then べc5 = べc5 + 1
        べc4 = べc5 / ミリか
        ' TextBox15 and TextBox17 pair with TextBox13 and TextBox12 for Button11 and Button12.
        Instance.TextBox15.Text = べc4
        変数c8 = di3c(31) : べc6 = 変数c8
        べc6 = べc6 * ミリか : べc5 = Int(べc6)
        If べc6 - べc5 > 0.5 Then べc5 = べc5 + 1
        べc6 = べc5 / ミリか
        Instance.TextBox17.Text = べc6
    End Sub

End Class
