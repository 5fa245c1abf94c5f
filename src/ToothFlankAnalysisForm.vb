' Runs the tooth-flank-1 analysis. It collects parameter arrays and text-box values from several
' singleton settings forms. It can write a header line to a user-chosen output file and to a fixed
' data file under the executable's System folder, then calls 歯面１ one or more times with shared
' form controls temporarily rewritten. Those controls (start angle in TextBox12, twist-direction
' radios, start-correction radios, one design text box) serve as the inputs 歯面１ sees, so each is
' saved before the calls and put back afterwards. A three-line footer is then appended to the same
' files, and optional display and input steps follow.
Imports System.Reflection
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ToothFlankAnalysisForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is disposed only on an explicit Dispose (disposing True); the Finally
            ' still disposes the base form if that call throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "解析歯面１"
    End Sub

    ''' <summary>
    ''' Returns the entry assembly's folder without a trailing separator, so callers append segments
    ''' that begin with a backslash. With no entry assembly it returns an empty string, and the
    ''' joined paths become rooted at the current drive, e.g. "\User\歯面１外形データ".
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim myAssembly As System.Reflection.Assembly
        myAssembly = System.Reflection.Assembly.GetEntryAssembly()
        If myAssembly Is Nothing Then Return ""
        Return System.IO.Path.GetDirectoryName(myAssembly.Location)
    End Function

    ''' <summary>
    ''' Reads the whole analysis setup, writes file headers, runs 歯面１ for one flank (歯面１表示 = 1) or
    ''' for all flanks (2, 3 or 4), restores the borrowed controls and writes file footers.
    ''' </summary>
    Public Sub RunToothSurfaceAnalysis()
        Dim PI As Double = Math.PI
        Dim FileName As String
        ' 始点補正 keeps the user's start-correction choice once RadioButton22 is switched off just
        ' below. Later, RadioButton22 is checked again only around the 歯面１ calls and at the very
        ' end, and RadioButton20 is checked after each call.
        Dim 始点補正 As Double
        If 設定表示設定.Instance.RadioButton22.Checked Then
            始点補正 = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If
        Dim R(60) As Double
        ' Assignment replaces the local array with the one returned, so its real size comes from
        ' the callee. A shorter result makes the fixed indexes here throw
        ' IndexOutOfRangeException.
        R = ホーム.Instance.解析設定()
        Dim Mode As Double = R(5) '計算モード
        Dim 表示オプションセット As Double = R(30)
        Dim 歯面１表示 As Double = R(33)
        Dim 表示部分分け数 As Double = R(39)
        Dim 表示オフセット As Double = R(36)
        Dim お鉢サポート数 As Double = R(40)
        Dim 中心点サポート数 As Double = R(41)
        Dim 計算回転数 As Double = R(2)
        Dim デフォルト回転数 As Double = R(10)
        Dim V1 As Double = R(15)
        Dim マウス開始位置X As Double = R(11)
        Dim マウス開始位置Y As Double = R(12)
        Dim 表示歯面間隔 As Double = R(37)
        Dim 表示縮尺倍 As Double = R(25)
        ' These text boxes are converted to Double by implicit VB conversion; empty or non-numeric
        ' text throws InvalidCastException before anything is written.
        Dim マウス無視し始めX As Double = DetailSettingsFormII.Instance.TextBox3.Text
        Dim マウス無視し始めY As Double = DetailSettingsFormII.Instance.TextBox2.Text
        Dim ホーム最終計算数 As Double = DetailSettingsFormII.Instance.TextBox4.Text
        Dim 入力軸角度始め As Double = DetailSettingsFormII.Instance.TextBox5.Text
        Dim R01(60) As Double
        R01 = 設定歯車設定.Instance.歯車設定()
        Dim MG As Double = R01(1) '断面モジュール
        Dim 表示回転方向 As Double = R01(11)
        Dim 捩れ方向 As Double = R01(12)
        Dim 歯面１表示方 As Double = R01(13)
        Dim 軸角度 As Double = R01(14)
        Dim 歯数手前 As Double = 軸角度
        Dim 圧力角度 As Double = R01(21)
        Dim 歯面１回転指数 As Double = R01(22)
        Dim 歯面２回転指数 As Double = R01(23)
        Dim 歯幅 As Double = R01(24)
        Dim R1(300) As Double
        R1 = 設計諸元設計.Instance.諸元設計()
        Dim Menn As Double = R1(11)
        Dim 軸角大手前 As Double = R1(1)
        Dim ねじれｒ As Double = R1(3) '基礎円筒半径
        Dim 小手前 As Double = ねじれｒ
        Dim ねじれｒ手前 As Double = ねじれｒ
        Dim 葉たて As Double = R1(4) 'ねじれ角度
        Dim 歯手前 As Double = 葉たて
        ねじれｒ手前 = ねじれｒ
        Dim 円筒直径 As Double = R1(12) '手前ウォーム基礎円筒直径
        Dim 基本ピッチ As Double = R1(13) '手前ウォームギヤ基本ピッチ
        Dim 二面角 As Double = R1(14) '手前ウォームギヤ２面角
        Dim ウォームギヤ基本ピッチ直径 As Double = R1(15) '手前ウォームギヤ基本ピッチ
        Dim 圧力角ほんらい As Double = R1(16) '手前原型ウォームギヤ圧力角
        Dim 中心距離 As Double = R1(17)
        Dim 中心距離ねじれ As Double = R1(18)
        Dim 始点曲率R As Double = R1(19) '手前始点曲率Ｒ
        Dim 終点曲率R As Double = R1(20) '手前終点曲率Ｒ
        Dim tu As Double = R1(2)
        Dim 基線長YY As Double = R1(31)
        Dim 基線長XX1 As Double = R1(32)
        Dim 基線長XX2 As Double = R1(33)
        Dim AN1 As Double = R1(34) '頂 Ｌ
        Dim aj1 As Double = R1(35) '元 Ｌ
        Dim xa As Double = R1(36)
        Dim ya As Double = R1(37)
        Dim za As Double = R1(38)
        Dim xb As Double = R1(41)
        Dim yb As Double = R1(42)
        Dim zb As Double = R1(43)
        Dim xc As Double = R1(44)
        Dim yc As Double = R1(45)
        Dim zc As Double = R1(46)
        Dim 頂 As Double = R1(39)
        Dim 元 As Double = R1(40)
        Dim d1 As Double = R1(52) '１ 確認用
        Dim d2 As Double = R1(53) ' 2
        Dim d3 As Double = R1(54) ' 3
        Dim d4 As Double = R1(55) ' 4
        Dim s1 As Double = R1(58) ' 1
        Dim s2 As Double = R1(59) ' 2
        Dim s3 As Double = R1(60) ' 3
        Dim s4 As Double = R1(61) ' 4
        Dim t1 As Double = R1(62) ' 1
        Dim t2 As Double = R1(63) ' 2
        Dim t3 As Double = R1(64) ' 3
        Dim t4 As Double = R1(65) ' 4
        Dim ux1 As Double = R1(66) ' 1
        Dim ux2 As Double = R1(67) ' 2
        Dim ux3 As Double = R1(68) ' 3
        Dim ux4 As Double = R1(69) ' 4
        Dim Pyy As Double = R1(73) '２Ｐ
        Dim Pxx1 As Double = R1(71) ' ３Ｐ
        Dim Pxx2 As Double = R1(72) ' ４Ｐ
        Dim Pzz As Double = R1(56) '頭元比
        Dim Pzz0 As Double = R1(57) '頭元比
        Dim Ryy As Double = R1(77) '変換２８
        Dim RxxMin As Double = R1(78) '変換２９
        Dim RxxMAX As Double = R1(79) '変換２９
        Dim d31 As Double = R1(80) ' MZ-MZ1
        Dim RxxMin0 As Double = R1(81) '変換２９
        Dim RxxMAX0 As Double = R1(82) '変換２９
        Dim d32 As Double = R1(83) ' MZ-MZ1
        Dim RxxMin01 As Double = R1(84) '変換２９
        Dim RxxMAX01 As Double = R1(85) '変換２９
        Dim d33 As Double = R1(86) ' MZ-MZ1
        Dim RxxMin001 As Double = R1(87) '変換２９
        Dim RxxMAX001 As Double = R1(88) '変換２９
        Dim d34 As Double = R1(89) ' MZ-MZ1
        Dim RxxMin0001 As Double = R1(90) '変換２９
        Dim RxxMAX0001 As Double = R1(91) '変換２９
        Dim d35 As Double = R1(92) ' MZ-MZ1
        ' The next line turns ねじれｒ手前 into its absolute value, e.g. -2.5 becomes 2.5, so the later
        ' -180 / ねじれｒ手前 term depends only on its magnitude.
        Dim モジュール As Double
        ねじれｒ手前 = Math.Sqrt(ねじれｒ手前 ^ 2)
        モジュール = Math.Sqrt(モジュール ^ 2)
        ' Stays 0 when neither header block runs, so TextBox13 then receives 0.
        Dim FileNo As Double
        ' Modes 1 and 34 write the output file. The dialog opens in the User subfolder chosen by
        ' the DetailSettingsForm radios, and cancelling leaves the method before any file is
        ' opened.
        If Mode = 1 Or Mode = 34 Then
            Dim myFileDialog As New SaveFileDialog()
            Dim filePath As String
            If DetailSettingsForm.Instance.RadioButton17.Checked Then
                filePath = GetExeAppPath() & "\User\" & "歯面１" & "外形データ"
            End If
            If DetailSettingsForm.Instance.RadioButton12.Checked Or DetailSettingsForm.Instance.RadioButton11.Checked Then
                filePath = GetExeAppPath() & "\User\" & "歯面１" & "織面データ"
            End If
            myFileDialog.InitialDirectory = filePath
            myFileDialog.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
            If myFileDialog.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                Return
            End If
            FileName = myFileDialog.FileName
            DetailSettingsForm.Instance.TextBox14.Text = FileName
        End If
        If Mode = 1 Or Mode = 34 Then
            Dim enc As System.Text.Encoding = _
           System.Text.Encoding.GetEncoding("Shift_JIS")
            ' Append is False, so an existing file is truncated and starts with this header.
            Dim writer As New System.IO.StreamWriter(FileName, False, enc)
            FileNo = 1
            ' csvMake has 50 slots and unset ones join as empty fields, so the line is
            ' "1,D=,0,ＷＩウォームギヤ解析ソフト" followed by 46 commas.
            Dim csvMake(49) As String
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 0
            csvMake(3) = "ＷＩウォームギヤ解析ソフト"
            Dim Line As String = String.Join(",", csvMake)
            writer.WriteLine(Line)
            '終了処理
            writer.Close()
        End If

        ' Display settings 2 and 4 also write the same header to the fixed 歯面１.txt under
        ' System\各種データ, overwriting it.
        If 歯面１表示 = 2 Or 歯面１表示 = 4 Then
            Dim enc As System.Text.Encoding = _
           System.Text.Encoding.GetEncoding("Shift_JIS")
            Dim serverFilePath As String
            serverFilePath = GetExeAppPath() & "\System\" & "各種データ\" & "歯面１" & ".txt"
            Dim writer As New System.IO.StreamWriter(serverFilePath, False, enc)
            FileNo = 1
            Dim csvMake(49) As String
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 0
            csvMake(3) = "ＷＩウォームギヤ解析ソフト"
            Dim Line As String = String.Join(",", csvMake)
            writer.WriteLine(Line)
            '終了処理
            writer.Close()
        End If
        DetailSettingsForm.Instance.TextBox13.Text = FileNo

        Dim 歯面１中心軸角度始点 As Double
        Dim 全体回転数 As Double
        Dim 始点直径差 As Double
        Dim 始点直径ΘMZ0 As Double
        Dim 始点直径ΘMZ0_1 As Double
        Dim 歯幅ΘY As Double
        Dim 始点直径ΘA0 As Double
        Dim 始点直径Θ0 As Double
        Dim ΘA As Double
        Dim 全体回転数2 As Double
        ' Single-flank run: only TextBox12 is changed for the 歯面１ calls, and both angles are
        ' restored afterwards.
        If 歯面１表示 = 1 Then '歯面１一枚
            Dim Old始点角度 As Double
            Dim Old終点角度 As Double
            Old始点角度 = 設定表示設定.Instance.TextBox12.Text 'Theta表示
            Old終点角度 = 設定表示設定.Instance.TextBox11.Text
            ' If neither radio is checked, 捩れ方向 keeps the R01(12) value, and the restore step at
            ' the end of this block sets no radio.
            If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                捩れ方向 = 1
            ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                捩れ方向 = -1
            End If
            Dim OLD_X1 As Double
            ' While RadioButton5 is checked, 設計各種 TextBox1 temporarily replaces 設計基本諸元設計
            ' TextBox11; the old text in OLD_X1 is written back after the calls.
            If HomeDetailSettingsForm.RadioButton5.Checked = True Then
                OLD_X1 = 設計基本諸元設計.Instance.TextBox11.Text
                歯面１中心軸角度始点 = 設計各種.Instance.TextBox1.Text
                設計基本諸元設計.Instance.TextBox11.Text = 歯面１中心軸角度始点
            End If
            全体回転数 = Old始点角度 '比較用
            ' With correction, the start angle replaces the user's value: (TextBox14 −
            ' 中心距離)·tan(tu) / cos(二面角) / 中心距離 in radians, then converted to degrees. For example,
            ' TextBox14 52, 中心距離 50, tan(tu) 0.5 and 二面角 0 give 1 / 50 = 0.02 rad, about 1.146°.
            If 始点補正 = 1 Then
                始点直径差 = 設計諸元設計.Instance.TextBox14.Text - 中心距離
                始点直径ΘMZ0_1 = 始点直径差 * Math.Tan(tu)
                始点直径ΘA0 = (始点直径ΘMZ0_1) / Math.Cos(二面角) / 中心距離
                全体回転数 = 180 * 始点直径ΘA0 / PI
            End If
            設定表示設定.Instance.TextBox12.Text = 全体回転数
            If 始点補正 = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If
            ' Mode 3 passes only this check and Mode 34 only the next one, while Mode 1 passes
            ' both.
            If Mode = 1 Or Mode = 3 Then
                歯面１()
            End If

            If Mode = 1 Or Mode = 34 Then
                歯面１()
            End If
            ' Puts the borrowed controls back in the reverse order of the changes above.
            If 始点補正 = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            設定表示設定.Instance.TextBox12.Text = Old始点角度
            設定表示設定.Instance.TextBox11.Text = Old終点角度
            If 捩れ方向 = 1 Then
                設定歯車設定.Instance.RadioButton36.Checked = True
            ElseIf 捩れ方向 = -1 Then
                設定歯車設定.Instance.RadioButton35.Checked = True
            End If
            If HomeDetailSettingsForm.RadioButton5.Checked = True Then
                設計基本諸元設計.Instance.TextBox11.Text = OLD_X1
            End If
        End If

        ' All-flanks run: a first pass adds the correction angle to the user's start angle instead
        ' of replacing it, then a second pass runs with the twist radio flipped.
        If 歯面１表示 = 2 Or 歯面１表示 = 3 Or 歯面１表示 = 4 Then '歯面１全部
            Dim Old始点角度 As Double
            Dim Old終点角度 As Double
            Old始点角度 = 設定表示設定.Instance.TextBox12.Text
            Old終点角度 = 設定表示設定.Instance.TextBox11.Text
            If 設定歯車設定.Instance.RadioButton36.Checked = True Then
                捩れ方向 = 1
            ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                捩れ方向 = -1
            End If
            ' Without the start correction, 始点直径Θ0 stays 0, so TextBox12 is the user's start
            ' angle for the all-flanks run.
            If 始点補正 = 1 Then
                始点直径差 = 設計諸元設計.Instance.TextBox14.Text - 中心距離
                始点直径ΘMZ0_1 = 始点直径差 * Math.Tan(tu)
                始点直径ΘA0 = (始点直径ΘMZ0_1) / Math.Cos(二面角) / 中心距離
                始点直径Θ0 = 180 * 始点直径ΘA0 / PI
            End If
            全体回転数 = 始点直径Θ0 + Old始点角度
            設定表示設定.Instance.TextBox12.Text = 全体回転数
            If 始点補正 = 1 Then
                設定表示設定.Instance.RadioButton22.Checked = True
            End If

            If Mode = 1 Or Mode = 3 Then
                歯面１()
            End If

            If Mode = 1 Or Mode = 34 Then
                歯面１()
            End If
            If 始点補正 = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If

            ' Right-hand pass: TextBox12 = −180/ねじれｒ手前 + 始点直径Θ0 + 全体回転数2 + start angle, where
            ' 全体回転数2 is TextBox9 / cos(二面角) / 中心距離 in degrees. For example, ねじれｒ手前 2, Θ0 1, 全体回転数2
            ' 10 and start 5 give −90 + 1 + 10 + 5 = −74. 歯面１ runs with RadioButton35 checked, and
            ' RadioButton36 is restored afterwards.
            If 捩れ方向 = 1 Then
                頂 = 設計基本諸元設計.TextBox9.Text / Math.Cos(二面角)
                ΘA = 頂 / 中心距離
                全体回転数2 = 180 * ΘA / PI
                ' Without the start correction, 始点直径ΘMZ0 stays 0, so only 歯幅ΘY contributes to
                ' 始点直径Θ0.
                If 始点補正 = 1 Then
                    始点直径差 = 設計諸元設計.Instance.TextBox14.Text - 中心距離
                    始点直径ΘMZ0 = 始点直径差 * Math.Tan(tu)
                End If
                歯幅ΘY = -終点曲率R * (xb + zb) * 2 * Math.Tan(tu)
                始点直径ΘMZ0_1 = 始点直径ΘMZ0 + 歯幅ΘY
                始点直径ΘA0 = (始点直径ΘMZ0_1) / Math.Cos(二面角) / 中心距離
                始点直径Θ0 = 180 * 始点直径ΘA0 / PI
                全体回転数 = -360 * ((PI) / ねじれｒ手前 / 2) / PI + _
                 始点直径Θ0 + _
                  全体回転数2 + _
                   捩れ方向 * Old始点角度
                設定表示設定.Instance.TextBox12.Text = 全体回転数 'Theta表示

                設定歯車設定.Instance.RadioButton35.Checked = True
                If 始点補正 = 1 Then
                    設定表示設定.Instance.RadioButton22.Checked = True
                End If
                If Mode = 1 Or Mode = 3 Then
                    歯面１()
                End If
                If Mode = 1 Or Mode = 34 Then
                    歯面１()
                End If
                If 始点補正 = 1 Then
                    設定表示設定.Instance.RadioButton20.Checked = True
                End If
                設定歯車設定.Instance.RadioButton36.Checked = True
            End If
            ' Left-hand pass: the start and correction terms are multiplied by −1 and the sum is
            ' negated. With the same numbers, −90 − 1 + 10 − 5 = −86 becomes 86. 歯面１ runs with
            ' RadioButton36 checked, and RadioButton35 is restored afterwards.
            If 捩れ方向 = -1 Then
                頂 = 設計基本諸元設計.TextBox9.Text / Math.Cos(二面角)
                ΘA = 頂 / 中心距離
                全体回転数2 = 180 * ΘA / PI
                If 始点補正 = 1 Then
                    始点直径差 = 設計諸元設計.Instance.TextBox14.Text - 中心距離
                    始点直径ΘMZ0 = 始点直径差 * Math.Tan(tu)
                End If
                歯幅ΘY = -終点曲率R * (xb + zb) * 2 * Math.Tan(tu)
                始点直径ΘMZ0_1 = 始点直径ΘMZ0 + 歯幅ΘY
                始点直径ΘA0 = (始点直径ΘMZ0_1) / Math.Cos(二面角) / 中心距離
                始点直径Θ0 = 180 * 始点直径ΘA0 / PI
                全体回転数 = -360 * ((PI) / ねじれｒ手前 / 2) / PI + _
                 捩れ方向 * 始点直径Θ0 + _
                  全体回転数2 + _
                   捩れ方向 * Old始点角度
                全体回転数 = -全体回転数
                設定表示設定.Instance.TextBox12.Text = 全体回転数
                設定歯車設定.Instance.RadioButton36.Checked = True
                If 始点補正 = 1 Then
                    設定表示設定.Instance.RadioButton22.Checked = True
                End If
                If Mode = 1 Or Mode = 3 Then
                    歯面１()
                End If
                If Mode = 1 Or Mode = 34 Then
                    歯面１()
                End If
                If 始点補正 = 1 Then
                    設定表示設定.Instance.RadioButton20.Checked = True
                End If
                設定歯車設定.Instance.RadioButton35.Checked = True
            End If
            設定表示設定.Instance.TextBox12.Text = Old始点角度
            設定表示設定.Instance.TextBox11.Text = Old終点角度
            ' Restores the original twist radio, since the branches above leave the opposite one
            ' checked only during their calls.
            If 捩れ方向 = 1 Then
                設定歯車設定.Instance.RadioButton36.Checked = True
            ElseIf 捩れ方向 = -1 Then
                設定歯車設定.Instance.RadioButton35.Checked = True
            End If

        End If
        ' Returns RadioButton22 to checked when the user had start correction selected, undoing
        ' the switch made at the start.
        If 始点補正 = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        ' Reads back the counter stored in TextBox13, including any change made to that text box
        ' in between; the footer blocks then restart it at 0.
        FileNo = DetailSettingsForm.Instance.TextBox13.Text
        ' Append is True, so the footer goes after whatever the file already holds. The three
        ' lines are "0,D=,0", "1,D=,9,●終了" and "2,D=,0", each padded to 50 fields.
        If Mode = 1 Or Mode = 34 Then
            Dim enc As System.Text.Encoding = _
           System.Text.Encoding.GetEncoding("Shift_JIS")
            Dim writer As New System.IO.StreamWriter(FileName, True, enc)
            FileNo = 0
            Dim csvMake(49) As String
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 0
            Dim Line As String = String.Join(",", csvMake)
            writer.WriteLine(Line)
            FileNo = FileNo + 1
            csvMake = New String(49) {}
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 9
            csvMake(3) = "●終了"
            Line = String.Join(",", csvMake)
            writer.WriteLine(Line)
            FileNo = FileNo + 1
            csvMake = New String(49) {}
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 0
            Line = String.Join(",", csvMake)
            writer.WriteLine(Line)
            writer.Close()
        End If

        ' The same three-line footer is appended to the fixed 歯面１.txt for display settings 2 and
        ' 4, matching the header written earlier.
        If 歯面１表示 = 2 Or 歯面１表示 = 4 Then
            Dim enc As System.Text.Encoding = _
          System.Text.Encoding.GetEncoding("Shift_JIS")
            Dim serverFilePath As String

            serverFilePath = GetExeAppPath() & "\System\" & "各種データ\" & "歯面１" & ".txt"
            Dim writer As New System.IO.StreamWriter(serverFilePath, True, enc)
            FileNo = 0
            Dim csvMake(49) As String
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 0
            Dim Line As String = String.Join(",", csvMake)
            writer.WriteLine(Line)
            FileNo = FileNo + 1
            csvMake = New String(49) {}
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 9
            csvMake(3) = "●終了"
            Line = String.Join(",", csvMake)
            writer.WriteLine(Line)
            FileNo = FileNo + 1
            csvMake = New String(49) {}
            csvMake(0) = FileNo
            csvMake(1) = "D="
            csvMake(2) = 0
            Line = String.Join(",", csvMake)
            writer.WriteLine(Line)
            '終了処理
            writer.Close()
        End If
        ' 全歯面1表示 runs only when the fixed data file was written and CheckBox33 is checked.
        If 歯面１表示 = 2 Or 歯面１表示 = 4 Then
            If HomeDetailSettingsForm.Instance.CheckBox33.Checked = True Then
                全歯面1表示()
            End If
        End If
        ' Modes 1 and 36 finish with 歯面1入力; Mode 36 runs no 歯面１ call above, so this is all it does
        ' after the settings are read.
        If Mode = 1 Or Mode = 36 Then
            歯面1入力()
        End If
    End Sub
End Class
