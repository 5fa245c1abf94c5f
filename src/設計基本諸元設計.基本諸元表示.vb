' Reads worm-gear design inputs from this form's text boxes and turns them into numeric specs,
' either as a fixed-slot array or as a text report. 基本諸元 parses the boxes and converts the angle
' inputs from degrees to radians. It derives the tool heights from ha02, applies options from
' radio buttons on 設定歯車設定, and packs the values into slots 1–4, 11–20 and 31–46 of a 101-element
' Double array. GetMirroredSpecs calls 基本諸元 and returns the same slot layout with the gear 1 and
' gear 2 roles exchanged. 基本諸元表示 re-reads the boxes on its own, rounds the values to three
' decimals and writes a report to TextBox77. Every read and write goes through 設計基本諸元設計.Instance
' rather than Me, so only the shared instance's controls are ever used.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of these input boxes is read with CDbl, so empty or non-numeric text raises
    ''' InvalidCastException in whichever method is reading at the time.
    ''' </summary>
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Report target, fully rewritten by each call to 基本諸元表示.
    ''' </summary>
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Nothing is cached: each call re-parses every box, so the result always reflects the current
    ''' text and the current radio-button state on 設定歯車設定.
    ''' </summary>
    Public Function 基本諸元() As Double()
    Dim βＰ, ＸＰ, Ｚ1, Ｚ2, ａ, mn, αn, x1, x2 As Double
    Dim Σ, ｂ1, ｂ2 As Double
    Dim ﾎﾞｱ1, c01, r01, ha01, hf01, h01, _
        ﾎﾞｱ2, c02, r02, ha02, hf02 As Double
    Dim Δx1, Δx2, Δａ1, Δａ2 As Double
    ' Each angle input goes through the factor π / 180, e.g. 20 degrees becomes about 0.34907
    ' radians.
    Dim π As Double = 3.14159265358979
    Σ = CDbl(設計基本諸元設計.Instance.TextBox1.Text)
    αn = Σ * (π / 180)
    Dim α0n As Double
    α0n = CDbl(設計基本諸元設計.Instance.TextBox2.Text)
    α0n = α0n * (π / 180)   '歯車の圧力角
    Ｚ1 = CDbl(設計基本諸元設計.Instance.TextBox3.Text)
    ' mn is loaded from TextBox19 and Ｚ2 from TextBox5, while 基本諸元表示 reads TextBox19 into Ｚ2 and
    ' TextBox5 into 回転比, so moving a box means updating both methods.
    mn = CDbl(設計基本諸元設計.Instance.TextBox19.Text)
    ａ = CDbl(設計基本諸元設計.Instance.TextBox4.Text)
    Ｚ2 = CDbl(設計基本諸元設計.Instance.TextBox5.Text)
    ｂ1 = 0
    βＰ = CDbl(設計基本諸元設計.Instance.TextBox6.Text)
    βＰ = βＰ * (π / 180)
    ' βPw and ＸＰ are fixed at zero, so the degree-to-radian multiplications that follow leave them
    ' at zero.
    Dim βPw As Double
    βPw = 0
    βPw = βPw * (π / 180)
    ＸＰ = 0
    ＸＰ = ＸＰ * (π / 180)
    ｂ2 = CDbl(設計基本諸元設計.Instance.TextBox7.Text)
    ' x1 and x2 are zero whatever the boxes hold; TextBox16 and TextBox15 feed Δx1 and Δx2
    ' instead.
    x1 = 0
    x2 = 0
    ' All four tool heights come from this one input: ha01 and h01 equal ha02, and hf01 and hf02
    ' are 1.25 times it, so ha02 = 2 gives hf01 = hf02 = 2.5.
    ha02 = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
    c01 = CDbl(設計基本諸元設計.Instance.TextBox11.Text)
    c02 = CDbl(設計基本諸元設計.Instance.TextBox10.Text)
    ha01 = ha02
    hf01 = 1.25 * ha02
    h01 = ha02
    hf02 = 1.25 * ha02
    r01 = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
    r02 = CDbl(設計基本諸元設計.Instance.TextBox12.Text)
    Δx1 = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
    Δx2 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
    Δａ1 = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
    Δａ2 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)

    ﾎﾞｱ2 = CDbl(設計基本諸元設計.Instance.TextBox18.Text)
    ﾎﾞｱ1 = CDbl(設計基本諸元設計.Instance.TextBox17.Text)
    ' With D = -1 the formula reduces to π − α0n, e.g. 20° (0.349 rad) becomes about 2.793 rad
    ' (160°).
    If 設定歯車設定.Instance.RadioButton35.Checked = True Then
        Dim D As Double = -1
        α0n = (1 - D) * π / 2 + D * α0n
    End If
    ' mn is negated first and Ｚ2 is then recomputed from the negated mn divided by Ｚ1, so this
    ' order matters; mn 2 with Ｚ1 1 gives Ｚ2 = -2, and Ｚ1 = 0 gives an infinite or NaN Ｚ2.
    If 設定歯車設定.Instance.RadioButton55.Checked = True Then
        mn = -mn
        Ｚ2 = mn / Ｚ1
                            '以下、基本設計計算の初期段階で、鏡像数値入力対応処理
        ｂ1 = -ｂ1
        βＰ = -βＰ
        ＸＰ = -ＸＰ
        ' ｂ1, ＸＰ and x2 are all zero at this point, so negating them leaves their magnitude at
        ' zero.
        x2 = -x2
    End If
    ' 諸元(100) has 101 slots indexed 0 to 100; slots that are never written (0, 5–10, 21–30, 42, 44
    ' and 47 up) stay 0, and callers read by these fixed slot numbers.
    Dim 諸元(100) As Double    '  基本設計用に１から50番まで
    諸元(1) = αn
    諸元(2) = α0n
    諸元(3) = Ｚ1
    諸元(4) = mn
    '11-20は基本設計結果出力欄
    諸元(11) = ａ
    諸元(12) = Ｚ2
    諸元(13) = ｂ1
    諸元(14) = βＰ
    諸元(15) = βPw
    諸元(16) = ＸＰ
    諸元(17) = ｂ2
    諸元(18) = x1
    諸元(19) = x2
    諸元(20) = ha02
    '21-30は現在未使用
    '31-50 て各歯車を歯切りするための工具の仕様
    諸元(31) = c01
    諸元(32) = c02
    諸元(33) = ha01
    諸元(34) = hf01
    諸元(35) = h01
    諸元(36) = hf02
    諸元(37) = r01
    諸元(38) = r02
    諸元(39) = Δx1
    諸元(40) = Δx2
    諸元(41) = Δａ1
    諸元(43) = Δａ2
    諸元(45) = ﾎﾞｱ2
    諸元(46) = ﾎﾞｱ1
    ' Slots 1, 2 and 14 hold radians; GetMirroredSpecs relies on that for its trigonometry.
    Return 諸元
    End Function

    ''' <summary>
    ''' Builds the set with gear 1 and gear 2 roles swapped, starting from 基本諸元. Every mirrored
    ''' value is worked out from the originals before any are copied back. If βＰ is 0,
    ''' Math.Sign(βＰ) is 0, so the mirrored βＰ is 0. If slot 12 is 0, 1 / 回転比 is Infinity.
    ''' </summary>
    Public Function GetMirroredSpecs() As Double()
        ' This 61-element array is replaced by the 101-element one that 基本諸元 returns, so the reads
        ' up to slot 46 stay in range.
        Dim 諸元(60) As Double
        諸元 = 設計基本諸元設計.Instance.基本諸元()
        ' Each spec has a plain variable for the input and a 鏡 twin for its mirrored value.
        Dim Σ, α0n, Ｚ1, Ｚ2, ａ, 回転比, ｂ1, βＰ, βPw, ＸＰ, ｂ2, x1, x2, ha02 As Double
        Dim c01, c02, ha01, hf01, h01, hf02, r01, r02, _
            Δx1, Δx2, Δａ1, Δａ2, ﾎﾞｱ2, ﾎﾞｱ1 As Double
        Dim Σ鏡, α0n鏡, Ｚ1鏡, Ｚ2鏡, ａ鏡, 回転比鏡, ｂ1鏡, βＰ鏡, βPw鏡, ＸＰ鏡, ｂ2鏡, x1鏡, x2鏡, ha02鏡 As Double
        Dim c01鏡, c02鏡, ha01鏡, hf01鏡, h01鏡, hf02鏡, r01鏡, r02鏡, _
            Δx1鏡, Δx2鏡, Δａ1鏡, Δａ2鏡, ﾎﾞｱ2鏡, ﾎﾞｱ1鏡 As Double

        Σ = 諸元(1)
        α0n = 諸元(2)
        Ｚ1 = 諸元(3)
        Ｚ2 = 諸元(4)
        ａ = 諸元(11)
        回転比 = 諸元(12)
        ｂ1 = 諸元(13)
        βＰ = 諸元(14)
        βPw = 諸元(15)
        ＸＰ = 諸元(16)
        ｂ2 = 諸元(17)
        x1 = 諸元(18)
        x2 = 諸元(19)
        ha02 = 諸元(20)
        c01 = 諸元(31)
        c02 = 諸元(32)
        ha01 = 諸元(33)
        hf01 = 諸元(34)
        h01 = 諸元(35)
        hf02 = 諸元(36)
        r01 = 諸元(37)
        r02 = 諸元(38)
        Δx1 = 諸元(39)
        Δx2 = 諸元(40)
        Δａ1 = 諸元(41)
        Δａ2 = 諸元(43)
        ﾎﾞｱ2 = 諸元(45)
        ﾎﾞｱ1 = 諸元(46)

        Dim send_n As Boolean
        send_n = 設定歯車設定.Instance.RadioButton55.Checked

        Σ鏡 = Σ
        α0n鏡 = α0n
        Ｚ1鏡 = Ｚ2
        Ｚ2鏡 = Ｚ1
        ａ鏡 = ａ
        回転比鏡 = 1 / 回転比
        ｂ1鏡 = ｂ1 / (Math.Cos(Σ) + Math.Sin(Σ) * Math.Tan(βＰ))
        βＰ鏡 = Math.Sign(βＰ) * Σ - βＰ
        βPw鏡 = βPw
        ＸＰ鏡 = -ＸＰ
        ｂ2鏡 = -ｂ2 + ａ
        ' Σ is in radians here. With Σ = 90°, cos is 0 and sin is 1, so x1鏡 = x2 and x2鏡 = x1. The
        ' lines above then give ｂ1鏡 = ｂ1 / tan βＰ and, for a positive βＰ of 30°, βＰ鏡 = 60°.
        x1鏡 = -x1 * Math.Cos(Σ) + x2 * Math.Sin(Σ)
        x2鏡 = x1 * Math.Sin(Σ) + x2 * Math.Cos(Σ)
        ha02鏡 = ha02
        c01鏡 = c02
        c02鏡 = c01
        ' The heights swap crosswise, ha01 with h01 and hf01 with hf02, while ha02 keeps its
        ' value. With 基本諸元's input ha01 and h01 are already equal.
        ha01鏡 = h01
        hf01鏡 = hf02
        h01鏡 = ha01
        hf02鏡 = hf01
        ' The radii, Δx, Δa and bore values swap one-for-one between gear 1 and gear 2.
        r01鏡 = r02
        r02鏡 = r01
        Δx1鏡 = Δx2
        Δx2鏡 = Δx1
        Δａ1鏡 = Δａ2
        Δａ2鏡 = Δａ1
        ﾎﾞｱ2鏡 = ﾎﾞｱ1
        ﾎﾞｱ1鏡 = ﾎﾞｱ2

        Σ = Σ鏡
        α0n = α0n鏡
        Ｚ1 = Ｚ1鏡
        Ｚ2 = Ｚ2鏡
        ａ = ａ鏡
        回転比 = 回転比鏡
        ｂ1 = ｂ1鏡
        βＰ = βＰ鏡
        βPw = βPw鏡
        ＸＰ = ＸＰ鏡
        ｂ2 = ｂ2鏡
        x1 = x1鏡
        x2 = x2鏡
        ha02 = ha02鏡
        c01 = c01鏡
        c02 = c02鏡
        ha01 = ha01鏡
        hf01 = hf01鏡
        h01 = h01鏡
        hf02 = hf02鏡
        r01 = r01鏡
        r02 = r02鏡
        Δx1 = Δx1鏡
        Δx2 = Δx2鏡
        Δａ1 = Δａ1鏡
        Δａ2 = Δａ2鏡
        ﾎﾞｱ2 = ﾎﾞｱ2鏡
        ﾎﾞｱ1 = ﾎﾞｱ1鏡

        ' Uses the same slot layout as 基本諸元, so callers can read either array with the same
        ' indices; slots 42 and 44 stay 0.
        Dim 結果(100) As Double
        結果(1) = Σ
        結果(2) = α0n
        結果(3) = Ｚ1
        結果(4) = Ｚ2
        結果(11) = ａ
        結果(12) = 回転比
        結果(13) = ｂ1
        結果(14) = βＰ
        結果(15) = βPw
        結果(16) = ＸＰ
        結果(17) = ｂ2
        結果(18) = x1
        結果(19) = x2
        結果(20) = ha02
        結果(31) = c01
        結果(32) = c02
        結果(33) = ha01
        結果(34) = hf01
        結果(35) = h01
        結果(36) = hf02
        結果(37) = r01
        結果(38) = r02
        結果(39) = Δx1
        結果(40) = Δx2
        結果(41) = Δａ1
        結果(43) = Δａ2
        結果(45) = ﾎﾞｱ2
        結果(46) = ﾎﾞｱ1
        Return 結果
    End Function

    ''' <summary>
    ''' Builds a report, not an array. It re-reads the boxes itself and does not call 基本諸元, so
    ''' RadioButton35 and RadioButton55 do not affect what it shows. TextBox77 is cleared, then
    ''' every line is appended with a leading vbCrLf, so the report starts with a blank line.
    ''' </summary>
    Public Sub 基本諸元表示()

        Dim Σ, αn, α0n, Ｚ1, Ｚ2, ａ, 回転比, ｂ1, βＰ, βＰ度, βPw, βPw度, ＸＰ, ＸＰ度 As Double
        Dim ｂ2, x1, x2, ha02, mn, c01, c02, ha01, hf01, h01, hf02 As Double
        Dim r01, r02, r01値, r02値, r012 As Double
        Dim Δx1, Δx2, Δａ1, Δａ2, ﾎﾞｱ1, ﾎﾞｱ2 As Double
        Dim 歯幅1, 歯幅2, α0n1, α0n度 As Double
        Dim c01表示, c02表示, x1表示, x2表示, Δx1表示, Δx2表示, Δａ1表示, Δａ2表示 As Double
        Dim n, c1, c2 As Double

        ' ﾍｰｽﾞ serves as π in this method.
        Dim ﾍｰｽﾞ As Double = 3.14159265358979
        Σ = CDbl(設計基本諸元設計.Instance.TextBox1.Text)
        αn = Σ * (ﾍｰｽﾞ / 180)
        α0n = CDbl(設計基本諸元設計.Instance.TextBox2.Text)
        α0n = α0n * (ﾍｰｽﾞ / 180)
        Ｚ1 = CDbl(設計基本諸元設計.Instance.TextBox3.Text)
        Ｚ2 = CDbl(設計基本諸元設計.Instance.TextBox19.Text)
        ａ = CDbl(設計基本諸元設計.Instance.TextBox4.Text)
        回転比 = CDbl(設計基本諸元設計.Instance.TextBox5.Text)
        ｂ1 = 0
        βＰ度 = CDbl(設計基本諸元設計.Instance.TextBox6.Text)
        βＰ = βＰ度 * (ﾍｰｽﾞ / 180)
        βPw度 = 0
        βPw = βPw度 * (ﾍｰｽﾞ / 180)
        ＸＰ度 = 0
        ＸＰ = ＸＰ度 * (ﾍｰｽﾞ / 180)
        ｂ2 = CDbl(設計基本諸元設計.Instance.TextBox7.Text)
        x1 = 0
        x2 = 0
        ' ha02 from TextBox8 is later copied into mn and printed as the module.
        ha02 = CDbl(設計基本諸元設計.Instance.TextBox8.Text)
        c01 = CDbl(設計基本諸元設計.Instance.TextBox11.Text)
        c02 = CDbl(設計基本諸元設計.Instance.TextBox10.Text)
        ha01 = ha02
        hf01 = 1.25 * ha02
        h01 = ha02
        hf02 = 1.25 * ha02
        r01 = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
        ' r01値 and r02値 keep copies for rounding, and r012 is their sum.
        r01値 = r01
        r02 = CDbl(設計基本諸元設計.Instance.TextBox12.Text)
        r02値 = r02
        r012 = r01 + r02
        Δx1 = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
        Δx2 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
        Δａ1 = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
        Δａ2 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)
        ﾎﾞｱ2 = CDbl(設計基本諸元設計.Instance.TextBox18.Text)
        ﾎﾞｱ1 = CDbl(設計基本諸元設計.Instance.TextBox17.Text)
'''''ここから桁落ちの処理を行う
        n = 1000
        ' Each block below rounds to three decimals: multiply by n = 1000, floor with Int, add 1
        ' when the remainder exceeds 0.5, then divide back. For example, 12.3456 → 12345.6 →
        ' 12345, and the remainder 0.6 makes it 12346 → 12.346. A remainder of exactly 0.5 rounds
        ' down, and negatives work because Int floors: -1.2346 → -1235 → -1.235.
        c1 = ａ
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        ａ = c1
        Σ = αn * (180 / ﾍｰｽﾞ)
        ' Σ is rebuilt from the radian αn, so the printed axis angle goes degrees → radians →
        ' degrees before rounding.
        c1 = Σ
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        Σ = c1
        ' ＸＰ度 is always 0 here, so this block leaves it at 0.
        c1 = ＸＰ度
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        ＸＰ度 = c1
        c1 = Ｚ1
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        Ｚ1 = c1
        歯幅1 = c01
        ' 歯幅1 is c01 from TextBox11 and is printed as b1.
        c1 = 歯幅1
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        歯幅1 = c1
        c1 = Ｚ2
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        Ｚ2 = c1
        c1 = 回転比
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        回転比 = c1
        c1 = ｂ1
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        ｂ1 = c1
        βＰ度 = βＰ * (180 / ﾍｰｽﾞ)
        ' βＰ度 is recomputed from the radian value instead of reusing the typed degrees, then
        ' rounded.
        c1 = βＰ度
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        βＰ度 = c1
        βPw度 = βPw * (180 / ﾍｰｽﾞ)
        c1 = βPw度
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        βPw度 = c1
        c1 = ｂ2
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        ｂ2 = c1
        c1 = x1
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        x1 = c1
        c1 = x2
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        x2 = c1
        ' mn is taken from ha02 (TextBox8), not from TextBox19.
        mn = ha02
        c1 = mn
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        mn = c1
        α0n1 = α0n
        α0n度 = α0n1 * (180 / ﾍｰｽﾞ)
        ' The test compares the radian value against π/2. An angle beyond 90° is shown folded as
        ' 180 minus its absolute size, so 160° prints as 20°.
        If ﾍｰｽﾞ / 2 < Math.Abs(α0n1) Then
            α0n度 = 180 - Math.Abs(α0n度)
        End If
        c1 = α0n度
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        α0n度 = c1
        歯幅2 = c02
        ' 歯幅2 is c02 from TextBox10. In the report, the ＸＰ line prints the rounded ｂ2 and the
        ' module line prints mn.
        c1 = 歯幅2
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        歯幅2 = c1
        c1 = ha01
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        ha01 = c1
        c1 = hf01
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        hf01 = c1
        c1 = h01
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        h01 = c1
        c1 = hf02
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        hf02 = c1
        c1 = r01値
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        r01値 = c1
        c1 = r02値
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        r02値 = c1
        c1 = r012
        c1 = c1 * n
        c2 = Int(c1)
        If c1 - c2 > 0.5 Then c2 = c2 + 1
        c1 = c2 / n
        r012 = c1

        設計基本諸元設計.Instance.TextBox77.Text = ""
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "  ━━━━━━━━━━━━━━━━━━"
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　  【基本諸元】　"
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "  ━━━━━━━━━━━━━━━━━━"
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & Σ
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & α0n度
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ウォーム条数    　　　Z1  =  " & Ｚ1
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & ａ
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ホイール歯数    　　  Z2  =  " & Ｚ2
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & 回転比
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & βＰ度
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & ｂ2
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & mn
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ウォーム歯幅    　　　b1  =  " & 歯幅1
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ホイール歯幅    　　　b2  =  " & 歯幅2
        ' The c01 and c02 lines print TextBox9 and TextBox12 re-read as typed, without rounding.
        ' These are the boxes that 基本諸元 loads as r01 and r02.
        c01表示 = CDbl(設計基本諸元設計.Instance.TextBox9.Text)
        c02表示 = CDbl(設計基本諸元設計.Instance.TextBox12.Text)
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ウォームバックラッシュ量    c01  =  " & c01表示
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ホイールバックラッシュ量    c02  =  " & c02表示
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf
        ' The x1 and x2 lines print TextBox16 and TextBox15 unrounded. The lines after print
        ' TextBox14 and 13 as Δx1 and Δx2, and TextBox18 and 17 as Δａ1 and Δａ2.
        x1表示 = CDbl(設計基本諸元設計.Instance.TextBox16.Text)
        x2表示 = CDbl(設計基本諸元設計.Instance.TextBox15.Text)
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ウォーム転位係数    x1  =  " & x1表示
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　ホイール転位係数    x2  =  " & x2表示
        Δx1表示 = CDbl(設計基本諸元設計.Instance.TextBox14.Text)
        Δx2表示 = CDbl(設計基本諸元設計.Instance.TextBox13.Text)
        Δａ1表示 = CDbl(設計基本諸元設計.Instance.TextBox18.Text)
        Δａ2表示 = CDbl(設計基本諸元設計.Instance.TextBox17.Text)
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　転位係数誤差1    Δx1  =  " & Δx1表示
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　転位係数誤差2    Δx2  = " & Δx2表示
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　軸間距離誤差量1    Δａ1  =  " & Δａ1表示
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf & "　　　　軸間距離誤差量2    Δａ2  =  " & Δａ2表示
        設計基本諸元設計.Instance.TextBox77.Text &= vbCrLf
    End Sub

    ''' <summary>
    ''' The click forwards to 基本諸元設計コントロール on the shared Instance.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        設計基本諸元設計.Instance.基本諸元設計コントロール()
    End Sub

End Class
