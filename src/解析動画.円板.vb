' Draws a wire-frame disc into the bitmap held by PictureBox4. 円板 samples the disc in polar
' coordinates, either as radial spokes or as inner and outer circles depending on the display-mode
' setting. Each sample point is rotated through the view angles from 座標基準, projected to 2D, and
' drawn as short line segments on one shared Graphics. Settings are read on every call from
' singleton settings forms and from 座標基準. The drawing scale is multiplied by the detail-settings
' text box value for each segment and restored afterwards.
Partial Public Class 解析動画
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XENBAN(1) is the offset along X added to every point, and XENBAN(3) is the fixed Z of the
    ''' disc plane. XENBAN(4) and XENBAN(5) bound the radius range (mode 1) or give the two circle
    ''' radii (mode 2), so the array must reach index 5.
    ''' </summary>
    Sub 円板(XENBAN() As Double)

        Dim SYO53 As Double
        Dim SYO54 As Double
        Dim SYO55 As Double
        Dim HYOUJI() As Double
        Dim KIJYUN() As Double
        Dim SYOGENN() As Double
        Dim u2 As Double
        Dim u3 As Double
        Dim u1 As Double
        Dim SYO13 As Double
        Dim SYO52 As Double
        Dim SYO39 As Double
        Dim SYO37 As Double
        Dim SYO40 As Double
        Dim SYO38 As Double
        Dim SYO11 As Double

        Dim FontMain As Font

        Dim SYO31 As Double
        Dim SYO33 As Double
        Dim SYO34 As Double
        Dim SYO32 As Double
        Dim SYO35 As Double
        Dim SYO36 As Double

        Dim g1 As Graphics
        Dim SYO3 As Double
        Dim SYO4 As Double
        Dim HYOUJIMODE As Double
        Dim SYO58 As Double
        Dim SYO59 As Double
        Dim SYO60 As Double
        Dim SYO61 As Double
        Dim SYO62 As Double
        Dim SYO63 As Double
        Dim SYO64 As Double
        Dim SYO65 As Double
        Dim SYO66 As Double
        Dim KAISEKI() As Double
        Dim VZ As Single
        Dim SYO20 As Double
        Dim HAG11 As Double
        Dim HAG21 As Double
        Dim ndt As Single
        Dim N As Single
        Dim UNIT As Double
        Dim BAI As Double
        Dim CX1 As Double
        Dim CX2 As Double
        Dim CY1 As Double
        Dim CY2 As Double
        Dim SYO71 As Double
        Dim SYO56 As Double
        Dim SYO72 As Double
        Dim SYO57 As Double
        Dim dth As Single
        Dim dp As Single
        Dim KAI5 As Double
        Dim p1 As Single
        Dim ZZZ3 As Single
        Dim ZZZ4 As Single
        Dim ZZZ5 As Single
        Dim p2 As Single
        Dim thmin As Single
        Dim thmax As Single
        Dim dpmin As Single
        Dim dpmax As Single
        Dim pf1 As Single
        Dim th1 As Single
        Dim th2 As Single

        Dim x As Single = XENBAN(1)
        ZZZ3 = XENBAN(3)
        ZZZ4 = XENBAN(4)
        ZZZ5 = XENBAN(5)
        VZ = 0.0F

        ' Lines are drawn straight into PictureBox4's Image, so it must not be Nothing. New lines
        ' are added on top of whatever the bitmap already holds.
        g1 = Graphics.FromImage(PictureBox4.Image)

        FontMain = New Font("ＭＳ Ｐゴシック", 8)

        Dim SYO41 As Double
        Dim SYO42 As Double
        Dim SYO78 As Double
        Dim SYO82 As Double
        Dim SYO86 As Double
        Dim SYO90 As Double
        Dim HAGURUMA() As Double
        Dim SYO67 As Double
        Dim ri As Double
        Dim SYO79 As Double
        Dim SYO83 As Double
        Dim SYO87 As Double
        Dim SYO91 As Double
        Dim SYO68 As Double
        Dim d1 As Double
        Dim SYO80 As Double
        Dim SYO84 As Double
        Dim SYO88 As Double
        Dim SYO92 As Double
        Dim SYO69 As Double
        Dim na As Double
        Dim PHI As Single
        Dim SYO1 As Double
        Dim SYO77 As Double
        Dim SYO81 As Double
        Dim SYO85 As Double
        Dim SYO89 As Double
        Dim SYO45 As Double
        Dim SYO46 As Double
        Dim SYO73 As Double
        Dim SYO14 As Double
        Dim SYO16 As Double
        Dim SYO43 As Double
        Dim SYO44 As Double
        Dim SYO12 As Double

        Dim PAI As Double = 3.14159265358979

        ' The ReDim array is replaced by the one returned on the next line, so only the returned
        ' array's length counts. The reads below need each returned array to reach the highest
        ' index used, for example 92 for SYOGENN.
        ReDim KAISEKI(60)
        KAISEKI = ホーム.Instance.解析設定()
        KAI5 = KAISEKI(5)

        ReDim HAGURUMA(60)
        HAGURUMA = 設定歯車設定.Instance.歯車設定()
        HAG11 = HAGURUMA(11)
        HAG21 = HAGURUMA(21)

        ReDim HYOUJI(60)
        HYOUJI = 設定表示設定.Instance.表示設定()
        HYOUJIMODE = HYOUJI(1)

        ReDim KIJYUN(60)
        ' 座標基準 supplies the scale BAI, the view angles u1, u2 and u3, and UNIT. Its CX/CY entries
        ' are read here but overwritten inside the loop.
        KIJYUN = 座標基準()
        UNIT = KIJYUN(25)
        BAI = KIJYUN(1)
        u2 = KIJYUN(18)
        u3 = KIJYUN(19)
        u1 = KIJYUN(21)
        CX1 = KIJYUN(26)
        CX2 = KIJYUN(27)
        CY1 = KIJYUN(28)
        CY2 = KIJYUN(29)

        ReDim SYOGENN(300)
        SYOGENN = 設計諸元設計.Instance.諸元設計()
        SYO11 = SYOGENN(11)
        SYO1 = SYOGENN(1)
        SYO3 = SYOGENN(3)
        SYO4 = SYOGENN(4)
        SYO12 = SYOGENN(12)
        SYO13 = SYOGENN(13)
        SYO14 = SYOGENN(14)
        Dim SYO2 As Double
        Dim SYO15 As Double = SYOGENN(15)
        SYO16 = SYOGENN(16)
        ri = SYOGENN(17)
        d1 = SYOGENN(18)
        na = SYOGENN(19)
        SYO20 = SYOGENN(20)
        SYO2 = SYOGENN(2)
        SYO31 = SYOGENN(31)
        SYO32 = SYOGENN(32)
        SYO33 = SYOGENN(33)
        SYO34 = SYOGENN(34)
        SYO35 = SYOGENN(35)
        SYO36 = SYOGENN(36)
        SYO37 = SYOGENN(37)
        SYO38 = SYOGENN(38)
        SYO41 = SYOGENN(41)
        SYO42 = SYOGENN(42)
        SYO43 = SYOGENN(43)
        SYO44 = SYOGENN(44)
        SYO45 = SYOGENN(45)
        SYO46 = SYOGENN(46)
        SYO39 = SYOGENN(39)
        SYO40 = SYOGENN(40)
        SYO52 = SYOGENN(52)
        SYO53 = SYOGENN(53)
        SYO54 = SYOGENN(54)
        SYO55 = SYOGENN(55)
        SYO58 = SYOGENN(58)
        SYO59 = SYOGENN(59)
        SYO60 = SYOGENN(60)
        SYO61 = SYOGENN(61)
        SYO62 = SYOGENN(62)
        SYO63 = SYOGENN(63)
        SYO64 = SYOGENN(64)
        SYO65 = SYOGENN(65)
        SYO66 = SYOGENN(66)
        SYO67 = SYOGENN(67)
        SYO68 = SYOGENN(68)
        SYO69 = SYOGENN(69)
        SYO73 = SYOGENN(73)
        SYO71 = SYOGENN(71)
        SYO72 = SYOGENN(72)
        SYO56 = SYOGENN(56)
        SYO57 = SYOGENN(57)
        SYO77 = SYOGENN(77)
        SYO78 = SYOGENN(78)
        SYO79 = SYOGENN(79)
        SYO80 = SYOGENN(80)
        SYO81 = SYOGENN(81)
        SYO82 = SYOGENN(82)
        SYO83 = SYOGENN(83)
        SYO84 = SYOGENN(84)
        SYO85 = SYOGENN(85)
        SYO86 = SYOGENN(86)
        SYO87 = SYOGENN(87)
        SYO88 = SYOGENN(88)
        SYO89 = SYOGENN(89)
        SYO90 = SYOGENN(90)
        SYO91 = SYOGENN(91)
        SYO92 = SYOGENN(92)

        ' PHI is the tilt of the disc about the X axis. It is 0 when x is 0 and SYO1 when x equals
        ' SYO11. For any other x it keeps 0, the default value of an uninitialised local.
        If x = 0.0F Then
            PHI = 0.0F
        End If
        If x = SYO11 Then
            PHI = SYO1
        End If

        Dim th As Double
        Dim XENBANN As Double
        Dim p As Double
        Dim X3 As Single
        Dim X4 As Single
        Dim X04 As Single
        Dim X03 As Single
        Dim XX As Single
        Dim XX1 As Single
        Dim x2 As Double
        Dim x2ff As Double
        Dim XX2 As Single
        Dim x1 As Double
        Dim x1ff As Double
        Dim XX0 As Single
        Dim XX_ As Double
        Dim dY_ As Double
        Dim Y3 As Single
        Dim Y4 As Single
        Dim Y04 As Single
        Dim Y03 As Single
        Dim YY As Single
        Dim YY1 As Single
        Dim y2 As Double
        Dim y2ff As Double
        Dim YY2 As Single
        Dim y1 As Double
        Dim y1ff As Double
        Dim YY0 As Single
        Dim VX03 As Single
        Dim VX04 As Single
        Dim dY As Double
        Dim YY_ As Double
        Dim dZ_ As Double
        Dim Z3 As Single
        Dim Z4 As Single
        Dim Z04 As Single
        Dim Z03 As Single
        Dim ZZ As Single
        Dim ZZ1 As Single
        Dim z2 As Double
        Dim z2ff As Double
        Dim ZZ2 As Single
        Dim z1 As Double
        Dim z1ff As Double
        Dim ZZ0 As Single
        Dim VY03 As Single
        Dim VY04 As Single
        Dim dX As Double
        Dim ZZ_ As Double
        Dim dX_ As Double
        Dim ee1 As Integer
        Dim ee2 As Integer
        Dim ff1 As Integer
        Dim ff2 As Integer

        Select Case HYOUJIMODE

            ' Mode 1 draws spokes. The angle runs from 0 to about 2π in four steps (dth ≈ 1.5708),
            ' and each spoke runs from radius ZZZ4 to ZZZ5 in 50 segments.
            Case 1

                ndt = 4.0F
                N = 50.0F
                thmin = 0.0F
                thmax = 6.28316F
                dth = (thmax - thmin) / ndt
                dpmin = ZZZ4
                dpmax = ZZZ5
                dp = (dpmax - dpmin) / N

            ' Mode 2 draws circles. ndt = 1 gives exactly two radii, ZZZ4 and ZZZ5, and the angle
            ' from 0 to 2π is split into 50 chords. For example, ZZZ4 = 10 and ZZZ5 = 20 give dth
            ' = 10 and circles at radius 10 and 20.
            Case 2

                ndt = 1.0F
                N = 50.0F
                thmin = ZZZ4
                thmax = ZZZ5
                dth = (thmax - thmin) / ndt
                dpmin = 0.0F
                dpmax = 6.28316F
                dp = (dpmax - dpmin) / N

        End Select

        ' The 1.001 factor keeps thmax itself inside the loop despite floating-point accumulation.
        ' In mode 1 this visits 0, π/2, π, 3π/2 and 2π, and the last spoke overlaps the first. The
        ' inner bound stops at dpmax − dp, so the final segment from p to p + dp ends exactly at
        ' dpmax.
        For th = thmin To thmax * 1.001 Step dth
            For p = dpmin To dpmax - dp * 0.999 Step dp
                pf1 = p + dp

                ' In mode 2 the outer loop variable is the radius and the inner one is the angle.
                ' The roles are swapped here so that both modes draw a segment from (p1, th1) to
                ' (p2, th2).
                Select Case HYOUJIMODE
                    Case 1
                        th1 = th
                        th2 = th
                        p1 = p
                        p2 = pf1

                    Case 2
                        p1 = th
                        p2 = th
                        th1 = p
                        th2 = pf1

                End Select

                If x = 0.0F Then
                    SYO1 = 0
                End If

                x1 = p1 * Math.Cos(th1)
                y1 = p1 * Math.Sin(th1)
                z1 = ZZZ3

                x2 = p2 * Math.Cos(th2)
                y2 = p2 * Math.Sin(th2)
                z2 = ZZZ3

                XX = x + x1
                YY = y1 * Math.Cos(PHI) + z1 * Math.Sin(PHI)
                ZZ = -y1 * Math.Sin(PHI) + z1 * Math.Cos(PHI)

                XX1 = x + x2
                YY1 = y2 * Math.Cos(PHI) + z2 * Math.Sin(PHI)
                ZZ1 = -y2 * Math.Sin(PHI) + z2 * Math.Cos(PHI)

                X3 = XX
                Y3 = YY * Math.Cos(u1) - ZZ * Math.Sin(u1)
                Z3 = YY * Math.Sin(u1) + ZZ * Math.Cos(u1)

                X4 = XX1
                Y4 = YY1 * Math.Cos(u1) - ZZ1 * Math.Sin(u1)
                Z4 = YY1 * Math.Sin(u1) + ZZ1 * Math.Cos(u1)

                ' The segment ends that are actually projected use the angle shifted by −u2. Each
                ' end is moved by x along X, rotated about X by PHI, and then rotated by u1.
                x1ff = p1 * Math.Cos(th1 - u2)
                y1ff = p1 * Math.Sin(th1 - u2)
                z1ff = ZZZ3

                x2ff = p2 * Math.Cos(th2 - u2)
                y2ff = p2 * Math.Sin(th2 - u2)
                z2ff = ZZZ3

                XX0 = x + x1ff
                YY0 = y1ff * Math.Cos(PHI) + z1ff * Math.Sin(PHI)
                ZZ0 = -y1ff * Math.Sin(PHI) + z1ff * Math.Cos(PHI)

                XX2 = x + x2ff
                YY2 = y2ff * Math.Cos(PHI) + z2ff * Math.Sin(PHI)
                ZZ2 = -y2ff * Math.Sin(PHI) + z2ff * Math.Cos(PHI)

                X03 = XX0
                Y03 = YY0 * Math.Cos(u1) - ZZ0 * Math.Sin(u1)
                Z03 = YY0 * Math.Sin(u1) + ZZ0 * Math.Cos(u1)

                X04 = XX2
                Y04 = YY2 * Math.Cos(u1) - ZZ2 * Math.Sin(u1)
                Z04 = YY2 * Math.Sin(u1) + ZZ2 * Math.Cos(u1)

                ' Projection to the screen: VX mixes X and Y by the azimuth u2. VY takes the
                ' remaining horizontal component, tilts it by u3 and adds Z·cos u3.
                VX03 = X03 * Math.Sin(u2) + Y03 * Math.Cos(u2)
                VY03 = (X03 * Math.Cos(u2) - Y03 * Math.Sin(u2)) * Math.Sin(u3) + Z03 * Math.Cos(u3)

                VX04 = X04 * Math.Sin(u2) + Y04 * Math.Cos(u2)
                VY04 = (X04 * Math.Cos(u2) - Y04 * Math.Sin(u2)) * Math.Sin(u3) + Z04 * Math.Cos(u3)

                ' The reference point (ri, d1, na) goes through the same u1, u2 and u3 rotations.
                ' Subtracting dY and dX below shifts the picture so that this point lands on the
                ' screen centre.
                XX_ = ri
                YY_ = d1
                ZZ_ = na
                dY_ = XX_
                dZ_ = YY_ * Math.Cos(u1) - ZZ_ * Math.Sin(u1)
                dX_ = YY_ * Math.Sin(u1) + ZZ_ * Math.Cos(u1)
                dY = dY_ * Math.Sin(u2) + dZ_ * Math.Cos(u2)
                dX = (dY_ * Math.Cos(u2) - dZ_ * Math.Sin(u2)) * Math.Sin(u3) + dX_ * Math.Cos(u3)

                ' The screen centre is set to 80·UNIT on both axes for every segment, replacing
                ' the values read from 座標基準.
                CX1 = 80 * UNIT
                CX2 = CX1
                CY1 = 80 * UNIT
                CY2 = CY1

                ' The text box is parsed once per segment, and CDbl throws if its text is not
                ' numeric.
                XENBANN = CDbl(DetailSettingsForm.Instance.TextBox11.Text)
                ' BAI is scaled only for this segment and divided back after DrawLine; without
                ' that restore the scale would compound with every segment. The restore returns
                ' the original BAI only when the text box holds a nonzero number.
                BAI = XENBANN * BAI
                ' Worked example: BAI 2 × XENBANN 1.5 = 3, with VX03 = 10 and dY = 4, gives ee1 =
                ' CX2 + 18. The vertical term is subtracted because screen y grows downward.
                ' Assigning to an Integer rounds to the nearest whole number.
                ee1 = CX2 + BAI * (VX03 - dY)
                ff1 = CY1 - BAI * (VY03 - dX)
                ' VZ is 0, so the trailing terms vanish and the second end of the segment is
                ' projected exactly like the first.
                ee2 = CX2 + BAI * (VX04 - dY) - BAI * (VX04 - VX03) * VZ
                ff2 = CY1 - BAI * (VY04 - dX) + BAI * (VY04 - VY03) * VZ

                g1.DrawLine(Pens.Black, ee1, ff1, ee2, ff2)

                BAI = BAI / XENBANN

            Next
        Next

        ' Disposing releases the Graphics and the font; the lines already drawn remain in the
        ' bitmap.
        g1.Dispose()
        FontMain.Dispose()


    End Sub
End Class
