''' <summary>
''' Builds two text reports for a worm-and-wheel design form. 諸元表示 writes the specification sheet
''' into 設計諸元設計.TextBox78, and 諸量表示 writes the derived surface and meshing quantities into
''' TextBox76. Both read Double arrays from other forms at fixed indices, such as 設計諸元設計.諸元設計 and
''' the surface, range and contact methods of 設計各種. Each value is rounded to three decimals with the
''' same inline floor-and-compare step before it is appended as a labeled line. 諸元表示 derives module,
''' pitch, pressure angle, diameters, lead and tooth thickness itself, and picks sections from radio
''' buttons on 設定表示設定 and 設定歯車設定. 諸量表示 checks RadioButton23 before it re-reads the range and contact
''' arrays, then re-checks the buttons that were checked before.
''' </summary>
Public Class 設計諸元表示

    ''' <summary>
    ''' Computes every derived value first and writes the output only at the end, so all sections
    ''' print the same rounded numbers. Suffix 1 marks worm quantities, suffix 2 marks wheel
    ''' quantities, and the ラック variables hold the basic rack. Angles arrive in radians and become
    ''' degrees through 180/π before rounding. Trigonometric calls keep using the unrounded radians.
    ''' </summary>
    Public Sub 諸元表示()
        ' Local π used in every radian-to-degree step below. For example, 0.349066 rad × 180/π ≈
        ' 20.000°.
        Const 円周率 As Double = 3.14159265358979
        ' Scale for three-decimal rounding. It is set to 1000 before its first use: a value is
        ' multiplied by it, rounded to an integer, and divided back.
        Dim 丸め倍率 As Double
        ' Scratch value shared by every rounding block. It holds the scaled value and then the
        ' rounded result, which is copied back into the target variable.
        Dim 丸め値 As Double
        ' Floor of the scaled value from Int, raised by one when the remainder exceeds 0.5. It is
        ' declared Double, so no integer conversion takes place.
        Dim 丸め整数 As Double
        Dim 軸間距離 As Double
        ' Shaft angle in radians from index 1 of the design array. It is converted to degrees in
        ' 軸角 only for display.
        Dim 軸角rad As Double
        Dim 軸角 As Double
        ' Thread count from index 3. It is the divisor of the worm transverse pitch and the
        ' multiplier of the worm lead.
        Dim ウォーム条数 As Double
        Dim ホイール歯数 As Double
        Dim 回転比 As Double
        Dim 基準面の位置 As Double
        ' Reference-plane inclination in radians from index 14. The code also uses it as the worm
        ' helix angle, so every worm and wheel angle, pitch and thickness below depends on this
        ' one input.
        Dim 基準面傾きrad As Double
        Dim 基準面の傾き As Double
        ' Second inclination ψ from index 15. It is only converted, rounded and printed, in the
        ' meshing section.
        Dim 基準面傾きψrad As Double
        Dim 基準面の傾きψ As Double
        ' Reference point from indices 17 to 19. X also fixes both pitch diameters: d1 = 2·X and
        ' d2 = 2·(a − X).
        Dim 基準点X As Double
        Dim 基準点Y As Double
        Dim 基準点Z As Double
        ' Normal module from index 20. Module-based lengths below are computed from the rounded
        ' copy in 歯直角モジュール.
        Dim 諸元モジュール As Double
        Dim 歯直角モジュール As Double
        Dim 諸元圧力角 As Double
        Dim 圧力角rad As Double
        Dim 歯直角圧力角 As Double
        Dim 諸元ウォーム歯幅 As Double
        Dim ウォーム歯幅 As Double
        Dim 諸元ホイール歯幅 As Double
        Dim ホイール歯幅 As Double
        ' Addendum and dedendum inputs: indices 111 and 112 for the worm, 217 and 218 for the
        ' wheel. They are added to or subtracted from the pitch diameters.
        Dim 諸元歯末のたけ1 As Double
        Dim 諸元歯元のたけ1 As Double
        Dim 諸元歯末のたけ2 As Double
        Dim 諸元歯元のたけ2 As Double
        ' Thickness reductions from indices 37 and 38. Each is subtracted from the base tooth
        ' thickness of its own gear.
        Dim 歯厚減少量1 As Double
        Dim 歯厚減少量2 As Double
        ' Profile shift coefficients from indices 41 and 42. Each is summed with its error term
        ' (indices 43 and 44) inside the thickness formula.
        Dim 転位係数1 As Double
        Dim 転位係数2 As Double
        Dim 転位係数誤差1 As Double
        Dim 転位係数誤差2 As Double
        ' Backlash values from indices 39, 40 and 52. They are rounded and printed, but no formula
        ' below uses them.
        Dim ウォームバックラッシュ As Double
        Dim ホイールバックラッシュ As Double
        Dim 最終バックラッシュ As Double
        ' Worm helix angle in radians, copied from the reference-plane inclination. The lead angle
        ' and the wheel helix angle are both derived as π/2 minus this value.
        Dim ねじれ角rad As Double
        Dim 進み角rad As Double
        Dim ホイールねじれ角rad As Double
        Dim 正面モジュール1 As Double
        Dim 軸方向モジュール1 As Double
        Dim ピッチ円直径1 As Double
        Dim 正面ピッチ1 As Double
        Dim 歯直角ピッチ As Double
        Dim 軸方向ピッチ1 As Double
        Dim 正面圧力角1rad As Double
        Dim 正面圧力角1 As Double
        Dim 軸平面圧力角1rad As Double
        Dim 軸平面圧力角1 As Double
        Dim 歯末のたけ1 As Double
        Dim 歯先円直径1 As Double
        Dim 歯元のたけ1 As Double
        Dim 歯底円直径1 As Double
        Dim リード1 As Double
        Dim ねじれ角1 As Double
        Dim 進み角1 As Double
        Dim 頂げき1 As Double
        Dim 全歯たけ1 As Double
        ' Base thickness shared by both gears. It is first computed with the worm shift and then
        ' overwritten with the wheel shift, so the worm thickness must be taken from it before
        ' that overwrite.
        Dim 歯厚基準値 As Double
        Dim 歯直角円弧歯厚1 As Double
        Dim 正面円弧歯厚1 As Double
        Dim 軸平面円弧歯厚1 As Double
        Dim 正面モジュール2 As Double
        Dim ピッチ円直径2 As Double
        Dim 正面ピッチ2 As Double
        Dim 正面圧力角2rad As Double
        Dim 正面圧力角2 As Double
        Dim 歯末のたけ2 As Double
        Dim 歯先円直径2 As Double
        ' Reference diameter for the wheel root. It is computed with the same expression as
        ' ピッチ円直径2.
        Dim 歯底基準直径2 As Double
        Dim 歯元のたけ2 As Double
        Dim 歯底円直径2 As Double
        Dim リード2 As Double
        Dim ねじれ角2 As Double
        Dim 頂げき2 As Double
        Dim 全歯たけ2 As Double
        Dim 歯直角円弧歯厚2 As Double
        Dim 正面円弧歯厚2 As Double
        ' Basic-rack values are fixed multiples of the rounded module (1, 1.25, 0.25 and 2.25)
        ' plus half the normal pitch. They do not use the addendum or dedendum inputs.
        Dim ラック歯末のたけ As Double
        Dim ラック歯元のたけ As Double
        Dim ラック頂げき As Double
        Dim ラック全歯たけ As Double
        Dim ラック歯厚 As Double

        Dim 解析設定値(60) As Double
        解析設定値 = ホーム.解析設定()
        Dim 歯車設定値(60) As Double
        歯車設定値 = 設定歯車設定.歯車設定()
        Dim 表示設定値(60) As Double
        表示設定値 = 設定表示設定.表示設定()
        ' Design array from 設計諸元設計.諸元設計. The assignment replaces the 301-element local with the
        ' returned array, and every read below uses a fixed index, for example 11 for centre
        ' distance and 12 for ratio.
        Dim 諸元変数(300) As Double
        諸元変数 = 設計諸元設計.諸元設計()
        軸間距離 = 諸元変数(11)
        軸角rad = 諸元変数(1)
        ウォーム条数 = 諸元変数(3)
        ホイール歯数 = 諸元変数(4)
        回転比 = 諸元変数(12)
        基準面の位置 = 諸元変数(13)
        基準面傾きrad = 諸元変数(14)
        基準面傾きψrad = 諸元変数(15)
        基準点X = 諸元変数(17)
        基準点Y = 諸元変数(18)
        基準点Z = 諸元変数(19)
        諸元モジュール = 諸元変数(20)
        諸元圧力角 = 諸元変数(2)
        諸元ウォーム歯幅 = 諸元変数(31)
        諸元ホイール歯幅 = 諸元変数(32)
        歯厚減少量1 = 諸元変数(37)
        歯厚減少量2 = 諸元変数(38)
        転位係数1 = 諸元変数(41)
        転位係数2 = 諸元変数(42)
        転位係数誤差1 = 諸元変数(43)
        転位係数誤差2 = 諸元変数(44)
        ウォームバックラッシュ = 諸元変数(39)
        ホイールバックラッシュ = 諸元変数(40)
        最終バックラッシュ = 諸元変数(52)
        諸元歯末のたけ1 = 諸元変数(111)
        諸元歯元のたけ1 = 諸元変数(112)
        諸元歯末のたけ2 = 諸元変数(217)
        諸元歯元のたけ2 = 諸元変数(218)
        Dim 歯面諸元変数(45) As Double
        歯面諸元変数 = 設計各種.歯面諸元()
        Dim 歯面諸元変数Ｂ(45) As Double
        歯面諸元変数Ｂ = 設計各種.GetToothSurfaceSpecs()
        Dim 変数範囲値(45) As Double
        変数範囲値 = 設計各種.変数範囲()
        Dim 接触幾何変数(45) As Double
        接触幾何変数 = 設計各種.ComputeContactGeometry()

        丸め倍率 = 1000
        丸め値 = 軸間距離
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Rounds half-up to three decimals on positive values: Int floors, and only a remainder
        ' above 0.5 adds one. Example: 40.12345 × 1000 = 40123.45, Int gives 40123, the remainder
        ' 0.45 stays down, result 40.123. 40.1236 gives 40124 and 40.124. A remainder of exactly
        ' 0.5 stays down. Int floors toward −∞, so −1.2344 becomes −1234.4 → −1235 → remainder 0.6
        ' → −1234 → −1.234.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        軸間距離 = 丸め値
        軸角 = 軸角rad * (180 / 円周率)
        丸め値 = 軸角
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The shaft angle was converted with 180/π just before this rounding. For example,
        ' 1.5707963 rad becomes 90.000°.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        軸角 = 丸め値
        丸め値 = ウォーム条数
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The thread count goes through the same three-decimal rounding as the lengths. A
        ' fractional count from the array therefore survives to three decimals instead of becoming
        ' a whole number.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ウォーム条数 = 丸め値
        ウォーム歯幅 = 諸元ウォーム歯幅
        丸め値 = ウォーム歯幅
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ウォーム歯幅 = 丸め値
        丸め値 = ホイール歯数
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The tooth count is rounded to three decimals here and made absolute only just before
        ' output.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ホイール歯数 = 丸め値
        丸め値 = 回転比
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        回転比 = 丸め値
        丸め値 = 基準面の位置
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The reference-plane position is rounded here. The meshing section replaces it with its
        ' absolute value before printing it.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準面の位置 = 丸め値
        基準面の傾き = 基準面傾きrad * (180 / 円周率)
        丸め値 = 基準面の傾き
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The rounded degree form of the inclination later becomes the worm helix angle β1.
        ' Trigonometric calls keep the unrounded radian value.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準面の傾き = 丸め値
        基準面の傾きψ = 基準面傾きψrad * (180 / 円周率)
        丸め値 = 基準面の傾きψ
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' ψ is converted and rounded here and printed only in the meshing section.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準面の傾きψ = 丸め値
        丸め値 = 基準点X
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' X is rounded before the pitch diameter is taken from it, so d1 is exactly twice the
        ' printed XP.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準点X = 丸め値
        丸め値 = 基準点Y
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準点Y = 丸め値
        丸め値 = 基準点Z
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Y and Z keep their sign until the meshing section replaces them with absolute values.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準点Z = 丸め値
        歯直角モジュール = 諸元モジュール
        丸め値 = 歯直角モジュール
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Every later module-based value uses this rounded module, including clearance 0.25·mn and
        ' whole depth 2.25·mn.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        歯直角モジュール = 丸め値
        圧力角rad = 諸元圧力角
        歯直角圧力角 = 圧力角rad * (180 / 円周率)
        ' When the magnitude of the pressure angle exceeds π/2, the degree value is mirrored to
        ' 180 − |deg|. For example, 2.7925 rad (≈160°) shows as 20°, and −160° also shows as 20°.
        ' The radian value itself is not changed and still feeds the tangents below.
        If 円周率 / 2 < Math.Abs(圧力角rad) Then
            歯直角圧力角 = 180 - Math.Abs(歯直角圧力角)
        End If
        丸め値 = 歯直角圧力角
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        歯直角圧力角 = 丸め値
        ホイール歯幅 = 諸元ホイール歯幅
        丸め値 = ホイール歯幅
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The wheel face width is copied from index 32 and rounded. It is printed as b2 in every
        ' section.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ホイール歯幅 = 丸め値
        丸め値 = 諸元歯末のたけ1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The rounded addendum and dedendum are what the tip and root diameters add, so those
        ' diameters are sums of rounded terms and are not rounded again.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        諸元歯末のたけ1 = 丸め値
        丸め値 = 諸元歯元のたけ1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        諸元歯元のたけ1 = 丸め値
        丸め値 = 諸元歯末のたけ2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        諸元歯末のたけ2 = 丸め値
        丸め値 = 諸元歯元のたけ2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        諸元歯元のたけ2 = 丸め値
        丸め値 = ウォームバックラッシュ
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The backlash values are only rounded and displayed. Nothing later in this method uses
        ' them in a calculation.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ウォームバックラッシュ = 丸め値
        丸め値 = ホイールバックラッシュ
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ホイールバックラッシュ = 丸め値
        丸め値 = 最終バックラッシュ
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        最終バックラッシュ = 丸め値

        ねじれ角rad = 基準面傾きrad
        正面モジュール1 = 歯直角モジュール / Math.Cos(ねじれ角rad)
        丸め値 = 正面モジュール1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Worm transverse module = mn / cos β. Example: mn = 2 and β = 80° give cos 80° ≈
        ' 0.173648, so mt1 ≈ 11.518. As β approaches ±90° the cosine approaches zero and the
        ' quotient grows very large.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面モジュール1 = 丸め値
        進み角rad = 円周率 / 2 - ねじれ角rad
        軸方向モジュール1 = 歯直角モジュール / Math.Cos(進み角rad)
        丸め値 = 軸方向モジュール1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The lead angle is set to π/2 − β, so the axial module mn / cos γ equals mn / sin β. With
        ' β = 80° that is 2 / 0.984808 ≈ 2.031.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        軸方向モジュール1 = 丸め値
        ピッチ円直径1 = 2 * 基準点X
        正面ピッチ1 = 円周率 * ピッチ円直径1 / ウォーム条数
        歯直角ピッチ = 正面ピッチ1 * Math.Cos(ねじれ角rad)
        丸め値 = 歯直角ピッチ
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' d1 = 2·XP, transverse pitch = π·d1 / Z1, and normal pitch = that value × cos β, taken
        ' before the transverse pitch is rounded. Example: XP = 10 and Z1 = 1 give d1 = 20, pt1 ≈
        ' 62.832 and pn ≈ 10.911. A zero thread count makes the Double quotient infinite or NaN
        ' instead of raising an error.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        歯直角ピッチ = 丸め値
        正面ピッチ1 = 円周率 * ピッチ円直径1 / ウォーム条数
        丸め値 = 正面ピッチ1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The transverse pitch is recomputed from the same inputs and only then rounded. The
        ' normal pitch above therefore came from the unrounded value.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面ピッチ1 = 丸め値
        軸方向ピッチ1 = 歯直角ピッチ / Math.Cos(進み角rad)
        丸め値 = 軸方向ピッチ1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Axial pitch = the rounded normal pitch / cos γ (= sin β). With pn = 10.911 and β = 80°:
        ' 10.911 / 0.984808 ≈ 11.079.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        軸方向ピッチ1 = 丸め値
        正面圧力角1rad = Math.Atan(Math.Tan(圧力角rad) / Math.Cos(ねじれ角rad))
        正面圧力角1 = 正面圧力角1rad * (180 / 円周率)
        ' Transverse pressure angle = atan(tan αn / cos β). With αn = 20° and β = 80°: 0.363970 /
        ' 0.173648 ≈ 2.096, and atan gives ≈ 64.49°. The same mirroring test on |αn| against π/2
        ' applies.
        If 円周率 / 2 < Math.Abs(圧力角rad) Then
            正面圧力角1 = 180 - Math.Abs(正面圧力角1)
        End If
        丸め値 = 正面圧力角1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面圧力角1 = 丸め値
        軸平面圧力角1rad = Math.Atan(Math.Tan(圧力角rad) / Math.Cos(進み角rad))
        軸平面圧力角1 = 軸平面圧力角1rad * (180 / 円周率)
        ' The axial-plane pressure angle divides by cos γ instead: 0.363970 / 0.984808 ≈ 0.369585,
        ' and atan gives ≈ 20.28°.
        If 円周率 / 2 < Math.Abs(圧力角rad) Then
            軸平面圧力角1 = 180 - Math.Abs(軸平面圧力角1)
        End If
        丸め値 = 軸平面圧力角1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        軸平面圧力角1 = 丸め値
        歯末のたけ1 = 諸元歯末のたけ1
        歯先円直径1 = ピッチ円直径1 + 2 * 歯末のたけ1
        歯元のたけ1 = 諸元歯元のたけ1
        歯底円直径1 = ピッチ円直径1 - 2 * 歯元のたけ1
        リード1 = ウォーム条数 * 軸方向ピッチ1
        丸め値 = リード1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Tip and root diameters are d1 ± 2 × the rounded addendum or dedendum. Worm lead = Z1 ×
        ' rounded axial pitch, for example 2 × 11.079 = 22.158.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        リード1 = 丸め値
        ねじれ角rad = 基準面傾きrad
        ねじれ角1 = 基準面の傾き
        丸め値 = ねじれ角1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' β1 is the already rounded degree inclination, so it equals βP as it stood before the
        ' output blocks apply Math.Abs. The radian angle is reassigned the same value it already
        ' held.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ねじれ角1 = 丸め値
        進み角rad = 円周率 / 2 - ねじれ角rad
        進み角1 = 90 - ねじれ角1
        丸め値 = 進み角1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' γ1 = 90 − β1 in degrees, so β1 = 80 gives 10. The radian lead angle was reset to π/2 − β
        ' for the thickness conversions below.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        進み角1 = 丸め値
        頂げき1 = 0.25 * 歯直角モジュール
        全歯たけ1 = 2.25 * 歯直角モジュール
        歯厚基準値 = 歯直角ピッチ / 2 + 2 * 歯直角モジュール * (転位係数1 + 転位係数誤差1) * Math.Tan(圧力角rad)
        歯直角円弧歯厚1 = 歯厚基準値 - 歯厚減少量1
        丸め値 = 歯直角円弧歯厚1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Normal thickness = pn/2 + 2·mn·(x + Δx)·tan αn − reduction. Example: pn = 6.283, mn = 2,
        ' x1 = 0.1, Δx1 = 0, αn = 20°, reduction 0.05 gives 3.1416 + 0.1456 − 0.05 ≈ 3.237.
        ' Clearance and whole depth are fixed at 0.25·mn and 2.25·mn regardless of the addendum
        ' and dedendum inputs.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        歯直角円弧歯厚1 = 丸め値
        正面円弧歯厚1 = 歯直角円弧歯厚1 / Math.Cos(ねじれ角rad)
        丸め値 = 正面円弧歯厚1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Transverse thickness = the rounded normal thickness / cos β. For β = 80° it is about
        ' 5.76 times the normal value.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面円弧歯厚1 = 丸め値
        軸平面円弧歯厚1 = 歯直角円弧歯厚1 / Math.Cos(進み角rad)
        丸め値 = 軸平面円弧歯厚1
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Axial-plane thickness = the rounded normal thickness / cos γ. For example, 3.237 /
        ' 0.984808 ≈ 3.287.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        軸平面円弧歯厚1 = 丸め値

        ホイールねじれ角rad = 円周率 / 2 - ねじれ角rad
        正面モジュール2 = 歯直角モジュール / Math.Cos(ホイールねじれ角rad)
        丸め値 = 正面モジュール2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The wheel helix angle is the complement π/2 − β, so the wheel transverse module mn / sin
        ' β matches the worm axial module before rounding. With mn = 2 and β = 80°, both are
        ' 2.031.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面モジュール2 = 丸め値
        ピッチ円直径2 = 2 * (軸間距離 - 基準点X)
        正面ピッチ2 = 円周率 * ピッチ円直径2 / ホイール歯数
        丸め値 = 正面ピッチ2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The wheel pitch diameter is twice what remains of the centre distance, d2 = 2(a − XP),
        ' using both rounded values. For example, a = 50 and XP = 10 give d2 = 80; with Z2 = 40
        ' the transverse pitch is π·80/40 ≈ 6.283. A negative a − XP or Z2 makes the pitch
        ' negative until the later Math.Abs.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面ピッチ2 = 丸め値
        正面圧力角2rad = Math.Atan(Math.Tan(圧力角rad) / Math.Cos(ホイールねじれ角rad))
        正面圧力角2 = 正面圧力角2rad * (180 / 円周率)
        ' This test compares the signed radian angle with π/2, unlike the two worm-side tests, so
        ' only a positive angle beyond π/2 is mirrored. A negative result keeps its sign until
        ' Math.Abs is applied before output.
        If 円周率 / 2 < 圧力角rad Then
            正面圧力角2 = 180 - Math.Abs(正面圧力角2)
        End If
        丸め値 = 正面圧力角2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The wheel transverse pressure angle atan(tan αn / sin β) is rounded here. With αn = 20°
        ' and β = 80° it is ≈ 20.28°, the same as the worm axial-plane angle.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面圧力角2 = 丸め値
        歯末のたけ2 = 諸元歯末のたけ2
        歯先円直径2 = ピッチ円直径2 + 2 * 歯末のたけ2
        歯底基準直径2 = 2 * (軸間距離 - 基準点X)
        歯元のたけ2 = 諸元歯元のたけ2
        歯底円直径2 = 歯底基準直径2 - 2 * 歯元のたけ2
        リード2 = 円周率 * ピッチ円直径2 / Math.Tan(ホイールねじれ角rad)
        丸め値 = リード2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Wheel lead = π·d2 / tan(π/2 − β) = π·d2·tan β. With d2 = 80 and β = 80°: 251.327 /
        ' 0.176327 ≈ 1425.35. The root diameter is 2(a − XP) − 2·hf2, the same base as d2.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        リード2 = 丸め値
        ホイールねじれ角rad = 円周率 / 2 - ねじれ角rad
        ねじれ角2 = 90 - ねじれ角1
        丸め値 = ねじれ角2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' β2 = 90 − β1 uses the signed, rounded worm angle. For a non-negative β1 the two printed
        ' helix angles sum to 90.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ねじれ角2 = 丸め値
        歯末のたけ2 = 諸元歯末のたけ2
        歯元のたけ2 = 諸元歯元のたけ2
        頂げき2 = 0.25 * 歯直角モジュール
        全歯たけ2 = 2.25 * 歯直角モジュール
        歯厚基準値 = 歯直角ピッチ / 2 + 2 * 歯直角モジュール * (転位係数2 + 転位係数誤差2) * Math.Tan(圧力角rad)
        歯直角円弧歯厚2 = 歯厚基準値 - 歯厚減少量2
        丸め値 = 歯直角円弧歯厚2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The wheel thickness reuses the worm normal pitch with x2 and Δx2. The addendum and
        ' dedendum lines just before it reassign the values they already held.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        歯直角円弧歯厚2 = 丸め値
        正面円弧歯厚2 = 歯直角円弧歯厚2 / Math.Cos(ホイールねじれ角rad)
        丸め値 = 正面円弧歯厚2
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Wheel transverse thickness = sn2 / cos(π/2 − β) = sn2 / sin β. For β = 80° that divides
        ' by 0.984808.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        正面円弧歯厚2 = 丸め値

        ラック歯末のたけ = 歯直角モジュール
        ラック歯元のたけ = 1.25 * 歯直角モジュール
        ラック頂げき = 0.25 * 歯直角モジュール
        ラック全歯たけ = 2.25 * 歯直角モジュール
        ラック歯厚 = 歯直角ピッチ / 2
        ホイール歯数 = Math.Abs(ホイール歯数)
        正面ピッチ2 = Math.Abs(正面ピッチ2)
        正面圧力角1 = Math.Abs(正面圧力角1)
        軸平面圧力角1 = Math.Abs(軸平面圧力角1)
        リード1 = Math.Abs(リード1)
        ねじれ角1 = Math.Abs(ねじれ角1)
        軸平面円弧歯厚1 = Math.Abs(軸平面円弧歯厚1)
        正面モジュール2 = Math.Abs(正面モジュール2)
        正面圧力角2 = Math.Abs(正面圧力角2)
        リード2 = Math.Abs(リード2)

        ' These locals serve only the 転位等 section. They are parsed from text boxes on 設計基本諸元設計,
        ' not from the design array, so the printed x1, x2, backlash and error values show what is
        ' typed there. The calculations above used array indices 39 to 44.
        Dim 入力バックラッシュ1 As Double
        Dim 入力バックラッシュ2 As Double
        Dim 入力転位係数1 As Double
        Dim 入力転位係数2 As Double
        ' The centre-distance error amounts are read and printed but not used in any formula in
        ' this method.
        Dim 軸間距離誤差1 As Double
        Dim 軸間距離誤差2 As Double
        Dim 入力転位係数誤差1 As Double
        Dim 入力転位係数誤差2 As Double

        ' Only this block assigns TextBox78.Text with "="; every later block appends with "&=".
        ' The box is restarted only when RadioButton21, RadioButton56 and RadioButton36 are all
        ' checked; otherwise new sections are added after the existing text. CDbl throws on
        ' non-numeric text, which stops the method partway through.
        If 設定表示設定.RadioButton21.Checked And 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
            設計諸元設計.TextBox78.Text = "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.TextBox78.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.TextBox78.Text &= vbCrLf & "　【設計諸量】　諸元"
            設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.TextBox78.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
            設計諸元設計.TextBox78.Text &= vbCrLf
            設計諸元設計.TextBox78.Text &= vbCrLf
            設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.TextBox78.Text &= vbCrLf & "　【転位等】"
            設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            設計諸元設計.TextBox78.Text &= vbCrLf
            設計諸元設計.TextBox78.Text &= vbCrLf & "－転位－"
            設計諸元設計.TextBox78.Text &= vbCrLf
            入力転位係数1 = CDbl(設計基本諸元設計.TextBox16.Text)
            入力転位係数2 = CDbl(設計基本諸元設計.TextBox15.Text)
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム転位係数    x1  =  " & 入力転位係数1
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール転位係数    x2  =  " & 入力転位係数2
            設計諸元設計.TextBox78.Text &= vbCrLf
            設計諸元設計.TextBox78.Text &= vbCrLf & "－バックラッシュ（設計）－"
            設計諸元設計.TextBox78.Text &= vbCrLf
            入力バックラッシュ1 = CDbl(設計基本諸元設計.TextBox9.Text)
            入力バックラッシュ2 = CDbl(設計基本諸元設計.TextBox12.Text)
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォームバックラッシュ量    c01  =  " & 入力バックラッシュ1
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイールバックラッシュ量    c02  =  " & 入力バックラッシュ2
            設計諸元設計.TextBox78.Text &= vbCrLf
            設計諸元設計.TextBox78.Text &= vbCrLf & "－軸間誤差－"
            設計諸元設計.TextBox78.Text &= vbCrLf
            入力転位係数誤差1 = CDbl(設計基本諸元設計.TextBox14.Text)
            入力転位係数誤差2 = CDbl(設計基本諸元設計.TextBox13.Text)
            軸間距離誤差1 = CDbl(設計基本諸元設計.TextBox18.Text)
            軸間距離誤差2 = CDbl(設計基本諸元設計.TextBox17.Text)
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　転位係数誤差1    Δx1  =  " & 入力転位係数誤差1
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　転位係数誤差2    Δx2  = " & 入力転位係数誤差2
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸間距離誤差量1    Δａ1  =  " & 軸間距離誤差1
            設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸間距離誤差量2    Δａ2  =  " & 軸間距離誤差2
            設計諸元設計.TextBox78.Text &= vbCrLf
        End If

        ' The standard section is the only one that ends with the 基準ラック block. Its header and body
        ' are guarded by the same pair of gear-setting buttons.
        If 設定表示設定.RadioButton21.Checked Then
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.TextBox78.Text &= vbCrLf & "　【標準諸元】"
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.TextBox78.Text &= vbCrLf
            End If
            ' βP is replaced by its absolute value before printing. Because the variable itself
            ' changes, every later section also prints the absolute value. The sign notes after it
            ' are fixed text.
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf & "－基本諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & 軸間距離
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & 軸角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム条数    　　　Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯数    　　  Z2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & 回転比
                基準面の傾き = Math.Abs(基準面の傾き)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & 基準面の傾き
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれの場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれの場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & 基準点X
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム歯幅    　　　b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯幅    　　　b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ（最終）   c  =  " & 最終バックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ウォーム諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　条数                   　 Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面モジュール)　　 ｍｔ１   =  " & 正面モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向モジュール　  ｍｘ1   =  " & 軸方向モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　   ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面ピッチ)   　 　  　ｐｔ１  =  " & 正面ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向ピッチ   　　 　 ｐｘ1  =  " & 軸方向ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　   αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面圧力角)　　　　  αｔ1  =  " & 正面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面圧力角    　　 αｘ1  =  " & 軸平面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ１  =  " & 歯先円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径     　　  ｄ１  =  " & ピッチ円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ１  =  " & 歯底円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅    　　　　　 　　　 b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　   ｐz1  =  " & リード1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角     β1  =  " & ねじれ角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上の進み角     　γ１  =  " & 進み角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ   　　　　  ｈａ1  =  " & 歯末のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ    　　　　 ｈｆ1  =  " & 歯元のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき   　　　　　　 　 ｃ１  =  " & 頂げき1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ   　　　　　   ｈ1  =  " & 全歯たけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚  　　ｓｎ1  =  " & 歯直角円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面円弧歯厚)   　　ｓｔ1  =  " & 正面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面円弧歯厚  　　ｓｘ1  =  " & 軸平面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c01  =  " & ウォームバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ホイール諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯数    Ｚ2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ2   =  " & 正面モジュール2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ     　　 ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ    　　　　 ｐｔ2  =  " & 正面ピッチ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　  αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　 αｔ2  =  " & 正面圧力角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ2  =  " & 歯先円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径   　　　 ｄ2  =  " & ピッチ円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ2  =  " & 歯底円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅   　　　　　　　　  b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　  ｐz2  =  " & リード2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角    β2  =  " & ねじれ角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ  　　　　  ｈａ2  =  " & 歯末のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ  　　　　  ｈｆ2  =  " & 歯元のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　    ｃ2  =  " & 頂げき2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ    　　　　　 ｈ2  =  " & 全歯たけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚 　　ｓｎ2  =  " & 歯直角円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚 　　　 ｓｔ2  =  " & 正面円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c02  =  " & ホイールバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－基準ラック諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール    ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　　ｐｎ 　= 　" & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角   　　  αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ　　　　　  ｈａR 　= 　" & ラック歯末のたけ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ 　　 　　  ｈｆR  = 　" & ラック歯元のたけ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　　  ｃR 　= 　" & ラック頂げき
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ  　　　　　　 ｈR 　= 　" & ラック全歯たけ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角歯厚(ラック中心線上)  ｓｎR 　= 　" & ラック歯厚
                設計諸元設計.TextBox78.Text &= vbCrLf
            End If
        End If

        ' Each of the four display buttons is tested on its own. If more than one is checked, the
        ' matching sections are appended in this order: standard, processing, gear, meshing.
        If 設定表示設定.RadioButton20.Checked Then
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.TextBox78.Text &= vbCrLf & "　【加工諸元】　"
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.TextBox78.Text &= vbCrLf
            End If
            ' The processing body repeats the basic, worm and wheel blocks of the standard section
            ' without the rack block.
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf & "－基本諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & 軸間距離
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & 軸角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム条数    　　　Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯数    　　  Z2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & 回転比
                基準面の傾き = Math.Abs(基準面の傾き)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & 基準面の傾き
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれの場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれの場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & 基準点X
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム歯幅    　　　b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯幅    　　　b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ（最終）   c  =  " & 最終バックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ウォーム諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　条数                   　 Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面モジュール)　　 ｍｔ１   =  " & 正面モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向モジュール　  ｍｘ1   =  " & 軸方向モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　   ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面ピッチ)   　 　  　ｐｔ１  =  " & 正面ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向ピッチ   　　 　 ｐｘ1  =  " & 軸方向ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　   αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面圧力角)　　　　  αｔ1  =  " & 正面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面圧力角    　　 αｘ1  =  " & 軸平面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ１  =  " & 歯先円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径     　　  ｄ１  =  " & ピッチ円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ１  =  " & 歯底円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅    　　　　　 　　　 b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　   ｐz1  =  " & リード1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角     β1  =  " & ねじれ角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上の進み角     　γ１  =  " & 進み角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ   　　　　  ｈａ1  =  " & 歯末のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ    　　　　 ｈｆ1  =  " & 歯元のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき   　　　　　　 　 ｃ１  =  " & 頂げき1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ   　　　　　   ｈ1  =  " & 全歯たけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚  　　ｓｎ1  =  " & 歯直角円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面円弧歯厚)   　　ｓｔ1  =  " & 正面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面円弧歯厚  　　ｓｘ1  =  " & 軸平面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c01  =  " & ウォームバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ホイール諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯数    Ｚ2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ2   =  " & 正面モジュール2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ     　　 ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ    　　　　 ｐｔ2  =  " & 正面ピッチ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　  αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　 αｔ2  =  " & 正面圧力角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ2  =  " & 歯先円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径   　　　 ｄ2  =  " & ピッチ円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ2  =  " & 歯底円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅   　　　　　　　　  b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　  ｐz2  =  " & リード2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角    β2  =  " & ねじれ角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ  　　　　  ｈａ2  =  " & 歯末のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ  　　　　  ｈｆ2  =  " & 歯元のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　    ｃ2  =  " & 頂げき2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ    　　　　　 ｈ2  =  " & 全歯たけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚 　　ｓｎ2  =  " & 歯直角円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚 　　　 ｓｔ2  =  " & 正面円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c02  =  " & ホイールバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
            End If
        End If

        ' The gear section header leaves out the trailing blank line that the other headers add.
        If 設定表示設定.RadioButton22.Checked Then
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.TextBox78.Text &= vbCrLf & "　【歯車諸元】　"
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            End If
            ' The gear body adds fixed note lines and then repeats the basic, worm and wheel
            ' blocks.
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　※次の項目は歯車とラックの設計基準点で考える． "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　　　　　＝加工諸元 "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　　　モジュール，ピッチ，圧力角，リード， "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　　　ねじれ角，歯厚等 "
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－基本諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & 軸間距離
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & 軸角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム条数    　　　Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯数    　　  Z2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & 回転比
                基準面の傾き = Math.Abs(基準面の傾き)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & 基準面の傾き
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれの場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれの場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & 基準点X
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム歯幅    　　　b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯幅    　　　b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ（最終）   c  =  " & 最終バックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ウォーム諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　条数                   　 Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面モジュール)　　 ｍｔ１   =  " & 正面モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向モジュール　  ｍｘ1   =  " & 軸方向モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　   ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面ピッチ)   　 　  　ｐｔ１  =  " & 正面ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向ピッチ   　　 　 ｐｘ1  =  " & 軸方向ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　   αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面圧力角)　　　　  αｔ1  =  " & 正面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面圧力角    　　 αｘ1  =  " & 軸平面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ１  =  " & 歯先円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径     　　  ｄ１  =  " & ピッチ円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ１  =  " & 歯底円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅    　　　　　 　　　 b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　   ｐz1  =  " & リード1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角     β1  =  " & ねじれ角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上の進み角     　γ１  =  " & 進み角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ   　　　　  ｈａ1  =  " & 歯末のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ    　　　　 ｈｆ1  =  " & 歯元のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき   　　　　　　 　 ｃ１  =  " & 頂げき1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ   　　　　　   ｈ1  =  " & 全歯たけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚  　　ｓｎ1  =  " & 歯直角円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面円弧歯厚)   　　ｓｔ1  =  " & 正面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面円弧歯厚  　　ｓｘ1  =  " & 軸平面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c01  =  " & ウォームバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ホイール諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯数    Ｚ2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ2   =  " & 正面モジュール2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ     　　 ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ    　　　　 ｐｔ2  =  " & 正面ピッチ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　  αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　 αｔ2  =  " & 正面圧力角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ2  =  " & 歯先円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径   　　　 ｄ2  =  " & ピッチ円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ2  =  " & 歯底円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅   　　　　　　　　  b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　  ｐz2  =  " & リード2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角    β2  =  " & ねじれ角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ  　　　　  ｈａ2  =  " & 歯末のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ  　　　　  ｈｆ2  =  " & 歯元のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　    ｃ2  =  " & 頂げき2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ    　　　　　 ｈ2  =  " & 全歯たけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚 　　ｓｎ2  =  " & 歯直角円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚 　　　 ｓｔ2  =  " & 正面円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c02  =  " & ホイールバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
            End If
        End If

        ' The meshing section is the only one that prints ZA, βψ, YP and ZP.
        If 設定表示設定.RadioButton23.Checked Then
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.TextBox78.Text &= vbCrLf & "　【かみあい諸元】　"
                設計諸元設計.TextBox78.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
                設計諸元設計.TextBox78.Text &= vbCrLf
            End If
            ' ZA, βP, βψ, YP and ZP are each overwritten with their absolute values right before
            ' they are printed. The sign conventions are given only as the fixed note lines that
            ' follow each value.
            If 設定歯車設定.RadioButton56.Checked And 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox78.Text &= vbCrLf & "－基本諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸間距離   　  　　　　a  =  " & 軸間距離
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸角   　　　　 　　　　 Σ  =   " & 軸角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム条数    　　　Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯数    　　  Z2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　回転比  　　　　　　　　ｉ  =  " & 回転比
                基準面の位置 = Math.Abs(基準面の位置)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準面の位置　　　 　ZA  =   " & 基準面の位置
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ右歯面の場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ左歯面の場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ右歯面の場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ左歯面の場合は負符号   "
                基準面の傾き = Math.Abs(基準面の傾き)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 基準面の傾き　　　 　βＰ  =   " & 基準面の傾き
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれの場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれの場合は負符号   "
                基準面の傾きψ = Math.Abs(基準面の傾きψ)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準面の傾き　　　 　βψ  =   " & 基準面の傾きψ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ右歯面の場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ左歯面の場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ右歯面の場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ左歯面の場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＸＰ  =  " & 基準点X
                基準点Y = Math.Abs(基準点Y)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＹＰ  =  " & 基準点Y
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ右歯面の場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ左歯面の場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ右歯面の場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ左歯面の場合は正符号   "
                基準点Z = Math.Abs(基準点Z)
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　基準点の位置　　　　 ＺＰ  =  " & 基準点Z
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ右歯面の場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※右ねじれ左歯面の場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ右歯面の場合は正符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　 　 　※左ねじれ左歯面の場合は負符号   "
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　　ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　　 αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ウォーム歯幅    　　　b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ホイール歯幅    　　　b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ（最終）   c  =  " & 最終バックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ウォーム諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　条数                   　 Z1  =  " & ウォーム条数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面モジュール)　　 ｍｔ１   =  " & 正面モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向モジュール　  ｍｘ1   =  " & 軸方向モジュール1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ    　　   ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面ピッチ)   　 　  　ｐｔ１  =  " & 正面ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸方向ピッチ   　　 　 ｐｘ1  =  " & 軸方向ピッチ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　   αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面圧力角)　　　　  αｔ1  =  " & 正面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面圧力角    　　 αｘ1  =  " & 軸平面圧力角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ１  =  " & 歯先円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径     　　  ｄ１  =  " & ピッチ円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ１  =  " & 歯底円直径1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅    　　　　　 　　　 b1  =  " & ウォーム歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　   ｐz1  =  " & リード1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角     β1  =  " & ねじれ角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上の進み角     　γ１  =  " & 進み角1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ   　　　　  ｈａ1  =  " & 歯末のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ    　　　　 ｈｆ1  =  " & 歯元のたけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき   　　　　　　 　 ｃ１  =  " & 頂げき1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ   　　　　　   ｈ1  =  " & 全歯たけ1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚  　　ｓｎ1  =  " & 歯直角円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　(正面円弧歯厚)   　　ｓｔ1  =  " & 正面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　軸平面円弧歯厚  　　ｓｘ1  =  " & 軸平面円弧歯厚1
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c01  =  " & ウォームバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "－ホイール諸元－"
                設計諸元設計.TextBox78.Text &= vbCrLf
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯数    Ｚ2  =  " & ホイール歯数
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角モジュール　  ｍｎ   =  " & 歯直角モジュール
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面モジュール　　　 ｍｔ2   =  " & 正面モジュール2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角ピッチ     　　 ｐｎ  =  " & 歯直角ピッチ
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面ピッチ    　　　　 ｐｔ2  =  " & 正面ピッチ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角圧力角　　　  αｎ  =  " & 歯直角圧力角
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面圧力角　　　　　 αｔ2  =  " & 正面圧力角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯先円直径    　　　  ｄａ2  =  " & 歯先円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円直径   　　　 ｄ2  =  " & ピッチ円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯底円直径    　　　  ｄｆ2  =  " & 歯底円直径2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯幅   　　　　　　　　  b2  =  " & ホイール歯幅
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　リード   　　　　　　　  ｐz2  =  " & リード2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　ピッチ円筒上のねじれ角    β2  =  " & ねじれ角2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯末のたけ  　　　　  ｈａ2  =  " & 歯末のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯元のたけ  　　　　  ｈｆ2  =  " & 歯元のたけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　頂げき  　　　　　　    ｃ2  =  " & 頂げき2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　全歯たけ    　　　　　 ｈ2  =  " & 全歯たけ2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　歯直角円弧歯厚 　　ｓｎ2  =  " & 歯直角円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　正面円弧歯厚 　　　 ｓｔ2  =  " & 正面円弧歯厚2
                設計諸元設計.TextBox78.Text &= vbCrLf & "　　　　バックラッシュ   　　　 c02  =  " & ホイールバックラッシュ
                設計諸元設計.TextBox78.Text &= vbCrLf
            End If
        End If
    End Sub

    ''' <summary>
    ''' Always restarts TextBox76 with its header, then writes the current settings, the reference
    ''' point and normal vector, the worm and wheel base-cylinder values, and the contact ratio and
    ''' face widths. The worm surface values come from 設計各種.歯面諸元 and the wheel values from
    ''' GetToothSurfaceSpecs. The meshing numbers are fetched while RadioButton23 is checked, and
    ''' the other buttons are re-checked afterwards.
    ''' </summary>
    Public Sub 諸量表示()
        ' Same local π as in 諸元表示. Every radian value here is converted with 180/π before
        ' rounding.
        Const 円周率 As Double = 3.14159265358979
        Dim 丸め倍率 As Double
        Dim 丸め値 As Double
        Dim 丸め整数 As Double
        Dim 基準点X As Double
        Dim 基準点Y As Double
        Dim 基準点Z As Double
        ' Components of the reference plane's normal unit vector, from design-array indices 53 to
        ' 55. They are rounded in place, so their unscaled values are lost.
        Dim 単位ベクトルXa As Double
        Dim 単位ベクトルYa As Double
        Dim 単位ベクトルZa As Double
        Dim 整数Xa As Double
        Dim 整数Ya As Double
        Dim 整数Za As Double
        Dim 設定ウォーム変数1倍率 As Double
        Dim 設定ウォーム変数2倍率 As Double
        Dim 設定ホイール変数1倍率 As Double
        Dim 設定ホイール変数2倍率 As Double
        Dim ウォーム変数1倍率 As Double
        Dim ウォーム変数2倍率 As Double
        Dim ホイール変数1倍率 As Double
        Dim ホイール変数2倍率 As Double
        ' Worm base plane angle in radians from surface index 2. The degree form printed below is
        ' rounded first and made absolute afterwards.
        Dim ウォーム基礎平面角rad As Double
        Dim ウォーム平面角rad As Double
        Dim ウォーム基礎平面角 As Double
        ' The worm base radius comes from 変数範囲 index 32, while the wheel base radius comes from
        ' GetToothSurfaceSpecs index 3.
        Dim ウォーム基礎半径値 As Double
        Dim ウォーム基礎半径 As Double
        Dim ウォーム基礎円筒直径 As Double
        Dim ウォーム基礎ねじれ角rad As Double
        Dim ウォームねじれ角rad As Double
        Dim ウォーム基礎ねじれ角 As Double
        Dim ウォーム基礎進み角 As Double
        ' Undercut index from surface index 8. It is printed to three decimals as kX1; kX2 is its
        ' wheel counterpart.
        Dim ウォーム切り下げ指標 As Double
        Dim 整数kX1 As Double
        Dim ホイール基礎平面角rad As Double
        Dim ホイール基礎平面角 As Double
        Dim ホイール基礎半径 As Double
        Dim ホイール基礎円筒直径 As Double
        Dim ホイール基礎ねじれ角rad As Double
        Dim ホイールねじれ角rad As Double
        Dim ホイール基礎ねじれ角 As Double
        Dim ホイール切り下げ指標 As Double
        Dim 整数kX2 As Double
        ' Snapshot flags for the display and gear radio buttons. Each is a Double that starts at 0
        ' and is set to 1 only when its button was checked.
        Dim 標準諸元選択 As Double
        Dim 加工諸元選択 As Double
        Dim 歯車諸元選択 As Double
        Dim かみあい諸元選択 As Double
        Dim 右ねじれ選択 As Double
        Dim 左ねじれ選択 As Double
        Dim 右歯面選択 As Double
        Dim 左歯面選択 As Double
        ' Contact ratio and face widths, read after RadioButton23 is checked and rounded with
        ' their own integer variables.
        Dim かみあい率 As Double
        Dim 整数ε As Double
        Dim ウォームかみあい歯幅 As Double
        Dim 整数b1Q As Double
        Dim ウォームピッチ歯幅 As Double
        Dim 整数b1P As Double
        Dim ホイールかみあい歯幅 As Double
        Dim 整数b2Q As Double
        Dim ホイールピッチ歯幅 As Double
        Dim 整数b2P As Double

        Dim 解析設定値(60) As Double
        解析設定値 = ホーム.解析設定()
        Dim 歯車設定値(60) As Double
        歯車設定値 = 設定歯車設定.歯車設定()
        Dim 表示設定値(60) As Double
        表示設定値 = 設定表示設定.表示設定()
        ' Spec kind code from display-setting index 48. CInt rounds to the nearest integer with
        ' ties to even (2.5 → 2). Codes 1 to 4 choose a label; any other code prints no line.
        Dim 諸元種類 As Integer = CInt(表示設定値(48))
        設定ウォーム変数1倍率 = 表示設定値(23)
        設定ウォーム変数2倍率 = 表示設定値(24)
        設定ホイール変数1倍率 = 表示設定値(25)
        設定ホイール変数2倍率 = 表示設定値(26)
        ウォーム変数1倍率 = 設定ウォーム変数1倍率
        ウォーム変数2倍率 = 設定ウォーム変数2倍率
        ホイール変数1倍率 = 設定ホイール変数1倍率
        ホイール変数2倍率 = 設定ホイール変数2倍率
        ' Only indices 17 to 19 and 53 to 55 of the design array are read in this method.
        Dim 諸元変数(300) As Double
        諸元変数 = 設計諸元設計.諸元設計()
        基準点X = 諸元変数(17)
        基準点Y = 諸元変数(18)
        基準点Z = 諸元変数(19)
        単位ベクトルXa = 諸元変数(53)
        単位ベクトルYa = 諸元変数(54)
        単位ベクトルZa = 諸元変数(55)
        ' Worm surface array: index 2 holds the base plane angle, 4 the base helix angle and 8 the
        ' undercut index.
        Dim 歯面諸元変数(45) As Double
        歯面諸元変数 = 設計各種.歯面諸元()
        ウォーム基礎平面角rad = 歯面諸元変数(2)
        ウォーム基礎ねじれ角rad = 歯面諸元変数(4)
        ウォーム切り下げ指標 = 歯面諸元変数(8)
        ' The wheel surface array uses the same index layout (2, 4, 8) plus index 3 for the base
        ' radius.
        Dim 歯面諸元変数Ｂ(45) As Double
        歯面諸元変数Ｂ = 設計各種.GetToothSurfaceSpecs()
        ホイール基礎平面角rad = 歯面諸元変数Ｂ(2)
        ホイール基礎半径 = 歯面諸元変数Ｂ(3)
        ホイール基礎ねじれ角rad = 歯面諸元変数Ｂ(4)
        ホイール切り下げ指標 = 歯面諸元変数Ｂ(8)
        ' Only index 32, the worm base radius, is taken from this first range fetch.
        Dim 変数範囲値(45) As Double
        変数範囲値 = 設計各種.変数範囲()
        ウォーム基礎半径値 = 変数範囲値(32)
        Dim 接触幾何変数(45) As Double
        接触幾何変数 = 設計各種.ComputeContactGeometry()

        丸め倍率 = 1000
        丸め値 = 基準点X
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Same half-up rule to three decimals as in 諸元表示, applied to the signed coordinates.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準点X = 丸め値
        丸め値 = 基準点Y
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準点Y = 丸め値
        丸め値 = 基準点Z
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        基準点Z = 丸め値
        ウォーム平面角rad = ウォーム基礎平面角rad
        ウォーム基礎平面角 = ウォーム平面角rad * (180 / 円周率)
        丸め値 = ウォーム基礎平面角
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Degrees are rounded while still signed. For example, −12.3454 scales to −12345.4, floors
        ' to −12346, the remainder 0.6 raises it to −12345, and Math.Abs below prints 12.345.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ウォーム基礎平面角 = 丸め値
        ウォーム基礎半径 = ウォーム基礎半径値
        丸め値 = ウォーム基礎半径
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The worm base radius is rounded before it is doubled.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ウォーム基礎半径 = 丸め値
        ウォーム基礎円筒直径 = 2 * ウォーム基礎半径
        丸め値 = ウォーム基礎円筒直径
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The diameter doubles the rounded radius, for example 9.3969 → 9.397 → 18.794. The second
        ' rounding therefore leaves it unchanged apart from floating-point noise.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ウォーム基礎円筒直径 = 丸め値
        ウォームねじれ角rad = ウォーム基礎ねじれ角rad
        ウォーム基礎ねじれ角 = ウォームねじれ角rad * (180 / 円周率)
        丸め値 = ウォーム基礎ねじれ角
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' Base lead angle = 90 − |β_b| after rounding, so β_b = −75.123 gives 14.877. It is not
        ' rounded again, and it is the only angle here without a wheel counterpart.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ウォーム基礎ねじれ角 = 丸め値
        ウォーム基礎進み角 = 90 - Math.Abs(ウォーム基礎ねじれ角)
        ホイール基礎平面角 = ホイール基礎平面角rad * (180 / 円周率)
        丸め値 = ホイール基礎平面角
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The wheel values follow the same sequence as the worm: plane angle, then radius, then
        ' diameter as twice the rounded radius, then helix angle.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ホイール基礎平面角 = 丸め値
        丸め値 = ホイール基礎半径
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ホイール基礎半径 = 丸め値
        ホイール基礎円筒直径 = 2 * ホイール基礎半径
        丸め値 = ホイール基礎円筒直径
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ホイール基礎円筒直径 = 丸め値
        ホイールねじれ角rad = ホイール基礎ねじれ角rad
        ホイール基礎ねじれ角 = ホイールねじれ角rad * (180 / 円周率)
        丸め値 = ホイール基礎ねじれ角
        丸め値 *= 丸め倍率
        丸め整数 = Int(丸め値)
        ' The Math.Abs lines that follow act on already rounded values. The sign affects only
        ' which way the rounding went, never the printed sign.
        If 丸め値 - 丸め整数 > 0.5 Then 丸め整数 += 1
        丸め値 = 丸め整数 / 丸め倍率
        ホイール基礎ねじれ角 = 丸め値
        ウォーム基礎平面角 = Math.Abs(ウォーム基礎平面角)
        ウォーム基礎円筒直径 = Math.Abs(ウォーム基礎円筒直径)
        ウォーム基礎ねじれ角 = Math.Abs(ウォーム基礎ねじれ角)
        ホイール基礎平面角 = Math.Abs(ホイール基礎平面角)
        ホイール基礎円筒直径 = Math.Abs(ホイール基礎円筒直径)
        ホイール基礎ねじれ角 = Math.Abs(ホイール基礎ねじれ角)

        設計諸元設計.TextBox76.Text = "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.TextBox76.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
        設計諸元設計.TextBox76.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　【設計諸量】　諸量"
        設計諸元設計.TextBox76.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.TextBox76.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
        設計諸元設計.TextBox76.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"
        設計諸元設計.TextBox76.Text &= vbCrLf
        設計諸元設計.TextBox76.Text &= vbCrLf
        設計諸元設計.TextBox76.Text &= vbCrLf & "－設定－"
        設計諸元設計.TextBox76.Text &= vbCrLf
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　【解析項目】"
        ' The first checked button in this chain supplies the analysis label. If none is checked,
        ' no label line is written.
        If ホーム.RadioButton3.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　：　 設計基準"
        ElseIf ホーム.RadioButton4.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　歯面基準"
        ElseIf ホーム.RadioButton5.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　歯面"
        ElseIf ホーム.RadioButton6.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　会線"
        ElseIf ホーム.RadioButton7.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　触線"
        ElseIf ホーム.RadioButton11.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　すべり "
        ElseIf ホーム.RadioButton10.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　曲率 "
        ElseIf ホーム.RadioButton9.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　歯あたり "
        ElseIf ホーム.RadioButton15.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　:データ出力 "
        ElseIf ホーム.RadioButton14.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　データ入力 "
        ElseIf ホーム.RadioButton19.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　:動画制作 "
        ElseIf ホーム.RadioButton13.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　解析項目　　　　　　　： 　動画再生 "
        End If
        設計諸元設計.TextBox76.Text &= vbCrLf
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　【表示設定】"
        ' The spec kind label comes from the settings array code, not from the RadioButton20 to
        ' RadioButton23 states that 諸元表示 tests.
        If 諸元種類 = 1 Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 標準諸元"
        ElseIf 諸元種類 = 2 Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 加工諸元"
        ElseIf 諸元種類 = 3 Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 歯車諸元"
        ElseIf 諸元種類 = 4 Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　諸元種類選択　　　　：　 かみあい諸元"
        End If
        ' Prints A or B for the checked variable-set button, then the four division multipliers
        ' from display-setting indices 23 to 26.
        If 設定表示設定.RadioButton12.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　変数選択　　　　　　　：　 A"
        ElseIf 設定表示設定.RadioButton16.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　変数選択　　　　　　　： 　B"
        End If
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　●ウォーム"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　 　変数１分割数倍率： 　" & ウォーム変数1倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　 　変数２分割数倍率： 　" & ウォーム変数2倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　●ホイール"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　 　変数１分割数倍率： 　" & ホイール変数1倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　 　変数２分割数倍率： 　" & ホイール変数2倍率
        設計諸元設計.TextBox76.Text &= vbCrLf
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　【歯車設定】"
        ' A right-hand twist (RadioButton56) prints only the face side. A left-hand twist
        ' (RadioButton55) also prints the wheel face, which is shown as the opposite of the
        ' selected one.
        If 設定歯車設定.RadioButton56.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ねじれ方向　　　　　　： 　右ねじれ"
        ElseIf 設定歯車設定.RadioButton55.Checked Then
            設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ねじれ方向　　　　　　： 　左ねじれ"
        End If
        If 設定歯車設定.RadioButton56.Checked Then
            If 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　歯面の左右　　　　　 ： 　右歯面"
            ElseIf 設定歯車設定.RadioButton35.Checked Then
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　歯面の左右　　　　　 ： 　左歯面"
            End If
        End If
        ' For a left-hand twist the selected wheel face and the displayed wheel face are printed
        ' as opposites: a right face selected shows a left face, and the reverse.
        If 設定歯車設定.RadioButton55.Checked Then
            If 設定歯車設定.RadioButton36.Checked Then
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　歯面の左右　　　　　  ： 　右歯面"
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ホイール歯面の左右【選択】 ： 右歯面"
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ホイール歯面の左右【表示】 ： 左歯面"
            ElseIf 設定歯車設定.RadioButton35.Checked Then
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　歯面の左右　　　 　　 ： 　左歯面"
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ホイール歯面の左右【選択】 ： 左歯面"
                設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ホイール歯面の左右【表示】 ： 右歯面"
            End If
        End If
        設計諸元設計.TextBox76.Text &= vbCrLf
        設計諸元設計.TextBox76.Text &= vbCrLf
        設計諸元設計.TextBox76.Text &= vbCrLf & "－解析－"
        設計諸元設計.TextBox76.Text &= vbCrLf
        単位ベクトルXa *= 丸め倍率
        整数Xa = Int(単位ベクトルXa)
        ' The normal vector components are scaled in place by 1000 and rounded half-up with their
        ' own integer variables.
        If 単位ベクトルXa - 整数Xa > 0.5 Then
            整数Xa += 1
        End If
        単位ベクトルXa = 整数Xa / 丸め倍率
        単位ベクトルYa *= 丸め倍率
        整数Ya = Int(単位ベクトルYa)
        If 単位ベクトルYa - 整数Ya > 0.5 Then
            整数Ya += 1
        End If
        単位ベクトルYa = 整数Ya / 丸め倍率
        単位ベクトルZa *= 丸め倍率
        整数Za = Int(単位ベクトルZa)
        If 単位ベクトルZa - 整数Za > 0.5 Then
            整数Za += 1
        End If
        単位ベクトルZa = 整数Za / 丸め倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　【設計基準】"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　基準点位置　（XP，YP，ZP）"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　XP 　= 　" & 基準点X
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　YP 　= 　" & 基準点Y
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　ZP 　= 　" & 基準点Z
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　基準面の垂直方向単位ベクトル　（Xa，Ya，Za）"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　Xa 　= 　" & 単位ベクトルXa
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　Ya 　= 　" & 単位ベクトルYa
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　Za 　=　 " & 単位ベクトルZa
        ウォーム切り下げ指標 *= 丸め倍率
        整数kX1 = Int(ウォーム切り下げ指標)
        ' Worm undercut index, rounded like the other values. For example, 0.98765 → 987.65 → 988
        ' → 0.988.
        If ウォーム切り下げ指標 - 整数kX1 > 0.5 Then
            整数kX1 += 1
        End If
        ウォーム切り下げ指標 = 整数kX1 / 丸め倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　【ウォーム歯面】"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　歯面の種類 　　　　　： 　インボリュートヘリコイド"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　切り下げ指標　　　　　　ｋX1 　= 　" & ウォーム切り下げ指標
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　基礎平面角　　　　 　Vｂ1　=" & ウォーム基礎平面角
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　基礎円筒直径　　　　ｄｂ1　=" & ウォーム基礎円筒直径
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　基礎円筒上のねじれ角　βｂ1　=" & ウォーム基礎ねじれ角
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　基礎円筒上の進み角　　γｂ1　=" & ウォーム基礎進み角
        設計諸元設計.TextBox76.Text &= vbCrLf
        ホイール切り下げ指標 *= 丸め倍率
        整数kX2 = Int(ホイール切り下げ指標)
        ' The wheel section prints the same items as the worm section except the base lead angle.
        If ホイール切り下げ指標 - 整数kX2 > 0.5 Then
            整数kX2 += 1
        End If
        ホイール切り下げ指標 = 整数kX2 / 丸め倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　【ホイール歯面】"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　歯面の種類 　　　　　： 　インボリュートヘリコイド"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　切り下げ指標　　　　　　kX2 　= 　" & ホイール切り下げ指標
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　基礎平面角　　　　 　Vｂ2　=" & ホイール基礎平面角
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　基礎円筒直径　　　　ｄｂ2　=" & ホイール基礎円筒直径
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　基礎円筒上のねじれ角　βｂ2　=" & ホイール基礎ねじれ角
        設計諸元設計.TextBox76.Text &= vbCrLf

        ' Records which display and gear buttons are checked before RadioButton23 is forced on, so
        ' they can be re-checked at the end.
        If 設定表示設定.RadioButton21.Checked Then
            標準諸元選択 = 1
        End If
        If 設定表示設定.RadioButton20.Checked Then
            加工諸元選択 = 1
        End If
        If 設定表示設定.RadioButton22.Checked Then
            歯車諸元選択 = 1
        End If
        If 設定表示設定.RadioButton23.Checked Then
            かみあい諸元選択 = 1
        End If
        If 設定歯車設定.RadioButton56.Checked Then
            右ねじれ選択 = 1
        End If
        If 設定歯車設定.RadioButton55.Checked Then
            左ねじれ選択 = 1
        End If
        If 設定歯車設定.RadioButton36.Checked Then
            右歯面選択 = 1
        End If
        If 設定歯車設定.RadioButton35.Checked Then
            左歯面選択 = 1
        End If
        設定表示設定.RadioButton23.Checked = True
        ' The range array is fetched again after RadioButton23 was checked, unlike the fetch near
        ' the top of the method, and the printed heading ties these numbers to the meshing specs.
        ' Contact ratio and worm widths come from indices 29 to 31.
        Dim 変数範囲値2(45) As Double
        変数範囲値2 = 設計各種.変数範囲()
        かみあい率 = 変数範囲値2(29)
        ウォームかみあい歯幅 = 変数範囲値2(30)
        ウォームピッチ歯幅 = 変数範囲値2(31)
        ' Wheel meshing and pitch face widths come from indices 30 and 31 of the contact geometry
        ' array fetched in the same state.
        Dim 接触幾何変数2(45) As Double
        接触幾何変数2 = 設計各種.ComputeContactGeometry()
        ホイールかみあい歯幅 = 接触幾何変数2(30)
        ホイールピッチ歯幅 = 接触幾何変数2(31)
        かみあい率 *= 丸め倍率
        整数ε = Int(かみあい率)
        ' Contact ratio rounding: 1.23456 → 1234.56, floor 1234, the remainder 0.56 is above 0.5,
        ' so 1235 → 1.235.
        If かみあい率 - 整数ε > 0.5 Then
            整数ε += 1
        End If
        かみあい率 = 整数ε / 丸め倍率
        ウォームかみあい歯幅 *= 丸め倍率
        整数b1Q = Int(ウォームかみあい歯幅)
        ' Worm meshing width, rounded the same way before it is printed as b1Q.
        If ウォームかみあい歯幅 - 整数b1Q > 0.5 Then
            整数b1Q += 1
        End If
        ウォームかみあい歯幅 = 整数b1Q / 丸め倍率
        ウォームピッチ歯幅 *= 丸め倍率
        整数b1P = Int(ウォームピッチ歯幅)
        ' Worm pitch width, rounded before it is printed as b1P.
        If ウォームピッチ歯幅 - 整数b1P > 0.5 Then
            整数b1P += 1
        End If
        ウォームピッチ歯幅 = 整数b1P / 丸め倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　【会線】　（※諸元はかみあい諸元）"
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　かみ合い率 　　　　　ε= 　" & かみあい率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ウォームかみあい歯幅 　ｂ1Q= 　" & ウォームかみあい歯幅
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ウォームピッチ歯幅  ｂ1P= 　" & ウォームピッチ歯幅
        ホイールかみあい歯幅 *= 丸め倍率
        整数b2Q = Int(ホイールかみあい歯幅)
        ' Wheel meshing width from the contact array, rounded before it is printed as b2Q.
        If ホイールかみあい歯幅 - 整数b2Q > 0.5 Then
            整数b2Q += 1
        End If
        ホイールかみあい歯幅 = 整数b2Q / 丸め倍率
        ホイールピッチ歯幅 *= 丸め倍率
        整数b2P = Int(ホイールピッチ歯幅)
        ' Wheel pitch width, rounded before it is printed as b2P.
        If ホイールピッチ歯幅 - 整数b2P > 0.5 Then
            整数b2P += 1
        End If
        ホイールピッチ歯幅 = 整数b2P / 丸め倍率
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ホイールかみあい歯幅 　ｂ2Q= 　" & ホイールかみあい歯幅
        設計諸元設計.TextBox76.Text &= vbCrLf & "　　　　ホイールピッチ歯幅　ｂ2P= 　" & ホイールピッチ歯幅
        設計諸元設計.TextBox76.Text &= vbCrLf
        ' Restore step: each recorded button is checked again, and no button is explicitly
        ' unchecked. Whether RadioButton23 ends up unchecked depends on WinForms clearing it when
        ' another radio button in the same container is checked.
        If 標準諸元選択 = 1 Then
            設定表示設定.RadioButton21.Checked = True
        End If
        If 加工諸元選択 = 1 Then
            設定表示設定.RadioButton20.Checked = True
        End If
        If 歯車諸元選択 = 1 Then
            設定表示設定.RadioButton22.Checked = True
        End If
        If かみあい諸元選択 = 1 Then
            設定表示設定.RadioButton23.Checked = True
        End If
        ' The twist and face buttons are re-checked in case the settings calls above changed them.
        ' Only buttons that were originally checked are touched.
        If 右ねじれ選択 = 1 Then
            設定歯車設定.RadioButton56.Checked = True
        End If
        If 左ねじれ選択 = 1 Then
            設定歯車設定.RadioButton55.Checked = True
        End If
        ' Face selection is restored last, after the twist direction.
        If 右歯面選択 = 1 Then
            設定歯車設定.RadioButton36.Checked = True
        End If
        If 左歯面選択 = 1 Then
            設定歯車設定.RadioButton35.Checked = True
        End If
    End Sub
End Class
