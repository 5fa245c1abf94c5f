' Works out a design's unknown quantities from whichever three of the five inputs b1, psi1y,
' theta1, PV and Ca22 are ticked on the form reached through Instance, then writes every value
' back rounded to three decimals. The angle in TextBox1 and z1 in TextBox3 are always read; each
' ticked checkbox adds one of the five, and unticked ones stay at zero. The pattern of ticks
' selects one labelled block: most solve closed-form relations among b1, psi1y, theta1 and PV,
' plus Ca22 = 2·PV·cos(theta1)/z1, while block 2000 finds theta1 by a narrowing grid search. Every
' block that succeeds jumps to label 2999, which rounds the results and fills the text boxes; the
' 3,4,5 combination and a failed search only show the form and return.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox

    Public Sub 基本諸元設計()


        ' Literal pi used for every degree/radian conversion and in the Ca22 relation, where it
        ' appears above and below the fraction and cancels.
        Dim PI As Double = 3.14159265358979

        Dim d1x As Double
        Dim d1y As Double
        Dim b1 As Double
        Dim z1 As Double
        Dim L As Double
        Dim psi1y As Double
        Dim psi2y As Double
        Dim alp As Double
        Dim m As Double
        Dim Z11 As Double
        Dim Z12 As Double
        Dim z21 As Double
        Dim Ca11 As Double
        Dim theta1 As Double
        Dim rx1 As Double
        Dim ry1 As Double
        Dim b2 As Double
        Dim z2 As Double
        Dim Ca22 As Double
        Dim theta22 As Double
        Dim rx2 As Double
        Dim ry2 As Double


        Dim M1 As Double
        Dim m2 As Double
        Dim m3 As Double
        Dim m4 As Double
        Dim Dat As Double
        Dim Mat As Double
        Dim rk As Double
        Dim L11 As Double
        Dim L12 As Double
        Dim L21 As Double
        Dim a11 As Double
        Dim a12 As Double
        Dim a21 As Double
        Dim a22 As Double
        Dim b21 As Double
        Dim c21 As Double
        Dim b11 As Double
        Dim c11 As Double
        Dim ag1 As Double
        Dim ag2 As Double
        Dim alpha As Double
        Dim beta As Double
        Dim X As Double
        Dim Zeta As Double
        Dim Y As Double
        Dim Dz As Double
        Dim K As Double
        Dim Pa As Double
        Dim PV As Double
        Dim Rs As Double
        Dim Rz As Double
        Dim G As Double
        Dim Cg11 As Double
        Dim cg12 As Double
        Dim Ca12 As Double
        Dim Ca21 As Double


        Dim ker As Double
        Dim psi2xo As Double
        Dim psift As Double
        Dim psif As Double
        Dim psik As Double
        Dim Epsilon1 As Double
        Dim Pai11 As Double
        Dim Sa11 As Double
        Dim KH11 As Double
        Dim Cg21 As Double
        Dim Cg22 As Double
        Dim Kw11 As Double
        Dim p11 As Double
        Dim ue1 As Double
        Dim ue2 As Double
        Dim PSOI1 As Double
        Dim Qai1 As Double
        Dim Re1 As Double
        Dim ALC1 As Double
        Dim KH12 As Double
        Dim Pai12 As Double
        Dim SRx12 As Double
        Dim SRX22 As Double
        Dim Kw12 As Double
        Dim p12 As Double
        Dim PSIOO As Double
        Dim ERO2 As Double
        Dim EPSI2 As Double
        Dim a As Double
        Dim b As Double
        Dim c As Double

        Dim Pmax1 As Double
        Dim Pmax2 As Double
        Dim Rmax1 As Double
        Dim Rmax2 As Double
        Dim Wa1 As Double
        Dim Wa2 As Double
        Dim Wm1 As Double
        Dim Wm2 As Double
        Dim Wmax1 As Double
        Dim Wmax2 As Double
        Dim Acx1 As Double
        Dim ACy1 As Double
        Dim Acz1 As Double

        Dim Acx2 As Double
        Dim Acy2 As Double
        Dim Acz2 As Double

        Dim tim As Double
        Dim chetag As Double
        Dim cheta As Double
        Dim chet1 As Double
        Dim ii As Integer


        Dim STEPFIN As Double
        Dim STEPFI2 As Double


        Dim j As Integer
        Dim STEPPSI As Double

        Dim os As Double
        Dim errk As Double

        Dim D As Double
        Dim T1 As Double
        Dim dm As Double
        Dim W As Double
        Dim APAx As Double
        Dim Apay As Double
        Dim Apaz As Double

        Dim APRx As Double
        Dim APRy As Double
        Dim APRz As Double


        Dim AQAx As Double
        Dim AQAy As Double
        Dim AQAz As Double


        Dim AQRx As Double
        Dim AQRy As Double
        Dim AQRz As Double
        Dim wp As Double
        Dim wq As Double
        Dim Dw As Double
        Dim S1 As Double

        Dim i0 As Double
        Dim dg As Double
        Dim ef As Double
        Dim dot1x As Double
        Dim dot2x1 As Double
        Dim gm1 As Double
        Dim ho11 As Double
        Dim TEN As Double
        Dim TEMP1 As Double
        Dim TEMP2 As Double
        Dim TEMP3 As Double
        Dim TEMP4 As Double
        Dim TEMP5 As Double
        Dim TEMP6 As Double
        Dim TEMP7 As Double
        Dim TEMP8 As Double
        Dim TEMP9 As Double
        Dim TEMP10 As Double
        Dim TEMP11 As Double
        Dim TEMP12 As Double


        ' Each input is read only when its checkbox is ticked; an unticked quantity keeps the Dim
        ' default of 0 and is treated as an unknown. CDbl throws on text that is not a number, so
        ' an empty or non-numeric box that is read ends the method with an exception.
        If Instance.CheckBox1.Checked = True Then b1 = CDbl(Instance.TextBox4.Text)
        ry1 = CDbl(Instance.TextBox1.Text)
        ' L is the TextBox1 angle in degrees, nudged down by 1e-7 before alp converts it to
        ' radians; at 2999 L is overwritten from ry1, so the nudge never reaches the output.
        L = ry1 - 10 ^ (-7)
        alp = PI / 180 * L
        If Instance.CheckBox2.Checked = True Then psi1y = CDbl(Instance.TextBox5.Text)
        z1 = CDbl(Instance.TextBox3.Text)
        ' rx1 is derived from psi1y and z1 here and again in each block that sets psi1y; psi1y =
        ' 0.25 and z1 = 20 give -5.
        rx1 = -psi1y * z1


        ' d1y and alpha are held at zero throughout, which makes a = 0 and Rs = Rz = 0 in the
        ' formulas below.
        d1y = 0


        ' theta1 is entered in degrees and held in radians from here on; gm1 converts it back for
        ' display.
        If Instance.CheckBox3.Checked = True Then theta1 = PI / 180 * CDbl(Instance.TextBox6.Text)
        alpha = 0



        If Instance.CheckBox4.Checked = True Then PV = CDbl(Instance.TextBox7.Text)
        Rs = 0
        Rz = 0

        If Instance.CheckBox5.Checked = True Then Ca22 = CDbl(Instance.TextBox8.Text)



        ' Mat and Dat bound, in degrees, the first theta1 search pass in block 2000 (60° to
        ' 89.5°).
        M1 = 1
        m2 = 3
        m4 = 10
        m3 = 100
        Mat = 60
        Dat = 89.5

        ' Dispatch on which three inputs are ticked. The 1,2,3 case has an empty Then and falls
        ' through to the block after the chain, as does any pattern that matches no test, such as
        ' only two ticks. With four or more ticks the first matching triple in the order shown
        ' wins.
        If (Instance.CheckBox1.Checked = True And Instance.CheckBox2.Checked = True And Instance.CheckBox3.Checked = True) Then
        Else
            If (Instance.CheckBox1.Checked = True And Instance.CheckBox2.Checked = True And Instance.CheckBox4.Checked = True) Then
                GoTo 1001
            Else

                If (Instance.CheckBox1.Checked = True And Instance.CheckBox2.Checked = True And Instance.CheckBox5.Checked = True) Then
                    GoTo 2000
                Else
                    If (Instance.CheckBox1.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox4.Checked = True) Then
                        GoTo 3000
                    Else
                        If (Instance.CheckBox1.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox5.Checked = True) Then
                            GoTo 4000
                        Else
                            If (Instance.CheckBox1.Checked = True And Instance.CheckBox4.Checked = True And Instance.CheckBox5.Checked = True) Then
                                GoTo 5000
                            Else
                                If (Instance.CheckBox2.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox4.Checked = True) Then
                                    GoTo 6000
                                Else
                                    If (Instance.CheckBox2.Checked = True And Instance.CheckBox3.Checked = True And Instance.CheckBox5.Checked = True) Then
                                        GoTo 7000
                                    Else
                                        If (Instance.CheckBox2.Checked = True And Instance.CheckBox4.Checked = True And Instance.CheckBox5.Checked = True) Then
                                            GoTo 8000
                                        Else
                                            If (Instance.CheckBox3.Checked = True And Instance.CheckBox4.Checked = True And Instance.CheckBox5.Checked = True) Then
                                                GoTo 9000
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Boxes 1, 2, 3 (b1, psi1y, theta1): PV and Ca22 are computed directly.
        b1 = b1

        ry1 = ry1
        alp = PI / 180 * L
        psi1y = psi1y
        z1 = z1
        rx1 = -psi1y * z1
        d1y = d1y
        theta1 = theta1
        alpha = alpha
        psift = 0

        ' With psift = 0 and alpha = 0 these reduce to a = 0, b = sin(theta1) and c = cos(theta1).
        a = Math.Sin(psift) * Math.Sin(alpha)
        b = -Math.Cos(theta1) * Math.Cos(psift) * Math.Sin(alpha) + Math.Sin(theta1) * Math.Cos(alpha)
        c = Math.Sin(theta1) * Math.Cos(psift) * Math.Sin(alpha) + Math.Cos(theta1) * Math.Cos(alpha)

        X = (b * Math.Sin(alp) + c * (Math.Cos(alp) + psi1y))

        ' Worked case: angle near 0, b1 = 100, psi1y = 0.25 gives X = 1.25·cos(theta1) and PV =
        ' 100/1.25 = 80 whatever theta1 is; theta1 = 45° and z1 = 20 then give Ca22 =
        ' 2·80·0.7071/20 ≈ 5.657.
        PV = b1 * (b * Math.Sin(alp) + c * Math.Cos(alp)) / X

        Rs = (c * d1y - b1 * a) * Math.Sin(alp) / X
        Rz = (c * d1y * (Math.Cos(alp) + psi1y) - b1 * a * Math.Cos(alp)) / X
        G = PV



        Rs = Rs
        Rz = Rz

        ' After PI cancels this is Ca22 = 2·PV·cos(theta1)/z1; blocks 2000, 4000, 5000, 7000 and
        ' 8000 invert the same relation.
        Ca22 = 2 * PI * PV * Math.Cos(theta1) / (z1 * PI)

        GoTo 2999
1001:
        b1 = b1

        ry1 = ry1
        alp = PI / 180 * L
        psi1y = psi1y
        z1 = z1
        rx1 = -psi1y * z1
        PV = PV
        Rs = Rs
        Rz = Rz
        d1y = d1y
        ' Boxes 1, 2, 4: tan(theta1) = psi1y·PV/(b1 − PV), the inverse of block 3000; b1 = 100, PV
        ' = 80, psi1y = 0.25 gives tan = 1, so theta1 = 45°.
        theta1 = Math.Atan(psi1y * PV / (b1 - PV))
        alpha = alpha
        Ca22 = 2 * PI * PV * Math.Cos(theta1) / (z1 * PI)
        GoTo 2999
2000:
        b1 = b1

        ry1 = ry1
        alp = PI / 180 * L
        psi1y = psi1y
        z1 = z1
        rx1 = -psi1y * z1
        Ca22 = Ca22
        PV = PV
        Rs = Rs
        Rz = Rz
        d1y = d1y
        theta1 = theta1
        alpha = alpha

        ' Boxes 1, 2, 5: theta1 is found by scanning. Pass 1 covers Mat..Dat in 1000 steps; each
        ' later pass centres a window of ± the previous step on the best angle so far (dot1x) and
        ' cuts it into 20, so the step shrinks tenfold per pass, from about 5.15e-4 rad in pass 1
        ' to 5.15e-11 rad in pass 8.
        For j = 1 To 8
            i0 = dot1x - STEPPSI
            theta22 = dot1x + STEPPSI
            tim = 20
            STEPPSI = (theta22 - i0) / tim
            ' On the first pass the window computed just above, built from the zero-initialised
            ' dot1x and STEPPSI, is replaced by the fixed range, and ker starts at b1 as the best
            ' mismatch so far.
            If (j = 1) Then
                i0 = PI * Mat / 180
                theta22 = PI * Dat / 180
                tim = 1000
                STEPPSI = (theta22 - i0) / tim
                ker = b1
            End If

            For theta1 = i0 To theta22 Step STEPPSI

                psift = 0
                a = Math.Sin(psift) * Math.Sin(alpha)
                b = -Math.Cos(theta1) * Math.Cos(psift) * Math.Sin(alpha) + Math.Sin(theta1) * Math.Cos(alpha)
                c = Math.Sin(theta1) * Math.Cos(psift) * Math.Sin(alpha) + Math.Cos(theta1) * Math.Cos(alpha)

                X = (b * Math.Sin(alp) + c * (Math.Cos(alp) + psi1y))
                ' G is the PV implied by b1, psi1y and this theta1, by the same formula as the
                ' 1,2,3 block; dg is the PV implied by the given Ca22 and this theta1; ef is their
                ' gap relative to b1.
                PV = b1 * (b * Math.Sin(alp) + c * Math.Cos(alp)) / X
                Rs = (c * d1y - b1 * a) * Math.Sin(alp) / X
                Rz = (c * d1y * (Math.Cos(alp) + psi1y) - b1 * a * Math.Cos(alp)) / X
                G = PV
                dg = Ca22 * (z1 * PI) / (2 * PI * Math.Cos(theta1))
                ef = (G - dg) / b1


                ' A candidate replaces the best only if it lowers |ef| and both PVs lie within
                ' 0.1..600 and within 10%..60% of b1; a rejected angle jumps to label 1000, which
                ' only advances the loop.
                If (Math.Abs(ef) < Math.Abs(ker)) Then
                    If (G < 0.1) Then GoTo 1000
                    If (dg < 0.1) Then GoTo 1000
                    If (600 < G) Then GoTo 1000
                    If (600 < dg) Then GoTo 1000

                    If (G < b1 * 0.1) Then GoTo 1000
                    If (dg < b1 * 0.1) Then GoTo 1000
                    If (b1 * 0.6 < G) Then GoTo 1000
                    If (b1 * 0.6 < dg) Then GoTo 1000

                    ' Record the best mismatch, its angle and its PV; the next pass centres its
                    ' window on dot1x.
                    ker = ef
                    dot1x = theta1
                    dot2x1 = G
                End If
1000:
            Next theta1
        Next j


        ' Success needs the best mismatch ker below 0.0001·b1, and then the matching PV and angle
        ' are kept. Otherwise the form is shown, the theta1 and PV boxes are cleared and no other
        ' box is written.
        If (Math.Abs(ker) < 0.0001 * b1) Then
            PV = dot2x1
            theta1 = dot1x
            gm1 = theta1 * 180 / PI
            GoTo 2999
        Else
            Instance.Show()
            Instance.TextBox6.Text = ""
            Instance.TextBox7.Text = ""
            Exit Sub
        End If

3000:

        b1 = b1
        ry1 = ry1
        alp = PI / 180 * L
        d1y = d1y
        theta1 = theta1
        alpha = alpha
        PV = PV
        Rs = Rs
        Rz = Rz
        ' Boxes 1, 3, 4: psi1y = (b1 − PV)·tan(theta1)/PV; b1 = 100, PV = 80, theta1 = 45° gives
        ' 0.25.
        psi1y = (b1 - PV) * Math.Tan(theta1) / PV
        z1 = z1
        rx1 = -psi1y * z1
        Ca22 = 2 * PI * PV * Math.Cos(theta1) / (z1 * PI)
        GoTo 2999
4000:
        b1 = b1
        ry1 = ry1
        alp = PI / 180 * L
        d1y = d1y
        theta1 = theta1
        alpha = alpha
        Ca22 = Ca22
        ' Boxes 1, 3, 5: PV = Ca22·z1/(2·cos(theta1)), the inverse of the Ca22 relation; Ca22 =
        ' 5.657, z1 = 20, theta1 = 45° gives PV ≈ 80, then psi1y follows as in block 3000.
        PV = Ca22 * (z1 * PI) / (2 * PI * Math.Cos(theta1))
        Rs = Rs
        Rz = Rz
        psi1y = (b1 - PV) * Math.Tan(theta1) / PV
        z1 = z1
        rx1 = -psi1y * z1
        GoTo 2999
5000:

        b1 = b1
        ry1 = ry1
        alp = PI / 180 * L
        PV = PV
        Rs = Rs
        Rz = Rz
        Ca22 = Ca22
        d1y = d1y
        ' Boxes 1, 4, 5: ho11 = Ca22·z1/(2·PV) is cos(theta1).
        ho11 = Ca22 * z1 * PI / (2 * PI * PV)
        ' Atan(−x/√(1−x²)) + π/2 equals arccos(x): x = 0.7071 gives −π/4 + π/2 = 45°, and x = 1
        ' gives −π/2 + π/2 = 0 through the infinite quotient. For |ho11| > 1 Math.Sqrt returns NaN
        ' and theta1 becomes NaN.
        theta1 = Math.Atan(-ho11 / Math.Sqrt(-ho11 * ho11 + 1)) + 2 * Math.Atan(1)
        alpha = alpha
        psi1y = (b1 - PV) * Math.Tan(theta1) / PV
        z1 = z1
        rx1 = -psi1y * z1
        GoTo 2999
6000:

        ry1 = ry1
        alp = PI / 180 * L
        psi1y = psi1y
        z1 = z1
        rx1 = -psi1y * z1
        d1y = d1y
        theta1 = theta1
        alpha = alpha
        PV = PV
        Rs = Rs
        Rz = Rz
        ' Boxes 2, 3, 4: b1 = PV·(1 + psi1y/tan(theta1)), the inverse of block 3000; PV = 80,
        ' psi1y = 0.25, theta1 = 45° gives b1 = 100. A theta1 of 0 makes the divisor sin(theta1)
        ' zero.
        b1 = PV * (Math.Sin(theta1) + psi1y * Math.Cos(theta1)) / Math.Sin(theta1)
        Ca22 = 2 * PI * PV * Math.Cos(theta1) / (z1 * PI)
        GoTo 2999
7000:

        ry1 = ry1
        alp = PI / 180 * L
        psi1y = psi1y
        z1 = z1
        rx1 = -psi1y * z1
        d1y = d1y
        theta1 = theta1
        alpha = alpha
        Ca22 = Ca22
        ' Boxes 2, 3, 5: PV from Ca22 as in block 4000, then b1 as in block 6000.
        PV = Ca22 * (z1 * PI) / (2 * PI * Math.Cos(theta1))
        Rs = Rs
        Rz = Rz
        b1 = PV * (Math.Sin(theta1) + psi1y * Math.Cos(theta1)) / Math.Sin(theta1)
        GoTo 2999
8000:

        ry1 = ry1
        alp = PI / 180 * L
        psi1y = psi1y
        z1 = z1
        rx1 = -psi1y * z1
        PV = PV
        Rs = Rs
        Rz = Rz
        Ca22 = Ca22
        d1y = d1y
        ho11 = Ca22 * z1 * PI / (2 * PI * PV)
        ' Boxes 2, 4, 5: theta1 by the arccos identity of block 5000, then b1 as in block 6000.
        theta1 = Math.Atan(-ho11 / Math.Sqrt(-ho11 * ho11 + 1)) + 2 * Math.Atan(1)
        alpha = alpha
        b1 = PV * (Math.Sin(theta1) + psi1y * Math.Cos(theta1)) / Math.Sin(theta1)

        GoTo 2999
9000:


        ' Boxes 3, 4, 5 are not solved: the form is shown and the method returns without writing
        ' any box.
        Instance.Show()
        Exit Sub

2999:


        ' Common exit: each result is rounded to three decimals by scaling by TEN, flooring with
        ' Int and adding one when the remainder exceeds 0.5. 80.0006 becomes 80000.6, floors to
        ' 80000 and rounds up to 80.001; −12345.6 floors to −12346 with remainder 0.4, giving
        ' −12.346. A remainder of exactly 0.5 is rounded down.
        TEN = 1000


        b1 = b1 * TEN
        TEMP1 = Int(b1)
        If (b1 - TEMP1 > 0.5) Then TEMP1 = TEMP1 + 1
        b1 = TEMP1 / TEN


        ' L is reloaded from ry1 rather than reused, so the 1e-7 nudge is dropped before rounding.
        L = ry1
        L = L * TEN
        TEMP2 = Int(L)
        If (L - TEMP2 > 0.5) Then TEMP2 = TEMP2 + 1
        L = TEMP2 / TEN
        ry1 = L

        z1 = z1 * TEN
        TEMP3 = Int(z1)
        If (z1 - TEMP3 > 0.5) Then TEMP3 = TEMP3 + 1
        z1 = TEMP3 / TEN

        rx1 = rx1 * TEN
        TEMP4 = Int(rx1)
        If (rx1 - TEMP4 > 0.5) Then TEMP4 = TEMP4 + 1
        rx1 = TEMP4 / TEN

        ' psi1y is recomputed from the rounded rx1 and z1 so the displayed ratio matches the
        ' displayed values: rx1 = −5 and z1 = 20 give 250 after scaling, which is 0.25.
        psi1y = -rx1 / z1 * TEN
        TEMP8 = Int(psi1y)
        If (psi1y - TEMP8 > 0.5) Then TEMP8 = TEMP8 + 1
        psi1y = TEMP8 / TEN


        d1y = d1y * TEN
        ' TEMP2 is reused here; its earlier value has already been stored in L and ry1.
        TEMP2 = Int(d1y)
        If (d1y - TEMP2 > 0.5) Then TEMP2 = TEMP2 + 1
        d1y = TEMP2 / TEN

        gm1 = theta1 * (180 / PI)
        gm1 = gm1 * TEN
        TEMP5 = Int(gm1)
        If (gm1 - TEMP5 > 0.5) Then TEMP5 = TEMP5 + 1
        gm1 = TEMP5 / TEN

        wp = alpha * (180 / PI)
        wp = wp * TEN
        TEMP6 = Int(wp)
        If (wp - TEMP6 > 0.5) Then TEMP6 = TEMP6 + 1
        wp = TEMP6 / TEN


        PV = PV * TEN
        TEMP7 = Int(PV)
        If (PV - TEMP7 > 0.5) Then TEMP7 = TEMP7 + 1
        PV = TEMP7 / TEN


        Rs = Rs * TEN
        TEMP9 = Int(Rs)
        If (Rs - TEMP9 > 0.5) Then TEMP9 = TEMP9 + 1
        Rs = TEMP9 / TEN


        Rz = Rz * TEN
        TEMP10 = Int(Rz)
        If (Rz - TEMP10 > 0.5) Then TEMP10 = TEMP10 + 1
        Rz = TEMP10 / TEN

        ' Ca22 is rounded through Ca11 and copied back, so both hold the displayed value.
        Ca11 = Ca22
        Ca11 = Ca11 * TEN
        TEMP11 = Int(Ca11)
        If (Ca11 - TEMP11 > 0.5) Then TEMP11 = TEMP11 + 1
        Ca11 = TEMP11 / TEN
        Ca22 = Ca11
        Instance.TextBox4.Text = CStr(b1)
        Instance.TextBox1.Text = CStr(ry1)
        Instance.TextBox3.Text = CStr(z1)
        ' TextBox19 shows rx1 without its sign.
        Instance.TextBox19.Text = CStr(Math.Abs(rx1))
        Instance.TextBox5.Text = CStr(psi1y)
        Instance.TextBox6.Text = CStr(gm1)
        ' TextBox20 receives 90 − gm1, the complement of the rounded angle, rounded again to three
        ' decimals.
        ho11 = 90 - gm1
        ho11 = ho11 * TEN
        TEMP12 = Int(ho11)
        If (ho11 - TEMP12 > 0.5) Then TEMP12 = TEMP12 + 1
        ho11 = TEMP12 / TEN
        Instance.TextBox20.Text = CStr(ho11)
        Instance.TextBox7.Text = CStr(PV)
        Instance.TextBox8.Text = CStr(Ca22)
    End Sub
End Class
