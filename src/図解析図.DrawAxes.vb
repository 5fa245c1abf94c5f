' Draws coordinate axes and scale rulers into the images of PictureBox13 to PictureBox16, and
' passes a reference point to Instance.円 and Instance.文字. DrawAxes takes layout values from 座標基準,
' a design array from 設計諸元設計.Instance.諸元設計, a zoom factor from TextBox7 on Instance, and the
' origin choice from RadioButton3 and RadioButton4. It converts model points to pixels by scaling
' with r2. For the fourth panel it first rotates about the X axis by y01 and then projects with E1
' and E2. Panels 13, 14 and 15 show the X-Y, X-Z and Y-Z planes straight on, and panel 16 shows
' all three axes projected. Every panel also gets the same pair of rulers in its top-left corner.
Imports System.Math
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DrawAxes reads the Checked state of RadioButton3 and RadioButton4 to choose where the origin
    ''' sits along the model X axis.
    ''' </summary>
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Draws straight into the bitmaps held by the four picture boxes. Each panel's Graphics and
    ''' Font are disposed right after that panel is drawn, so a new drawing step must go before the
    ''' matching Dispose call.
    ''' </summary>
    Sub DrawAxes()
        ' Each of PictureBox13 to PictureBox16 must already hold an Image. Graphics.FromImage
        ' throws on Nothing, and it also throws on an image with an indexed pixel format.
        Dim g As Graphics = Graphics.FromImage(Me.PictureBox13.Image)
        Dim g2 As Graphics = Graphics.FromImage(Me.PictureBox14.Image)
        Dim g3 As Graphics = Graphics.FromImage(Me.PictureBox15.Image)
        Dim g4 As Graphics = Graphics.FromImage(Me.PictureBox16.Image)
        Dim BaseFont As New Font("ＭＳ Ｐゴシック", 8)
        Dim BaseFont2 As New Font("ＭＳ Ｐゴシック", 8)
        Dim BaseFont3 As New Font("ＭＳ Ｐゴシック", 8)
        Dim BaseFont4 As New Font("ＭＳ Ｐゴシック", 8)
        Dim π As Double = 3.14159265358979
        Dim kijyun(60) As Double
        ' The array returned here replaces the declared 61-slot array, so its declared size has no
        ' effect. The returned array must reach at least index 29, the highest index read below.
        kijyun = 座標基準()
        Dim max As Double = kijyun(25)
        Dim r1 As Double = kijyun(2)
        Dim r2 As Double = kijyun(1)
        Dim E1 As Double = kijyun(18)
        Dim E2 As Double = kijyun(19)
        Dim y01 As Double = kijyun(21)
        Dim sin1 As Double = kijyun(26)
        Dim cos1 As Double = kijyun(27)
        Dim sin2 As Double = kijyun(28)
        Dim cos2 As Double = kijyun(29)
        Dim data(300) As Double
        ' The returned array likewise replaces the declared one and must reach at least index 92.
        ' Of all the values unpacked below, only ra1 (the X axis length) and p20 (the optional
        ' origin shift) feed the drawing.
        data = 設計諸元設計.Instance.諸元設計()
        Dim ra1 As Double = data(11)
        Dim m As Double = data(1)
        Dim ha01 As Double = data(3)
        Dim ha02 As Double = data(4)
        Dim b0 As Double = data(12)
        Dim alpha0 As Double = data(13)
        Dim gama01 As Double = data(14)
        Dim beta0 As Double = data(15)
        Dim c10 As Double = data(16)
        Dim p20 As Double = data(17)
        Dim u0 As Double = data(18)
        Dim v0 As Double = data(19)
        Dim t0 As Double = data(20)
        Dim z1 As Double = data(2)
        Dim r3 As Double = data(31)
        Dim ha03 As Double = data(32)
        Dim hf03 As Double = data(33)
        Dim ho03 As Double = data(34)
        Dim ha04 As Double = data(35)
        Dim hf04 As Double = data(36)
        Dim f0 As Double = data(37)
        Dim x2 As Double = data(38)
        Dim b10 As Double = data(41)
        Dim r4 As Double = data(42)
        Dim rc1 As Double = data(43)
        Dim rc2 As Double = data(44)
        Dim ro3 As Double = data(45)
        Dim ha05 As Double = data(46)
        Dim c30 As Double = data(39)
        Dim ha06 As Double = data(40)
        Dim x31 As Double = data(52)
        Dim x32 As Double = data(53)
        Dim ga31 As Double = data(54)
        Dim ga32 As Double = data(55)
        Dim mc As Double = data(58)
        Dim ze As Double = data(59)
        Dim zw As Double = data(60)
        Dim zi As Double = data(61)
        Dim cp1 As Double = data(62)
        Dim cp2 As Double = data(63)
        Dim ep As Double = data(64)
        Dim ip As Double = data(65)
        Dim ss As Double = data(66)
        Dim hk As Double = data(67)
        Dim rh As Double = data(68)
        Dim ro2 As Double = data(69)
        Dim rw As Double = data(73)
        Dim br1 As Double = data(71)
        Dim br2 As Double = data(72)
        Dim bw1 As Double = data(56)
        Dim bw2 As Double = data(57)
        Dim kj As Double = data(77)
        Dim ro10 As Double = data(78)
        Dim hf10 As Double = data(79)
        Dim gama10 As Double = data(80)
        Dim hap As Double = data(81)
        Dim ro20 As Double = data(82)
        Dim hf20 As Double = data(83)
        Dim gama20 As Double = data(84)
        Dim hao As Double = data(85)
        Dim hae As Double = data(86)
        Dim hfe As Double = data(87)
        Dim ga1 As Double = data(88)
        Dim gae As Double = data(89)
        Dim ro3e As Double = data(90)
        Dim a1 As Double = data(91)
        Dim be As Double = data(92)
        ' The text is converted to Double implicitly, so text that is not a number makes this line
        ' throw before anything is drawn. The value is read from TextBox7 on Instance, not from
        ' this object's own TextBox7 field.
        Dim k As Double = Instance.TextBox7.Text
        ' Every model-to-pixel length below is r2 times a model length, so the zoom acts through
        ' r2. With k = 2 the X axis, r2*ra1 pixels, doubles in length.
        r2 *= k
        ' The origin sits 80*max pixels from the left and top edges of each panel. For example,
        ' with max = 1 the origin is at pixel (80, 80).
        sin1 = 80 * max
        sin2 = 80 * max
        Dim kan1 As Double
        Dim kan1y As Double
        Dim kan1z As Double
        ' If neither button is checked, kan1 stays at its default of 0. The origin shift is p20
        ' only when RadioButton3 is checked.
        If RadioButton4.Checked Then
            kan1 = 0
            kan1y = 0
            kan1z = 0
        End If
        If RadioButton3.Checked Then
            kan1 = p20
            kan1y = 0
            kan1z = 0
        End If
        Dim x01 As Double = kan1
        ' Rotates the point about the X axis by y01 and then projects it to screen coordinates
        ' with E1 and E2. For example, with E1 = π/2 the point (ra1, 0, 0) maps to sx = ra1 and sy
        ' = 0, a flat horizontal X axis.
        Dim yr1 As Double = kan1y * Cos(y01) - kan1z * Sin(y01)
        Dim zr1 As Double = kan1y * Sin(y01) + kan1z * Cos(y01)
        Dim sx1 As Double = x01 * Sin(E1) + yr1 * Cos(E1)
        Dim sy1 As Double = (x01 * Cos(E1) - yr1 * Sin(E1)) * Sin(E2) + zr1 * Cos(E2)
        Dim kan2 As Double = ra1
        Dim kan2y As Double = 0
        Dim kan2z As Double = 0
        Dim x02 As Double = kan2
        Dim yr2 As Double = kan2y * Cos(y01) - kan2z * Sin(y01)
        Dim zr2 As Double = kan2y * Sin(y01) + kan2z * Cos(y01)
        Dim sx2 As Double = x02 * Sin(E1) + yr2 * Cos(E1)
        Dim sy2 As Double = (x02 * Cos(E1) - yr2 * Sin(E1)) * Sin(E2) + zr2 * Cos(E2)
        Dim kan3 As Double = 0
        ' The model length 0.6*sin2/r2 is later multiplied by r2, so the Y and Z axes are always
        ' 0.6*80*max pixels long, whatever r2 and k are. For example, max = 1 gives 48 pixels.
        Dim kan3y As Double = kan1y + 0.6 * sin2 / r2
        Dim kan3z As Double = 0
        Dim x03 As Double = kan3
        Dim yr3 As Double = kan3y * Cos(y01) - kan3z * Sin(y01)
        Dim zr3 As Double = kan3y * Sin(y01) + kan3z * Cos(y01)
        Dim sx3 As Double = x03 * Sin(E1) + yr3 * Cos(E1)
        Dim sy3 As Double = (x03 * Cos(E1) - yr3 * Sin(E1)) * Sin(E2) + zr3 * Cos(E2)
        Dim kan4 As Double = 0
        Dim kan4y As Double = kan1y + 0.6 * sin1 / r2
        Dim kan4z As Double = 0
        Dim kan5 As Double = 0
        Dim kan5y As Double = 0
        Dim kan5z As Double = kan1z + 0.6 * sin2 / r2
        Dim x05 As Double = kan5
        Dim yr5 As Double = kan5y * Cos(y01) - kan5z * Sin(y01)
        Dim zr5 As Double = kan5y * Sin(y01) + kan5z * Cos(y01)
        Dim sx5 As Double = x05 * Sin(E1) + yr5 * Cos(E1)
        Dim sy5 As Double = (x05 * Cos(E1) - yr5 * Sin(E1)) * Sin(E2) + zr5 * Cos(E2)
        Dim ox1 As Double = sin1
        Dim oy1 As Double = sin2
        ox1 = sin1
        Dim oy2 As Double = sin2
        Dim ox3 As Double = sin1
        oy2 = sin2
        Dim ox4 As Double = sin1
        Dim oy4 As Double = sin2
        ' Subtracting r2*kan1 places the model point x = kan1 at pixel ox. When RadioButton3
        ' shifts the origin by p20, the whole X axis moves left by r2*p20 pixels.
        Dim xp1 As Single = (ox1 - r2 * kan1)
        ' Screen y grows downward, so model offsets are added here and subtracted for the axis
        ' tips that point up.
        Dim yp1 As Single = (oy1 + r2 * kan1y)
        xp1 = (ox1 - r2 * kan1)
        Dim yp2 As Single = (oy2 + r2 * kan1z)
        Dim xp11 As Single = (ox3 - r2 * kan1y)
        yp2 = (oy2 + r2 * kan1z)
        ' Offsets the projected view so that the projected origin point (kan1, kan1y, kan1z) lands
        ' at pixel (ox4, oy4). The axis tips below are then added relative to this offset.
        Dim xp12 As Single = (ox4 - r2 * sx1)
        Dim yp12 As Single = (oy4 + r2 * sy1)
        Dim xa1 As Single = xp1 + r2 * kan2
        Dim ya1 As Single = yp1
        xa1 = xp1 + r2 * kan2
        Dim ya2 As Single = yp2
        Dim xa3 As Single = xp11
        ya2 = yp2
        Dim xa4 As Single = (xp12 + r2 * sx2)
        Dim ya4 As Single = (yp12 - r2 * sy2)
        Dim xb1 As Single = xp1
        Dim yb1 As Single = (yp1 - r2 * kan3y)
        xb1 = xp1
        Dim yb2 As Single = yp2
        Dim xb3 As Single = (xp11 + r2 * kan4y)
        yb2 = yp2
        Dim xb4 As Single = (xp12 + r2 * sx3)
        Dim yb4 As Single = (yp12 - r2 * sy3)
        Dim xc1 As Single = xp1
        Dim yc1 As Single = yp1
        xc1 = xp1
        Dim yc2 As Single = (yp2 - r2 * kan5z)
        Dim xc3 As Single = xp11
        yc2 = (yp2 - r2 * kan5z)
        Dim xc4 As Single = (xp12 + r2 * sx5)
        Dim yc4 As Single = (yp12 - r2 * sy5)
        Dim xd1 As Single = xp1 + r2 * ra1
        Dim yd1 As Single = yp1
        xd1 = xp1 + r2 * ra1
        Dim yd2 As Single = yp2
        Dim xd3 As Single = yp1
        yd2 = yp2
        Dim xd4 As Single = xa4
        Dim yd4 As Single = ya4
        Dim xe1 As Single = xp1 + r2 * ra1
        Dim ye1 As Single = yb1
        xe1 = xp1 + r2 * ra1
        Dim ye2 As Single = yp2
        Dim xe3 As Single = xb3
        ye2 = yp2
        Dim xe4 As Single = xa4 + (xb4 - xp12)
        Dim ye4 As Single = ya4 + (yb4 - yp12)
        ' Panel 13 shows the X-Y plane: X runs right for r2*ra1 pixels and Y runs up from the same
        ' origin.
        g.DrawLine(Pens.Black, xp1, yp1, xa1, yp1)
        g.DrawString("X", BaseFont, Brushes.Black, xa1, yp1 + max)
        g.DrawLine(Pens.Black, xp1, yp1, xp1, yb1)
        g.DrawString("Y", BaseFont, Brushes.Black, xp1 + max, yb1 - max)
        '座標軸１
        Dim base As Double = 1
        ' The ruler's inset, and the length of its tick marks, are both 2*max pixels.
        Dim offset As Single = 2 * max
        ' Because r2 already includes k, k cancels here and the tick spacing is 50*r2/r1 pixels
        ' before zoom. Only the label value changes with zoom. k and r1 must be non-zero, or b1
        ' and lenth are not finite.
        Dim b1 As Single = 50 * r2 / (k * base * r1)
        ' lenth is the model length of one tick. For example, r1 = 1 and k = 2 give 25, so the
        ' labels read 0, 25, 50 and 75.
        Dim lenth As Single = 50 / (k * base * r1)
        Dim per As Single = 100
        lenth = lenth * per
        Dim loop1 As Single = Int(lenth)
        ' Rounds lenth to two decimals, rounding an exact .5 down. For example, k = 3 and r1 = 1
        ' give 1666.67, which becomes 1667 and then 16.67.
        If lenth - loop1 > 0.5 Then
            loop1 = loop1 + 1
        End If
        lenth = loop1 / per
        g.DrawLine(Pens.Black, offset, offset, offset + 3 * b1, offset)
        g.DrawLine(Pens.Black, 1 * b1 + offset, offset, 1 * b1 + offset, 2 * offset)
        g.DrawLine(Pens.Black, 2 * b1 + offset, offset, 2 * b1 + offset, 2 * offset)
        g.DrawLine(Pens.Black, 3 * b1 + offset, offset, 3 * b1 + offset, 2 * offset)
        ' The numeric argument is converted to its default string form for drawing.
        g.DrawString(0, BaseFont, Brushes.Black, offset, offset)
        g.DrawString(1 * lenth, BaseFont, Brushes.Black, 1 * b1 + offset, offset)
        g.DrawString(2 * lenth, BaseFont, Brushes.Black, 2 * b1 + offset, offset)
        g.DrawString(3 * lenth, BaseFont, Brushes.Black, 3 * b1 + offset, offset)
        ' Left ruler: the same scale turned vertical, with ticks that extend to the right.
        g.DrawLine(Pens.Black, offset, offset, offset, offset + 3 * b1)
        g.DrawLine(Pens.Black, offset, 1 * b1 + offset, 2 * offset, 1 * b1 + offset)
        g.DrawLine(Pens.Black, offset, 2 * b1 + offset, 2 * offset, 2 * b1 + offset)
        g.DrawLine(Pens.Black, offset, 3 * b1 + offset, 2 * offset, 3 * b1 + offset)
        g.DrawString(0, BaseFont, Brushes.Black, offset, offset)
        g.DrawString(1 * lenth, BaseFont, Brushes.Black, offset, 1 * b1 + offset)
        g.DrawString(2 * lenth, BaseFont, Brushes.Black, offset, 2 * b1 + offset)
        g.DrawString(3 * lenth, BaseFont, Brushes.Black, offset, 3 * b1 + offset)
        g.Dispose()
        BaseFont.Dispose()
        ' Panel 14 reuses xp1 and xa1 from the X-Y view, so the X axis lines up horizontally with
        ' panel 13. Z is drawn upward to yc2.
        g2.DrawLine(Pens.Black, xp1, yp2, xa1, yp2)
        g2.DrawString("X", BaseFont2, Brushes.Black, xa1, yp2 + max)
        g2.DrawLine(Pens.Black, xp1, yp2, xp1, yc2)
        g2.DrawString("Z,S1", BaseFont2, Brushes.Black, xp1 + max, yc2 - max)
        ' The ruler values are recomputed from the same unchanged inputs, so all four panels show
        ' an identical ruler.
        offset = 2 * max
        b1 = 50 * r2 / (k * base * r1)
        lenth = 50 / (k * base * r1)
        per = 100
        lenth = lenth * per
        loop1 = Int(lenth)
        If lenth - loop1 > 0.5 Then
            loop1 = loop1 + 1
        End If
        lenth = loop1 / per
        g2.DrawLine(Pens.Black, offset, offset, offset + 3 * b1, offset)
        g2.DrawLine(Pens.Black, 1 * b1 + offset, offset, 1 * b1 + offset, 2 * offset)
        g2.DrawLine(Pens.Black, 2 * b1 + offset, offset, 2 * b1 + offset, 2 * offset)
        g2.DrawLine(Pens.Black, 3 * b1 + offset, offset, 3 * b1 + offset, 2 * offset)
        g2.DrawString(0, BaseFont2, Brushes.Black, offset, offset)
        g2.DrawString(1 * lenth, BaseFont2, Brushes.Black, 1 * b1 + offset, offset)
        g2.DrawString(2 * lenth, BaseFont2, Brushes.Black, 2 * b1 + offset, offset)
        g2.DrawString(3 * lenth, BaseFont2, Brushes.Black, 3 * b1 + offset, offset)
        g2.DrawLine(Pens.Black, offset, offset, offset, offset + 3 * b1)
        g2.DrawLine(Pens.Black, offset, 1 * b1 + offset, 2 * offset, 1 * b1 + offset)
        g2.DrawLine(Pens.Black, offset, 2 * b1 + offset, 2 * offset, 2 * b1 + offset)
        g2.DrawLine(Pens.Black, offset, 3 * b1 + offset, 2 * offset, 3 * b1 + offset)
        g2.DrawString(0, BaseFont2, Brushes.Black, offset, offset)
        g2.DrawString(1 * lenth, BaseFont2, Brushes.Black, offset, 1 * b1 + offset)
        g2.DrawString(2 * lenth, BaseFont2, Brushes.Black, offset, 2 * b1 + offset)
        g2.DrawString(3 * lenth, BaseFont2, Brushes.Black, offset, 3 * b1 + offset)
        g2.Dispose()
        BaseFont2.Dispose()
        ' Panel 15 shows the Y-Z plane: Y runs right from xp11 for the fixed 48*max-style length,
        ' and Z runs up.
        g3.DrawLine(Pens.Black, xp11, yp2, xb3, yp2)
        g3.DrawString("Y", BaseFont3, Brushes.Black, xb3 + 4 * max, yp2)
        g3.DrawLine(Pens.Black, xp11, yp2, xp11, yc2)
        g3.DrawString("Z,S1", BaseFont3, Brushes.Black, xp11 + max, yc2 - 4 * max)
        offset = 2 * max
        b1 = 50 * r2 / (k * base * r1)
        lenth = 50 / (k * base * r1)
        per = 100
        lenth = lenth * per
        loop1 = Int(lenth)
        If lenth - loop1 > 0.5 Then
            loop1 = loop1 + 1
        End If
        lenth = loop1 / per
        g3.DrawLine(Pens.Black, offset, offset, offset + 3 * b1, offset)
        g3.DrawLine(Pens.Black, 1 * b1 + offset, offset, 1 * b1 + offset, 2 * offset)
        g3.DrawLine(Pens.Black, 2 * b1 + offset, offset, 2 * b1 + offset, 2 * offset)
        g3.DrawLine(Pens.Black, 3 * b1 + offset, offset, 3 * b1 + offset, 2 * offset)
        g3.DrawString(0, BaseFont3, Brushes.Black, offset, offset)
        g3.DrawString(1 * lenth, BaseFont3, Brushes.Black, 1 * b1 + offset, offset)
        g3.DrawString(2 * lenth, BaseFont3, Brushes.Black, 2 * b1 + offset, offset)
        g3.DrawString(3 * lenth, BaseFont3, Brushes.Black, 3 * b1 + offset, offset)
        g3.DrawLine(Pens.Black, offset, offset, offset, offset + 3 * b1)
        g3.DrawLine(Pens.Black, offset, 1 * b1 + offset, 2 * offset, 1 * b1 + offset)
        g3.DrawLine(Pens.Black, offset, 2 * b1 + offset, 2 * offset, 2 * b1 + offset)
        g3.DrawLine(Pens.Black, offset, 3 * b1 + offset, 2 * offset, 3 * b1 + offset)
        g3.DrawString(0, BaseFont3, Brushes.Black, offset, offset)
        g3.DrawString(1 * lenth, BaseFont3, Brushes.Black, offset, 1 * b1 + offset)
        g3.DrawString(2 * lenth, BaseFont3, Brushes.Black, offset, 2 * b1 + offset)
        g3.DrawString(3 * lenth, BaseFont3, Brushes.Black, offset, 3 * b1 + offset)
        g3.Dispose()
        BaseFont3.Dispose()
        ' Panel 16 draws the three projected axes from the shared projected origin to each
        ' projected tip. The tips' y values were already flipped for the downward screen axis.
        g4.DrawLine(Pens.Black, xp12, yp12, xa4, ya4)
        g4.DrawString("X", BaseFont4, Brushes.Black, xa4, ya4)
        g4.DrawLine(Pens.Black, xp12, yp12, xb4, yb4)
        g4.DrawString("Y", BaseFont4, Brushes.Black, xb4, yb4)
        g4.DrawLine(Pens.Black, xp12, yp12, xc4, yc4)
        g4.DrawString("Z,S1", BaseFont4, Brushes.Black, xc4 + max, yc4)
        offset = 2 * max
        b1 = 50 * r2 / (k * base * r1)
        lenth = 50 / (k * base * r1)
        per = 100
        lenth = lenth * per
        loop1 = Int(lenth)
        If lenth - loop1 > 0.5 Then
            loop1 = loop1 + 1
        End If
        lenth = loop1 / per
        g4.DrawLine(Pens.Black, offset, offset, offset + 3 * b1, offset)
        g4.DrawLine(Pens.Black, 1 * b1 + offset, offset, 1 * b1 + offset, 2 * offset)
        g4.DrawLine(Pens.Black, 2 * b1 + offset, offset, 2 * b1 + offset, 2 * offset)
        g4.DrawLine(Pens.Black, 3 * b1 + offset, offset, 3 * b1 + offset, 2 * offset)
        g4.DrawString(0, BaseFont4, Brushes.Black, offset, offset)
        g4.DrawString(1 * lenth, BaseFont4, Brushes.Black, 1 * b1 + offset, offset)
        g4.DrawString(2 * lenth, BaseFont4, Brushes.Black, 2 * b1 + offset, offset)
        g4.DrawString(3 * lenth, BaseFont4, Brushes.Black, 3 * b1 + offset, offset)
        g4.DrawLine(Pens.Black, offset, offset, offset, offset + 3 * b1)
        g4.DrawLine(Pens.Black, offset, 1 * b1 + offset, 2 * offset, 1 * b1 + offset)
        g4.DrawLine(Pens.Black, offset, 2 * b1 + offset, 2 * offset, 2 * b1 + offset)
        g4.DrawLine(Pens.Black, offset, 3 * b1 + offset, 2 * offset, 3 * b1 + offset)
        g4.DrawString(0, BaseFont4, Brushes.Black, offset, offset)
        g4.DrawString(1 * lenth, BaseFont4, Brushes.Black, offset, 1 * b1 + offset)
        g4.DrawString(2 * lenth, BaseFont4, Brushes.Black, offset, 2 * b1 + offset)
        g4.DrawString(3 * lenth, BaseFont4, Brushes.Black, offset, 3 * b1 + offset)
        g4.Dispose()
        BaseFont4.Dispose()
        r2 /= k
    End Sub
    ''' <summary>
    ''' Reads a single point from the design array and passes its coordinates both to Instance.円
    ''' and, with a text label, to Instance.文字.
    ''' </summary>
    Sub 基準点()
        Dim data(300) As Double
        data = 設計諸元設計.Instance.諸元設計()
        ' Indices 17 to 19 are the same slots that DrawAxes unpacks as p20, u0 and v0.
        Dim xs1 As Double = data(17)
        Dim ys1 As Double = data(18)
        Dim zs1 As Double = data(19)
        ' Slots 0 to 2 carry the point's coordinates. Of the remaining ten slots, only 3, 8 and 10
        ' are set (to 1), and the rest keep their default 0.
        Dim c(12) As Double
        c(0) = xs1
        c(1) = ys1
        c(2) = zs1
        c(3) = 1
        c(8) = 1
        c(10) = 1
        Instance.円(c)
        ' The array is typed Object so that it can carry the coordinates and a text label
        ' together. Slots left unset stay Nothing.
        Dim D(12) As Object
        D(0) = xs1
        D(1) = ys1
        D(2) = zs1
        D(3) = "Ｐ"
        D(8) = 1
        Instance.文字(D)
    End Sub
End Class
