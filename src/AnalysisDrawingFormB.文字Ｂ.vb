' Draws one text label into eight picture-box bitmaps of the analysis figure, placing it where a
' 3-D point projects in each view. The caller packs the point, the text and a view selector into
' an object array. The scale and rotation angles come from 座標基準Ｂ, a shaft offset from the gear
' design results, and the model switch from the analysis settings. The label is first drawn into
' the axial views (PictureBox9–12, scaled by TextBox5), then into the radial views
' (PictureBox17–20, scaled by TextBox9). Each group subtracts an offset point chosen by its own
' pair of radio buttons.
Partial Public Class AnalysisDrawingFormB
    Inherits Form

    '文字
    '********************************************
    Public Sub 文字Ｂ(ByVal XMOJI() As Object)
        ' XMOJI must hold the point's three coordinates in items 0 to 2, the text in item 3, and
        ' in item 4 a view selector string that parses as a number; a shorter array throws
        ' IndexOutOfRangeException.
        Dim XMOJIX As Single = CType(XMOJI(0), Single)
        Dim XMOJIY As Single = CType(XMOJI(1), Single)
        Dim A As Single = CType(XMOJI(2), Single)
        Dim [STRING] As String = CType(XMOJI(3), String)
        Dim NM As String = CType(XMOJI(4), String)
        ' Each Graphics draws straight into a picture box's bitmap, so all eight Image properties
        ' must already be set; the Graphics objects are disposed at the end while the drawn text
        ' stays in the bitmaps.
        Dim PIC9 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox9.Image)
        Dim PIC10 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox10.Image)
        Dim PIC11 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox11.Image)
        Dim PIC12 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox12.Image)
        Dim PIC17 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox17.Image)
        Dim PIC18 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox18.Image)
        Dim PIC19 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox19.Image)
        Dim PIC20 As Graphics = Graphics.FromImage(図解析図.Instance.PictureBox20.Image)
        'フォントの作成
        'MS Pゴシック , 8pt のフォントオブジェクトを作成する
        Dim fnt As Font = New Font("ＭＳ Ｐゴシック", 8)
        Dim PI As Double = 3.14159265358979
        Dim SA(60) As Double
        SA = ホーム.Instance.解析設定()
        ' F5 equal to 40 skips both view groups except the oblique draw into PIC12.
        Dim F5 As Double = SA(5)       '解析モデルの切替
        Dim c1(60) As Double
        c1 = 設定歯車設定.Instance.歯車設定()
        Dim Y4 As Double = c1(11)       '凸部オフセット量
        Dim Z4 As Double = c1(21)       '凸部オフセット量
        Dim C2(60) As Double
        C2 = 座標基準Ｂ()
        Dim X3 As Double = C2(25)       '拡大率
        Dim A1 As Double = C2(1)        '拡大率
        Dim M As Double = C2(18)        '基準ラジアン
        Dim N As Double = C2(19)        '基準ラジアン
        Dim O As Double = C2(21)        '基準ラジアン
        Dim V As Double = C2(26)        'Ｘ方向移動量
        Dim W As Double = C2(27)        'Ｙ方向移動量
        Dim X As Double = C2(28)        '原点Ｘ座標
        Dim Y As Double = C2(29)        '原点Ｙ座標
        Dim C3(300) As Double
        C3 = 設計諸元設計.Instance.ComputeGearDesignResults()
        Dim L8 As Double = C3(11)       'new
        Dim B1 As Double = C3(1)        'new
        Dim E As Double = C3(3)         '外歯（ギアー）の歯数
        Dim F As Double = C3(4)         '内歯（ギアー）の歯数
        Dim O6 As Double = C3(12)       '軸管角
        Dim D2 As Double = C3(13)       '工具ねじれ角
        Dim Q As Double = C3(14)        '歯の止まり高さ
        Dim O1 As Double = C3(15)       '歯の計算重なり率
        Dim Y1 As Double = C3(16)       '外歯車の軸径
        Dim Y2 As Double = C3(17)       '外歯車の軸径
        Dim A3 As Double = C3(18)       '内歯円筒半径
        Dim N3 As Double = C3(19)       '歯形干渉局所歯断
        Dim M3 As Double = C3(20)       '軸間垂直				
        Dim B As Double = C3(2)         '歯幅
        Dim J As Double = C3(31)        '内歯の中心座標(X2)
        Dim K As Double = C3(32)        '内歯の中心座標(Y2)
        Dim P As Double = C3(33)        '外歯の中心座標(X2)
        Dim Q1 As Double = C3(34)       '外歯の中心座標(Y2)
        Dim L As Double = C3(35)        '外歯の中心座標(X3)
        Dim M1 As Double = C3(36)       '外歯の中心座標(Y3)
        Dim I1 As Double = C3(37)       '内歯の中心角度
        Dim J1 As Double = C3(38)       '外歯の中心角度
        Dim I2 As Double = C3(39)       '軸角
        Dim N1 As Double = C3(40)       '歯面条件
        Dim M2 As Double = C3(41)       '内歯の中心角
        Dim O2 As Double = C3(42)       '外歯の中心角
        Dim U As Double = C3(43)        '無し歯先面積
        Dim V1 As Double = C3(44)       '無し歯底面積
        Dim A2 As Double = C3(45)       'ハードモデル基本ラックの面積
        Dim B2 As Double = C3(46)       '外歯車歯面積（肉抜きなし）
        Dim C As Double = C3(52)        '内歯円筒中心Ｘ座標
        Dim D As Double = C3(53)        '内歯円筒中心Ｙ座標
        Dim E1 As Double = C3(54)       '外歯円筒中心Ｘ座標
        Dim F1 As Double = C3(55)       '外歯円筒中心Ｙ座標
        Dim P1 As Double = C3(58)       '外歯円筒数
        Dim Q2 As Double = C3(59)       '内歯円筒数
        Dim R1 As Double = C3(60)       'ピッチ円半径
        Dim S As Double = C3(61)        '円筒中心距離B
        Dim T As Double = C3(62)        '円筒中心距離A
        Dim I3 As Double = C3(63)       '外歯ピッチ円半径
        Dim J3 As Double = C3(64)       '内歯ピッチ円半径
        Dim K3 As Double = C3(65)       '外歯軸歯先円半径
        Dim L3 As Double = C3(66)       '外歯軸歯底円半径
        Dim U1 As Double = C3(67)       '伝達率最大点の回転角度
        Dim A5 As Double = C3(68)       '歯車中心間の距離
        Dim B3 As Double = C3(69)       'ｙ'軸の傾き　ｔ=-ｙ/(2ｆ)
        Dim D5 As Double = C3(73)       '基準歯先円追加量基本歯幅より生成ねじれ角
        Dim W2 As Double = C3(71)       'X方向シフト量(モジュール倍）
        Dim Z As Double = C3(72)        'Y方向シフト量(モジュール倍）
        Dim Y3 As Double = C3(56)       '内歯歯数
        Dim Z1 As Double = C3(57)       '外歯歯数
        Dim R As Double = C3(77)        '歯先Ｒ補正
        Dim A4 As Double = C3(78)       '歯底距離
        Dim B4 As Double = C3(79)       'ホブ版位置
        Dim E5 As Double = C3(80)       '歯面長さ
        Dim L1 As Double = C3(81)       '円筒座標変換時の回転角度の&の値
        Dim F4 As Double = C3(82)
        Dim G As Double = C3(83)        '内歯車歯元中心座標
        Dim M4 As Double = C3(84)
        Dim O4 As Double = C3(85)
        Dim H As Double = C3(86)        '基準ラック形状の角度θ4
        Dim P2 As Double = C3(87)       '歯面長
        Dim A6 As Double = C3(88)       '基準ラック形状の角度θ5
        Dim Q3 As Double = C3(89)       '有効長さ
        Dim I As Double = C3(90)        '基準ラック形状の角度θ6
        Dim R2 As Double = C3(91)       'ｙ 軸の傾きａｒｃｔａｎ tx
        Dim E2 As Double = C3(92)       'y 軸の傾きｔ
        Dim R3 As Double
        Dim S2 As Double
        Dim T1 As Double = 0
        Dim U2 As Double
        Dim V2 As Double
        Dim W1 As Double
        Dim X1 As Double
        Dim Y5 As Double
        Dim Z2 As Double
        Dim A7 As Double
        Dim B5 As Double
        Dim C4 As Double
        Dim Q4 As Double
        Dim YT2 As Double

        ' Offset point for the axial group: RadioButton6 puts it at the origin, RadioButton5 moves
        ' it along the first axis by Y2; with neither checked the Doubles keep their default 0,
        ' and S2 and T1 are 0 in every case.
        If 図解析図.Instance.RadioButton6.Checked = True Then
            R3 = 0
            S2 = 0
            T1 = 0
        End If
        If 図解析図.Instance.RadioButton5.Checked = True Then
            R3 = Y2
            S2 = 0
            T1 = 0
        End If

        U2 = R3
        ' The offset goes through the same rotation and projection as the label below, so
        ' subtracting the two places the label relative to the offset; with S2 and T1 at 0, V2 and
        ' Z2 come out 0 here.
        V2 = S2 * Math.Cos(O) - T1 * Math.Sin(O)
        Z2 = S2 * Math.Sin(O) + T1 * Math.Cos(O)
        X1 = (U2 * Math.Sin(M)) + (V2 * Math.Cos(M))
        C4 = ((U2 * Math.Cos(M)) - (V2 * Math.Sin(M))) * Math.Sin(N) + Z2 * Math.Cos(N)
        ' The origins read from C2 are replaced, so every view is centred at 80*X3 pixels in both
        ' directions; for example X3 = 1.5 gives 120.
        V = 80 * X3
        W = V
        X = 80 * X3
        Y = X
        YT2 = XMOJIX

        ' Rotates the label's second and third coordinates by angle O, then projects with M and N
        ' for the oblique view, where Y5 is the horizontal and B5 the vertical coordinate.
        W1 = XMOJIY * Math.Cos(O) - A * Math.Sin(O)
        A7 = XMOJIY * Math.Sin(O) + A * Math.Cos(O)
        Y5 = (YT2 * Math.Sin(M)) + (W1 * Math.Cos(M))
        B5 = ((YT2 * Math.Cos(M)) - (W1 * Math.Sin(M))) * Math.Sin(N) + A7 * Math.Cos(N)


        Dim SX As Double
        ' TextBox5 must hold a number or CType throws InvalidCastException; A1 is multiplied by it
        ' here and divided back after the axial draws, so the radial group starts again from the
        ' base scale.
        SX = CType(図解析図.Instance.TextBox5.Text, Double)

        '寸法
        A1 = SX * A1
        Dim DD As Double
        DD = A1 / SX
        Q4 = 50
        DD = DD * L8 / Q4
        '軸方向
        If F5 = 40 Then  '切り替えが４０の場合
        Else
            ' NM 0 draws into every view of the group, while 1, 2 or 3 draws into one orthogonal
            ' view only; other values draw nothing here. Screen y grows downward, hence the
            ' subtraction. Example: X3 = 1, A1 = 3, YT2 = 10, U2 = 0, W1 = 5, V2 = 0 gives X3A =
            ' 80 + 30 = 110 and Y4A = 80 − 15 = 65, drawn at (110, 66) after the X3 shift.
            If CType(NM, Double) = 0 Or CType(NM, Double) = 1 Then
                ' Assigning a Double to Integer rounds to the nearest whole number, with halves
                ' going to even, and throws OverflowException when the value is out of range.
                Dim X3A As Integer = V + A1 * (YT2 - U2)
                Dim Y4A As Integer = X - A1 * (W1 - V2)
                PIC9.DrawString([STRING], fnt, Brushes.Black, CType(X3A, Single), CType(Y4A + X3, Single))
            End If
            If CType(NM, Double) = 0 Or CType(NM, Double) = 2 Then
                Dim X3A01 As Integer = V + A1 * (YT2 - U2)
                Dim Y4A02 As Integer = Y - A1 * (A7 - Z2)
                PIC10.DrawString([STRING], fnt, Brushes.Black, CType(X3A01, Single), CType(Y4A02 + X3, Single))
            End If
            If CType(NM, Double) = 0 Or CType(NM, Double) = 3 Then
                Dim X3A02 As Integer = W + A1 * (W1 - V2)
                Dim Y4A04 As Integer = Y - A1 * (A7 - Z2)
                PIC11.DrawString([STRING], fnt, Brushes.Black, CType(X3A02, Single), CType(Y4A04 + X3, Single))
            End If
        End If
        ' This oblique draw lies outside the F5 test, so PIC12 is drawn for NM 0 even when F5 is
        ' 40.
        If CType(NM, Double) = 0 Then
            Dim X3A03 As Integer = W + A1 * (Y5 - X1)
            Dim Y4A05 As Integer = X - A1 * (B5 - C4)
            PIC12.DrawString([STRING], fnt, Brushes.Black, CType(X3A03, Single), CType(Y4A05 + X3, Single))
        End If

        A1 = A1 / SX
        '半径方向
        If F5 = 40 Then  '切り替えが４０の場合
        Else
            '移動量
            If 図解析図.Instance.RadioButton8.Checked = True Then
                R3 = 0
                S2 = 0
                T1 = 0
            End If
            If 図解析図.Instance.RadioButton7.Checked = True Then
                R3 = Y2
                S2 = 0
                T1 = 0
            End If

            U2 = R3
            V2 = S2 * Math.Cos(O) - T1 * Math.Sin(O)
            Z2 = S2 * Math.Sin(O) + T1 * Math.Cos(O)
            X1 = (U2 * Math.Sin(M)) + (V2 * Math.Cos(M))
            C4 = ((U2 * Math.Cos(M)) - (V2 * Math.Sin(M))) * Math.Sin(N) + Z2 * Math.Cos(N)
            V = 80 * X3
            W = V
            X = 80 * X3
            Y = X
            Dim BD As Double
            ' TextBox9 must also parse as a number, and the same rounding applies to every
            ' position computed with BD.
            BD = CType(図解析図.Instance.TextBox9.Text, Double)
            A1 = BD * A1

            DD = A1 / BD
            Q4 = 50
            DD = DD * L8 / Q4
            If CType(NM, Double) = 0 Or CType(NM, Double) = 1 Then
                Dim X3A As Integer = V + A1 * (YT2 - U2)
                Dim Y4A As Integer = X - A1 * (W1 - V2)
                PIC17.DrawString([STRING], fnt, Brushes.Black, CType(X3A, Single), CType(Y4A + X3, Single))
            End If
            If CType(NM, Double) = 0 Or CType(NM, Double) = 2 Then
                Dim X3A01 As Integer = V + A1 * (YT2 - U2)
                Dim Y4A02 As Integer = Y - A1 * (A7 - Z2)
                PIC18.DrawString([STRING], fnt, Brushes.Black, CType(X3A01, Single), CType(Y4A02 + X3, Single))
            End If
            If CType(NM, Double) = 0 Or CType(NM, Double) = 3 Then
                Dim X3A02 As Integer = W + A1 * (W1 - V2)
                Dim Y4A04 As Integer = Y - A1 * (A7 - Z2)
                PIC19.DrawString([STRING], fnt, Brushes.Black, CType(X3A02, Single), CType(Y4A04 + X3, Single))
            End If
            ' Unlike PIC12, PIC20 sits inside the F5 test, so it is skipped when F5 is 40.
            If CType(NM, Double) = 0 Then
                Dim X3A03 As Integer = W + A1 * (Y5 - X1)
                Dim Y4A05 As Integer = X - A1 * (B5 - C4)
                PIC20.DrawString([STRING], fnt, Brushes.Black, CType(X3A03, Single), CType(Y4A05 + X3, Single))
            End If
            A1 = A1 / BD
        End If
        ' Releasing each Graphics frees its handle on the bitmap; the text already drawn stays in
        ' the image.
        PIC9.Dispose()
        PIC10.Dispose()
        PIC11.Dispose()
        PIC12.Dispose()
        PIC17.Dispose()
        PIC18.Dispose()
        PIC19.Dispose()
        PIC20.Dispose()
        fnt.Dispose()
    End Sub
End Class
