' ホーム's 立体制作 (42) and 立体再生 (43), on the model of 解析動画's 歯面１動画制作コントロール and
' 歯面１動画コントロール.
Partial Public Class 解析立体

    ''' <summary>
    ''' Writes the data of both flanks, then draws and saves the two views. 歯面１立体データ does gear 1
    ''' and 解析立体Ｂ.歯面１立体データＢ gear 2; for each the shared display, direction and unit
    ''' settings are changed and written back as in 歯面１動画制作コントロール, so the order matters.
    ''' TextBox5 shows 25 and 50 after the data steps, and 歯面1立体製作 then 75 and 100.
    ''' </summary>
    Public Sub 歯面１立体制作コントロール()

        Instance.TextBox5.Text = 0
        Instance.Refresh()
        Dim myBitmap As New Bitmap(Instance.PictureBox4.Width, Instance.PictureBox4.Height)
        Instance.PictureBox4.Image = myBitmap

        ' Settings 20 and 23 are folded into 22; 制御１ then records 22, display 20 is used while the
        ' scale is computed, and 22 is turned back on around each data step.
        If 設定表示設定.Instance.RadioButton20.Checked = True Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        Dim 制御１ As Double
        Dim Double_pi As Double = 3.14159265358979
        Dim 歯車方向 As Double
        Dim LY8, LZ8, LX8 As Double
        Dim α, ねじれ角, Hx As Double
        Dim 描画倍率, 点描画数, 描画倍率１ As Double
        Dim mm, deg As Double

        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            制御１ = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        '************************************************** 第1歯面
        Dim table() As Double = 設計諸元設計.Instance.諸元設計()
        ねじれ角 = table(14)
        Hx = table(17)
        α = table(2)

        描画倍率 = 設定表示設定.Instance.TextBox12.Text
        点描画数 = 設定表示設定.Instance.TextBox11.Text
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            歯車方向 = 1
        ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
            歯車方向 = -1
        End If
        If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            mm = 設計基本諸元設計.Instance.TextBox11.Text
            deg = 設計各種.Instance.TextBox1.Text
            設計基本諸元設計.Instance.TextBox11.Text = deg
        End If
        描画倍率１ = 描画倍率
        If 制御１ = 1 Then
            LY8 = 設計諸元設計.Instance.TextBox14.Text - Hx
            LZ8 = LY8 * Math.Tan(α)
            LX8 = LZ8 / Math.Cos(ねじれ角) / Hx
            描画倍率１ = 180 * LX8 / Double_pi
        End If
        設定表示設定.Instance.TextBox12.Text = 描画倍率１

        Instance.Show()
        Instance.BringToFront()
        Instance.Refresh()

        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        '==================================================================================================
        Instance.歯面１立体データ()
        '==================================================================================================

        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        Instance.TextBox5.Text = 25
        Instance.Refresh()

        設定表示設定.Instance.TextBox12.Text = 描画倍率
        設定表示設定.Instance.TextBox11.Text = 点描画数
        If 歯車方向 = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        ElseIf 歯車方向 = -1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            設計基本諸元設計.Instance.TextBox11.Text = mm
        End If
        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        ' For RadioButton55 the direction is flipped for the second flank and flipped back at the
        ' end; Qa and Qb keep the original direction.
        Dim Qb, Qa, 等速比 As Double
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            等速比 = 1
        End If
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            Qa = 1
        End If
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then
            Qb = 1
        End If
        If 等速比 = 1 And Qa = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        If 等速比 = 1 And Qb = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            制御１ = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        '************************************************** 第2歯面
        Dim table1() As Double = 設計諸元設計.Instance.ComputeGearDesignResults()
        ねじれ角 = table1(14)
        Hx = table1(17)
        α = table1(2)

        描画倍率 = 設定表示設定.Instance.TextBox12.Text
        点描画数 = 設定表示設定.Instance.TextBox11.Text
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            歯車方向 = 1
        ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
            歯車方向 = -1
        End If
        If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            mm = 設計基本諸元設計.Instance.TextBox11.Text
            deg = 設計各種.Instance.TextBox1.Text
            設計基本諸元設計.Instance.TextBox11.Text = deg
        End If
        描画倍率１ = 描画倍率
        If 制御１ = 1 Then
            ' The second flank measures from TextBox13 minus TextBox14.
            LY8 = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - Hx
            LZ8 = LY8 * Math.Tan(α)
            LX8 = LZ8 / Math.Cos(ねじれ角) / Hx
            描画倍率１ = 180 * LX8 / Double_pi
        End If
        設定表示設定.Instance.TextBox12.Text = 描画倍率１

        Instance.Show()
        Instance.BringToFront()
        Instance.Refresh()

        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        '==================================================================================================
        解析立体Ｂ.歯面１立体データＢ()
        '==================================================================================================

        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        Instance.TextBox5.Text = 50
        Instance.Refresh()

        設定表示設定.Instance.TextBox12.Text = 描画倍率
        設定表示設定.Instance.TextBox11.Text = 点描画数
        If 歯車方向 = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        ElseIf 歯車方向 = -1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            設計基本諸元設計.Instance.TextBox11.Text = mm
        End If
        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        If 等速比 = 1 And Qa = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        If 等速比 = 1 And Qb = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If

        Instance.歯面1立体製作()

    End Sub

    ''' <summary>
    ''' Shows the two saved views of the chosen slot without recomputing.
    ''' </summary>
    Public Sub 歯面１立体コントロール()

        Instance.Show()
        Instance.BringToFront()
        Instance.Refresh()

        Instance.歯面1立体()

    End Sub

End Class
