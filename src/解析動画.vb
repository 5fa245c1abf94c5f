' Hosts one reusable MDI child window that prepares and plays an animation of the first tooth
' face. The shared Instance property recreates the form whenever it is missing or disposed, and
' the animation methods reach this form's controls through it, so every caller shares one window
' and one PictureBox4 bitmap. 歯面１動画制作コントロール runs two data passes, 歯面１動画データ and then
' 解析動画Ｂ.歯面１動画データＢ. Before each pass it temporarily rewrites settings on other forms (scale, radio
' buttons, a unit text box) and afterwards writes them back, then finishes with 歯面1動画制作. Button1
' only replays through 歯面１動画コントロール, while Button3 and Button6 bring other forms forward.
Partial Public Class 解析動画
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox5 shows the analysis angle: 0 when a production run starts, 10 after the first data
    ''' pass and 20 after the second. The three buttons are wired through the Handles clauses below.
    ''' </summary>
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button

    ' インスタンス作成
    Private Shared _instance As 解析動画
    ''' <summary>
    ''' Creates the window on first use and again after it has been closed and disposed, so callers
    ''' can always go through Instance rather than keep a reference. The MDI parent, title and first
    ''' bitmap are set only on this creation path; a live form is returned untouched.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 解析動画
        Get
            If (_instance Is Nothing) OrElse (_instance.IsDisposed) Then

                ' Takes the My.Forms default instance, so My.Forms.解析動画 and Instance refer to the
                ' same object while it lives.
                _instance = My.Forms.解析動画 ' フォームの再表示処理をここ一か所にする

                _instance.MdiParent = MDIParent1

                Dim myBitmap As Bitmap
                Dim kaiseki_kakudo As Single
                kaiseki_kakudo = 10
                ' The title carries the fixed analysis angle 10, the same value the first pass
                ' later writes to TextBox5.
                _instance.Text = "解析動画 " & kaiseki_kakudo

                _instance.Show()

                ' The blank bitmap is sized to PictureBox4 as it is after Show; a zero width or
                ' height would make the Bitmap constructor throw ArgumentException.
                myBitmap = New Bitmap(_instance.PictureBox4.Width, _instance.PictureBox4.Height)
                _instance.PictureBox4.Image = myBitmap
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Returns the entry executable's folder, or an empty string when GetEntryAssembly returns
    ''' Nothing, as it can when the process was not started from a managed executable.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function


    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        図取説.Instance.Show()
        図取説.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Runs only the playback path; the two-pass data production is not triggered from this button.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Instance.歯面１動画コントロール()
    End Sub

    ''' <summary>
    ''' Builds the animation data in two passes with different design tables and formulas, and
    ''' reverses the gear direction for the second pass when the 1:1 ratio option is on. Each pass
    ''' stashes the scale, point count, direction and optionally a unit text box, swaps in temporary
    ''' values, runs its data routine, then writes the stashed values back.
    ''' </summary>
    Public Sub 歯面１動画制作コントロール()

        ' ********************************************************************************************表示の初期化
        Instance.TextBox5.Text = 0
        ' Refresh paints the 0 in TextBox5 before the long computation below starts.
        Instance.Refresh()
        ' ********************************************************************************************初期化ビットマップ登録
        Dim oldImage As System.Drawing.Image = Instance.PictureBox4.Image
        Dim myBitmap As New Bitmap(Instance.PictureBox4.Width, Instance.PictureBox4.Height)
        Instance.PictureBox4.Image = myBitmap
        ' The new bitmap is assigned before the old one is disposed, so PictureBox4 never holds a
        ' disposed image.
        If oldImage IsNot Nothing Then oldImage.Dispose()
        ' ******************************************************************************************************
        ' ********************************************************************************************回転方向、表示、設定番号チェック制御
        If 設定表示設定.Instance.RadioButton20.Checked = True Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        ' Checking 20 or 23 forces 22 on, and 22 being checked is what sets 制御１ = 1 and enables
        ' the scale calculation below.
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        '********************************************************************************************処理実行制御変数
        Dim 制御１ As Double
        '********************************************************************************************他
        Dim Double_pi As Double
        Dim 歯車方向 As Double
        '********************************************************************************************計算変数
        Dim LY8 As Double
        Dim LZ8 As Double
        Dim LX8 As Double

        ' ********************************************************************************************変数代入
        Dim Er As Double '減速比
        Dim ZQ As Double '歯数
        Dim α As Double
        Dim d As Double '心距離
        Dim d2 As Double '歯元径
        Dim d2_affix As Double
        Dim b1 As Double '歯幅1
        Dim m As Double
        Dim bx As Double
        Dim bxx As Double
        Dim b2x As Double
        Dim Dmx As Double
        Dim ねじれ角 As Double
        Dim Qax As Double
        Dim DEx As Double
        Dim Hx As Double
        Dim H1x As Double
        Dim Rax As Double
        Dim Rbx As Double

        Dim 定数 As Double
        Dim 定数1 As Double
        Dim 定数2 As Double
        Dim 定数3 As Double

        ' ********************************************************************************************初期化倍率
        Dim 描画倍率 As Double
        Dim 点描画数 As Double
        Dim 描画倍率１ As Double

        ' ********************************************************************************************単位変換用
        Dim mm As Double
        Dim deg As Double

        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            制御１ = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        ' ********************************************************************************************円周率設定
        Double_pi = 3.14159265358979
        '********************************************************************************************配列変数サイズ変更
        Dim table(300) As Double
        '********************************************************************************************設定値代入
        '************************************************** 第1歯面
        table = 設計諸元設計.Instance.諸元設計()
        ' The returned array replaces the 301-element one declared above, so it must hold at least
        ' 37 elements for the reads up to index 36. Hx, α and ねじれ角 feed the scale calculation
        ' below.
        Er = table(11)

        ZQ = table(1)

        bx = table(3)
        bxx = bx
        b2x = bx

        d2 = table(4)
        Dmx = d2
        b2x = bx

        m = table(12)
        d = table(13)
        ねじれ角 = table(14)

        b1 = table(15)

        d2_affix = table(16)

        Hx = table(17)
        H1x = table(18)
        Rax = table(19)
        Rbx = table(20)
        α = table(2)

        定数 = table(31)
        定数1 = table(32)
        定数2 = table(33)
        定数3 = table(34)

        Qax = table(35)
        DEx = table(36)

        '********************************************************************************************設定値取得
        ' ********************************************************************************************初期化倍率
        描画倍率 = 設定表示設定.Instance.TextBox12.Text
        点描画数 = 設定表示設定.Instance.TextBox11.Text

        ' ****************************************************************************************************** 歯車方向
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            歯車方向 = 1
        ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
            歯車方向 = -1
        End If
        ' ********************************************************************************************単位変換の為設定初期化
        If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            ' The unit text box value is kept in mm and replaced by 設計各種's TextBox1 for the
            ' duration of the pass. Non-numeric text in either box raises InvalidCastException on
            ' the Double conversion.
            mm = 設計基本諸元設計.Instance.TextBox11.Text
            deg = 設計各種.Instance.TextBox1.Text
            設計基本諸元設計.Instance.TextBox11.Text = deg
        End If
        ' ********************************************************************************************90度は設定された倍率に正符号の点数で登録
        描画倍率１ = 描画倍率

        If 制御１ = 1 Then
            ' Math.Tan and Math.Cos take radians, and the result is converted to degrees. Example:
            ' TextBox14 = 50, Hx = 10, α = 0.349 (20°), ねじれ角 = 0 gives LY8 = 40, LZ8 ≈ 14.56, LX8
            ' ≈ 1.456, scale ≈ 83.4.
            LY8 = 設計諸元設計.Instance.TextBox14.Text - Hx
            LZ8 = LY8 * Math.Tan(α)
            ' Hx of 0 yields Infinity or NaN rather than an exception, and that value is written
            ' to TextBox12.
            LX8 = LZ8 / Math.Cos(ねじれ角) / Hx
            描画倍率１ = 180 * LX8 / Double_pi
        End If

        設定表示設定.Instance.TextBox12.Text = 描画倍率１

        ' ********************************************************************************************動画表示

        Instance.Show()
        Instance.BringToFront()
        Instance.Refresh()

        ' 22 is re-checked just before the data pass and 20 just after it.
        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        '==================================================================================================
        Instance.歯面１動画データ()
        '==================================================================================================

        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        Instance.TextBox5.Text = 10 ' 解析角度の表示
        Instance.Refresh()

        設定表示設定.Instance.TextBox12.Text = 描画倍率
        設定表示設定.Instance.TextBox11.Text = 点描画数
        ' ********************************************************************************************回転方向、表示、設定番号戻し制御
        If 歯車方向 = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        ElseIf 歯車方向 = -1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        ' The unit box is restored only if RadioButton5 is still checked. The direction is
        ' restored only when 歯車方向 is 1 or -1, so with neither radio checked beforehand nothing is
        ' reset.
        If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            設計基本諸元設計.Instance.TextBox11.Text = mm
        End If
        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        ' Puts the bitmap created at the start back into PictureBox4 after the pass.
        Instance.PictureBox4.Image = myBitmap


        ' ********************************************************************************************回転方向チェック変数
        Dim Qb As Double
        Dim Qa As Double
        Dim 等速比 As Double

        ' Qa and Qb record the direction before any flip; with the 1:1 ratio option on, the
        ' direction is reversed for the second pass.
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            等速比 = 1
        End If
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            Qa = 1
        End If
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then
            Qb = 1
        End If
        ' Because Qa and Qb were captured first, the second If cannot undo a flip made by the
        ' first.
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

        ' ********************************************************************************************円周率設定
        Double_pi = 3.14159265358979
        '********************************************************************************************配列変数サイズ変更
        Dim table1(300) As Double

        ' ********************************************************************************************表計算必要数代入のみ
        table1 = 設計諸元設計.Instance.ComputeGearDesignResults()

        '********************************************************************************************設定値代入
        Er = table1(11)

        ZQ = table1(1)

        bx = table1(3)
        bxx = bx
        b2x = bx

        d2 = table1(4)
        Dmx = d2
        b2x = bx

        m = table1(12)
        d = table1(13)
        ねじれ角 = table1(14)

        b1 = table1(15)

        d2_affix = table1(16)

        Hx = table1(17)
        H1x = table1(18)
        Rax = table1(19)
        Rbx = table1(20)
        α = table1(2)

        定数 = table1(31)
        定数1 = table1(32)
        定数2 = table1(33)
        定数3 = table1(34)

        Qax = table1(35)
        DEx = table1(36)

        '========================================================================
        描画倍率 = 設定表示設定.Instance.TextBox12.Text
        点描画数 = 設定表示設定.Instance.TextBox11.Text
        ' The direction is read after the flip, so the reversed direction is what gets restored at
        ' the end of this pass.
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
            ' The second pass subtracts both TextBox13 and TextBox14. Example: TextBox13 = 120,
            ' TextBox14 = 50, Hx = 10 gives LY8 = 60.
            LY8 = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - Hx
            LZ8 = LY8 * Math.Tan(α)
            LX8 = LZ8 / Math.Cos(ねじれ角) / Hx
            描画倍率１ = 180 * LX8 / Double_pi
        End If

        設定表示設定.Instance.TextBox12.Text = 描画倍率１

        ' ********************************************************************************************動画表示

        Instance.Show()
        Instance.BringToFront()
        Instance.Refresh()

        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        '==================================================================================================
        解析動画Ｂ.歯面１動画データＢ()
        '==================================================================================================

        If 制御１ = 1 Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        ' 20 marks completion of the second pass.
        Instance.TextBox5.Text = 20 ' 解析角度の表示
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

        ' ********************************************************************************************

        Instance.PictureBox4.Image = myBitmap

        ' Reapplies the direction recorded in Qa or Qb, undoing the reversal made before the
        ' second pass.
        If 等速比 = 1 And Qa = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        If 等速比 = 1 And Qb = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If

        ' ********************************************************************************************該当位置表示
        Instance.歯面1動画制作()

    End Sub

    ''' <summary>
    ''' Replays through 歯面1動画 without recomputing any data; the window is shown and repainted first.
    ''' </summary>
    Public Sub 歯面１動画コントロール()

        Instance.Show()
        Instance.BringToFront()
        Instance.Refresh()

        Instance.歯面1動画()

    End Sub


End Class
