' Builds the worm and wheel dimension report shown in TextBox77 of this form's Instance. It pulls
' numeric arrays from several singleton providers, converts the angles held in radians to degrees,
' and rounds most values to three decimals. From these it derives pitches, leads, diameters and
' tooth thicknesses. It then appends labelled lines whose wording and extra rows depend on two
' radio buttons in 設定表示設定. Everything is recomputed from the providers on each call, and the only
' state it writes is the text box.
Imports System.Math

Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs top to bottom with no early exit: read inputs, round, derive, then print. The print
    ''' sections are chosen only by RadioButton21 and RadioButton20, so with neither checked the
    ''' text box is left untouched.
    ''' </summary>
    Public Sub 諸元D表示()

        ' This literal is used for every radians-to-degrees factor (180 / pi) and for the pi / 2
        ' folding test on the pressure angle.
        Dim pi As Double = 3.14159265358979
        Dim n1() As Double
        ' The empty array made here is immediately replaced by the returned one, so the indices
        ' read below must exist in whatever 歯車設定() returns.
        n1 = New Double(60) {}
        n1 = 設定歯車設定.Instance.歯車設定()
        Dim t員数1 As Double = n1(1)
        ' Only index 11 drives the printed hand of helix: code 1 prints right-hand and code 2
        ' prints left-hand, for both worm and wheel.
        Dim tねじれ方向1 As Double = n1(11)
        Dim tねじれ方向2 As Double = n1(12)
        Dim tねじれ方向3 As Double = n1(13)
        Dim tねじれ方向4 As Double = n1(14)
        Dim tピッチ円筒上のねじれ角1 As Double = n1(21)
        Dim tピッチ円筒上のねじれ角2 As Double = n1(22)
        Dim tピッチ円筒上のねじれ角3 As Double = n1(23)
        Dim tピッチ円筒上のねじれ角4 As Double = n1(24)

        Dim n() As Double
        n = New Double(300) {}
        ' Main result array. Angles read from it (indices 1, 2, 14, 15) are in radians, because
        ' each is later multiplied by 180 / pi. Index 11 is the center distance that the wheel
        ' diameter is derived from.
        n = Instance.諸元設計()
        Dim d中心距離 As Double = n(11)
        Dim tピッチ円筒上のねじれ角 As Double = n(1)
        Dim tZ1 As Double = n(3)
        Dim tZ2 As Double = n(4)
        Dim tZw As Double = n(12)
        Dim td1 As Double = n(13)
        Dim tψ As Double = n(14)
        Dim tαｎ1 As Double = n(15)
        Dim tｘ1mn As Double = n(16)
        Dim txt1mn As Double = n(17)
        Dim txb1mn As Double = n(18)
        Dim txc1mn As Double = n(19)
        Dim tＭn As Double = n(20)
        Dim tPz1 As Double = n(2)
        Dim tｈz1 As Double = n(31)
        Dim tｈy1 As Double = n(32)
        Dim tｈk1 As Double = n(33)
        Dim tｈf1 As Double = n(34)
        Dim tｈw1 As Double = n(35)
        Dim tｈmin1 As Double = n(36)
        Dim tｂ1 As Double = n(37)
        Dim tS1 As Double = n(38)
        Dim taｋ1 As Double = n(41)
        Dim taｆ1 As Double = n(42)
        Dim tte1 As Double = n(43)
        Dim tαte1 As Double = n(44)
        Dim theta1 As Double = n(45)
        Dim tbet1 As Double = n(46)
        Dim tB01 As Double = n(39)
        Dim tC01 As Double = n(40)
        Dim tDk1 As Double = n(52)

        '歯面諸元()の配列の宣言
        Dim arrysekkei3() As Double
        arrysekkei3 = New Double(45) {}
        ' Index 3 of this array is overwritten from 変数範囲() further down before it is ever used.
        arrysekkei3 = 設計各種.Instance.歯面諸元()
        Dim tm1 As Double = arrysekkei3(1)
        Dim tm2 As Double = arrysekkei3(2)
        Dim tm3 As Double = arrysekkei3(3)
        Dim tm4 As Double = arrysekkei3(4)
        Dim tm5 As Double = arrysekkei3(5)
        Dim tm6 As Double = arrysekkei3(6)
        Dim tm7 As Double = arrysekkei3(7)
        Dim tm8 As Double = arrysekkei3(8)

        Dim arrysekkei4() As Double
        arrysekkei4 = New Double(45) {}
        arrysekkei4 = 設計各種.Instance.GetToothSurfaceSpecs()
        Dim tw1 As Double = arrysekkei4(1)
        Dim tw2 As Double = arrysekkei4(2)
        Dim tw3 As Double = arrysekkei4(3)
        Dim tw4 As Double = arrysekkei4(4)
        Dim tw5 As Double = arrysekkei4(5)
        Dim tw6 As Double = arrysekkei4(6)
        Dim tw7 As Double = arrysekkei4(7)
        Dim tw8 As Double = arrysekkei4(8)

        '変数範囲()の配列の宣言
        Dim arrysekkei1() As Double
        arrysekkei1 = New Double(45) {}
        ' Indices 29 to 32 of this array are read, but only index 32 reaches later arithmetic,
        ' through tm3.
        arrysekkei1 = 設計各種.Instance.変数範囲()
        Dim Mnmin As Double = arrysekkei1(29)
        Dim Mnmax As Double = arrysekkei1(30)
        Dim Z1min As Double = arrysekkei1(31)
        ' Replaces the value taken from 歯面諸元()(3), so tm3a and tm3d below come from 変数範囲()(32).
        tm3 = arrysekkei1(32)

        Dim arrysekkei2() As Double
        arrysekkei2 = New Double(45) {}
        arrysekkei2 = 設計各種.Instance.ComputeContactGeometry()
        Dim Ｍｔｍ2min As Double = arrysekkei2(29)
        Dim Ｍｔｍ2max As Double = arrysekkei2(30)
        Dim d2min As Double = arrysekkei2(31)
        Dim d2max As Double = arrysekkei2(32)

        ' keta0 = 1000 fixes every rounding block below at three decimals, and ke1 and ke2 are
        ' scratch values that every block reuses.
        Dim keta0 As Double = 1000
        Dim ke1 As Double
        Dim ke2 As Double

        '小数点以下3桁までの表示（整数型変換）
        ke1 = d中心距離
        ' Scale by 1000, floor with Int, and add 1 only when the remainder is strictly above 0.5,
        ' then scale back. For example, 12.3456 becomes 12345.6, the floor is 12345, the remainder
        ' 0.6 bumps it to 12346, and the result is 12.346. A remainder of exactly 0.5 stays on the
        ' floor, and negatives floor downward, so -1.2346 becomes -1.235.
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        d中心距離 = ke1

        ' Converts the helix angle from radians to degrees before rounding; 0.1 rad gives
        ' 5.72957…, which becomes 5.730.
        Dim tねじれ角度 As Double = tピッチ円筒上のねじれ角 * (180 / pi)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tねじれ角度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tねじれ角度 = ke1

        Dim tα3 As Double
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tα3
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tα3 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tZ1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tZ1 = ke1

        ' n(31) is carried as the worm face width and printed as b1 in both report variants.
        Dim tｂｗ1 As Double = tｈz1
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tｂｗ1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tｂｗ1 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tZ2
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tZ2 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tZw
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tZw = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = td1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        td1 = ke1

        ' tψ in degrees feeds tβ1度 and, through it, the printed lead angle γ１ and wheel angle β2.
        Dim tψ度 As Double = tψ * (180 / pi)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tψ度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tψ度 = ke1

        ' Normal angle read from n(15), converted to degrees and rounded like the others.
        Dim tαｎ1度 As Double = tαｎ1 * (180 / pi)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tαｎ1度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tαｎ1度 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = txt1mn
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        txt1mn = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = txb1mn
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        txb1mn = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = txc1mn
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        txc1mn = ke1

        ' tＭna is the rounded module; all later module-based values and the printed ｍｎ use it,
        ' except the shifted center-distance correction, which uses the unrounded tＭn.
        Dim tＭna As Double = tＭn
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tＭna
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tＭna = ke1

        ' n(2) is taken as the pressure angle in radians. Above pi / 2 it is reported as its
        ' supplement: 2.0 rad is 114.592°, which becomes 180 - 114.592 = 65.408° before rounding.
        Dim tα1 As Double = tPz1
        Dim tα1度 As Double = tα1 * (180 / pi)
        If (pi / 2 < Abs(tα1)) Then
            tα1度 = 180 - Abs(tα1度)
        End If
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tα1度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tα1度 = ke1

        Dim tｂ2 As Double = tｈy1
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tｂ2
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tｂ2 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tｈk1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tｈk1 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tｈf1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tｈf1 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tｈw1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tｈw1 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tｈmin1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tｈmin1 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tB01
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tB01 = ke1

        '小数点以下3桁までの表示（整数型変換）
        ke1 = tC01
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tC01 = ke1

        tZ1 = tZ1
        tＭna = tＭna
        Dim tψr As Double = tψ
        ' Module divided by cos of the helix angle; with tＭna = 2 and tψ = 0.1 rad this is 2 /
        ' 0.99500 = 2.010.
        Dim tＭt1 As Double = tＭna / Cos(tψr)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tＭt1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tＭt1 = ke1

        ' γ1 is the complement of the helix angle, so cos(γ1) equals sin(tψ). With tψ = 0.1 rad,
        ' tＭx1 = 2 / 0.09983 = 20.033.
        Dim tγ1 As Double = pi / 2 - tψr
        Dim tＭx1 As Double = tＭna / Cos(tγ1)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tＭx1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tＭx1 = ke1

        ' The worm reference diameter is twice the rounded n(17). With txt1mn = 10 and tZ1 = 2,
        ' tpt1 = pi × 20 / 2 = 31.416, and cos(0.1) gives tpn1 = 31.259.
        Dim tdp1 As Double = 2 * txt1mn
        Dim tpt1 As Double = pi * tdp1 / tZ1
        ' tpn1 is taken from the unrounded tpt1 and only then rounded; tpt1 itself is recomputed
        ' and rounded separately below.
        Dim tpn1 As Double = tpt1 * Cos(tψr)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tpn1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tpn1 = ke1

        tpt1 = pi * tdp1 / tZ1
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tpt1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tpt1 = ke1

        ' Dividing the normal pitch by cos(γ1) is the same as dividing it by sin of the helix
        ' angle; the result times tZ1 gives the lead printed as ｐz1.
        Dim tpx1 As Double = tpn1 / Cos(tγ1)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tpx1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tpx1 = ke1

        tα1 = tα1
        tα1度 = tα1度
        ' The folding test checks the raw pressure angle tα1, not the transverse result. The
        ' transverse angle is therefore flipped to its supplement exactly when the printed αｎ was
        ' flipped.
        Dim tαt1r As Double = Atan(Tan(tα1) / Cos(tψr))
        Dim tαt1度 As Double = tαt1r * (180 / pi)
        If (pi / 2 < Abs(tα1)) Then
            tαt1度 = 180 - Abs(tαt1度)
        End If
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tαt1度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tαt1度 = ke1

        ' Same construction as the transverse angle, but it divides by cos(γ1), which is sin of
        ' the helix angle, instead of cos of the helix angle.
        Dim tαx1r As Double = Atan(Tan(tα1) / Cos(tγ1))
        Dim tαx1度 As Double = tαx1r * (180 / pi)
        If (pi / 2 < Abs(tα1)) Then
            tαx1度 = 180 - Abs(tαx1度)
        End If
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tαx1度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tαx1度 = ke1

        Dim ha1 As Double = tｈk1
        ' Tip and root diameters are built from values already rounded to three decimals, so they
        ' are not rounded again. With d1 = 20, tｈk1 = 2 and tｈf1 = 2.5, da1 = 24 and df1 = 15.
        Dim tda1 As Double = tdp1 + 2 * ha1
        ' Reassigns the same doubled radius, so tdp1 is unchanged between the tip and root
        ' computations.
        tdp1 = 2 * txt1mn
        Dim hf1 As Double = tｈf1
        Dim tdf1 As Double = tdp1 - 2 * hf1
        tｂｗ1 = tｂｗ1
        ' Lead is the thread count times the axial pitch; for example, 2 × 15.708 gives 31.416
        ' before rounding.
        Dim tリード1 As Double = tZ1 * tpx1
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tリード1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tリード1 = ke1

        tψr = tψ
        ' tψ度 was already rounded, so this second rounding leaves it as it is. The printed lead
        ' angle is then 90 minus this value, for example 90 - 5.730 = 84.270.
        Dim tβ1度 As Double = tψ度
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tβ1度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tβ1度 = ke1

        tγ1 = pi / 2 - tψr
        Dim tγ1度 As Double = 90 - tβ1度
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tγ1度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tγ1度 = ke1

        ha1 = tｈk1
        hf1 = tｈf1
        ' Depth and clearance scale only with the rounded module; for tＭna = 2 the printed full
        ' depth h1 is 4.5.
        Dim tc1 As Double = 0.25 * tＭna
        Dim th1 As Double = 2.25 * tＭna
        ' Normal tooth thickness is half the normal pitch plus 2·m·(taｋ1 + tte1)·tan(α), minus
        ' tｂ1. With tpn1 = 6.283, m = 2, a coefficient sum of 0.1 and α = 20°, this gives 3.1416 +
        ' 0.1456 = 3.287, and subtracting tｂ1 = 0.1 leaves 3.187.
        Dim tsn0 As Double = tpn1 / 2 + 2 * tＭna * (taｋ1 + tte1) * Tan(tα1)
        Dim tsn1 As Double = tsn0 - tｂ1
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tsn1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tsn1 = ke1

        ' The transverse thickness divides by cos of the helix angle, and the axial thickness
        ' below divides by cos(γ1); both start from the already rounded tsn1.
        Dim tst1 As Double = tsn1 / Cos(tψr)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tst1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tst1 = ke1

        Dim tsx1 As Double = tsn1 / Cos(tγ1)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tsx1
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tsx1 = ke1

        Dim tm2a As Double = tm2
        ' Angle from 歯面諸元()(2) is converted to degrees and rounded; its sign is dropped later in
        ' the Abs block.
        Dim tm2度 As Double = tm2a * (180 / pi)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tm2度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tm2度 = ke1

        Dim tm3a As Double = tm3
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tm3a
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tm3a = ke1

        ' Doubles the value after it is rounded and then rounds again, so the result is exactly
        ' twice tm3a to three places.
        Dim tm3d As Double = 2 * tm3a
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tm3d
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tm3d = ke1

        Dim tm4a As Double = tm4
        Dim tm4度 As Double = tm4a * (180 / pi)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tm4度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tm4度 = ke1

        ' Complement of tm4, in radians and in degrees; the degree form uses the rounded tm4度.
        Dim tm4c As Double = pi / 2 - tm4a
        Dim tm4c度 As Double = 90 - tm4度
        Dim tm5a As Double = tm5
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tm5a
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tm5a = ke1

        Dim tm6a As Double = tm6
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tm6a
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tm6a = ke1

        tZ2 = tZ2
        tＭna = tＭna
        ' γ2 is built exactly like γ1, so every wheel quantity below uses the same complement of
        ' the worm helix angle.
        Dim tγ2 As Double = pi / 2 - tψr
        Dim tＭt2 As Double = tＭna / Cos(tγ2)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tＭt2
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tＭt2 = ke1

        tpn1 = tpn1
        ' The wheel reference diameter is twice the center distance minus the worm radius, both
        ' rounded. With a = 50 and txt1mn = 10, d2 = 80.
        Dim tdp2 As Double = 2 * (d中心距離 - txt1mn)
        Dim tpt2 As Double = pi * tdp2 / tZ2
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tpt2
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tpt2 = ke1

        tα1 = tα1
        tα1度 = tα1度
        ' Same folding rule as the worm's transverse angle, again keyed on the raw tα1.
        Dim tαt2r As Double = Atan(Tan(tα1) / Cos(tγ2))
        Dim tαt2度 As Double = tαt2r * (180 / pi)
        If (pi / 2 < Abs(tα1)) Then
            tαt2度 = 180 - Abs(tαt2度)
        End If
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tαt2度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tαt2度 = ke1

        ' The wheel tip and root use tｈw1 and tｈmin1 around the same 2·(a - radius) diameter;
        ' tdp2b repeats that value, so tip and root share one reference.
        Dim ha2 As Double = tｈw1
        Dim tda2 As Double = tdp2 + 2 * ha2
        Dim tdp2b As Double = 2 * (d中心距離 - txt1mn)
        Dim hf2 As Double = tｈmin1
        Dim tdf2 As Double = tdp2b - 2 * hf2
        tｂ2 = tｂ2
        ' Dividing by tan(γ2) equals multiplying by tan of the helix angle; with d2 = 80 and tψ =
        ' 0.1 rad this is pi × 80 × 0.10033 = 25.217.
        Dim tリード2 As Double = pi * tdp2 / Tan(tγ2)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tリード2
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tリード2 = ke1

        tγ2 = pi / 2 - tψr
        ' The wheel angle is 90 minus the worm helix angle in degrees, so it prints the same
        ' number as the worm's γ１.
        Dim tβ2度 As Double = 90 - tβ1度
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tβ2度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tβ2度 = ke1

        ha2 = tｈw1
        hf2 = tｈmin1
        Dim tc2 As Double = 0.25 * tＭna
        Dim th2 As Double = 2.25 * tＭna
        ' The wheel thickness reuses the worm's normal pitch and pressure angle but adds the
        ' coefficients taｆ1 + tαte1 and subtracts tS1, which is the value printed as c02.
        tsn0 = tpn1 / 2 + 2 * tＭna * (taｆ1 + tαte1) * Tan(tα1)
        Dim tsn2 As Double = tsn0 - tS1
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tsn2
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tsn2 = ke1

        ' Divides by cos(γ2) rather than cos of the helix angle, unlike the worm's transverse
        ' thickness.
        Dim tst2 As Double = tsn2 / Cos(tγ2)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tst2
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tst2 = ke1

        tw2 = tw2
        ' tw2 and tw4 from GetToothSurfaceSpecs() are treated as radians and shown in degrees;
        ' tw3, tw5 and tw6 are only rounded.
        Dim tw2度 As Double = tw2 * (180 / pi)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tw2度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tw2度 = ke1

        tw3 = tw3
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tw3
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tw3 = ke1

        ' Twice the rounded tw3, rounded again, in the same way as tm3d.
        Dim tw3d As Double = 2 * tw3
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tw3d
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tw3d = ke1

        Dim tw4a As Double = tw4
        Dim tw4度 As Double = tw4a * (180 / pi)
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tw4度
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tw4度 = ke1

        tw5 = tw5
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tw5
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tw5 = ke1

        tw6 = tw6
        '小数点以下3桁までの表示（整数型変換）
        ke1 = tw6
        ke1 *= keta0
        ke2 = Int(ke1)
        If (ke1 - ke2 > 0.5) Then
            ke2 += 1
        End If
        ke1 = ke2 / keta0
        tw6 = ke1

        tＭna = tＭna
        tpn1 = tpn1
        tα1 = tα1
        tα1度 = tα1度
        ' Standard rack proportions from the rounded module: addendum m, dedendum 1.25m, clearance
        ' 0.25m, full depth 2.25m, and thickness half the normal pitch.
        Dim tha As Double = tＭna
        Dim thf As Double = 1.25 * tＭna
        Dim tc As Double = 0.25 * tＭna
        Dim th As Double = 2.25 * tＭna
        Dim tsn As Double = tpn1 / 2

        ' These magnitudes are taken after every dependent value was computed, so β2 and both
        ' leads' inputs keep their signs. Of the printed values, only tZ2 and tリード1 are changed
        ' here.
        tZ2 = Abs(tZ2)
        tpt2 = Abs(tpt2)
        tαt1度 = Abs(tαt1度)
        tαx1度 = Abs(tαx1度)
        tリード1 = Abs(tリード1)
        tβ1度 = Abs(tβ1度)
        tsx1 = Abs(tsx1)
        tＭt2 = Abs(tＭt2)
        tαt2度 = Abs(tαt2度)
        tm2度 = Abs(tm2度)
        tリード2 = Abs(tリード2)
        tm3a = Abs(tm3a)
        tm3d = Abs(tm3d)
        tm4度 = Abs(tm4度)
        tw2度 = Abs(tw2度)
        tw3 = Abs(tw3)
        tw3d = Abs(tw3d)
        tw4度 = Abs(tw4度)
        Mnmin = Abs(Mnmin)
        Mnmax = Abs(Mnmax)
        Z1min = Abs(Z1min)
        Ｍｔｍ2max = Abs(Ｍｔｍ2max)
        d2min = Abs(d2min)


        ' This is the only place the box's text is replaced; every later line appends. The
        ' standard header therefore starts a fresh report, while the shifted header alone adds to
        ' what is already there.
        If 設定表示設定.Instance.RadioButton21.Checked = True Then
            Instance.TextBox77.Text = "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　【設計諸量】　諸元（設計図関連）"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆◆"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"

            Instance.TextBox77.Text &= vbCrLf & ""

            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　【標準歯形】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"

            Instance.TextBox77.Text &= vbCrLf & ""
        End If


        ' When checked together with RadioButton21, the shifted header follows the standard
        ' header.
        If 設定表示設定.Instance.RadioButton20.Checked = True Then
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　【転位歯形】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & "　　※長さの単位は（mm），角度の単位は（°）です．"

            Instance.TextBox77.Text &= vbCrLf & ""
        End If


        ' Standard-profile body: worm section, wheel section, then the common remarks, all using
        ' the rounded values computed above.
        If 設定表示設定.Instance.RadioButton21.Checked = True Then
            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "　【ウォーム諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"

            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径    　　　  ｄａ１  =  " & (tda1)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円直径     　　  ｄ１  =  " & (tdp1)
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径    　　　  ｄｆ１  =  " & (tdf1)

            Instance.TextBox77.Text &= vbCrLf & "  　ウォーム歯幅    　　　b1  =  " & (tｂｗ1)
            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  標準"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & (tＭna)
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & (tα1度)
            Instance.TextBox77.Text &= vbCrLf & "  　条数     　　　　　　 　Z1  =  " & (tZ1)

            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上の進み角     γ１  =  " & (tγ1度)

            ' A direction code other than 1 or 2 prints no hand-of-helix line at all.
            If tねじれ方向1 = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            ElseIf tねじれ方向1 = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            End If

            Instance.TextBox77.Text &= vbCrLf & "  　リード    　　　　　　　 ｐz1  =  " & (tリード1)
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ１  =    " & (tdp1)
            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　　　　　  ｈ１  =" & (th1)

            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚 　　ｓｎ1  =  " & (tsn1)
            Instance.TextBox77.Text &= vbCrLf & ""

            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "　【ホイール諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & ""

            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径  　　　 　ｄａ2  =  " & (tda2)
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ2  =" & (tdp2)
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径   　　　  ｄｆ2  =  " & (tdf2)

            Instance.TextBox77.Text &= vbCrLf & "  　歯幅   　　　　 　　　　 b2  =  " & (tｂ2)
            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  標準"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & (tＭna)
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & (tα1度)
            Instance.TextBox77.Text &= vbCrLf & "  　歯数    　　　　　　　　Ｚ2  =  " & (tZ2)


            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上のねじれ角    β2  =  " & (tβ2度)


            ' The wheel line reads the same worm code tねじれ方向1, so the wheel is always printed with
            ' the worm's hand.
            If tねじれ方向1 = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            ElseIf tねじれ方向1 = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            End If

            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径  　ｄ2  =  " & (tdp2)
            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　 　　　   ｈ2  =  " & (th2)
            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚   　ｓｎ2  =  " & (tsn2)
            Instance.TextBox77.Text &= vbCrLf & ""


            Instance.TextBox77.Text &= vbCrLf & "　【備考】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"

            Instance.TextBox77.Text &= vbCrLf & ""

            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連　共通】"
            ' In this branch the center distance is the rounded n(11), printed unchanged.
            Instance.TextBox77.Text &= vbCrLf & "  　中心距離  　　　　　　　ａ  =  " & (d中心距離)
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ１  　　　c01  =  " & (tｂ1)
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ２  　　　c02  =  " & (tS1)


            Instance.TextBox77.Text &= vbCrLf & ""

            Instance.TextBox77.Text &= vbCrLf & ""
        End If

        ' Shifted-profile body: identical in layout to the standard one, but it adds the shift
        ' amounts and corrects the center distance.
        If 設定表示設定.Instance.RadioButton20.Checked = True Then

            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "　【ウォーム諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"

            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径    　　　  ｄａ１  =  " & (tda1)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円直径     　　  ｄ１  =  " & (tdp1)
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径    　　　  ｄｆ１  =  " & (tdf1)

            Instance.TextBox77.Text &= vbCrLf & "  　ウォーム歯幅    　　　b1  =  " & (tｂｗ1)
            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  転位"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & (tＭna)
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & (tα1度)
            Instance.TextBox77.Text &= vbCrLf & "  　条数     　　　　　　 　Z1  =  " & (tZ1)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上の進み角     γ１  =  " & (tγ1度)
            If tねじれ方向1 = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            ElseIf tねじれ方向1 = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            End If
            Instance.TextBox77.Text &= vbCrLf & "  　リード    　　　　　　　 ｐz1  =  " & (tリード1)
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ１  =    " & (tdp1)
            ' Shift amount is the coefficient times the rounded module, with no further rounding;
            ' taｋ1 = 0.25 and ｍｎ = 2 print 0.5.
            Instance.TextBox77.Text &= vbCrLf & "  　転位量  　　　　　　　 x1mn  =    " & (taｋ1 * tＭna)
            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　　　　　  ｈ１  =" & (th1)
            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚 　　ｓｎ1  =  " & (tsn1)
            Instance.TextBox77.Text &= vbCrLf & ""

            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "　【ホイール諸元】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"
            Instance.TextBox77.Text &= vbCrLf & ""

            Instance.TextBox77.Text &= vbCrLf & "  【寸法関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯先円直径  　　　 　ｄａ2  =  " & (tda2)
            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径    ｄ2  =" & (tdp2)
            Instance.TextBox77.Text &= vbCrLf & "  　歯底円直径   　　　  ｄｆ2  =  " & (tdf2)

            Instance.TextBox77.Text &= vbCrLf & "  　歯幅   　　　　 　　　　 b2  =  " & (tｂ2)
            Instance.TextBox77.Text &= vbCrLf & ""
            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連】"
            Instance.TextBox77.Text &= vbCrLf & "  　歯車歯形     　　　　  ：  転位"
            Instance.TextBox77.Text &= vbCrLf & "  　歯形基準平面  　     ：  歯直角"
            Instance.TextBox77.Text &= vbCrLf & "  　基準ラック"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯形      　　 　　：  並歯"
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角モジュール    ｍｎ   =  " & (tＭna)
            Instance.TextBox77.Text &= vbCrLf & "  　　　　歯直角圧力角    　　 αｎ  =  " & (tα1度)
            Instance.TextBox77.Text &= vbCrLf & "  　歯数    　　　　　　　　Ｚ2  =  " & (tZ2)
            Instance.TextBox77.Text &= vbCrLf & "  　ピッチ円筒上のねじれ角    β2  =  " & (tβ2度)

            If tねじれ方向1 = 1 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　右ねじれ"
            ElseIf tねじれ方向1 = 2 Then
                Instance.TextBox77.Text &= vbCrLf & "  　ねじれ方向　　　　　　： 　左ねじれ"
            End If


            Instance.TextBox77.Text &= vbCrLf & "  　基準ピッチ円直径  　ｄ2  =  " & (tdp2)
            ' Wheel shift from taｆ1, formed the same way as the worm's x1mn.
            Instance.TextBox77.Text &= vbCrLf & "  　転位量  　　　　　　　 x2mn  =  " & (taｆ1 * tＭna)


            Instance.TextBox77.Text &= vbCrLf & "  　全歯たけ   　 　　　   ｈ2  =  " & (th2)
            Instance.TextBox77.Text &= vbCrLf & "  　歯直角円弧歯厚   　ｓｎ2  =  " & (tsn2)
            Instance.TextBox77.Text &= vbCrLf & ""


            Instance.TextBox77.Text &= vbCrLf & "　【備考】"
            Instance.TextBox77.Text &= vbCrLf & "━━━━━━━━━━━━━━━━━━"

            Instance.TextBox77.Text &= vbCrLf & ""


            ' The correction adds both shifts using the unrounded tＭn, and the sum is printed
            ' without re-rounding. With a = 50, taｋ1 = 0.2, taｆ1 = -0.1 and tＭn = 2, this prints
            ' 50.2. The wheel diameters above were already computed from the uncorrected distance.
            d中心距離 = d中心距離 + taｋ1 * tＭn + taｆ1 * tＭn

            Instance.TextBox77.Text &= vbCrLf & "  【諸元表関連　共通】"
            Instance.TextBox77.Text &= vbCrLf & "  　中心距離  　　　　　　　ａ  =  " & (d中心距離)
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ１  　　　c01  =  " & (tｂ1)
            Instance.TextBox77.Text &= vbCrLf & "  　バックラッシュ２  　　　c02  =  " & (tS1)

            Instance.TextBox77.Text &= vbCrLf & ""

        End If

    End Sub


End Class
