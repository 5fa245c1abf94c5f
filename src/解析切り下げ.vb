''' <summary>
''' Runs a three-pass parameter sweep over the design held in other forms and draws the results.
''' 切り下げコントロール is the entry point: it shows a wait notice, saves the user's checkboxes, radio
''' buttons and two design text boxes, and forces the settings the passes need. It then calls 切り下げ率
''' twice, once with RadioButton12 and once with RadioButton16 checked, and 切り下げ歯形 once, writing the
''' saved values back between passes. Both sweep methods write one swept value (as an absolute
''' value) into 設計基本諸元設計.TextBox5 and the other into TextBox15, call 基本諸元設計コントロール, and read the
''' recomputed figures back through 設計各種. 切り下げ率 draws lines, circles and labels on 図特性図, while
''' 切り下げ歯形 places labels through AnalysisDrawingFormB around each
''' ToothSurfaceAnalysisForm.ControlToothSurface call; GetExeAppPath stands apart and only reports
''' the entry assembly's folder.
''' </summary>
Public Class 解析切り下げ
    ''' <summary>
    ''' Returns the folder that holds the entry assembly's file by stripping the file name from
    ''' Assembly.Location. When the runtime reports no entry assembly, it returns an empty string
    ''' instead of throwing.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        'アセンブリに格納された情報を取得するために使用する
        Dim asm As System.Reflection.Assembly = _
            System.Reflection.Assembly.GetEntryAssembly()
        'エントリーアセンブリがない時は、空の文字列を返す
        If asm Is Nothing Then
            Return ""
        End If
        ' Path.GetDirectoryName keeps everything before the last directory separator, so the
        ' result has no trailing separator.
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function
    ''' <summary>
    ''' Drives the whole sweep and owns the UI state around it. The order matters: checkbox states
    ''' are captured before they are forced, and the radio buttons, TextBox5 and TextBox15 are
    ''' captured again before each pass. This is needed because each pass overwrites TextBox5 and
    ''' TextBox15 on every sample, and 切り下げ歯形 also changes several settings forms. The caution form
    ''' is shown first and closed last, so an exception from any CDbl or called method leaves it
    ''' open and the forced settings in place.
    ''' </summary>
    Public Sub 切り下げコントロール()

        各種コーション表示.Show()
        各種コーション表示.Label1.Text = "少しお待ちください"
        各種コーション表示.Label2.Text = ""
        各種コーション表示.Button1.Enabled = False
        各種コーション表示.Button1.Visible = False
        各種コーション表示.Refresh()

        Dim PAI As Double = 3.14159265358979
        ' The Dim bound does not limit the array; the variable takes whatever array 解析設定()
        ' returns. Each sweep method reloads this and the other settings arrays itself, so values
        ' read here reflect the state before any checkbox or radio button is touched.
        Dim 解析設定(60) As Double
        解析設定 = ホーム.Instance.解析設定()

        Dim I数 As Double
        Dim I表示 As Double
        Dim K表示 As Double
        Dim U表示 As Double

        I数 = 解析設定(5)
        I表示 = 解析設定(30)
        K表示 = 解析設定(33)
        U表示 = 解析設定(39)

        Dim I表示回数 As Double
        I表示回数 = 解析設定(36)

        Dim 送り As Double
        Dim 送り基準 As Double
        Dim 送り基準２ As Double

        送り = 解析設定(40)
        送り基準 = 解析設定(41)

        送り基準２ = 解析設定(2)

        Dim M数 As Double
        Dim M表示 As Double
        Dim M歯先円直径 As Double
        Dim L基準ラック歯たけ先たけＢ As Double
        Dim K材料 As Double
        Dim L数 As Double

        M数 = 解析設定(10)
        M表示 = 解析設定(15)

        M歯先円直径 = 解析設定(11)
        L基準ラック歯たけ先たけＢ = 解析設定(12)

        K材料 = 解析設定(37)
        L数 = 解析設定(25)

        Dim 歯数拡大率倍設定 As Double
        Dim 歯数拡大幅設定 As Double
        Dim B組数 As Double
        Dim 転位幅設定 As Double

        歯数拡大率倍設定 = CDbl(DetailSettingsFormII.Instance.TextBox3.Text)
        歯数拡大幅設定 = CDbl(DetailSettingsFormII.Instance.TextBox2.Text)
        ' CDbl throws InvalidCastException when a DetailSettingsFormII text box is empty or not
        ' numeric. That happens here, before any setting is saved or forced.
        B組数 = CDbl(DetailSettingsFormII.Instance.TextBox4.Text)
        転位幅設定 = CDbl(DetailSettingsFormII.Instance.TextBox5.Text)

        Dim 歯車設定(60) As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()

        Dim K線状態 As Double
        K線状態 = 歯車設定(1)

        Dim B回数 As Double
        Dim C回数 As Double
        Dim D回数 As Double
        Dim B拡大確認 As Double
        Dim C拡大確認 As Double
        Dim D拡大確認 As Double
        Dim B拡大確率 As Double
        Dim C拡大確率 As Double

        B回数 = 歯車設定(11)
        C回数 = 歯車設定(12)
        D回数 = 歯車設定(13)
        B拡大確認 = 歯車設定(14)

        C拡大確認 = 歯車設定(21)
        D拡大確認 = 歯車設定(22)
        B拡大確率 = 歯車設定(23)
        C拡大確率 = 歯車設定(24)

        Dim T表示(60) As Double
        T表示 = 設定表示設定.Instance.表示設定()

        ' The T表示 slots are Doubles; assigning them to Integer locals such as 図数 rounds to the
        ' nearest whole number, with halves going to the even neighbour.
        Dim G図形状態 As Integer
        G図形状態 = T表示(48)
        Dim 図数 As Integer
        Dim 色数 As Integer
        Dim 文字数 As Integer
        Dim 青色 As Double
        Dim 実線数 As Integer

        図数 = T表示(1)
        色数 = T表示(2)
        文字数 = T表示(3)
        青色 = T表示(4)
        実線数 = T表示(5)

        Dim L色数 As Double
        Dim K色数 As Double
        Dim J色数 As Double
        Dim I色数 As Double
        Dim H色数 As Double
        Dim F色数 As Integer
        L色数 = T表示(6)
        K色数 = T表示(7)
        J色数 = T表示(8)
        I色数 = T表示(9)
        H色数 = T表示(10)
        F色数 = T表示(11)

        Dim G基礎円歯厚表示 As Double
        G基礎円歯厚表示 = T表示(12)

        Dim A表示 As Double
        A表示 = T表示(13)
        Dim A数 As Double
        A数 = T表示(49)

        Dim A表示番号 As Integer
        A表示番号 = T表示(14)
        Dim A表示倍率 As Integer
        A表示倍率 = T表示(15)

        Dim F色数総数 As Double
        Dim E色数 As Double
        Dim D色数 As Double
        Dim C色数 As Double
        Dim B色数 As Double
        Dim A色数 As Double

        F色数総数 = T表示(16)
        E色数 = T表示(17)
        D色数 = T表示(18)
        C色数 = T表示(19)
        B色数 = T表示(20)
        A色数 = T表示(21)

        Dim D赤, C緑, B青 As Double
        D赤 = T表示(22)
        C緑 = T表示(23)
        B青 = T表示(24)

        Dim F文字, K文字, G文字, E文字, H文字, C文字, A文字, D文字 As Double
        F文字 = T表示(25)
        K文字 = T表示(26)

        G文字 = T表示(27)
        E文字 = T表示(28)
        H文字 = T表示(29)

        C文字 = T表示(30)
        A文字 = T表示(31)
        D文字 = T表示(32)

        Dim E円, B円, F円 As Double
        E円 = T表示(33)
        B円 = T表示(34)
        F円 = T表示(35)

        Dim 表示項目36, 表示項目37, 表示項目38, 表示項目39, 表示項目40 As Double
        Dim 表示項目41, 表示項目42, 表示項目43, 表示項目44 As Double
        表示項目36 = T表示(36)
        表示項目37 = T表示(37)
        表示項目38 = T表示(38)
        表示項目39 = T表示(39)
        表示項目40 = T表示(40)
        表示項目41 = T表示(41)
        表示項目42 = T表示(42)
        表示項目43 = T表示(43)
        表示項目44 = T表示(44)

        Dim 図内歯面色数, L文字, J文字 As Double
        図内歯面色数 = T表示(45)
        L文字 = T表示(46)
        J文字 = T表示(47)

        Dim 表示A, 表示A数, 表示倍率, 緑数, 青数, 文字F数, 文字K数 As Double
        ' F色数 first receives slot 11 and is then replaced by 色数, slot 2 of the display settings.
        F色数 = 色数
        表示A = A表示
        表示A数 = A数
        表示倍率 = A表示倍率
        緑数 = C緑
        青数 = B青
        文字F数 = F文字
        文字K数 = K文字

        Dim 計算諸元(300) As Double
        計算諸元 = 設計諸元設計.Instance.諸元設計()

        Dim M底隙間, N送り基準ピッチ円直径, T2, U2 As Double
        Dim M送り基準ピッチ円直径, M材料計算, A材料計算 As Double
        M底隙間 = 計算諸元(11)
        N送り基準ピッチ円直径 = 計算諸元(1)
        T2 = 計算諸元(3)
        U2 = 計算諸元(4)

        M送り基準ピッチ円直径 = 計算諸元(12)
        M材料計算 = 計算諸元(13)
        A材料計算 = 計算諸元(14)

        Dim X歯数 As Double
        X歯数 = 計算諸元(15)

        Dim B歯数 As Double
        Dim C歯数 As Double
        Dim D歯数 As Double

        B歯数 = 計算諸元(16)
        C歯数 = 計算諸元(17)
        D歯数 = 計算諸元(18)

        Dim A基礎円歯厚 As Double
        A基礎円歯厚 = 計算諸元(19)

        Dim B基礎円歯厚 As Double
        B基礎円歯厚 = 計算諸元(20)

        Dim X送り基準ピッチ円直径 As Double
        X送り基準ピッチ円直径 = 計算諸元(2)

        Dim K節点 As Double
        Dim J節点 As Double
        Dim I節点 As Double
        Dim H節点 As Double
        K節点 = 計算諸元(31)
        J節点 = 計算諸元(32)
        I節点 = 計算諸元(33)
        H節点 = 計算諸元(34)

        Dim E歯先円直径, J表面粗さ, Q正面圧力角, G正面圧力角 As Double
        E歯先円直径 = 計算諸元(35)
        J表面粗さ = 計算諸元(36)

        Q正面圧力角 = 計算諸元(37)
        G正面圧力角 = 計算諸元(38)

        Dim J表面粗さ根元, J表面粗さ歯先, Q丸み係数, P丸み係数, J丸み係数, I丸み係数 As Double
        J表面粗さ根元 = 計算諸元(41)
        J表面粗さ歯先 = 計算諸元(42)
        Q丸み係数 = 計算諸元(43)
        P丸み係数 = 計算諸元(44)
        J丸み係数 = 計算諸元(45)
        I丸み係数 = 計算諸元(46)

        Dim K基準ラック歯たけ, J基準ラック歯たけ先たけ As Double
        K基準ラック歯たけ = 計算諸元(39)
        J基準ラック歯たけ先たけ = 計算諸元(40)

        Dim C送り幅 As Double
        Dim E送り幅 As Double
        Dim D送り幅 As Double
        Dim F送り幅 As Double
        C送り幅 = 計算諸元(52)
        E送り幅 = 計算諸元(53)
        D送り幅 = 計算諸元(54)
        F送り幅 = 計算諸元(55)

        Dim KKc, KKd, KKe, KKf, KKg, KKh, KKi, KKj, KKk As Double
        KKc = 計算諸元(58)
        KKd = 計算諸元(59)
        KKe = 計算諸元(60)
        KKf = 計算諸元(61)
        KKg = 計算諸元(62)
        KKh = 計算諸元(63)
        KKi = 計算諸元(64)
        KKj = 計算諸元(65)
        KKk = 計算諸元(66)

        Dim B半径, C半径, D半径 As Double
        B半径 = 計算諸元(67)
        C半径 = 計算諸元(68)
        D半径 = 計算諸元(69)

        Dim D根元計算 As Double
        D根元計算 = 計算諸元(73)

        Dim MM数, M根元D半径 As Double
        MM数 = 計算諸元(71)
        M根元D半径 = 計算諸元(72)

        Dim M基準ラック歯たけ, N基準ラック歯たけ先たけ As Double
        M基準ラック歯たけ = 計算諸元(56)
        N基準ラック歯たけ先たけ = 計算諸元(57)

        ' Each checkbox is stored as -1 for checked and 0 for unchecked, the numeric values of
        ' True and False in VB. Boxes 1, 2 and 5 are then forced on and 3 and 4 forced off for all
        ' three passes, and the stored codes put them back at the end.
        Dim CB1状態, CB2状態, CB3状態, CB4状態, CB5状態 As Integer

        If 設計基本諸元設計.Instance.CheckBox1.Checked = False Then
            CB1状態 = 0
        End If
        If 設計基本諸元設計.Instance.CheckBox1.Checked = True Then
            CB1状態 = -1
        End If
        If 設計基本諸元設計.Instance.CheckBox2.Checked = False Then
            CB2状態 = 0
        End If
        If 設計基本諸元設計.Instance.CheckBox2.Checked = True Then
            CB2状態 = -1
        End If
        If 設計基本諸元設計.Instance.CheckBox3.Checked = False Then
            CB3状態 = 0
        End If
        If 設計基本諸元設計.Instance.CheckBox3.Checked = True Then
            CB3状態 = -1
        End If
        If 設計基本諸元設計.Instance.CheckBox4.Checked = False Then
            CB4状態 = 0
        End If
        If 設計基本諸元設計.Instance.CheckBox4.Checked = True Then
            CB4状態 = -1
        End If
        If 設計基本諸元設計.Instance.CheckBox5.Checked = False Then
            CB5状態 = 0
        End If
        If 設計基本諸元設計.Instance.CheckBox5.Checked = True Then
            CB5状態 = -1
        End If

        設計基本諸元設計.Instance.CheckBox1.Checked = True
        設計基本諸元設計.Instance.CheckBox2.Checked = True
        設計基本諸元設計.Instance.CheckBox3.Checked = False
        設計基本諸元設計.Instance.CheckBox4.Checked = False
        設計基本諸元設計.Instance.CheckBox5.Checked = True

        図特性図.Instance.座標コントロール()
        図特性図.Instance.Refresh()
        図特性図.TextBox4.Text = 1

        ' 歯車設定状態 and 表示設定状態 use the same -1/0 coding as the checkbox states, so the If tests after
        ' each pass can restore the radio buttons.
        Dim 歯車設定状態 As Double
        Dim 表示設定状態 As Double
        Dim G進み As Double

        ' The saved state is captured before the first pass forces RadioButton56 and RadioButton12
        ' on.
        If 設定歯車設定.Instance.RadioButton56.Checked = True Then
            歯車設定状態 = -1
        Else
            歯車設定状態 = 0
        End If
        If 設定表示設定.Instance.RadioButton12.Checked = True Then
            表示設定状態 = -1
        Else
            表示設定状態 = 0
        End If

        ' TextBox5 and TextBox15 are read as Doubles so they can be written back after the pass.
        ' For example, "20" and "0.3" return as 20 and 0.3. Non-numeric text throws here.
        M送り基準ピッチ円直径 = CDbl(設計基本諸元設計.Instance.TextBox5.Text)
        G進み = CDbl(設計基本諸元設計.Instance.TextBox15.Text)

        設定歯車設定.Instance.RadioButton56.Checked = True
        設定表示設定.Instance.RadioButton12.Checked = True

        ' First pass: 切り下げ率 runs with RadioButton56 and RadioButton12 checked and draws onto 図特性図,
        ' and the Refresh that follows repaints it.
        Dim 切り下げ結果Ａ(25) As Double
        切り下げ率()
        図特性図.Instance.Refresh()

        ' Clearing RadioButton12 does not check another button, so when 表示設定状態 was 0 no button is
        ' forced on here; the next pass checks RadioButton16 itself.
        If 歯車設定状態 = -1 Then
            設定歯車設定.Instance.RadioButton56.Checked = True
        Else
            設定歯車設定.Instance.RadioButton56.Checked = False
        End If
        If 表示設定状態 = -1 Then
            設定表示設定.Instance.RadioButton12.Checked = True
        Else
            設定表示設定.Instance.RadioButton12.Checked = False
        End If

        設計基本諸元設計.Instance.TextBox5.Text = M送り基準ピッチ円直径
        設計基本諸元設計.Instance.TextBox15.Text = G進み

        ' The states are read again after the restore so that the second pass saves exactly what
        ' the first restore left behind.
        If 設定歯車設定.Instance.RadioButton56.Checked = True Then
            歯車設定状態 = -1
        Else
            歯車設定状態 = 0
        End If
        If 設定表示設定.Instance.RadioButton12.Checked = True Then
            表示設定状態 = -1
        Else
            表示設定状態 = 0
        End If

        ' 切り下げ率 wrote TextBox15 on every sample and put back only TextBox5, so both boxes are
        ' captured again here.
        M送り基準ピッチ円直径 = CDbl(設計基本諸元設計.Instance.TextBox5.Text)
        G進み = CDbl(設計基本諸元設計.Instance.TextBox15.Text)

        設定歯車設定.Instance.RadioButton56.Checked = True
        設定表示設定.Instance.RadioButton16.Checked = True

        ' Second pass: the same sweep runs with RadioButton16 checked in place of RadioButton12.
        ' RadioButton56 is again forced on.
        Dim 切り下げ結果Ｂ(25) As Double
        切り下げ率()
        図特性図.Instance.Refresh()

        ' This restore turns the forced buttons off by checking RadioButton55 or RadioButton16
        ' rather than clearing RadioButton56 or RadioButton12.
        If 歯車設定状態 = -1 Then
            設定歯車設定.Instance.RadioButton56.Checked = True
        Else
            設定歯車設定.Instance.RadioButton55.Checked = True
        End If
        If 表示設定状態 = -1 Then
            設定表示設定.Instance.RadioButton12.Checked = True
        Else
            設定表示設定.Instance.RadioButton16.Checked = True
        End If

        設計基本諸元設計.Instance.TextBox5.Text = M送り基準ピッチ円直径
        設計基本諸元設計.Instance.TextBox15.Text = G進み

        ' Only RadioButton12 is saved for the third pass, since 切り下げ歯形 is run with just that
        ' button forced.
        If 設定表示設定.Instance.RadioButton12.Checked = True Then
            表示設定状態 = -1
        Else
            表示設定状態 = 0
        End If

        M送り基準ピッチ円直径 = CDbl(設計基本諸元設計.Instance.TextBox5.Text)
        G進み = CDbl(設計基本諸元設計.Instance.TextBox15.Text)

        設定表示設定.Instance.RadioButton12.Checked = True

        ' Third pass: 切り下げ歯形 draws through AnalysisDrawingFormB, and 図解析図 is refreshed instead of
        ' 図特性図.
        Dim 切り下げ結果Ｃ(25) As Double
        切り下げ歯形()
        図解析図.Instance.Refresh()

        ' TextBox5 and TextBox15 are rewritten from the Double copies taken before this pass. This
        ' supersedes the whole-number TextBox15 value that 切り下げ歯形 restores from its own Integer
        ' copy.
        If 表示設定状態 = -1 Then
            設定表示設定.Instance.RadioButton12.Checked = True
        Else
            設定表示設定.Instance.RadioButton12.Checked = False
        End If

        設計基本諸元設計.Instance.TextBox5.Text = M送り基準ピッチ円直径
        設計基本諸元設計.Instance.TextBox15.Text = G進み

        ' Each box goes back to the -1/0 code saved at the start. A code of 0 unchecks the box and
        ' -1 checks it, undoing the forced pattern.
        If CB1状態 = 0 Then
            設計基本諸元設計.Instance.CheckBox1.Checked = False
        End If
        If CB1状態 = -1 Then
            設計基本諸元設計.Instance.CheckBox1.Checked = True
        End If
        If CB2状態 = 0 Then
            設計基本諸元設計.Instance.CheckBox2.Checked = False
        End If
        If CB2状態 = -1 Then
            設計基本諸元設計.Instance.CheckBox2.Checked = True
        End If
        If CB3状態 = 0 Then
            設計基本諸元設計.Instance.CheckBox3.Checked = False
        End If
        If CB3状態 = -1 Then
            設計基本諸元設計.Instance.CheckBox3.Checked = True
        End If
        If CB4状態 = 0 Then
            設計基本諸元設計.Instance.CheckBox4.Checked = False
        End If
        If CB4状態 = -1 Then
            設計基本諸元設計.Instance.CheckBox4.Checked = True
        End If
        If CB5状態 = 0 Then
            設計基本諸元設計.Instance.CheckBox5.Checked = False
        End If
        If CB5状態 = -1 Then
            設計基本諸元設計.Instance.CheckBox5.Checked = True
        End If

        ' The axis captions of 図特性図 are set only after all passes. 図特性図 is then brought forward
        ' and the wait notice is closed.
        Dim 表示文字 As String
        表示文字 = "歯数"
        図特性図.Instance.Label22.Text = 表示文字
        表示文字 = "転位係数"
        図特性図.Instance.Label3.Text = 表示文字

        図特性図.Instance.BringToFront()
        各種コーション表示.Close()

    End Sub
    ''' <summary>
    ''' Sweeps two values over a grid and draws the results on 図特性図. For each pair it writes the
    ''' values into 設計基本諸元設計, recomputes with 基本諸元設計コントロール, and reads slot 8 of
    ''' GetToothSurfaceSpecs. The outer loop runs over KAt and the inner loop over KAn. Which of
    ''' them is K歯数 and which is K転位 depends on 図数 (T表示 slot 1). After the sweep, TextBox5 gets back
    ''' the starting value F4 and the design is recomputed once more. TextBox15 is left at the last
    ''' swept value, which is why the caller restores it.
    ''' </summary>
    Public Sub 切り下げ率()

        Dim KA数量 As Double
        Dim G貫 As Double
        Dim A長 As Double
        Dim H貫1 As Double
        Dim H貫2 As Double
        Dim K転位 As Double
        Dim I貫 As Double
        Dim I貫増分 As Double
        Dim I長 As Double
        Dim J長 As Double
        Dim K歯数 As Double
        ' E正面実線, Q正面２ and O正面３ hold the previous sample's point so each line segment can join it
        ' to the current one. They start at 0.
        Dim E正面実線 As Double
        Dim Q正面２ As Double
        Dim O正面３ As Double
        ' Ae is never reset inside the loops, so it keeps rising by 0.5 at every tick step for the
        ' whole call. Only the first five steps produce labels, as the range test at the tick code
        ' shows.
        Dim Ae As Double
        ' Ka内積 and KA数量 are set only on the near-zero K転位 sample. They are printed after each
        ' inner loop and keep their earlier values when an outer step never hits that sample.
        Dim Ka内積 As Double
        ' F4 keeps the starting value of M送り基準ピッチ円直径 because the loop overwrites that variable
        ' with every sample. F4 also anchors the sweep window (F4 - 2 to F4 + 2) and the vertical
        ' offset KR内積.
        Dim F4 As Double
        Dim N1 As Double
        Dim N2 As Double

        Dim AA数 As Double
        Dim B長 As Double
        Dim K長 As Double
        Dim D印 As Double
        Dim KR内積 As Double
        Dim KT内積 As Double
        Dim X円半径 As Double
        Dim K図面色 As Double
        Dim K送り基準ピッチ円直径 As Double
        Dim KG基礎円歯厚 As Double
        Dim Eフラグ As Double
        Dim G歯底円半径 As Double
        Dim I歯底円半径 As Double
        Dim B結合差 As Double
        Dim F結合差 As Double
        Dim D円半径 As Double
        Dim M円半径 As Double
        Dim KAt As Double
        Dim KAn As Double

        Dim PAI As Double = 3.14159265358979

        Dim 解析設定(60) As Double
        解析設定 = ホーム.Instance.解析設定()

        Dim I数 As Double
        Dim I表示 As Double
        Dim K表示 As Double
        Dim U表示 As Double

        I数 = 解析設定(5)
        I表示 = 解析設定(30)
        K表示 = 解析設定(33)
        U表示 = 解析設定(39)

        Dim I表示回数 As Double
        I表示回数 = 解析設定(36)

        Dim 送り As Double
        Dim 送り基準 As Double
        Dim 送り基準２ As Double

        送り = 解析設定(40)
        送り基準 = 解析設定(41)

        送り基準２ = 解析設定(2)

        Dim M数 As Double
        Dim M表示 As Double
        Dim M歯先円直径 As Double
        Dim L基準ラック歯たけ先たけＢ As Double
        Dim K材料 As Double
        Dim L数 As Double

        M数 = 解析設定(10)
        M表示 = 解析設定(15)

        M歯先円直径 = 解析設定(11)
        L基準ラック歯たけ先たけＢ = 解析設定(12)

        K材料 = 解析設定(37)
        L数 = 解析設定(25)

        Dim 歯数拡大率倍設定 As Double
        Dim 歯数拡大幅設定 As Double
        Dim B組数 As Double
        Dim 転位幅設定 As Double

        歯数拡大率倍設定 = CDbl(DetailSettingsFormII.Instance.TextBox3.Text)
        歯数拡大幅設定 = CDbl(DetailSettingsFormII.Instance.TextBox2.Text)
        B組数 = CDbl(DetailSettingsFormII.Instance.TextBox4.Text)
        転位幅設定 = CDbl(DetailSettingsFormII.Instance.TextBox5.Text)

        Dim 歯車設定(60) As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()

        Dim K線状態 As Double
        K線状態 = 歯車設定(1)

        Dim B回数 As Double
        Dim C回数 As Double
        Dim D回数 As Double
        Dim B拡大確認 As Double
        Dim C拡大確認 As Double
        Dim D拡大確認 As Double
        Dim B拡大確率 As Double
        Dim C拡大確率 As Double

        B回数 = 歯車設定(11)
        C回数 = 歯車設定(12)
        D回数 = 歯車設定(13)
        B拡大確認 = 歯車設定(14)

        C拡大確認 = 歯車設定(21)
        D拡大確認 = 歯車設定(22)
        B拡大確率 = 歯車設定(23)
        C拡大確率 = 歯車設定(24)

        Dim T表示(60) As Double
        T表示 = 設定表示設定.Instance.表示設定()

        Dim G図形状態 As Integer
        G図形状態 = T表示(48)
        Dim 図数 As Integer
        Dim 色数 As Integer
        Dim 文字数 As Integer
        Dim 青色 As Double
        Dim 実線数 As Integer

        図数 = T表示(1)
        色数 = T表示(2)
        文字数 = T表示(3)
        青色 = T表示(4)
        実線数 = T表示(5)

        Dim L色数 As Double
        Dim K色数 As Double
        Dim J色数 As Double
        Dim I色数 As Double
        Dim H色数 As Double
        Dim F色数 As Integer
        L色数 = T表示(6)
        K色数 = T表示(7)
        J色数 = T表示(8)
        I色数 = T表示(9)
        H色数 = T表示(10)
        F色数 = T表示(11)

        Dim G基礎円歯厚表示 As Double
        G基礎円歯厚表示 = T表示(12)

        Dim A表示 As Double
        A表示 = T表示(13)
        Dim A数 As Double
        A数 = T表示(49)

        Dim A表示番号 As Integer
        A表示番号 = T表示(14)
        Dim A表示倍率 As Integer
        A表示倍率 = T表示(15)

        Dim F色数総数 As Double
        Dim E色数 As Double
        Dim D色数 As Double
        Dim C色数 As Double
        Dim B色数 As Double
        Dim A色数 As Double

        F色数総数 = T表示(16)
        E色数 = T表示(17)
        D色数 = T表示(18)
        C色数 = T表示(19)
        B色数 = T表示(20)
        A色数 = T表示(21)

        Dim D赤, C緑, B青 As Double
        D赤 = T表示(22)
        C緑 = T表示(23)
        B青 = T表示(24)

        Dim F文字, K文字, G文字, E文字, H文字, C文字, A文字, D文字 As Double
        F文字 = T表示(25)
        K文字 = T表示(26)

        G文字 = T表示(27)
        E文字 = T表示(28)
        H文字 = T表示(29)

        C文字 = T表示(30)
        A文字 = T表示(31)
        D文字 = T表示(32)

        Dim E円, B円, F円 As Double
        E円 = T表示(33)
        B円 = T表示(34)
        F円 = T表示(35)

        Dim 表示項目36, 表示項目37, 表示項目38, 表示項目39, 表示項目40 As Double
        Dim 表示項目41, 表示項目42, 表示項目43, 表示項目44 As Double
        表示項目36 = T表示(36)
        表示項目37 = T表示(37)
        表示項目38 = T表示(38)
        表示項目39 = T表示(39)
        表示項目40 = T表示(40)
        表示項目41 = T表示(41)
        表示項目42 = T表示(42)
        表示項目43 = T表示(43)
        表示項目44 = T表示(44)

        Dim 図内歯面色数, L文字, J文字 As Double
        図内歯面色数 = T表示(45)
        L文字 = T表示(46)
        J文字 = T表示(47)

        Dim 表示A, 表示A数, 表示倍率, 緑数, 青数, 文字F数, 文字K数 As Double
        ' F色数 ends up holding slot 2 rather than slot 11, and the value 2 switches the outer sweep
        ' to the narrow window chosen below.
        F色数 = 色数
        表示A = A表示
        表示A数 = A数
        表示倍率 = A表示倍率
        緑数 = C緑
        青数 = B青
        文字F数 = F文字
        文字K数 = K文字

        Dim 計算諸元(300) As Double
        計算諸元 = 設計諸元設計.Instance.諸元設計()

        Dim M底隙間, N送り基準ピッチ円直径, T2, うず角の２分の１, U2, U2値 As Double
        Dim M送り基準ピッチ円直径, M材料計算, A材料計算 As Double
        M底隙間 = 計算諸元(11)
        N送り基準ピッチ円直径 = 計算諸元(1)
        T2 = 計算諸元(3)
        うず角の２分の１ = T2
        U2 = 計算諸元(4)
        U2値 = U2
        M送り基準ピッチ円直径 = 計算諸元(12)
        M材料計算 = 計算諸元(13)
        A材料計算 = 計算諸元(14)

        Dim X歯数 As Double
        X歯数 = 計算諸元(15)

        Dim B歯数 As Double
        Dim C歯数 As Double
        Dim D歯数 As Double

        B歯数 = 計算諸元(16)
        C歯数 = 計算諸元(17)
        D歯数 = 計算諸元(18)

        Dim A基礎円歯厚 As Double
        A基礎円歯厚 = 計算諸元(19)

        Dim B基礎円歯厚 As Double
        B基礎円歯厚 = 計算諸元(20)

        Dim X送り基準ピッチ円直径 As Double
        X送り基準ピッチ円直径 = 計算諸元(2)

        Dim K節点 As Double
        Dim J節点 As Double
        Dim I節点 As Double
        Dim H節点 As Double
        K節点 = 計算諸元(31)
        J節点 = 計算諸元(32)
        I節点 = 計算諸元(33)
        H節点 = 計算諸元(34)

        Dim E歯先円直径, J表面粗さ, Q正面圧力角, G正面圧力角 As Double
        E歯先円直径 = 計算諸元(35)
        J表面粗さ = 計算諸元(36)

        Q正面圧力角 = 計算諸元(37)
        G正面圧力角 = 計算諸元(38)

        Dim J表面粗さ根元, J表面粗さ歯先, Q丸み係数, P丸み係数, J丸み係数, I丸み係数 As Double
        J表面粗さ根元 = 計算諸元(41)
        J表面粗さ歯先 = 計算諸元(42)
        Q丸み係数 = 計算諸元(43)
        P丸み係数 = 計算諸元(44)
        J丸み係数 = 計算諸元(45)
        I丸み係数 = 計算諸元(46)

        Dim K基準ラック歯たけ, J基準ラック歯たけ先たけ As Double
        K基準ラック歯たけ = 計算諸元(39)
        J基準ラック歯たけ先たけ = 計算諸元(40)

        Dim C送り幅 As Double
        Dim E送り幅 As Double
        Dim D送り幅 As Double
        Dim F送り幅 As Double

        C送り幅 = 計算諸元(52)
        E送り幅 = 計算諸元(53)
        D送り幅 = 計算諸元(54)
        F送り幅 = 計算諸元(55)

        Dim KKc, KKd, KKe, KKf, KKg, KKh, KKi, KKj, KKk As Double
        KKc = 計算諸元(58)
        KKd = 計算諸元(59)
        KKe = 計算諸元(60)
        KKf = 計算諸元(61)
        KKg = 計算諸元(62)
        KKh = 計算諸元(63)
        KKi = 計算諸元(64)
        KKj = 計算諸元(65)
        KKk = 計算諸元(66)

        Dim B半径, C半径, D半径 As Double
        B半径 = 計算諸元(67)
        C半径 = 計算諸元(68)
        D半径 = 計算諸元(69)

        Dim D根元計算 As Double
        D根元計算 = 計算諸元(73)

        Dim MM数, M根元D半径 As Double
        MM数 = 計算諸元(71)
        M根元D半径 = 計算諸元(72)

        Dim M基準ラック歯たけ, N基準ラック歯たけ先たけ As Double
        M基準ラック歯たけ = 計算諸元(56)
        N基準ラック歯たけ先たけ = 計算諸元(57)

        Dim BB数, BBB数, CC数, DD数, EE数, EEE数, FF数, FFF数 As Double
        Dim GG数, HH数, GHG数, GHH数, II数, JJ数, GIG数, GIH数, KK数 As Double
        BB数 = 計算諸元(77)
        BBB数 = 計算諸元(78)
        CC数 = 計算諸元(79)
        DD数 = 計算諸元(80)
        EE数 = 計算諸元(81)
        FF数 = 計算諸元(82)
        FFF数 = 計算諸元(83)
        GG数 = 計算諸元(84)
        HH数 = 計算諸元(85)
        GHG数 = 計算諸元(86)
        GHH数 = 計算諸元(87)
        II数 = 計算諸元(88)
        JJ数 = 計算諸元(89)
        GIG数 = 計算諸元(90)
        GIH数 = 計算諸元(91)
        KK数 = 計算諸元(92)

        HH数 = 計算諸元(101)

        BBB数 = 計算諸元(102)
        CC数 = 計算諸元(103)
        DD数 = 計算諸元(104)
        EEE数 = 計算諸元(105)

        Dim FK数, FL数 As Double
        FK数 = 計算諸元(106)
        FL数 = 計算諸元(107)

        Dim T4, U4, V4, F4値, N根元D半径 As Double
        T4 = 計算諸元(108)
        U4 = 計算諸元(109)
        V4 = 計算諸元(110)
        I節点 = 計算諸元(111)
        H節点 = 計算諸元(112)
        F4値 = 計算諸元(113)
        N根元D半径 = 計算諸元(115)

        Dim JJ基礎円半径, N根元歯先円半径, N根元丸み半径, BH数 As Double
        JJ基礎円半径 = 計算諸元(116)

        N根元歯先円半径 = 計算諸元(117)
        N根元丸み半径 = 計算諸元(118)
        BH数 = 計算諸元(119)

        Dim JJK数, JJL数, JJI数, JJJ数, CJJ数, DJJ数 As Double
        Dim C表面粗さ, P表面粗さ, V表面粗さ As Double
        JJK数 = 計算諸元(120)
        JJL数 = 計算諸元(121)
        JJI数 = 計算諸元(122)
        JJJ数 = 計算諸元(123)
        CJJ数 = 計算諸元(124)
        DJJ数 = 計算諸元(125)
        C表面粗さ = 計算諸元(126)
        P表面粗さ = 計算諸元(127)
        V表面粗さ = 計算諸元(128)

        Dim GZV数, GZW数, GZX数, GZZ数, HCY数, HCZ数, HDX数, HEY数 As Double
        Dim GUU数, GUV数, GUW数, GUX数, BL数 As Double
        Dim M表面粗さ, I表面粗さ, DD表面粗さ, L表面粗さ, O表面粗さ, GO表面粗さ, GP表面粗さ As Double
        GZV数 = 計算諸元(129)
        GZW数 = 計算諸元(130)
        GZX数 = 計算諸元(131)
        M表面粗さ = 計算諸元(132)
        GZZ数 = 計算諸元(123)
        I表面粗さ = 計算諸元(134)
        HCY数 = 計算諸元(135)
        HCZ数 = 計算諸元(136)
        DD表面粗さ = 計算諸元(137)
        HDX数 = 計算諸元(138)
        L表面粗さ = 計算諸元(139)
        HEY数 = 計算諸元(140)
        GUU数 = 計算諸元(141)
        GUV数 = 計算諸元(142)
        GUX数 = 計算諸元(143)
        BL数 = 計算諸元(144)
        GZZ数 = 計算諸元(145)
        I表面粗さ = 計算諸元(146)
        HCY数 = 計算諸元(147)
        O表面粗さ = 計算諸元(148)
        GUW数 = 計算諸元(149)
        BL数 = 計算諸元(150)
        GZX数 = 計算諸元(151)
        M表面粗さ = 計算諸元(152)
        HEY数 = 計算諸元(153)
        GO表面粗さ = 計算諸元(154)
        GP表面粗さ = 計算諸元(155)
        GP表面粗さ = 計算諸元(156)
        HEY数 = 計算諸元(157)
        HCY数 = 計算諸元(158)
        HCY数 = 計算諸元(159)
        O表面粗さ = 計算諸元(160)
        HEY数 = 計算諸元(161)
        GO表面粗さ = 計算諸元(162)

        Dim ES数, FKK数, GH数, ET数, FJ数, FT数, NN数, LX数, LY数, O数 As Double
        ES数 = 計算諸元(204)
        FKK数 = 計算諸元(205)
        GH数 = 計算諸元(206)
        JJ数 = 計算諸元(207)
        FF数 = 計算諸元(208)
        FFF数 = 計算諸元(209)
        GG数 = 計算諸元(210)
        ET数 = 計算諸元(211)
        FJ数 = 計算諸元(212)
        FT数 = 計算諸元(213)
        NN数 = 計算諸元(214)
        LX数 = 計算諸元(215)
        LY数 = 計算諸元(216)
        E歯先円直径 = 計算諸元(217)
        J表面粗さ = 計算諸元(218)
        O数 = 計算諸元(219)

        Dim GV数, BT数, GU数, BS数, HJ数, HK数, B数, AV数, BX数, AQ数, BC数, BE数, P数, PP数 As Double
        Dim YD数, GF数, GI数, GGG数, YH数, GJ数, YK数, GM数, GHA数, YJ数, GK数, YM数, GL数 As Double
        Dim FS数, FTT数, FV数, H歯底円半径, YO数, GD数, YN数, YP数 As Double
        GV数 = 計算諸元(220)
        BT数 = 計算諸元(221)
        GU数 = 計算諸元(222)
        BS数 = 計算諸元(223)
        HJ数 = 計算諸元(224)
        HK数 = 計算諸元(225)
        B数 = 計算諸元(226)
        AV数 = 計算諸元(227)
        BX数 = 計算諸元(228)
        AQ数 = 計算諸元(229)
        BC数 = 計算諸元(230)
        BE数 = 計算諸元(231)
        P数 = 計算諸元(232)
        PP数 = 計算諸元(233)
        YD数 = 計算諸元(234)
        GF数 = 計算諸元(235)
        GI数 = 計算諸元(236)
        GGG数 = 計算諸元(237)
        YH数 = 計算諸元(238)
        GJ数 = 計算諸元(239)
        YK数 = 計算諸元(240)
        GM数 = 計算諸元(241)
        GHA数 = 計算諸元(242)
        YJ数 = 計算諸元(243)
        GK数 = 計算諸元(244)
        YM数 = 計算諸元(245)
        GL数 = 計算諸元(246)
        FS数 = 計算諸元(247)
        FTT数 = 計算諸元(248)
        FV数 = 計算諸元(249)
        H歯底円半径 = 計算諸元(250)
        GJ数 = 計算諸元(251)
        YK数 = 計算諸元(252)
        GM数 = 計算諸元(253)
        YO数 = 計算諸元(254)
        GD数 = 計算諸元(255)
        H歯底円半径 = 計算諸元(256)
        GGG数 = 計算諸元(257)
        YH数 = 計算諸元(258)
        GL数 = 計算諸元(259)
        YN数 = 計算諸元(260)
        YP数 = 計算諸元(261)
        YP数 = 計算諸元(262)
        GL数 = 計算諸元(263)
        GM数 = 計算諸元(264)
        GM数 = 計算諸元(265)
        YO数 = 計算諸元(266)
        GL数 = 計算諸元(267)
        YN数 = 計算諸元(268)

        Dim A図面色, B図B点, IB数, F歯底円半径, A結合差, E結合差, C円半径, C図C点 As Double

        ' Only B図B点 from this array feeds the sweep: it centres the narrow outer window when F色数
        ' is 2 and 図数 is 1.
        Dim KaA数(45) As Double
        KaA数 = 設計各種.Instance.歯面諸元()
        A図面色 = KaA数(1)
        B図B点 = KaA数(2)
        IB数 = KaA数(3)
        F歯底円半径 = KaA数(4)
        A結合差 = KaA数(5)
        E結合差 = KaA数(6)
        C円半径 = KaA数(7)
        C図C点 = KaA数(8)

        Dim KaB数(45) As Double
        KaB数 = 設計各種.Instance.変数範囲()

        Dim 範囲始 As Double
        Dim 範囲終 As Double
        Dim 範囲基準 As Double
        Dim G図諸元 As Double
        Dim H図諸元 As Double

        範囲始 = KaB数(21)
        範囲終 = KaB数(22)
        範囲基準 = KaB数(29)
        G図諸元 = KaB数(30)
        H図諸元 = KaB数(31)
        IB数 = KaB数(32)

        Dim I変数 As Double
        Dim I範囲 As Double
        Dim E圧力角 As Double
        Dim A端面圧力角 As Double

        I変数 = -15
        I範囲 = 15
        E圧力角 = -PAI
        A端面圧力角 = PAI

        ' The text header appears only in 図数 1, because only that layout appends result lines to
        ' TextBox2 after each outer step.
        If 図数 = 1 Then

            図特性図.Instance.TextBox2.Text = vbCrLf
            図特性図.Instance.TextBox2.Text += vbCrLf & "━━━━━━━━━━━━━━"
            図特性図.Instance.TextBox2.Text += vbCrLf & "　切り下げ　歯車２"
            図特性図.Instance.TextBox2.Text += vbCrLf & "━━━━━━━━━━━━━━"
            図特性図.Instance.TextBox2.Text += vbCrLf
            図特性図.Instance.TextBox2.Text += vbCrLf & "－切り下げ指標零の歯数と転位係数－"
            図特性図.Instance.TextBox2.Text += vbCrLf

        End If

        ' This block sets the loop bounds. KAt runs from I貫 to I貫増分 in steps of G貫, and KAn runs
        ' from I長 to J長 in steps of A長. Other values of 図数 leave the bounds and steps at 0.
        Select Case 図数

            Case 1

                ' 図数 1: KAt runs over whole values from F4 - 2 to F4 + 2, and KAn runs from -0.5
                ' to 0.5. With F4 = 20 and 青数 = 1, A長 is 1 / 20 = 0.05, which gives 5 outer steps
                ' (18 to 22) of up to 21 inner samples.
                F4 = M送り基準ピッチ円直径
                N1 = F4 - 2
                N2 = F4 + 2
                I貫 = N1
                I貫増分 = N2

                G貫 = 1
                H貫1 = -0.5
                H貫2 = 0.5
                I長 = H貫1
                J長 = H貫2

                K長 = (20 * 青数)

                A長 = (J長 - I長) / K長

            ' 図数 2 swaps the roles. KAt runs from -0.5 to 0.5 in steps of 1 / (4 * 緑数), and KAn
            ' spans F4 ± 2 in steps of 4 / (20 * 青数). With 緑数 = 1 and 青数 = 1 this gives 5 outer
            ' steps of 0.25 and inner steps of 0.2.
            Case 2

                H貫1 = -0.5
                H貫2 = 0.5
                I貫 = H貫1
                I貫増分 = H貫2

                B長 = 4 * 緑数
                G貫 = (I貫増分 - I貫) / B長

                F4 = M送り基準ピッチ円直径
                N1 = F4 - 2
                N2 = F4 + 2

                I長 = N1
                J長 = N2

                K長 = (20 * 青数)
                A長 = (J長 - I長) / K長

            Case Else

        End Select


        ' When F色数 is 2, the outer range shrinks to three steps around a centre, for example
        ' -0.0001, 0 and 0.0001. For 図数 1 the centre is B図B点 with steps of 0.001, so B図B点 = 20
        ' gives 19.999, 20 and 20.001.
        Select Case F色数

            Case 2

                I貫 = -0.0001
                I貫増分 = I貫 + 0.0002
                G貫 = 0.0001

                Select Case 図数

                    Case 1

                        I貫 = B図B点 - 0.001
                        I貫増分 = I貫 + 0.002
                        G貫 = 0.001

                    Case 2

                        I貫 = -0.0001
                        I貫増分 = I貫 + 0.0002
                        G貫 = 0.0001

                    Case Else

                End Select

        End Select

        ' D印 goes into slot 7 of every 線画 array in this method: 3 when C回数 is -1, otherwise 1.
        If C回数 = -1 Then
            D印 = 3
        Else
            D印 = 1
        End If

        ' The label 次の歯数 sits just before Next KAt. A GoTo there abandons the rest of the current
        ' outer step, including its remaining inner samples, the result text and the Refresh.
        For KAt = I貫 To I貫増分 Step G貫

            ' KAn advances by repeated addition of a Double step. Rounding can therefore leave the
            ' last sample slightly off J長, and the equality tests against I長 and J長 below would
            ' then not match it.
            For KAn = I長 To J長 Step A長

                ' 図数 1 sweeps K歯数 on the outer loop and K転位 on the inner loop; 図数 2 reverses them.
                ' The drawing code still takes K転位 as the first coordinate and K歯数 as the second.
                Select Case 図数

                    Case 1

                        K歯数 = KAt
                        K転位 = KAn

                    Case 2
                        K転位 = KAt
                        K歯数 = KAn

                End Select

                ' M送り基準ピッチ円直径 is reused to hold the current K歯数. TextBox5 receives its absolute
                ' value, so a negative sample is recomputed as if it were positive.
                M送り基準ピッチ円直径 = K歯数
                K送り基準ピッチ円直径 = K転位

                設計基本諸元設計.Instance.TextBox5.Text = Math.Abs(M送り基準ピッチ円直径)

                Dim Kc数(30) As Double

                設計基本諸元設計.Instance.基本諸元設計コントロール()

                ' If 基本諸元設計コントロール leaves any of TextBox4 to TextBox8 empty, the sample cannot be
                ' used. The jump then skips the rest of this outer step, not just this sample.
                If 設計基本諸元設計.Instance.TextBox4.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox5.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox6.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox7.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox8.Text = "" _
                    Then

                    GoTo 次の歯数
                Else


                End If

                設計基本諸元設計.Instance.TextBox15.Text = K送り基準ピッチ円直径

                ' TextBox15 is written before GetToothSurfaceSpecs is called, so the values read
                ' here belong to the current pair.
                Dim KaQ数(45) As Double

                KaQ数 = 設計各種.Instance.GetToothSurfaceSpecs()
                KG基礎円歯厚 = KaQ数(1)
                Eフラグ = KaQ数(2)
                G歯底円半径 = KaQ数(3)
                I歯底円半径 = KaQ数(4)
                B結合差 = KaQ数(5)
                F結合差 = KaQ数(6)
                D円半径 = KaQ数(7)
                M円半径 = KaQ数(8)


                ' X円半径 is slot 8 of GetToothSurfaceSpecs. It drives both the plotted third
                ' coordinate and the circle test below.
                X円半径 = M円半径
                K図面色 = K送り基準ピッチ円直径


                ' KR内積 maps K歯数 onto -0.5 to 0.5 around F4. For example, F4 = 20 and K歯数 = 22 give
                ' (22 - 20) / 4 = 0.5. When B回数 is 2 the sign flips, so 22 plots at -0.5.
                KR内積 = (M送り基準ピッチ円直径 - F4) / 4
                If B回数 = 2 Then
                    KR内積 = -KR内積
                End If

                ' KT内積 holds half of X円半径, which is the same halving the tick labels undo when
                ' they print AA数 * 2.
                KT内積 = X円半径
                KT内積 = KT内積 / 2


                ' No segment is drawn when KAn equals I長 or J長 exactly. Such a sample still
                ' becomes the previous point through the assignments after this block.
                If KAn = I長 Then
                Else
                    If KAn = J長 Then

                    Else

                        ' Slots 0 to 2 carry the current point and slots 3 to 5 the previous one,
                        ' so each 線画 call joins consecutive samples. Slot 6 stays 0 and slot 8 is
                        ' 1.
                        Dim Ka歯面諸元(45) As Double

                        Ka歯面諸元(0) = K図面色
                        Ka歯面諸元(1) = KR内積
                        Ka歯面諸元(2) = KT内積
                        Ka歯面諸元(3) = E正面実線
                        Ka歯面諸元(4) = Q正面２
                        Ka歯面諸元(5) = O正面３
                        Ka歯面諸元(7) = D印
                        Ka歯面諸元(8) = 1
                        図特性図.Instance.線画(Ka歯面諸元)

                        '           円を描く
                        If 図数 = 1 And K送り基準ピッチ円直径 > -0.0001 And K送り基準ピッチ円直径 < 0.0001 Then
                            ' The circle is drawn only on the sample where K転位 is within ±0.0001
                            ' of zero, and only when X円半径 lies strictly inside -0.5 to 0.5.
                            ' Outside that window only the printed values are recorded.
                            If H貫1 < X円半径 And X円半径 < H貫2 Then
                                Dim Ka数10(45) As Double
                                Ka数10(0) = X円半径
                                Ka数10(1) = KR内積
                                Ka数10(2) = 0
                                Ka数10(3) = 1
                                Ka数10(8) = 0
                                Ka数10(10) = 1
                                図特性図.Instance.円(Ka数10)

                            End If
                            ' These two values are recorded on the near-zero K転位 sample even when
                            ' the circle is not drawn. They feed the result lines printed after
                            ' the inner loop.
                            Ka内積 = M送り基準ピッチ円直径 * うず角の２分の１
                            KA数量 = X円半径

                        End If

                    End If

                End If

                ' The current point is stored here, after drawing, so the next sample's segment
                ' starts from it.
                E正面実線 = K図面色
                Q正面２ = KR内積
                O正面３ = KT内積

                ' Each sample places a value label. In 図数 1 the label is the absolute value of K歯数
                ' * うず角の２分の１, drawn left of the window at H貫1 - 0.25. In 図数 2 the label is K転位.
                Select Case 図数

                    Case 1

                        Dim Ka25(45) As Object
                        Ka25(0) = H貫1 - 0.25
                        Ka25(1) = KR内積 + 0.1
                        Ka25(2) = 0
                        Ka25(3) = Math.Abs(M送り基準ピッチ円直径 * うず角の２分の１)
                        Ka25(4) = 1
                        Ka25(8) = 0
                        図特性図.Instance.文字(Ka25)

                    Case 2


                        Dim Ka25(45) As Object
                        Ka25(0) = K図面色 - 0.1
                        ' (N1 - F4) / 4 is always -0.5 because N1 is F4 - 2, so this label sits at
                        ' -0.55, just below the plotted band.
                        Ka25(1) = (N1 - F4) / 4 - 0.05
                        Ka25(2) = 0
                        Ka25(3) = K図面色
                        Ka25(4) = 1
                        Ka25(8) = 0
                        図特性図.Instance.文字(Ka25)

                End Select

                ' In 図数 1 this block adds tick labels and tick marks. In 図数 2 it repeats the K転位
                ' label with slot 2 at -0.1 and style 2.
                Select Case 図数

                    Case 1

                        Dim KA29(45) As Object

                        KA29(0) = -0.3
                        KA29(1) = 0

                        Ae += 0.5
                        ' Each pass raises Ae by 0.5, and Int truncates to four decimals. AA数
                        ' therefore runs -1, -0.5, 0, 0.5, 1 and so on, giving labels -2 to 2 at
                        ' coordinates -1 to 1.
                        AA数 = Int((-1.5 + Ae) * 10000) / 10000

                        KA29(2) = AA数 + 0.05
                        KA29(3) = AA数 * 2
                        KA29(4) = 2
                        KA29(8) = 0
                        ' The window -2.1 to 2.1 admits only the labels -2, -1, 0, 1 and 2. Since
                        ' Ae keeps growing, only the first five passes of the whole call draw
                        ' ticks.
                        If -2.1 < AA数 * 2 And AA数 * 2 < 2.1 Then
                            図特性図.Instance.文字(KA29)
                            'ここから目盛り線
                            Dim Ka30(45) As Double
                            ' The tick runs from (0, 0, AA数) to (-0.05, 0, AA数), a short mark in
                            ' the first coordinate at the level of AA数 in the third.
                            Ka30(0) = 0                            'X点
                            Ka30(1) = 0                            'Y点
                            Ka30(2) = AA数                            'X点
                            Ka30(3) = -0.05                        'Y点
                            Ka30(4) = 0
                            Ka30(5) = AA数
                            Ka30(7) = D印
                            Ka30(8) = 1
                            図特性図.Instance.線画(Ka30)
                        End If

                    Case 2


                        ' The array is typed String, so each number assigned to it is stored as
                        ' its text form before 文字 receives it.
                        Dim Ka25(45) As String
                        Ka25(0) = K図面色 - 0.1
                        Ka25(1) = (N1 - F4) / 4 - 0.05
                        Ka25(2) = -0.1
                        Ka25(3) = K図面色
                        Ka25(4) = 2
                        Ka25(8) = 0
                        図特性図.Instance.文字(Ka25)
                End Select

                Select Case 図数

                    Case 1

                        ' In 図数 1 this block adds a second label with the same value, placed below
                        ' the point at KR内積 - 0.1 and -0.1 in slot 2 with style 3. In 図数 2 it
                        ' draws the tick labels and marks instead.
                        Dim KA33(45) As Object

                        KA33(0) = 0
                        KA33(1) = KR内積 - 0.1
                        KA33(2) = -0.1
                        KA33(3) = Math.Abs(M送り基準ピッチ円直径 * うず角の２分の１)
                        KA33(4) = 3
                        KA33(8) = 0
                        図特性図.Instance.文字(KA33)

                    Case 2

                        Dim KA33(45) As Object

                        KA33(0) = 0
                        KA33(1) = -0.3
                        ' This is the same Ae counter as in 図数 1, so the tick labels again cover
                        ' -2 to 2 in steps of 1 over the first five passes. Here the tick mark
                        ' runs along the second coordinate.
                        Ae += 0.5
                        AA数 = Int((-1.5 + Ae) * 10000) / 10000
                        KA33(2) = AA数 + 0.05
                        KA33(3) = AA数 * 2
                        KA33(4) = 3
                        KA33(8) = 0
                        If -2.1 < AA数 * 2 And AA数 * 2 < 2.1 Then
                            図特性図.Instance.文字(KA33)
                            Dim Ka数30(45) As Double
                            Ka数30(0) = 0                            'X点
                            Ka数30(1) = 0                            'Y点
                            Ka数30(2) = AA数                            'X点
                            Ka数30(3) = 0                        'Y点
                            Ka数30(4) = -0.05
                            Ka数30(5) = AA数
                            Ka数30(7) = D印
                            Ka数30(8) = 1
                            図特性図.Instance.線画(Ka数30)
                        End If

                End Select

            Next KAn

            ' KA数量 is rounded to three decimals. It is multiplied by 1000, floored with Int, then
            ' moved up one unit only when the fraction exceeds 0.5. For example, 0.1237 becomes
            ' 0.124 and 0.12346 becomes 0.123.
            If 図数 = 1 Then

                Dim KaArr As Double
                Dim KaBase As Double
                Dim KaDigits As Double
                KaBase = 1000
                KaArr = KA数量
                KaArr = KaArr * KaBase
                KaDigits = Int(KaArr)
                ' A fraction of exactly 0.5 stays down, and Int floors negatives. So -0.1237 goes
                ' 123.7 → -124 (fraction 0.3) and ends as -0.124.
                If KaArr - KaDigits > 0.5 Then
                    KaDigits += 1
                End If
                KaArr = KaDigits / KaBase
                KA数量 = KaArr
                図特性図.Instance.TextBox2.Text += vbCrLf & "　　　" & "歯数 = " & Ka内積
                図特性図.Instance.TextBox2.Text += vbCrLf & "　　　　　　" & "転位 = " & KA数量
            Else

            End If

            図特性図.Instance.Refresh()

次の歯数:
        Next KAt


        設計基本諸元設計.Instance.TextBox5.Text = F4
        設計基本諸元設計.Instance.基本諸元設計コントロール()

    End Sub
    ''' <summary>
    ''' Sweeps five samples and labels each one on the AnalysisDrawingFormB view. Per sample it
    ''' writes the pair into 設計基本諸元設計, recomputes, sets an angle in 設定表示設定.TextBox12, and runs
    ''' ToothSurfaceAnalysisForm.ControlToothSurface. It then places three labels at that angle. The
    ''' HomeDetailSettingsForm checkboxes and radio buttons are saved first and restored afterwards.
    ''' TextBox10, TextBox15 and TextBox12 are written back at the end, but TextBox5 is left for the
    ''' caller to restore.
    ''' </summary>
    Public Sub 切り下げ歯形()

        ' A根元円弧２Ａ中心を求める carries a running angle in degrees. It is reset on the first inner sample
        ' and advanced by MC数 on every sample.
        Dim A根元円弧２Ａ中心を求める As Double
        Dim A圧力角数 As Double
        Dim 外側刻み As Double
        Dim G図表示数 As Double
        Dim K転位 As Double
        Dim 外側始 As Double
        Dim 外側終 As Double
        Dim A圧力角範囲 As Double
        Dim C圧力角範囲 As Double
        Dim K歯数 As Double

        Dim G節点 As Double
        Dim 下限節点 As Double
        Dim 上限節点 As Double
        Dim B歯先の外径減らす距離 As Double
        Dim D歯先の外径減らす距離 As Double
        Dim D印 As Double
        Dim K送り基準ピッチ円直径 As Double
        Dim H送り基準ピッチ円直径 As Double
        Dim MC数 As Double
        Dim F2 As Double
        Dim H2 As Double

        Dim PAI As Double = 3.14159265358979

        Dim 解析設定(60) As Double
        解析設定 = ホーム.Instance.解析設定()

        Dim I数 As Double
        Dim I表示 As Double
        Dim K表示 As Double
        Dim U表示 As Double

        I数 = 解析設定(5)
        I表示 = 解析設定(30)
        K表示 = 解析設定(33)
        U表示 = 解析設定(39)

        Dim I表示回数 As Double
        I表示回数 = 解析設定(36)

        Dim 送り As Double
        Dim 送り基準 As Double
        Dim 送り基準２ As Double

        送り = 解析設定(40)
        送り基準 = 解析設定(41)

        送り基準２ = 解析設定(2)

        Dim M数 As Double
        Dim M表示 As Double
        Dim M歯先円直径 As Double
        Dim L基準ラック歯たけ先たけＢ As Double
        Dim K材料 As Double
        Dim L数 As Double

        M数 = 解析設定(10)
        M表示 = 解析設定(15)

        M歯先円直径 = 解析設定(11)
        L基準ラック歯たけ先たけＢ = 解析設定(12)

        K材料 = 解析設定(37)
        L数 = 解析設定(25)

        Dim 歯数拡大率倍設定 As Double
        Dim 歯数拡大幅設定 As Double
        Dim B組数 As Double
        Dim 転位幅設定 As Double

        歯数拡大率倍設定 = CDbl(DetailSettingsFormII.Instance.TextBox3.Text)
        歯数拡大幅設定 = CDbl(DetailSettingsFormII.Instance.TextBox2.Text)
        B組数 = CDbl(DetailSettingsFormII.Instance.TextBox4.Text)
        転位幅設定 = CDbl(DetailSettingsFormII.Instance.TextBox5.Text)

        Dim 歯車設定(60) As Double
        歯車設定 = 設定歯車設定.Instance.歯車設定()

        Dim K線状態 As Double
        K線状態 = 歯車設定(1)


        Dim B回数 As Double
        Dim C回数 As Double
        Dim D回数 As Double
        Dim B拡大確認 As Double
        Dim C拡大確認 As Double
        Dim D拡大確認 As Double
        Dim B拡大確率 As Double
        Dim C拡大確率 As Double

        B回数 = 歯車設定(11)
        C回数 = 歯車設定(12)
        D回数 = 歯車設定(13)
        B拡大確認 = 歯車設定(14)

        C拡大確認 = 歯車設定(21)
        D拡大確認 = 歯車設定(22)
        B拡大確率 = 歯車設定(23)
        C拡大確率 = 歯車設定(24)

        Dim T表示(60) As Double
        T表示 = 設定表示設定.Instance.表示設定()

        Dim G図形状態 As Integer
        G図形状態 = T表示(48)
        Dim 図数 As Integer
        Dim 色数 As Integer
        Dim 文字数 As Integer
        Dim 青色 As Double
        Dim 実線数 As Integer

        図数 = T表示(1)
        色数 = T表示(2)
        文字数 = T表示(3)
        青色 = T表示(4)
        実線数 = T表示(5)

        Dim L色数 As Double
        Dim K色数 As Double
        Dim J色数 As Double
        Dim I色数 As Double
        Dim H色数 As Double
        Dim F色数 As Integer
        L色数 = T表示(6)
        K色数 = T表示(7)
        J色数 = T表示(8)
        I色数 = T表示(9)
        H色数 = T表示(10)
        F色数 = T表示(11)

        Dim G基礎円歯厚表示 As Double
        G基礎円歯厚表示 = T表示(12)

        Dim A表示 As Double
        A表示 = T表示(13)
        Dim A数 As Double
        A数 = T表示(49)

        Dim A表示番号 As Integer
        A表示番号 = T表示(14)
        Dim A表示倍率 As Integer
        A表示倍率 = T表示(15)

        Dim F色数総数 As Double
        Dim E色数 As Double
        Dim D色数 As Double
        Dim C色数 As Double
        Dim B色数 As Double
        Dim A色数 As Double

        F色数総数 = T表示(16)
        E色数 = T表示(17)
        D色数 = T表示(18)
        C色数 = T表示(19)
        B色数 = T表示(20)
        A色数 = T表示(21)

        Dim D赤, C緑, B青 As Double
        D赤 = T表示(22)
        C緑 = T表示(23)
        B青 = T表示(24)

        Dim F文字, K文字, G文字, E文字, H文字, C文字, A文字, D文字 As Double
        F文字 = T表示(25)
        K文字 = T表示(26)

        G文字 = T表示(27)
        E文字 = T表示(28)
        H文字 = T表示(29)

        C文字 = T表示(30)
        A文字 = T表示(31)
        D文字 = T表示(32)

        Dim E円, B円, F円 As Double
        E円 = T表示(33)
        B円 = T表示(34)
        F円 = T表示(35)

        Dim 表示項目36, 表示項目37, 表示項目38, 表示項目39, 表示項目40 As Double
        Dim 表示項目41, 表示項目42, 表示項目43, 表示項目44 As Double
        表示項目36 = T表示(36)
        表示項目37 = T表示(37)
        表示項目38 = T表示(38)
        表示項目39 = T表示(39)
        表示項目40 = T表示(40)
        表示項目41 = T表示(41)
        表示項目42 = T表示(42)
        表示項目43 = T表示(43)
        表示項目44 = T表示(44)

        Dim 図内歯面色数, L文字, J文字 As Double
        図内歯面色数 = T表示(45)
        L文字 = T表示(46)
        J文字 = T表示(47)

        Dim 表示A, 表示A数, 表示倍率, 緑数, 青数, 文字F数, 文字K数 As Double
        F色数 = 色数
        表示A = A表示
        表示A数 = A数
        表示倍率 = A表示倍率
        緑数 = C緑
        青数 = B青
        文字F数 = F文字
        文字K数 = K文字

        Dim 計算諸元(300) As Double
        計算諸元 = 設計諸元設計.Instance.諸元設計()

        Dim M底隙間, N送り基準ピッチ円直径, T2, うず角の２分の１, U2, U2値 As Double
        Dim M送り基準ピッチ円直径, M材料計算, A材料計算 As Double
        M底隙間 = 計算諸元(11)
        N送り基準ピッチ円直径 = 計算諸元(1)
        T2 = 計算諸元(3)
        うず角の２分の１ = T2
        U2 = 計算諸元(4)
        U2値 = U2
        M送り基準ピッチ円直径 = 計算諸元(12)
        M材料計算 = 計算諸元(13)
        A材料計算 = 計算諸元(14)

        Dim X歯数 As Double
        X歯数 = 計算諸元(15)

        Dim B歯数 As Double
        Dim C歯数 As Double
        Dim D歯数 As Double

        B歯数 = 計算諸元(16)
        C歯数 = 計算諸元(17)
        D歯数 = 計算諸元(18)

        Dim A基礎円歯厚 As Double
        A基礎円歯厚 = 計算諸元(19)

        Dim B基礎円歯厚 As Double
        B基礎円歯厚 = 計算諸元(20)

        Dim X送り基準ピッチ円直径 As Double
        X送り基準ピッチ円直径 = 計算諸元(2)

        Dim K節点 As Double
        Dim J節点 As Double
        Dim I節点 As Double
        Dim H節点 As Double
        K節点 = 計算諸元(31)
        J節点 = 計算諸元(32)
        I節点 = 計算諸元(33)
        H節点 = 計算諸元(34)

        Dim E歯先円直径, J表面粗さ, Q正面圧力角, G正面圧力角 As Double
        E歯先円直径 = 計算諸元(35)
        J表面粗さ = 計算諸元(36)

        Q正面圧力角 = 計算諸元(37)
        G正面圧力角 = 計算諸元(38)

        Dim J表面粗さ根元, J表面粗さ歯先, Q丸み係数, P丸み係数, J丸み係数, I丸み係数 As Double
        J表面粗さ根元 = 計算諸元(41)
        J表面粗さ歯先 = 計算諸元(42)
        Q丸み係数 = 計算諸元(43)
        P丸み係数 = 計算諸元(44)
        J丸み係数 = 計算諸元(45)
        I丸み係数 = 計算諸元(46)

        Dim K基準ラック歯たけ, J基準ラック歯たけ先たけ As Double
        K基準ラック歯たけ = 計算諸元(39)
        J基準ラック歯たけ先たけ = 計算諸元(40)

        Dim C送り幅 As Double
        Dim E送り幅 As Double
        Dim D送り幅 As Double
        Dim F送り幅 As Double

        C送り幅 = 計算諸元(52)
        E送り幅 = 計算諸元(53)
        D送り幅 = 計算諸元(54)
        F送り幅 = 計算諸元(55)

        Dim KKc, KKd, KKe, KKf, KKg, KKh, KKi, KKj, KKk As Double
        KKc = 計算諸元(58)
        KKd = 計算諸元(59)
        KKe = 計算諸元(60)
        KKf = 計算諸元(61)
        KKg = 計算諸元(62)
        KKh = 計算諸元(63)
        KKi = 計算諸元(64)
        KKj = 計算諸元(65)
        KKk = 計算諸元(66)

        Dim B半径, C半径, D半径 As Double
        B半径 = 計算諸元(67)
        C半径 = 計算諸元(68)
        D半径 = 計算諸元(69)

        Dim D根元計算 As Double
        D根元計算 = 計算諸元(73)

        Dim MM数, M根元D半径 As Double
        MM数 = 計算諸元(71)
        M根元D半径 = 計算諸元(72)

        Dim M基準ラック歯たけ, N基準ラック歯たけ先たけ As Double
        M基準ラック歯たけ = 計算諸元(56)
        N基準ラック歯たけ先たけ = 計算諸元(57)

        Dim BB数, BBB数, CC数, DD数, EE数, EEE数, FF数, FFF数 As Double
        Dim GG数, HH数, GHG数, GHH数, II数, JJ数, GIG数, GIH数, KK数 As Double
        BB数 = 計算諸元(77)
        BBB数 = 計算諸元(78)
        CC数 = 計算諸元(79)
        DD数 = 計算諸元(80)
        EE数 = 計算諸元(81)
        FF数 = 計算諸元(82)
        FFF数 = 計算諸元(83)
        GG数 = 計算諸元(84)
        HH数 = 計算諸元(85)
        GHG数 = 計算諸元(86)
        GHH数 = 計算諸元(87)
        II数 = 計算諸元(88)
        JJ数 = 計算諸元(89)
        GIG数 = 計算諸元(90)
        GIH数 = 計算諸元(91)
        KK数 = 計算諸元(92)

        HH数 = 計算諸元(101)

        BBB数 = 計算諸元(102)
        CC数 = 計算諸元(103)
        DD数 = 計算諸元(104)
        EEE数 = 計算諸元(105)

        Dim FK数, FL数 As Double
        FK数 = 計算諸元(106)
        FL数 = 計算諸元(107)

        Dim T4, U4, V4, F4値, N根元D半径 As Double
        T4 = 計算諸元(108)
        U4 = 計算諸元(109)
        V4 = 計算諸元(110)
        I節点 = 計算諸元(111)
        H節点 = 計算諸元(112)
        F4値 = 計算諸元(113)
        N根元D半径 = 計算諸元(115)

        Dim JJ基礎円半径, N根元歯先円半径, N根元丸み半径, BH数 As Double
        JJ基礎円半径 = 計算諸元(116)

        N根元歯先円半径 = 計算諸元(117)
        N根元丸み半径 = 計算諸元(118)
        BH数 = 計算諸元(119)

        Dim JJK数, JJL数, JJI数, JJJ数, CJJ数, DJJ数 As Double
        Dim C表面粗さ, P表面粗さ, V表面粗さ As Double
        JJK数 = 計算諸元(120)
        JJL数 = 計算諸元(121)
        JJI数 = 計算諸元(122)
        JJJ数 = 計算諸元(123)
        CJJ数 = 計算諸元(124)
        DJJ数 = 計算諸元(125)
        C表面粗さ = 計算諸元(126)
        P表面粗さ = 計算諸元(127)
        V表面粗さ = 計算諸元(128)

        Dim GZV数, GZW数, GZX数, GZZ数, HCY数, HCZ数, HDX数, HEY数 As Double
        Dim GUU数, GUV数, GUW数, GUX数, BL数 As Double
        Dim M表面粗さ, I表面粗さ, DD表面粗さ, L表面粗さ, O表面粗さ, GO表面粗さ, GP表面粗さ As Double
        GZV数 = 計算諸元(129)
        GZW数 = 計算諸元(130)
        GZX数 = 計算諸元(131)
        M表面粗さ = 計算諸元(132)
        GZZ数 = 計算諸元(123)
        I表面粗さ = 計算諸元(134)
        HCY数 = 計算諸元(135)
        HCZ数 = 計算諸元(136)
        DD表面粗さ = 計算諸元(137)
        HDX数 = 計算諸元(138)
        L表面粗さ = 計算諸元(139)
        HEY数 = 計算諸元(140)
        GUU数 = 計算諸元(141)
        GUV数 = 計算諸元(142)
        GUX数 = 計算諸元(143)
        BL数 = 計算諸元(144)
        GZZ数 = 計算諸元(145)
        I表面粗さ = 計算諸元(146)
        HCY数 = 計算諸元(147)
        O表面粗さ = 計算諸元(148)
        GUW数 = 計算諸元(149)
        BL数 = 計算諸元(150)
        GZX数 = 計算諸元(151)
        M表面粗さ = 計算諸元(152)
        HEY数 = 計算諸元(153)
        GO表面粗さ = 計算諸元(154)
        GP表面粗さ = 計算諸元(155)
        GP表面粗さ = 計算諸元(156)
        HEY数 = 計算諸元(157)
        HCY数 = 計算諸元(158)
        HCY数 = 計算諸元(159)
        O表面粗さ = 計算諸元(160)
        HEY数 = 計算諸元(161)
        GO表面粗さ = 計算諸元(162)

        Dim ES数, FKK数, GH数, ET数, FJ数, FT数, NN数, LX数, LY数, O数 As Double
        ES数 = 計算諸元(204)
        FKK数 = 計算諸元(205)
        GH数 = 計算諸元(206)
        JJ数 = 計算諸元(207)
        FF数 = 計算諸元(208)
        FFF数 = 計算諸元(209)
        GG数 = 計算諸元(210)
        ET数 = 計算諸元(211)
        FJ数 = 計算諸元(212)
        FT数 = 計算諸元(213)
        NN数 = 計算諸元(214)
        LX数 = 計算諸元(215)
        LY数 = 計算諸元(216)
        E歯先円直径 = 計算諸元(217)
        J表面粗さ = 計算諸元(218)
        O数 = 計算諸元(219)

        Dim GV数, BT数, GU数, BS数, HJ数, HK数, B数, AV数, BX数, AQ数, BC数, BE数, P数, PP数 As Double
        Dim YD数, GF数, GI数, GGG数, YH数, GJ数, YK数, GM数, GHA数, YJ数, GK数, YM数, GL数 As Double
        Dim FS数, FTT数, FV数, H歯底円半径, YO数, GD数, YN数, YP数 As Double
        GV数 = 計算諸元(220)
        BT数 = 計算諸元(221)
        GU数 = 計算諸元(222)
        BS数 = 計算諸元(223)
        HJ数 = 計算諸元(224)
        HK数 = 計算諸元(225)
        B数 = 計算諸元(226)
        AV数 = 計算諸元(227)
        BX数 = 計算諸元(228)
        AQ数 = 計算諸元(229)
        BC数 = 計算諸元(230)
        BE数 = 計算諸元(231)
        P数 = 計算諸元(232)
        PP数 = 計算諸元(233)
        YD数 = 計算諸元(234)
        GF数 = 計算諸元(235)
        GI数 = 計算諸元(236)
        GGG数 = 計算諸元(237)
        YH数 = 計算諸元(238)
        GJ数 = 計算諸元(239)
        YK数 = 計算諸元(240)
        GM数 = 計算諸元(241)
        GHA数 = 計算諸元(242)
        YJ数 = 計算諸元(243)
        GK数 = 計算諸元(244)
        YM数 = 計算諸元(245)
        GL数 = 計算諸元(246)
        FS数 = 計算諸元(247)
        FTT数 = 計算諸元(248)
        FV数 = 計算諸元(249)
        H歯底円半径 = 計算諸元(250)
        GJ数 = 計算諸元(251)
        YK数 = 計算諸元(252)
        GM数 = 計算諸元(253)
        YO数 = 計算諸元(254)
        GD数 = 計算諸元(255)
        H歯底円半径 = 計算諸元(256)
        GGG数 = 計算諸元(257)
        YH数 = 計算諸元(258)
        GL数 = 計算諸元(259)
        YN数 = 計算諸元(260)
        YP数 = 計算諸元(261)
        YP数 = 計算諸元(262)
        GL数 = 計算諸元(263)
        GM数 = 計算諸元(264)
        GM数 = 計算諸元(265)
        YO数 = 計算諸元(266)
        GL数 = 計算諸元(267)
        YN数 = 計算諸元(268)

        Dim A図面色, B図B点, IB数, F歯底円半径, A結合差, E結合差, C円半径, C図C点 As Double

        Dim KaA数(45) As Double
        KaA数 = 設計各種.Instance.歯面諸元()
        A図面色 = KaA数(1)
        B図B点 = KaA数(2)
        IB数 = KaA数(3)
        F歯底円半径 = KaA数(4)
        A結合差 = KaA数(5)
        E結合差 = KaA数(6)
        C円半径 = KaA数(7)
        C図C点 = KaA数(8)

        ' These values are read before the sweep changes TextBox5 or TextBox15, so they describe
        ' the starting design.
        Dim D図面色, D図B点, ID数, D歯底円半径, D結合差, D結合差根元, D円半径, D図C点 As Double

        Dim KaB数2(45) As Double
        KaB数2 = 設計各種.Instance.GetToothSurfaceSpecs()
        D図面色 = KaB数2(1)
        D図B点 = KaB数2(2)
        ID数 = KaB数2(3)
        D歯底円半径 = KaB数2(4)

        D結合差 = KaB数2(5)
        D結合差根元 = KaB数2(6)
        D円半径 = KaB数2(7)
        D図C点 = KaB数2(8)

        Dim D正面ＢＣ実線から端面２番目実線, D端面実線Ｂ値, F変数, F範囲 As Double
        Dim 範囲始, 範囲終, 範囲基準 As Double

        Dim KaB数(45) As Double
        KaB数 = 設計各種.Instance.変数範囲()
        D正面ＢＣ実線から端面２番目実線 = KaB数(2)
        D端面実線Ｂ値 = KaB数(3)

        F変数 = KaB数(4)
        F範囲 = KaB数(5)

        範囲始 = KaB数(21)
        範囲終 = KaB数(22)
        範囲基準 = KaB数(29)

        Dim G図諸元 As Double
        Dim H図諸元 As Double

        G図諸元 = KaB数(30)
        H図諸元 = KaB数(31)
        IB数 = KaB数(32)

        ' Each checkbox is saved as -1 or 0 so it can be restored after the forced settings below.
        Dim GA根元補正位置 As Integer
        Dim E根元 As Integer
        Dim D根元 As Integer

        If HomeDetailSettingsForm.Instance.CheckBox33.Checked = True Then
            GA根元補正位置 = -1
        Else
            GA根元補正位置 = 0
        End If

        If HomeDetailSettingsForm.Instance.CheckBox32.Checked = True Then
            E根元 = -1
        Else
            E根元 = 0

        End If

        If HomeDetailSettingsForm.Instance.CheckBox30.Checked = True Then
            D根元 = -1
        Else
            D根元 = 0

        End If

        ' I表示 is overwritten only when one of RadioButton7, RadioButton6 or RadioButton8 is
        ' checked. It uses codes 1, 2 and 4; otherwise it keeps the value from 解析設定 slot 30.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            I表示 = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            I表示 = 2

        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            I表示 = 4

        End If

        ' K表示 maps RadioButton1, RadioButton2 and RadioButton3 to 1, 3 and 2. The restore at the
        ' end uses the same mapping in reverse.
        If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
            K表示 = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
            K表示 = 3

        ElseIf HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
            K表示 = 2

        End If


        ' J節点 is rounded to an Integer here and later written into TextBox10, replacing the values
        ' the sweep put there.
        Dim I歯数計算 As Integer
        I歯数計算 = J節点

        ' CInt rounds the TextBox15 value to a whole number, halves to even, and throws on
        ' non-numeric text. The caller later overwrites TextBox15 with its own Double copy.
        Dim G進み As Integer
        G進み = CInt(設計基本諸元設計.Instance.TextBox15.Text)

        ' I組数 takes T表示 slot 13 and is written back to 設定表示設定.TextBox12, because the sweep uses
        ' that box for the label angle.
        Dim I組数 As Integer
        I組数 = 表示A

        ホーム.Instance.RadioButton5.Checked = True
        ' These settings are forced for the whole sweep. ホーム.RadioButton5 is not saved; it is
        ' replaced by RadioButton8 at the end.
        HomeDetailSettingsForm.Instance.CheckBox32.Checked = True
        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
        HomeDetailSettingsForm.Instance.RadioButton2.Checked = True

        ' Both layouts produce five samples. 図数 1 keeps K歯数 at G節点 and steps K転位 -0.5, -0.25, 0,
        ' 0.25, 0.5. 図数 2 keeps K転位 at 0 and steps K歯数 over G節点 ± 2.
        Select Case 図数

            Case 1

                G節点 = M送り基準ピッチ円直径
                下限節点 = G節点
                上限節点 = G節点

                外側始 = 下限節点
                外側終 = 上限節点
                外側刻み = 1

                B歯先の外径減らす距離 = -0.5
                D歯先の外径減らす距離 = 0.5

                A圧力角範囲 = B歯先の外径減らす距離
                C圧力角範囲 = D歯先の外径減らす距離
                A圧力角数 = 4
                G図表示数 = (C圧力角範囲 - A圧力角範囲) / A圧力角数

            Case 2

                B歯先の外径減らす距離 = 0
                D歯先の外径減らす距離 = 0

                外側始 = B歯先の外径減らす距離
                外側終 = D歯先の外径減らす距離
                外側刻み = 1

                ' With G節点 = 20 the inner loop visits 18, 19, 20, 21 and 22, because (22 - 18) / 4
                ' gives a step of 1.
                G節点 = M送り基準ピッチ円直径
                下限節点 = G節点 - 2
                上限節点 = G節点 + 2

                A圧力角範囲 = 下限節点
                C圧力角範囲 = 上限節点

                A圧力角数 = 4
                G図表示数 = (C圧力角範囲 - A圧力角範囲) / A圧力角数

        End Select


        If C回数 = -1 Then
            D印 = 3
        Else
            D印 = 1
        End If

        ' The outer loop has one iteration in both layouts because its start and end are equal. An
        ' Exit For in the inner loop therefore ends the whole sweep.
        For F2 = 外側始 To 外側終 Step 外側刻み

            For H2 = A圧力角範囲 To C圧力角範囲 Step G図表示数


                Select Case 図数
                    Case 1
                        K歯数 = F2
                        K転位 = H2

                    Case 2
                        K転位 = F2
                        K歯数 = H2

                End Select

                ' As in 切り下げ率, M送り基準ピッチ円直径 is reused for the current K歯数, and TextBox5 receives
                ' its absolute value.
                M送り基準ピッチ円直径 = K歯数
                K送り基準ピッチ円直径 = K転位

                設計基本諸元設計.Instance.TextBox5.Text = Math.Abs(M送り基準ピッチ円直径)

                Dim N数ＦＺ値(30) As Double

                設計基本諸元設計.Instance.基本諸元設計コントロール()

                ' An empty result box stops the sweep at this sample. Labels already drawn remain,
                ' and the restore code after the loops still runs.
                If 設計基本諸元設計.Instance.TextBox4.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox5.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox6.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox7.Text = "" _
                    Or 設計基本諸元設計.Instance.TextBox8.Text = "" _
                    Then

                    Exit For
                Else

                End If

                ' TextBox10 is set from DetailSettingsFormII.TextBox6 on every sample, before
                ' ControlToothSurface reads the design. CDbl throws if that box is not numeric.
                H送り基準ピッチ円直径 = CDbl(DetailSettingsFormII.Instance.TextBox6.Text)

                設計基本諸元設計.Instance.TextBox10.Text = H送り基準ピッチ円直径

                設計基本諸元設計.Instance.TextBox15.Text = K送り基準ピッチ円直径

                ' MC数 simplifies to C回数 * 180 / (2 * A圧力角数), which is C回数 * 22.5 degrees with
                ' A圧力角数 = 4.
                MC数 = C回数 * 180 * (PAI / A圧力角数 / 2) / PAI

                ' On the first sample the angle resets to -3 * MC数, so after the addition below
                ' the five samples get -2, -1, 0, 1 and 2 times MC数. With C回数 = 1 that is -45,
                ' -22.5, 0, 22.5 and 45.
                If H2 = A圧力角範囲 Then
                    A根元円弧２Ａ中心を求める = -MC数 * A圧力角数 / 2 - MC数
                End If

                A根元円弧２Ａ中心を求める = A根元円弧２Ａ中心を求める + MC数

                設定表示設定.Instance.TextBox12.Text = A根元円弧２Ａ中心を求める


                Dim KAＰ数(45) As Object

                ' ControlToothSurface runs after TextBox5, TextBox10, TextBox15 and TextBox12 all
                ' hold this sample's values, so it uses the current pair and angle.
                ToothSurfaceAnalysisForm.ControlToothSurface()

                Dim JA数(12) As Object
                ' The label lies on a circle of radius M底隙間 - C歯数 + J表面粗さ + 2, at the sample angle
                ' less half a step (C回数 * MC数 / 2), converted to radians by PAI / 180. It is
                ' shifted 3 to the right, and y is negated.
                JA数(0) = (M底隙間 - C歯数 + J表面粗さ + 2) * Math.Cos(PAI / 180 * (A根元円弧２Ａ中心を求める - C回数 * MC数 / 2)) + 3
                JA数(1) = -(M底隙間 - C歯数 + J表面粗さ + 2) * Math.Sin(PAI / 180 * (A根元円弧２Ａ中心を求める - C回数 * MC数 / 2))
                JA数(2) = 0
                JA数(3) = "歯数，転位係数"
                JA数(4) = 1
                JA数(8) = 0
                AnalysisDrawingFormB.文字Ｂ(JA数)

                Dim JB数(12) As Object
                ' The value labels sit 4 below the caption. The absolute value of M送り基準ピッチ円直径 *
                ' うず角の２分の１ is placed 3 further right, and K転位 another 7 beyond it.
                JB数(0) = (M底隙間 - C歯数 + J表面粗さ + 2) * Math.Cos(PAI / 180 * (A根元円弧２Ａ中心を求める - C回数 * MC数 / 2)) + 3 + 3
                JB数(1) = -(M底隙間 - C歯数 + J表面粗さ + 2) * Math.Sin(PAI / 180 * (A根元円弧２Ａ中心を求める - C回数 * MC数 / 2)) - 4
                JB数(2) = 0
                JB数(3) = Math.Abs(M送り基準ピッチ円直径 * うず角の２分の１)
                JB数(4) = 1
                JB数(8) = 0
                AnalysisDrawingFormB.文字Ｂ(JB数)

                Dim JC数(12) As Object
                JC数(0) = (M底隙間 - C歯数 + J表面粗さ + 2) * Math.Cos(PAI / 180 * (A根元円弧２Ａ中心を求める - C回数 * MC数 / 2)) + 10 + 3
                JC数(1) = -(M底隙間 - C歯数 + J表面粗さ + 2) * Math.Sin(PAI / 180 * (A根元円弧２Ａ中心を求める - C回数 * MC数 / 2)) - 4
                JC数(2) = 0
                JC数(3) = K送り基準ピッチ円直径
                JC数(4) = 1
                JC数(8) = 0
                AnalysisDrawingFormB.文字Ｂ(JC数)


            Next H2

        Next F2

        '最初の設定を戻す

        ホーム.Instance.RadioButton8.Checked = True

        ' The saved -1/0 codes put each HomeDetailSettingsForm checkbox back. On ホーム, RadioButton8
        ' has just been checked no matter which button was on before the sweep.
        If GA根元補正位置 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox33.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox33.Checked = False
        End If

        If E根元 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox32.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox32.Checked = False
        End If

        If D根元 = -1 Then
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = True
        Else
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = False
        End If


        ' Only codes 1, 2 and 4 map to a button. If I表示 still holds a different value from 解析設定,
        ' none of the three radio buttons is checked here.
        If I表示 = 1 Then
            HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
        ElseIf I表示 = 2 Then
            HomeDetailSettingsForm.Instance.RadioButton6.Checked = True

        ElseIf I表示 = 4 Then
            HomeDetailSettingsForm.Instance.RadioButton8.Checked = True

        End If

        ' The reverse mapping of K表示 is restored here. TextBox10, TextBox15 and TextBox12 are then
        ' rewritten from the copies taken before the sweep.
        If K表示 = 1 Then
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
        ElseIf K表示 = 3 Then
            HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
        ElseIf K表示 = 2 Then
            HomeDetailSettingsForm.Instance.RadioButton3.Checked = True

        End If


        設計基本諸元設計.Instance.TextBox10.Text = I歯数計算
        設計基本諸元設計.Instance.TextBox15.Text = G進み
        設定表示設定.Instance.TextBox12.Text = I組数

        図特性図.Instance.BringToFront()

    End Sub
End Class
