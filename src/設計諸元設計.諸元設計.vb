' Builds one large array of gear-pair geometry. It reads base settings from 設定歯車設定 and the 基本諸元
' array from 設計基本諸元設計, then adjusts them according to which radio buttons on 設定表示設定 are checked.
' From these it derives orientation coefficients, a contact point, face-inclination angles and
' tooth-outline points. When RadioButton23 is checked, part of the work goes to
' ComputeHelicalGearParameters, which receives a packed array and writes its results into slots 30
' to 42. Two near-identical passes follow: one in the first member's frame, and one in the second
' member's frame, shifted by b6 and turned by h24. Each pass picks an inclined-face or a
' 45-degree-chamfer construction from the size of its angle, and every result lands in a 301-slot
' array whose index layout callers rely on.
Option Strict On
Option Explicit On

Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no parameters: all input comes from the singleton instances and the form's radio
    ''' buttons, so those must be populated before the call. The array from 基本諸元 must have at least
    ''' 47 slots, because index 46 is the highest one read. The array from 歯車設定 must have at least
    ''' 25.
    ''' </summary>
    Public Function 諸元設計() As Double()
        Dim Pai As Double = 3.14159265358979
        ' The 61-slot allocation is replaced by the array that 歯車設定 returns, so the usable length
        ' is whatever that call produces.
        Dim 諸元基本ry(60) As Double
        諸元基本ry = 設定歯車設定.Instance.歯車設定()

        Dim m1 As Double = 諸元基本ry(1)
        Dim b10 As Double = 諸元基本ry(11)
        Dim b13 As Double = 諸元基本ry(12)
        Dim b15 As Double = 諸元基本ry(13)
        Dim b17 As Double = 諸元基本ry(14)

        Dim c1 As Double = 諸元基本ry(21)
        Dim c4 As Double = 諸元基本ry(22)
        Dim c6 As Double = 諸元基本ry(23)
        Dim c8 As Double = 諸元基本ry(24)

        ' As above, the declared size is discarded. Only the length of the array 基本諸元 returns
        ' matters for the reads that follow.
        Dim 座標ry(100) As Double
        座標ry = 設計基本諸元設計.Instance.基本諸元()

        Dim b6 As Double = 座標ry(11)
        Dim h24 As Double = 座標ry(1)
        Dim h25 As Double = 座標ry(2)
        Dim k23 As Double = 座標ry(3)
        Dim l23 As Double = 座標ry(4)

        Dim k25 As Double = 座標ry(12)
        Dim i26 As Double = 座標ry(13)
        Dim m26 As Double = 座標ry(14)
        Dim c17 As Double
        Dim AO55 As Double
        Dim m3 As Double = 座標ry(15)
        Dim j28 As Double = 座標ry(16)
        Dim k28 As Double = 座標ry(17)
        Dim l28 As Double = 座標ry(18)
        Dim m28 As Double = 座標ry(19)

        Dim c14 As Double = 座標ry(20)
        Dim o28 As Double = 座標ry(31)
        Dim q28 As Double = 座標ry(32)
        Dim o30 As Double = 座標ry(33)
        Dim o31 As Double = 座標ry(34)
        Dim q30 As Double = 座標ry(35)
        Dim q31 As Double = 座標ry(36)

        Dim n6 As Double = 座標ry(37)
        Dim c26 As Double = 座標ry(38)
        Dim n12 As Double = 座標ry(39)
        Dim p12 As Double = 座標ry(40)

        ' n13 and p13 start as copies of n12 and p12. The output keeps n12 and p12, while n13 and
        ' p13 feed only the shift terms below. RadioButton21 zeroes both pairs.
        Dim n13 As Double = n12
        Dim p13 As Double = p12
        Dim r52 As Double = 座標ry(41)
        Dim r54 As Double = 座標ry(43)
        Dim q41 As Double = 座標ry(45)
        Dim q43 As Double = 座標ry(46)

        ' h26 and m27 keep b6 and k28 as read, before the mode adjustments and the recomputation
        ' of k28. They are the reference values for the outer and inner limits AP3, AQ3, BP3 and
        ' BQ3 built later.
        Dim h26 As Double = b6
        Dim m27 As Double = k28
        Dim l28初期 As Double = l28
        Dim m28初期 As Double = m28

        Dim n14, p14, r53, r55, m31 As Double
        Dim AW5, AW6, BF, BE10, AX1, AX2, AX3 As Double

        Dim O12, Z85, AD3, Z84 As Double
        Dim AB4, AB5, AB6, AB7, AB9, AB11, AB13, AB15, AB17 As Double
        Dim AH3, AH4, AH5 As Double
        Dim b20, g31, Y39 As Double

        ' RadioButton21 removes every shift and correction value. When it is checked, the later
        ' block that recomputes o30, o31, q30 and q31 is also skipped, so those keep the values
        ' read from 基本諸元.
        If 設定表示設定.Instance.RadioButton21.Checked Then
            n12 = 0
            n13 = 0
            p12 = 0
            p13 = 0
            r52 = 0
            r54 = 0
            q41 = 0
            q43 = 0
        End If
        ' The mode checks are separate If blocks evaluated in order, not an If/ElseIf chain, so
        ' each checked button applies its own changes.
        If 設定表示設定.Instance.RadioButton20.Checked Then
            m26 = m26 + n14
            q41 = 0
            q43 = 0
        End If
        ' RadioButton22 widens b6 by both shift terms. For example, c14 = 2, n13 = 0.5, p13 = 0.2
        ' and q41 = q43 = 0 add 0.5·2 + 0.2·2 = 1.4.
        If 設定表示設定.Instance.RadioButton22.Checked Then
            h24 = h24 + r53 + r55
            b6 = b6 + (n13 * c14 + q41) + (p13 * c14 + q43)
            m26 = m26 + (n14 - r53) - (p14 - r55)
        End If

        ' Here m3 and j28 are forced to zero before the coefficients are built. That makes O12 =
        ' 0, Z85 = sin(m26), AD3 = cos(m26), AB4 = 1 and AB5 = AB6 = AB7 = 0. Everything computed
        ' in this block is recomputed after it, so its purpose is to derive AO2 and b20 for the
        ' helper call.
        If 設定表示設定.Instance.RadioButton23.Checked Then
            m3 = 0
            j28 = 0
            O12 = Math.Sin(m3) * Math.Sin(j28)
            Z85 = -Math.Cos(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Sin(m26) * Math.Cos(j28)
            AD3 = Math.Sin(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Cos(m26) * Math.Cos(j28)
            Z84 = Z85 * Math.Sin(h24) + AD3 * (Math.Cos(h24) + k25)
            k28 = b6 * (Z85 * Math.Sin(h24) + AD3 * Math.Cos(h24)) / Z84
            l28 = (AD3 * i26 - b6 * O12) * Math.Sin(h24) / Z84
            m28 = (AD3 * i26 * (Math.Cos(h24) + k25) - b6 * O12 * Math.Cos(h24)) / Z84
            AB4 = Math.Cos(m3)
            AB5 = Math.Cos(m26) * Math.Sin(m3)
            AB6 = -Math.Sin(m26) * Math.Sin(m3)
            AB7 = -Math.Sin(m3) * Math.Cos(j28)
            AB9 = Math.Cos(m26) * Math.Cos(m3) * Math.Cos(j28) + Math.Sin(m26) * Math.Sin(j28)
            AB11 = -Math.Sin(m26) * Math.Cos(m3) * Math.Cos(j28) + Math.Cos(m26) * Math.Sin(j28)
            AB13 = Math.Sin(m3) * Math.Sin(j28)
            AB15 = -Math.Cos(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Sin(m26) * Math.Cos(j28)
            AB17 = Math.Sin(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Cos(m26) * Math.Cos(j28)
            AH3 = AB4 * Math.Sin(h25) - AB7 * Math.Cos(h25)
            AH4 = AB5 * Math.Sin(h25) - AB9 * Math.Cos(h25)
            AH5 = AB6 * Math.Sin(h25) - AB11 * Math.Cos(h25)
            Dim AB30 As Double
            ' With m3 = j28 = 0, AH3 = sin(h25) and AH4 = −cos(m26)·cos(h25), so AO2 =
            ' atan(cos(m26)/tan(h25)). For m26 = 0 and h25 = 45° this gives 45°. If h25 is 0, the
            ' Double division yields an infinity rather than an exception, and Atan maps it to
            ' ±π/2.
            Dim AO2 As Double = -Math.Atan(AH4 / AH3)
            AB30 = AO2
            b20 = (k28 + l28 / Math.Tan(AO2)) * Math.Sin(AO2)
            ' The same shift adjustments as RadioButton22 are applied before packing, so the
            ' helper receives the adjusted b6, h24 and m26.
            h24 = h24 + r53 + r55
            b6 = b6 + (n13 * c14 + q41) + (p13 * c14 + q43)
            m26 = m26 + (n14 - r53) - (p14 - r55)
            ' Inputs go into slots 1–3, 5 and 7–11, leaving slots 4 and 6 at zero. Arrays are
            ' reference objects, so whatever ComputeHelicalGearParameters writes into slots 30–42
            ' is read back below.
            Dim rry(45) As Double
            rry(1) = b6
            rry(2) = h24
            rry(3) = k25
            rry(5) = m26
            rry(7) = j28
            rry(8) = h25
            rry(9) = r53
            rry(10) = r55
            rry(11) = b20
            Instance.ComputeHelicalGearParameters(rry)
            ' The helper's outputs replace i26, m26, m3, j28, k28, l28, m28 and h25. They also
            ' supply O12, Z85 and AD3, which are overwritten again right after the block.
            i26 = rry(30)
            m26 = rry(31)
            m3 = rry(32)
            j28 = rry(33)
            g31 = rry(34)
            O12 = rry(35)
            Z85 = rry(36)
            AD3 = rry(37)
            k28 = rry(38)
            l28 = rry(39)
            m28 = rry(40)
            h25 = rry(41)
            Y39 = rry(42)
        End If

        Dim c20 As Double
        ' m3 is the angle whose tangent is c20, built from i26, h24, m26 and b6. For example, i26
        ' = 10, h24 = 45°, m26 = 0 and b6 = 20 give c20 = 10·1/(1·20) = 0.5 and m3 ≈ 0.4636 rad.
        ' In RadioButton23 mode this overrides the m3 the helper returned.
        c20 = i26 * Math.Tan(h24) / ((Math.Cos(m26) + Math.Tan(h24) * Math.Sin(m26)) * b6)
        m3 = Math.Atan(c20)
        ' The triples (AB4, AB5, AB6), (AB7, AB9, AB11) and (AB13, AB15, AB17) come from the
        ' angles m3, m26 and j28, and each has unit length. O12, Z85 and AD3 are the same
        ' expressions as AB13, AB15 and AB17. Every projection below uses this coefficient set.
        O12 = Math.Sin(m3) * Math.Sin(j28)
        Z85 = -Math.Cos(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Sin(m26) * Math.Cos(j28)
        AD3 = Math.Sin(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Cos(m26) * Math.Cos(j28)
        ' Z84 is the shared denominator for k28, l28 and m28. If it is zero, the Double divisions
        ' give infinities or NaN rather than raising an error.
        Z84 = Z85 * Math.Sin(h24) + AD3 * (Math.Cos(h24) + k25)
        k28 = b6 * (Z85 * Math.Sin(h24) + AD3 * Math.Cos(h24)) / Z84
        l28 = (AD3 * i26 - b6 * O12) * Math.Sin(h24) / Z84
        m28 = (AD3 * i26 * (Math.Cos(h24) + k25) - b6 * O12 * Math.Cos(h24)) / Z84
        AB4 = Math.Cos(m3)
        AB5 = Math.Cos(m26) * Math.Sin(m3)
        AB6 = -Math.Sin(m26) * Math.Sin(m3)
        AB7 = -Math.Sin(m3) * Math.Cos(j28)
        AB9 = Math.Cos(m26) * Math.Cos(m3) * Math.Cos(j28) + Math.Sin(m26) * Math.Sin(j28)
        AB11 = -Math.Sin(m26) * Math.Cos(m3) * Math.Cos(j28) + Math.Cos(m26) * Math.Sin(j28)
        AB13 = Math.Sin(m3) * Math.Sin(j28)
        AB15 = -Math.Cos(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Sin(m26) * Math.Cos(j28)
        AB17 = Math.Sin(m26) * Math.Cos(m3) * Math.Sin(j28) + Math.Cos(m26) * Math.Cos(j28)
        ' AH3 to AH5 combine the first two triples with h25. Below this point they are only stored
        ' in the result, at slots 67–69.
        AH3 = AB4 * Math.Sin(h25) - AB7 * Math.Cos(h25)
        AH4 = AB5 * Math.Sin(h25) - AB9 * Math.Cos(h25)
        AH5 = AB6 * Math.Sin(h25) - AB11 * Math.Cos(h25)

        Dim AH11 As Double
        ' AH11 = −atan(AB11/AB17) feeds AO55 below. If AB17 is zero, the quotient is infinite and
        ' AH11 becomes ±π/2.
        AH11 = Math.Atan(AB11 / AB17)
        AH11 = -AH11

        Dim d50, d60, k30, l30, m30, d61, d62, x63, y63, z63, d64 As Double
        ' d50 is the distance from the point (k28, l28, m28) to (0, 0, i26). It scales the first
        ' triple into the base point used by every plane intersection below.
        d50 = Math.Sqrt(k28 * k28 + l28 * l28 + (m28 - i26) * (m28 - i26))
        d60 = Z85 * Math.Sin(h24) + AD3 * Math.Cos(h24)
        k30 = b6
        ' (k30, l30, m30) is (k28, l28, m28) evaluated with k25 = 0: d60 is Z84 without k25, and
        ' k30 reduces to b6. d61 is the distance between the two points.
        l30 = (AD3 * i26 - b6 * O12) * Math.Sin(h24) / d60
        m30 = (AD3 * i26 * Math.Cos(h24) - b6 * O12 * Math.Cos(h24)) / d60
        d61 = Math.Sqrt((k30 - k28) * (k30 - k28) + (l30 - l28) * (l30 - l28) + (m30 - m28) * (m30 - m28))
        d62 = Math.Sqrt(Math.Pow(k28, 2) + Math.Pow(l28, 2))
        ' (x63, y63, z63) is the point moved by −b6 along the first axis and turned by h24 about
        ' it, which expresses it in the second member's frame. d64 is its distance from that
        ' frame's axis. The same transform reappears as AQ13/AS13 (with AS13 negated) and as
        ' CX16–CX18.
        x63 = k28 - b6
        y63 = l28 * Math.Cos(h24) - m28 * Math.Sin(h24)
        z63 = l28 * Math.Sin(h24) + m28 * Math.Cos(h24)
        d64 = Math.Sqrt(Math.Pow(x63, 2) + Math.Pow(y63, 2))

        Dim Z89, AA89, AB89, Z86, Z87, Z88 As Double
        ' Z89, AA89 and AB89 are the first triple scaled by d50, with i26 added to the third
        ' component. CC37–CC39 rebuild this same point in each intersection block.
        Z89 = AB4 * d50
        AA89 = AB5 * d50
        AB89 = AB6 * d50 + i26
        Z86 = -(AB6 * i26 + d50)
        Z87 = -AB11 * i26
        Z88 = -AB17 * i26

        ' AO55 = atan(tan(h25)/cos(AH11)) equals h25 when AH11 = 0 and grows with |AH11|. For
        ' example, h25 = 20° and AH11 = 30° give atan(0.364/0.866) ≈ 22.8°.
        AO55 = Math.Atan(Math.Tan(h25) / Math.Cos(AH11))

        Dim dd52 As Double
        Dim dd54 As Double

        ' dd52 keeps only the part of r52 below −0.25: r52 = −0.4 gives −0.15, and any r52 ≥ −0.25
        ' gives 0. The / operator divides in floating point, so 1/4 is 0.25, not 0.
        If r52 < -1 / 4 Then
            dd52 = r52 + 1 / 4
        Else
            dd52 = 0
        End If

        Dim CJ1ry(100) As Double
        Dim bb9 As Double
        Dim bb6 As Double

        Dim bb11, bb12, me_Ha As Double
        ' The base array is read a second time, so bb9, bb11, bb12, me_Ha and bb6 come from slots
        ' 11, 2, 14, 17 and 20 as 基本諸元 returns them. They are not the b6, h25, m26, k28 and c14
        ' already changed by the modes and the helper.
        CJ1ry = 設計基本諸元設計.Instance.基本諸元()
        bb9 = CJ1ry(11)
        bb11 = CJ1ry(2)
        bb12 = CJ1ry(14)
        me_Ha = CJ1ry(17)
        bb6 = CJ1ry(20)

        bb12 = Math.Abs(bb12)
        ' AB2 and pp20 derive two magnitudes from bb11, one using the inclination bb12 and the
        ' other its complement π/2 − bb12. With bb11 = 20° and bb12 = 30°, AB2 = atan(0.364/0.866)
        ' ≈ 22.8° and pp20 = atan(0.364/0.5) ≈ 36.1°.
        Dim AB2 As Double = Math.Atan(Math.Tan(bb11) / Math.Cos(bb12))
        AB2 = Math.Abs(AB2)

        Dim pp20 As Double = Math.Atan(Math.Tan(bb11) / Math.Cos(Pai / 2 - bb12))
        pp20 = Math.Abs(pp20)
        ' This assignment replaces the b20 computed in the RadioButton23 block, which by now has
        ' already been passed to the helper.
        b20 = me_Ha * Math.Cos(AB2)

        Dim b14, b16 As Double
        b14 = b20
        b16 = (bb9 - me_Ha) * Math.Cos(AB2)

        b16 = b16
        Dim n9, n7, c27 As Double
        n9 = bb6 * n13
        n7 = 0
        n9 = bb6 * p13
        c27 = 0

        Dim c2, c5, b19, c9, c11, c10, AH15 As Double

        ' In both branches b19 = n6 + n7 + c2 + c5 and c10 = c26 + c27 + c9 + c11, where each term
        ' is 2·shift·tan(angle)·cos(inclination). The first member uses AB2 and bb12; the second
        ' uses pp20 and π/2 − bb12. Only RadioButton23 includes the q41/q43 terms c5 and c11. For
        ' example, n6 = 10, bb6 = 2, r52 = 0.5, AB2 = 20° and bb12 = 0 give c2 ≈ −0.728 and b19 ≈
        ' 9.272.
        If 設定表示設定.Instance.RadioButton23.Checked Then
            n6 = n6
            n7 = 2 * n7
            c2 = 2 * (-bb6 * r52) * Math.Tan(AB2) * Math.Cos(bb12)
            c5 = 2 * q41 * Math.Tan(AB2) * Math.Cos(bb12)
            b19 = n6 + n7 + 2 * (q41 - bb6 * r52) * Math.Tan(AB2) * Math.Cos(bb12)
            c26 = c26
            c27 = 2 * c27
            c9 = 2 * (-bb6 * r54) * Math.Tan(pp20) * Math.Cos(Pai / 2 - bb12)
            c11 = 2 * q43 * Math.Tan(pp20) * Math.Cos(Pai / 2 - bb12)
            c10 = c26 + c27 + 2 * (q43 - bb6 * r54) * Math.Tan(pp20) * Math.Cos(Pai / 2 - bb12)
            AH15 = b19 + c10
        Else
            n6 = n6
            n7 = 0
            c2 = 2 * (-bb6 * r52) * Math.Tan(AB2) * Math.Cos(bb12)
            c5 = 0
            b19 = n6 + 2 * (-bb6 * r52) * Math.Tan(AB2) * Math.Cos(bb12)
            c26 = c26
            c27 = 0
            c9 = 2 * (-bb6 * r54) * Math.Tan(pp20) * Math.Cos(Pai / 2 - bb12)
            c11 = 0
            c10 = c26 + 2 * (-bb6 * r54) * Math.Tan(pp20) * Math.Cos(Pai / 2 - bb12)
            AH15 = b19 + c10
        End If

        Dim AV26 As Double
        ' AV26–AV28 are the third triple (AB6, AB11, AB17) rotated by h25 and then by m31, so the
        ' vector keeps unit length. AV50 = atan(|AV26|/√(AV27² + AV28²)) is the angle between that
        ' vector and the plane normal to the first axis, which always lies in [0, π/2].
        AV26 = (AB6 * Math.Cos(h25) + AB11 * Math.Sin(h25)) * Math.Cos(m31) + AB17 * Math.Sin(m31)
        Dim AV27 As Double
        AV27 = -AB6 * Math.Sin(h25) + AB11 * Math.Cos(h25)
        Dim AV28 As Double
        AV28 = -(AB6 * Math.Cos(h25) + AB11 * Math.Sin(h25)) * Math.Sin(m31) + AB17 * Math.Cos(m31)

        Dim AV51 As Double
        AV51 = Math.Abs(AV26) / Math.Sqrt(AV27 * AV27 + AV28 * AV28)
        Dim AV50 As Double
        AV50 = Math.Atan(AV51)
        Dim AV26_1 As Double
        ' With both angles set to zero, the formulas reduce to AV26_1 = AB6, AV27_1 = AB11 and
        ' AV28_1 = AB17, so AV52 = asin(|AB6|). For example, m26 = 30° and m3 ≈ 0.4636 give AB6 ≈
        ' −0.224 and AV52 ≈ 12.9°.
        AV26_1 = (AB6 * Math.Cos(0) + AB11 * Math.Sin(0)) * Math.Cos(0) + AB17 * Math.Sin(0)
        Dim AV27_1 As Double
        AV27_1 = -AB6 * Math.Sin(0) + AB11 * Math.Cos(0)
        Dim AV28_1 As Double
        AV28_1 = -(AB6 * Math.Cos(0) + AB11 * Math.Sin(0)) * Math.Sin(0) + AB17 * Math.Cos(0)

        Dim AV53 As Double
        AV53 = Math.Abs(AV26_1) / Math.Sqrt(AV27_1 * AV27_1 + AV28_1 * AV28_1)
        Dim AV52 As Double
        AV52 = Math.Atan(AV53)

        Dim CC20 As Double
        Dim CC21 As Double
        Dim CC22 As Double
        Dim CC23 As Double
        Dim CC24 As Double
        Dim CC25 As Double
        Dim CC26 As Double
        Dim CC27 As Double
        Dim CC28 As Double
        Dim CC29 As Double
        Dim CC30 As Double
        Dim CC31 As Double
        Dim CC32 As Double
        Dim CC33 As Double
        Dim CC34 As Double
        Dim CC36 As Double
        Dim CC37 As Double
        Dim CC38 As Double
        Dim CC39 As Double

        Dim AG13, AG15, AG16 As Double
        Dim AI13, AI15, AI16 As Double
        Dim AK13, AK15, AK16 As Double
        Dim AM13, AM15, AM16 As Double

        ' Angles below 0.001° (≈ 1.75e-5 rad) snap to zero and skip the intersection block. AG13,
        ' AG15 and AG16 then keep Visual Basic's default of 0.
        If AV50 < 0.001 * Pai / 180 Then
            AV50 = 0
        End If

        If AV50 >= 0.001 * Pai / 180 Then

            ' CC20/CC22/CC24 and CC21/CC23/CC25 are two direction vectors set by h25 and m31.
            ' CC26–CC31 are those directions mapped through the triples, and CC37–CC39 is the base
            ' point. The block solves CC26·CC32 + CC29·CC36 + CC37 = 0 and CC27·CC32 + CC30·CC36 +
            ' CC38 = 0, so the resulting plane point has zero first and second coordinates, and
            ' AG15 is its third.
            CC20 = -Math.Sin(h25)
            CC21 = -Math.Cos(h25) * Math.Sin(m31)
            CC22 = Math.Cos(h25)
            CC23 = -Math.Sin(h25) * Math.Sin(m31)
            CC24 = 0
            CC25 = Math.Cos(m31)
            CC26 = AB4 * CC20 + AB7 * CC22
            CC27 = AB5 * CC20 + AB9 * CC22
            CC28 = AB6 * CC20 + AB11 * CC22
            CC29 = AB4 * CC21 + AB7 * CC23 + AB13 * CC25
            CC30 = AB5 * CC21 + AB9 * CC23 + AB15 * CC25
            CC31 = AB6 * CC21 + AB11 * CC23 + AB17 * CC25
            d50 = Math.Sqrt(k28 * k28 + l28 * l28 + (m28 - i26) * (m28 - i26))
            CC37 = AB4 * d50
            CC38 = AB5 * d50
            CC39 = AB6 * d50 + i26
            CC33 = -CC27 * CC29 + CC26 * CC30
            CC36 = (CC27 * CC37 - CC26 * CC38) / CC33
            ' Adding 1e-5 to CC26 keeps the back-substitution finite when CC26 is zero, at the
            ' price of shifting CC32 slightly.
            CC34 = CC26 + 1 / 10 ^ 5
            CC32 = (-CC29 * CC36 - CC37) / CC34
            AG13 = 0
            AG16 = 0
            AG15 = CC28 * CC32 + CC31 * CC36 + CC39

        End If

        If AV52 < 0.001 * Pai / 180 Then
            AV52 = 0
        End If

        ' This is the same intersection with h25 replaced by 0, and it yields AI15. Here 1e-5 is
        ' also added to the determinant CC33.
        If AV52 > 0.001 * Pai / 180 Then

            CC20 = -Math.Sin(0)
            CC21 = -Math.Cos(0) * Math.Sin(m31)
            CC22 = Math.Cos(0)
            CC23 = -Math.Sin(0) * Math.Sin(m31)
            CC24 = 0
            CC25 = Math.Cos(m31)
            CC26 = AB4 * CC20 + AB7 * CC22
            CC27 = AB5 * CC20 + AB9 * CC22
            CC28 = AB6 * CC20 + AB11 * CC22
            CC29 = AB4 * CC21 + AB7 * CC23 + AB13 * CC25
            CC30 = AB5 * CC21 + AB9 * CC23 + AB15 * CC25
            CC31 = AB6 * CC21 + AB11 * CC23 + AB17 * CC25
            d50 = Math.Sqrt(k28 * k28 + l28 * l28 + (m28 - i26) * (m28 - i26))
            CC37 = AB4 * d50
            CC38 = AB5 * d50
            CC39 = AB6 * d50 + i26
            CC33 = -CC27 * CC29 + CC26 * CC30
            CC36 = (CC27 * CC37 - CC26 * CC38) / (CC33 + 1 / 10 ^ 5)
            CC34 = CC26 + 1 / 10 ^ 5
            CC32 = (-CC29 * CC36 - CC37) / CC34
            AI13 = 0
            AI16 = 0
            AI15 = CC28 * CC32 + CC31 * CC36 + CC39

        End If

        Dim AW1, AW2, AW3 As Double
        ' AW1–AW3 mix the second and third components of each triple by h24, the same turn that
        ' maps points into the second member's frame. AV54 and AV56 then repeat the AV50 and AV52
        ' angle measures in that frame.
        AW1 = AB5 * Math.Sin(h24) + AB6 * Math.Cos(h24)
        AW2 = AB9 * Math.Sin(h24) + AB11 * Math.Cos(h24)
        AW3 = AB15 * Math.Sin(h24) + AB17 * Math.Cos(h24)

        Dim AV30 As Double
        AV30 = (AW1 * Math.Cos(h25) + AW2 * Math.Sin(h25)) * Math.Cos(m31) + AW3 * Math.Sin(m31)
        Dim AV31 As Double
        AV31 = -AW1 * Math.Sin(h25) + AW2 * Math.Cos(h25)
        Dim AV32 As Double
        AV32 = -(AW1 * Math.Cos(h25) + AW2 * Math.Sin(h25)) * Math.Sin(m31) + AW3 * Math.Cos(m31)
        Dim AV55 As Double
        AV55 = Math.Abs(AV30) / Math.Sqrt(AV31 * AV31 + AV32 * AV32)
        Dim AV54 As Double
        AV54 = Math.Atan(AV55)
        Dim AV30_1 As Double
        AV30_1 = (AW1 * Math.Cos(0) + AW2 * Math.Sin(0)) * Math.Cos(0) + AW3 * Math.Sin(0)
        Dim AV31_1 As Double
        AV31_1 = -AW1 * Math.Sin(0) + AW2 * Math.Cos(0)
        Dim AV32_1 As Double
        AV32_1 = -(AW1 * Math.Cos(0) + AW2 * Math.Sin(0)) * Math.Sin(0) + AW3 * Math.Cos(0)
        Dim AV57 As Double
        AV57 = Math.Abs(AV30_1) / Math.Sqrt(AV31_1 * AV31_1 + AV32_1 * AV32_1)
        Dim AV56 As Double
        AV56 = Math.Atan(AV57)

        If AV54 < 0.001 * Pai / 180 Then
            AV54 = 0
        End If

        If AV54 >= 0.001 * Pai / 180 Then

            ' This variant finds the plane point whose first coordinate is b6 and whose second
            ' coordinate equals the third times tan(h24). CC36 comes from the 2×2 elimination,
            ' with 0.0001 added to the denominator, and CC32 is back-substituted from x = b6. AK16
            ' is then AK15·tan(h24).
            CC20 = -Math.Sin(h25)
            CC21 = -Math.Cos(h25) * Math.Sin(m31)
            CC22 = Math.Cos(h25)
            CC23 = -Math.Sin(h25) * Math.Sin(m31)
            CC24 = 0
            CC25 = Math.Cos(m31)
            CC26 = AB4 * CC20 + AB7 * CC22
            CC27 = AB5 * CC20 + AB9 * CC22
            CC28 = AB6 * CC20 + AB11 * CC22
            CC29 = AB4 * CC21 + AB7 * CC23 + AB13 * CC25
            CC30 = AB5 * CC21 + AB9 * CC23 + AB15 * CC25
            CC31 = AB6 * CC21 + AB11 * CC23 + AB17 * CC25
            d50 = Math.Sqrt(k28 * k28 + l28 * l28 + (m28 - i26) * (m28 - i26))
            CC37 = AB4 * d50
            CC38 = AB5 * d50
            CC39 = AB6 * d50 + i26
            CC33 = CC29 * (CC27 - CC28 * Math.Tan(h24)) + CC26 * (-CC30 + CC31 * Math.Tan(h24)) + 0.0001
            CC36 = ((CC27 - CC28 * Math.Tan(h24)) * (b6 - CC37) - CC26 * (-CC38 + CC39 * Math.Tan(h24))) / CC33
            CC32 = (-CC29 * CC36 + b6 - CC37) / CC26
            AK15 = CC28 * CC32 + CC31 * CC36 + CC39
            AK13 = b6
            AK16 = AK15 * Math.Tan(h24)

            ' Near h24 = π/2 (≈ 1.5708, which lies between 1.57 and 1.571), tan(h24) grows without
            ' bound. The condition is therefore replaced by a third coordinate of zero, and AK16
            ' is read as the second coordinate.
            If h24 < 1.571 And h24 > 1.57 Then
                CC36 = (-CC26 * CC39 - CC28 * b6 + CC28 * CC37) / (CC26 * CC31 - CC28 * CC29)
                CC32 = -(CC31 * CC36 + CC39) / CC28
                AK13 = b6
                AK16 = CC27 * CC32 + CC30 * CC36 + CC38
                AK15 = 0
            End If

        End If

        If AV56 < 0.001 * Pai / 180 Then
            AV56 = 0
        End If

        ' This is the same as the AK block with h25 replaced by 0, producing AM13, AM15 and AM16.
        If AV56 >= 0.001 * Pai / 180 Then

            CC20 = -Math.Sin(0)
            CC21 = -Math.Cos(0) * Math.Sin(m31)
            CC22 = Math.Cos(0)
            CC23 = -Math.Sin(0) * Math.Sin(m31)
            CC24 = 0
            CC25 = Math.Cos(m31)
            CC26 = AB4 * CC20 + AB7 * CC22
            CC27 = AB5 * CC20 + AB9 * CC22
            CC28 = AB6 * CC20 + AB11 * CC22
            CC29 = AB4 * CC21 + AB7 * CC23 + AB13 * CC25
            CC30 = AB5 * CC21 + AB9 * CC23 + AB15 * CC25
            CC31 = AB6 * CC21 + AB11 * CC23 + AB17 * CC25
            d50 = Math.Sqrt(k28 * k28 + l28 * l28 + (m28 - i26) * (m28 - i26))
            CC37 = AB4 * d50
            CC38 = AB5 * d50
            CC39 = AB6 * d50 + i26
            CC33 = CC29 * (CC27 - CC28 * Math.Tan(h24)) + CC26 * (-CC30 + CC31 * Math.Tan(h24)) + 0.0001
            CC36 = ((CC27 - CC28 * Math.Tan(h24)) * (b6 - CC37) - CC26 * (-CC38 + CC39 * Math.Tan(h24))) / CC33
            CC32 = (-CC29 * CC36 + b6 - CC37) / (CC26 + 1 / 10 ^ 5)
            AM15 = CC28 * CC32 + CC31 * CC36 + CC39
            AM13 = b6
            AM16 = AM15 * Math.Tan(h24)

            If h24 < 1.571 And h24 > 1.57 Then
                CC36 = (-CC26 * CC39 - CC28 * b6 + CC28 * CC37) / (CC26 * CC31 - CC28 * CC29)
                CC32 = -(CC31 * CC36 + CC39) / CC28
                AM13 = b6
                AM16 = CC27 * CC32 + CC30 * CC36 + CC38
                AM15 = 0
            End If

        End If

        Dim CB11, CB12, CB14, CB15 As Double
        Dim AP3, AQ3, BP3, BQ3 As Double

        ' The Then branch is empty, so this block runs only when RadioButton21 is unchecked. It
        ' replaces o30, o31, q30 and q31 with radial margins between the contact point and limits
        ' built from c14 and the shift values.
        If 設定表示設定.Instance.RadioButton21.Checked Then
        Else

            Dim aa14_3 As Double
            aa14_3 = 0

            If r52 < -1 / 4 Then
                dd52 = r52 + 1 / 4
            Else
                dd52 = 0
            End If

            ' CB11 starts as c14·(1 + n13 + dd52) and CB14 as 1.25·c14 − c14·(n13 + r52). For
            ' example, c14 = 2, n13 = 0.3 and r52 = 0 give 2.6 and 1.9, so AP3 = m27 + 2.6 and AQ3
            ' = m27 − 1.9.
            CB11 = c14 + c14 * (n13 + dd52) - aa14_3
            CB14 = 1.25 * c14 - c14 * (n13 + r52) + aa14_3

            AP3 = m27 + CB11
            AQ3 = m27 - CB14
            If r54 < -1 / 4 Then
                dd54 = r54 + 1 / 4
            Else
                dd54 = 0
            End If

            ' The second member's limits use p13, r54 and dd54. They are measured from h26 − m27,
            ' the part of the original b6 left over after the first member's m27.
            CB12 = c14 + c14 * (p13 + dd54) + aa14_3
            CB15 = 1.25 * c14 - c14 * (p13 + r54) - aa14_3

            BP3 = h26 - m27 + CB12
            BQ3 = h26 - m27 - CB15

            Dim AQ13 As Double
            ' AQ13 and AS13 place (k28, l28, m28) in the second member's frame. √(AQ13² + AS13²)
            ' is its radial distance there.
            AQ13 = -k28 + b6

            Dim AS13 As Double
            AS13 = -l28 * Math.Cos(h24) + m28 * Math.Sin(h24)

            Dim AU13 As Double
            AU13 = l28 * Math.Sin(h24) + m28 * Math.Cos(h24)

            Dim BE11 As Double
            BE11 = b6 - BE10

            ' The CB variables are reused as margins: the distance from the point's radius √(k28²
            ' + l28²) outward to AP3 and inward to AQ3. q30 and q31 do the same against BP3 and
            ' BQ3 using the second-frame radius.
            CB11 = AP3 - Math.Sqrt(Math.Pow(k28, 2) + Math.Pow(l28, 2))
            CB14 = Math.Sqrt(Math.Pow(k28, 2) + Math.Pow(l28, 2)) - AQ3

            CB12 = BP3 - Math.Sqrt(Math.Pow(AQ13, 2) + Math.Pow(AS13, 2))

            CB15 = Math.Sqrt(Math.Pow(AQ13, 2) + Math.Pow(AS13, 2)) - BQ3
            o30 = CB11
            o31 = CB14

            q30 = CB12
            q31 = CB15
        End If

        Dim m32, m33, b32, c36, B35, B29, m34, m29, AV58 As Double
        Dim c29, c32, b33, c30, c33, c34, Y40, C35, g33 As Double
        Dim Z28, b28, Z29, a28, g28, Z30, b30, AD2 As Double
        Dim Z36, a36, b36, BB3, B89, c37, Z37, C90, AC2, AB3 As Double

        Dim be_theta_min As Double
        be_theta_min = 0.0001
        ' This inclined-face construction for the first member is used when AV52 exceeds 0.0001
        ' rad, a larger threshold than the 0.001° snap above. o28 is split evenly into m32 and
        ' m33. Y40 is the contact point's radius. Outline points are found by moving from (m28,
        ' Y40) along a line of slope AV52 by the margins o30 and o31 and the half widths.
        If AV52 > be_theta_min Then

            k28 = k28
            l28 = l28
            m28 = m28
            AV52 = AV52
            AG13 = AG13
            AG16 = AG16
            AG15 = AG15
            m32 = o28 / 2
            m33 = o28 / 2
            b32 = m32 + m33
            o30 = o30
            o31 = o31
            c36 = o30 + o31
            Y40 = Math.Sqrt(k28 * k28 + l28 * l28)
            B35 = m28 + o31 * Math.Sin(AV52)
            B29 = Y40 - (B35 - m28) / Math.Tan(AV52)
            m34 = m28 - o30 * Math.Sin(AV52)
            m29 = Y40 - (m34 - m28) / Math.Tan(AV52)
            ' The earlier AV53 is overwritten with AV52 − atan(o31·sin(AV52)/Y40), and AV58
            ' becomes AV52 + atan(o30·sin(AV52)/Y40). c29, c32, c30 and c33 then correct the
            ' margins by the half widths times the tangent of these angle differences.
            AV53 = Math.Atan(-o31 / Math.Sqrt(k28 * k28 + l28 * l28) * Math.Sin(AV52)) + AV52
            AV58 = Math.Atan(o30 / Math.Sqrt(k28 * k28 + l28 * l28) * Math.Sin(AV52)) + AV52
            c29 = o30 - m32 * Math.Tan(AV58 - AV52)
            c32 = o31 - m32 * Math.Tan(AV52 - AV53)
            b33 = c29 + c32
            c30 = o30 + m33 * Math.Tan(AV58 - AV52)
            c33 = o31 + m33 * Math.Tan(AV52 - AV53)
            c34 = c30 + c33
            Y40 = Math.Sqrt(k28 * k28 + l28 * l28)
            C35 = Y40 - m32 * Math.Sin(AV52)
            g33 = Y40 + m33 * Math.Sin(AV52)
            ' Each Z/b value is an axial position on the slope line: a radial move Δ from Y40
            ' shifts the axial coordinate by Δ/tan(AV52), so a smaller AV52 gives longer axial
            ' offsets.
            Z28 = m28 + (C35 - Y40) / Math.Tan(AV52)
            b28 = m28 + (g33 - Y40) / Math.Tan(AV52)
            Z29 = Z28 - c29 * Math.Sin(AV52)
            AP3 = C35 - (Z29 - Z28) / Math.Tan(AV52)
            a28 = b28 - c30 * Math.Sin(AV52)
            g28 = g33 - (a28 - b28) / Math.Tan(AV52)
            Z30 = Z28 + c32 * Math.Sin(AV52)
            AQ3 = C35 - (Z30 - Z28) / Math.Tan(AV52)
            b30 = b28 + c33 * Math.Sin(AV52)
            AD2 = g33 - (b30 - b28) / Math.Tan(AV52)
            ' AG15/√(AG15²) is the sign of AG15, so Z36 carries that sign with magnitude √(AG15² +
            ' AG16²). The term Y40·(tan + 1/tan)(AV52) equals Y40/(sin(AV52)·cos(AV52)).
            Z36 = AG15 / Math.Sqrt(AG15 * AG15) * Math.Sqrt(AG16 * AG16 + AG15 * AG15)
            a36 = Y40 * (Math.Tan(AV52) + 1 / Math.Tan(AV52)) + Z36
            b36 = a36 + m33 / Math.Cos(AV52)
            ' BB3 is the negative complement of AV52; for example, AV52 = 10° gives −80°.
            BB3 = -(Pai / 2 - AV52)
            a28 = a28
            g28 = g28
            B89 = b30 + 2
            c37 = g33 - (B89 - b28) / Math.Tan(AV52)
            Z37 = a36 - m32 / Math.Cos(AV52)
            BB3 = -(Pai / 2 - AV52)
            Z29 = Z29
            AP3 = AP3
            ' C90 and B89 extend the outline 0.1 and 2 beyond Z30 and b30, and AB3 lies 10 below
            ' AC2. All three offsets are in the same units as the coordinates.
            C90 = Z30 + 0.1
            AC2 = C35 - (C90 - Z28) / Math.Tan(AV52)
            AB3 = AC2 - 10
            AB3 = AB3
            C90 = C90
            B89 = B89
            B89 = B89
            c37 = c37
            C90 = C90
            AC2 = AC2
        End If

        ' This 45° chamfer construction is used when the face angle is below 0.0001 rad. The
        ' outline is centred on axial position 0 and spans −m32 to m33, and the corners are cut at
        ' slope tan(π/4) = 1, starting c14/10 below the outer limit Y40 + o30. For example, o28 =
        ' 10, Y40 = 50, o30 = 2 and c14 = 3 give C90 = −5, AC2 = 51.7, Z28 = −5, Z29 = −4.7 and
        ' a28 = 4.7.
        If AV52 < be_theta_min Then

            k28 = k28
            l28 = l28
            m28 = m28

            Y40 = Math.Sqrt(k28 * k28 + l28 * l28)

            Dim d13, c13 As Double
            Dim a8 As Double = Pai / 4

            m32 = o28 / 2
            m33 = o28 / 2
            b32 = m32 + m33
            o30 = o30
            o31 = o31
            c36 = o30 + o31

            C90 = -m32
            B89 = m33
            AC2 = Y40 + o30 - c14 * 1 / 10
            c37 = AC2
            AB3 = (Y40 - o31) / 2
            Y40 = Y40

            If Y40 < AC2 Then
                Z28 = C90
            Else
                Z28 = C90 + (Y40 - AC2) / Math.Tan(a8)
            End If

            If Y40 < c37 Then
                b28 = B89
            Else
                b28 = B89 - (Y40 - c37) / Math.Tan(a8)
            End If

            AP3 = Y40 + o30
            Z29 = C90 + (Y40 + o30 - AC2) / Math.Tan(a8)
            a28 = B89 - (Y40 + o30 - c37) / Math.Tan(a8)

            ' The inner radius AQ3 = Y40 − o31 is tested against AC2 and c37 the same way. Z30 and
            ' b30 therefore stay at the side walls unless that radius reaches the chamfer.
            AQ3 = Y40 - o31
            If AQ3 < AC2 Then
                Z30 = C90
            Else
                Z30 = C90 + (Y40 - o31 - AC2) / Math.Tan(a8)
            End If

            If AQ3 < c37 Then
                b30 = B89
            Else
                b30 = B89 - (Y40 - o31 - c37) / Math.Tan(a8)
            End If

            ' c13 and d13 are where the two chamfer lines reach radius zero. Together with a8 they
            ' go into the slots that the inclined branch fills with Z36, Z37 and BB3, so readers
            ' find both cases at the same indices.
            c13 = B89 + c37 / Math.Tan(a8)

            a8 = a8

            a28 = a28
            AP3 = AP3
            B89 = B89
            c37 = c37
            d13 = C90 - AC2 / Math.Tan(a8)

            a8 = a8

            Z29 = Z29
            AP3 = AP3
            C90 = C90
            AC2 = AC2
            AB3 = AB3

            C90 = C90
            B89 = B89
            B89 = B89
            c37 = c37
            C90 = C90
            AC2 = AC2

            Z36 = c13
            BB3 = a8
            g28 = AP3
            Z37 = d13
            BB3 = a8

        End If

        Dim CX16, CX17, CX18, CY16, CY17, CY18 As Double
        Dim m32_2, m33_2, b32_2, c36_2, B35_2, B29_2, m34_2, m29_2, AV59 As Double
        Dim c29_2, c32_2, b33_2, c30_2, c33_2, c34_2, Y40_2, C35_2, g33_2 As Double
        Dim Z28_2, b28_2, Z29_2, a28_2, g28_2, Z30_2, b30_2, AD2_2 As Double
        Dim Z36_2, a36_2, b36_2, BC3, B89_2, c37_2, Z37_2, C90_2, AC2_2, AB3_2 As Double

        be_theta_min = 0.0001

        ' This is the second member's inclined face. (CX16, CX17, CX18) is the contact point in
        ' that member's frame, and (CY16, CY17, CY18) is the AK point rotated by h24. The first
        ' member's construction is then repeated with q28, q30, q31 and AV56, using CX18 as the
        ' axial reference, BP3 and BQ3 as outer and inner points, and an AB3_2 offset of 0.5.
        If AV56 > be_theta_min Then

            k28 = k28
            l28 = l28
            m28 = m28
            CX16 = k28 - b6
            CX17 = l28 * Math.Cos(h24) - m28 * Math.Sin(h24)
            CX18 = l28 * Math.Sin(h24) + m28 * Math.Cos(h24)
            AV56 = AV56
            AK15 = AK15
            AK13 = AK13
            AK16 = AK16
            CY17 = AK16 * Math.Cos(h24) - AK15 * Math.Sin(h24)
            CY16 = b6
            CY18 = AK16 * Math.Sin(h24) + AK15 * Math.Cos(h24)
            m32_2 = q28 / 2
            m33_2 = q28 / 2
            b32_2 = m32_2 + m33_2
            q30 = q30
            q31 = q31
            c36_2 = q30 + q31
            Y40_2 = Math.Sqrt(CX16 * CX16 + CX17 * CX17)
            B35_2 = CX18 + q31 * Math.Sin(AV56)
            B29_2 = Y40_2 - (B35_2 - CX18) / Math.Tan(AV56)
            m34_2 = CX18 - q30 * Math.Sin(AV56)
            m29_2 = Y40_2 - (m34_2 - CX18) / Math.Tan(AV56)
            AV57 = Math.Atan(-q31 / Math.Sqrt(CX16 * CX16 + CX17 * CX17) * Math.Sin(AV56)) + AV56
            AV59 = Math.Atan(q30 / Math.Sqrt(CX16 * CX16 + CX17 * CX17) * Math.Sin(AV56)) + AV56
            c29_2 = q30 - m32_2 * Math.Tan(AV59 - AV56)
            c32_2 = q31 - m32_2 * Math.Tan(AV56 - AV57)
            b33_2 = c29_2 + c32_2
            c30_2 = q30 + m33_2 * Math.Tan(AV59 - AV56)
            c33_2 = q31 + m33_2 * Math.Tan(AV56 - AV57)
            c34_2 = c30_2 + c33_2
            Y40_2 = Math.Sqrt(CX16 * CX16 + CX17 * CX17)
            C35_2 = Y40_2 - m32_2 * Math.Sin(AV56)
            g33_2 = Y40_2 + m33_2 * Math.Sin(AV56)
            Z28_2 = CX18 + (C35_2 - Y40_2) / Math.Tan(AV56)
            b28_2 = CX18 + (g33_2 - Y40_2) / Math.Tan(AV56)
            Z29_2 = CX18 + (C35_2 - Y40_2) / Math.Tan(AV56) - c29_2 * Math.Sin(AV56)
            BP3 = C35_2 - (Z29_2 - Z28_2) / Math.Tan(AV56)
            a28_2 = CX18 + (g33_2 - Y40_2) / Math.Tan(AV56) - c30_2 * Math.Sin(AV56)
            g28_2 = g33_2 - (a28_2 - b28_2) / Math.Tan(AV56)
            Z30_2 = CX18 + (C35_2 - Y40_2) / Math.Tan(AV56) + c32_2 * Math.Sin(AV56)
            BQ3 = C35_2 - (Z30_2 - Z28_2) / Math.Tan(AV56)
            b30_2 = CX18 + (g33_2 - Y40_2) / Math.Tan(AV56) + c33_2 * Math.Sin(AV56)
            AD2_2 = g33_2 - (b30_2 - b28_2) / Math.Tan(AV56)
            C90_2 = Z30_2 + 0.1
            B89_2 = b30_2 + 2
            ' Unlike Z36, the sign here comes from AK16, the second coordinate of the AK point.
            Z36_2 = AK16 / Math.Sqrt(AK16 * AK16) * Math.Sqrt(AK16 * AK16 + AK15 * AK15)
            a36_2 = Y40_2 * (Math.Tan(AV56) + 1 / Math.Tan(AV56)) + Z36_2
            b36_2 = a36_2 + m33_2 / Math.Cos(AV56)
            BC3 = -(Pai / 2 - AV56)
            a28_2 = a28_2
            g28_2 = g28_2
            B89_2 = B89_2
            c37_2 = g33_2 - (B89_2 - b28_2) / Math.Tan(AV56)
            Z37_2 = a36_2 - m32_2 / Math.Cos(AV56)
            BC3 = -(Pai / 2 - AV56)
            Z29_2 = Z29_2
            BP3 = BP3
            C90_2 = C90_2
            AC2_2 = C35_2 - (C90_2 - Z28_2) / Math.Tan(AV56)
            AB3_2 = AC2_2 - 0.5
            AB3_2 = AB3_2
            C90_2 = C90_2
            B89_2 = B89_2
            B89_2 = B89_2
            c37_2 = c37_2
            C90_2 = C90_2
            AC2_2 = AC2_2
        End If

        ' The second member's chamfer works like the first's but is centred on CX18, running from
        ' CX18 − m32_2 to CX18 + m33_2. The cut starts 2/3·c14 below Y40_2 + q30; with c14 = 3
        ' that is 2 below.
        If AV56 < be_theta_min Then

            k28 = k28
            l28 = l28
            m28 = m28
            CX16 = k28 - b6
            CX17 = l28 * Math.Cos(h24) - m28 * Math.Sin(h24)
            CX18 = l28 * Math.Sin(h24) + m28 * Math.Cos(h24)

            Y40_2 = Math.Sqrt(CX16 * CX16 + CX17 * CX17)

            Dim d13_2, c13_2 As Double
            Dim a8_2 As Double = Pai / 4

            m32_2 = q28 / 2
            m33_2 = q28 / 2
            b32_2 = m32_2 + m33_2
            q30 = q30
            q31 = q31
            c36_2 = q30 + q31

            C90_2 = CX18 - m32_2
            B89_2 = m33_2
            B89_2 = CX18 + m33_2
            AC2_2 = Y40_2 + q30 - c14 * 2 / 3
            c37_2 = AC2_2
            AB3_2 = (Y40_2 - q31) / 2
            Y40_2 = Y40_2

            If Y40_2 < AC2_2 Then
                Z28_2 = C90_2
            Else
                Z28_2 = C90_2 + (Y40_2 - AC2_2) / Math.Tan(a8_2)
            End If

            If Y40_2 < c37_2 Then
                b28_2 = B89_2
            Else
                b28_2 = B89_2 - (Y40_2 - c37_2) / Math.Tan(a8_2)
            End If

            BP3 = Y40_2 + q30
            Z29_2 = C90_2 + (Y40_2 + q30 - AC2_2) / Math.Tan(a8_2)
            a28_2 = B89_2 - (Y40_2 + q30 - c37_2) / Math.Tan(a8_2)

            BQ3 = Y40_2 - q31
            If BQ3 < AC2_2 Then
                Z30_2 = C90_2
            Else
                Z30_2 = C90_2 + (Y40_2 - q31 - AC2_2) / Math.Tan(a8_2)
            End If

            If BQ3 < c37_2 Then
                b30_2 = B89_2
            Else
                b30_2 = B89_2 - (Y40_2 - q31 - c37_2) / Math.Tan(a8_2)
            End If

            c13_2 = B89_2 + c37_2 / Math.Tan(a8_2)

            a8_2 = a8_2

            a28_2 = a28_2
            BP3 = BP3
            B89_2 = B89_2
            c37_2 = c37_2
            d13_2 = C90_2 - AC2_2 / Math.Tan(a8_2)

            a8_2 = a8_2

            Z29_2 = Z29_2
            BP3 = BP3
            C90_2 = C90_2
            AC2_2 = AC2_2
            AB3_2 = AB3_2

            C90_2 = C90_2
            B89_2 = B89_2
            B89_2 = B89_2
            c37_2 = c37_2
            C90_2 = C90_2
            AC2_2 = AC2_2

            Z36_2 = c13_2
            BC3 = a8_2
            g28_2 = BP3
            Z37_2 = d13_2
            BC3 = a8_2

        End If

        ' Slots 1–4, 11–20 and 31–38 follow the 基本諸元 input layout with adjusted values. Slots
        ' 39/40 now hold b19/c10, and n12, p12, r52 and r54 move to 41–44, with q41/q43 at 45/46.
        ' Slots 5–10 and 52–99 hold shift terms, coefficients and intersection points, 101–162 the
        ' first outline and 204–268 the second. Some values appear in two slots, and unassigned
        ' slots stay 0.
        Dim 順列ry(300) As Double
        順列ry(11) = b6
        順列ry(1) = h24
        順列ry(3) = k23
        順列ry(4) = l23
        順列ry(12) = k25
        順列ry(13) = i26
        順列ry(14) = m26
        順列ry(15) = m3
        順列ry(16) = j28
        順列ry(17) = k28
        順列ry(18) = l28
        順列ry(19) = m28
        順列ry(20) = c14
        順列ry(2) = h25
        順列ry(31) = o28
        順列ry(32) = q28
        順列ry(33) = o30
        順列ry(34) = o31
        順列ry(35) = q30
        順列ry(36) = q31
        順列ry(37) = n6
        順列ry(38) = c26
        順列ry(41) = n12
        順列ry(42) = p12
        順列ry(43) = r52
        順列ry(44) = r54
        順列ry(45) = q41
        順列ry(46) = q43
        順列ry(5) = n7
        順列ry(6) = c27
        順列ry(7) = c2
        順列ry(8) = c9
        順列ry(9) = c5
        順列ry(10) = c11
        順列ry(39) = b19
        順列ry(40) = c10
        順列ry(52) = AH15
        順列ry(99) = AO55
        順列ry(53) = O12
        順列ry(54) = Z85
        順列ry(55) = AD3
        順列ry(58) = AB4
        順列ry(59) = AB5
        順列ry(60) = AB6
        順列ry(61) = AB7
        順列ry(62) = AB9
        順列ry(63) = AB11
        順列ry(64) = AB13
        順列ry(65) = AB15
        順列ry(66) = AB17
        順列ry(93) = Z89
        順列ry(94) = AA89
        順列ry(95) = AB89
        順列ry(96) = Z86
        順列ry(97) = Z87
        順列ry(98) = Z88
        順列ry(67) = AH3
        順列ry(68) = AH4
        順列ry(69) = AH5
        順列ry(73) = AH11
        順列ry(71) = d50
        順列ry(72) = d61
        順列ry(56) = d62
        順列ry(57) = d64
        順列ry(77) = AV50
        順列ry(78) = AG13
        順列ry(79) = AG16
        順列ry(80) = AG15
        順列ry(81) = AV54
        順列ry(82) = AK13
        順列ry(83) = AK16
        順列ry(84) = AK15
        順列ry(85) = AV52
        順列ry(86) = AI13
        順列ry(87) = AI16
        順列ry(88) = AI15
        順列ry(89) = AV56
        順列ry(90) = AM13
        順列ry(91) = AM16
        順列ry(92) = AM15
        順列ry(74) = c17
        順列ry(75) = AW5
        順列ry(76) = AW6
        順列ry(70) = BF
        順列ry(101) = AV52

        順列ry(102) = AG13
        順列ry(103) = AG16
        順列ry(104) = AG15
        順列ry(105) = AX1
        順列ry(106) = AX2
        順列ry(107) = AX3
        順列ry(108) = m32
        順列ry(109) = m33
        順列ry(110) = b32
        順列ry(111) = o30
        順列ry(112) = o31
        順列ry(113) = c36
        順列ry(115) = B29
        順列ry(116) = m34
        順列ry(117) = m29
        順列ry(118) = AV53
        順列ry(119) = AV58
        順列ry(120) = c29
        順列ry(121) = c32
        順列ry(122) = b33
        順列ry(123) = c30
        順列ry(124) = c33
        順列ry(125) = c34
        順列ry(126) = Y40
        順列ry(127) = C35
        順列ry(128) = g33
        順列ry(129) = Z28
        順列ry(130) = b28
        順列ry(131) = Z29
        順列ry(132) = AP3
        順列ry(133) = a28
        順列ry(134) = g28
        順列ry(135) = B89
        順列ry(136) = Z30
        順列ry(137) = AQ3
        順列ry(138) = b30
        順列ry(139) = AD2
        順列ry(140) = C90
        順列ry(141) = Z36
        順列ry(142) = a36
        順列ry(143) = b36
        順列ry(144) = BB3
        順列ry(145) = a28
        順列ry(146) = g28
        順列ry(147) = B89
        順列ry(148) = c37
        順列ry(149) = Z37
        順列ry(150) = BB3
        順列ry(151) = Z29
        順列ry(152) = AP3
        順列ry(153) = C90
        順列ry(154) = AC2
        順列ry(155) = AB3
        順列ry(156) = AB3
        順列ry(157) = C90
        順列ry(158) = B89
        順列ry(159) = B89
        順列ry(160) = c37
        順列ry(161) = C90
        順列ry(162) = AC2
        順列ry(204) = CX16
        順列ry(205) = CX17
        順列ry(206) = CX18
        順列ry(207) = AV56
        順列ry(208) = AK13
        順列ry(209) = AK16
        順列ry(210) = AK15
        順列ry(211) = CY16
        順列ry(212) = CY18
        順列ry(213) = CY17
        順列ry(214) = m32_2
        順列ry(215) = m33_2
        順列ry(216) = b32_2
        順列ry(217) = q30
        順列ry(218) = q31
        順列ry(219) = c36_2
        順列ry(220) = B35_2
        順列ry(221) = B29_2
        順列ry(222) = m34_2
        順列ry(223) = m29_2
        順列ry(224) = AV57
        順列ry(225) = AV59
        順列ry(226) = c29_2
        順列ry(227) = c32_2
        順列ry(228) = b33_2
        順列ry(229) = c30_2
        順列ry(230) = c33_2
        順列ry(231) = c34_2
        順列ry(232) = Y40_2
        順列ry(233) = C35_2
        順列ry(234) = g33_2
        順列ry(235) = Z28_2
        順列ry(236) = b28_2
        順列ry(237) = Z29_2
        順列ry(238) = BP3
        順列ry(239) = a28_2
        順列ry(240) = g28_2
        順列ry(241) = B89_2
        順列ry(242) = Z30_2
        順列ry(243) = BQ3
        順列ry(244) = b30_2
        順列ry(245) = AD2_2
        順列ry(246) = C90_2
        順列ry(247) = Z36_2
        順列ry(248) = a36_2
        順列ry(249) = b36_2
        順列ry(250) = BC3
        順列ry(251) = a28_2
        順列ry(252) = g28_2
        順列ry(253) = B89_2
        順列ry(254) = c37_2
        順列ry(255) = Z37_2
        順列ry(256) = BC3
        順列ry(257) = Z29_2
        順列ry(258) = BP3
        順列ry(259) = C90_2
        順列ry(260) = AC2_2
        順列ry(261) = AB3_2
        順列ry(262) = AB3_2
        順列ry(263) = C90_2
        順列ry(264) = B89_2
        順列ry(265) = B89_2
        順列ry(266) = c37_2
        順列ry(267) = C90_2
        順列ry(268) = AC2_2
        ' Each call allocates a fresh array, so a caller can keep or modify the result without
        ' affecting later calls.
        Return 順列ry

    End Function
End Class
