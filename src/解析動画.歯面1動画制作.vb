' Renders 60 image frames, each showing two point traces rotated by an angle that grows with the
' frame number, and writes every frame to a numbered file under the application's User folder.
' 歯面1動画制作 reads numeric settings from 設計諸元設計 and picks one of five data folders from radio buttons
' on DetailSettingsForm. For each frame it reopens both comma-separated Shift_JIS input files,
' rotates each point and passes consecutive point pairs to 個別線画 or 解析動画Ｂ.個別線画Ｂ. The labels One,
' FIRST, SECOND and Fourth, together with GoTo, form the frame loop and choose which trace is
' drawn first. After each save, a number in TextBox5 is updated and the form is repainted.
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class 解析動画
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs all 60 frames in one call on the calling thread and returns only when the last frame is
    ''' saved. The per-frame order is: new bitmap, open both readers, draw trace 1 and trace 2 (in
    ''' an order set by 設定歯車設定), refresh, save, then update TextBox5. Any exception from a file,
    ''' from parsing or from a save ends the whole run partway, leaving the frames written so far on
    ''' disk.
    ''' </summary>
    Public Sub 歯面1動画制作()
        ' 表示設定 is the shared settings form. Its TextBox12 and TextBox11 hold the phase text that
        ' is read once before the loop and written back after the last frame.
        Dim 表示設定 As 設定表示設定 = 設定表示設定.Instance
        ' A new 設計諸元設計 form is created here, but the numeric array below is taken from the shared
        ' 設計諸元設計.Instance, not from this object.
        Dim 諸元設計フォーム As 設計諸元設計
        諸元設計フォーム = New 設計諸元設計
        ' There is one output-path variable per frame (FileNameOT1 to FileNameOT60). FileNameIN1
        ' and FileNameIN2 are the two point files that are read again for every frame.
        Dim FileNameIN1, FileNameIN2, FileNameOT1, FileNameOT2, FileNameOT3, FileNameOT4, FileNameOT5, FileNameOT6, FileNameOT7, FileNameOT8, FileNameOT9, FileNameOT10, FileNameOT11 As String
        Dim FileNameOT12, FileNameOT13, FileNameOT14, FileNameOT15, FileNameOT16, FileNameOT17, FileNameOT18, FileNameOT19, FileNameOT20, FileNameOT21, FileNameOT22, FileNameOT23, FileNameOT24, FileNameOT25 As String
        Dim FileNameOT26, FileNameOT27, FileNameOT28, FileNameOT29, FileNameOT30, FileNameOT31, FileNameOT32, FileNameOT33, FileNameOT34, FileNameOT35, FileNameOT36, FileNameOT37, FileNameOT38, FileNameOT39, FileNameOT40 As String
        Dim FileNameOT41, FileNameOT42, FileNameOT43, FileNameOT44, FileNameOT45, FileNameOT46, FileNameOT47, FileNameOT48, FileNameOT49, FileNameOT50, FileNameOT51, FileNameOT52, FileNameOT53, FileNameOT54, FileNameOT55 As String
        Dim FileNameOT56, FileNameOT57, FileNameOT58, FileNameOT59, FileNameOT60 As String
        Dim kasaneX, kasaneY, kasaneR As Double
        ' GyouNo is the frame number, running from 1 to 60. It sets the rotation angle (12 degrees
        ' of base rotation per frame), chooses the output file name and drives the TextBox5 value.
        Dim GyouNo As Integer

        Dim ダミーZp1, ねじれ角出力, 歯数, 圧力角, 中心距離出力, 中心距離入力, ずらし量, 固定する歯車出力, ホブ径, 二輪歯車 As Double
        ' データ1 and データ2 are overwritten several times below. After those assignments they end as
        ' 配列(45) and 配列(46), while データ3 and データ4 keep 配列(33) and 配列(34).
        Dim データ1, データ2, データ3, データ4, X1, Y1, X2, Y2, シフト量 As Double

        ' es1 is pi to 15 significant digits. It is used both as a half turn in radians and in the
        ' degree-to-radian factor es1 / 180.
        Dim es1 As Double = 3.14159265358979
        ' The ReDim size is replaced at once by whatever array 諸元設計 returns. That array must have
        ' at least 53 elements, because index 52 is the highest one read.
        Dim 配列() As Double
        ReDim 配列(300)

        配列 = 設計諸元設計.Instance.諸元設計()
        歯数 = 配列(1)
        ねじれ角出力 = 配列(2)
        中心距離出力 = 配列(3)
        中心距離入力 = 配列(4)
        ダミーZp1 = 配列(12)
        シフト量 = 配列(11)
        固定する歯車出力 = 配列(13)
        ずらし量 = 配列(14)

        ホブ径 = 配列(15)
        二輪歯車 = 配列(16)

        ' X1, Y1, X2 and Y2 come from indices 17 to 20 of the design array.
        X1 = 配列(17)
        Y1 = 配列(18)
        X2 = 配列(19)
        Y2 = 配列(20)
        圧力角 = 配列(33)

        データ1 = 配列(31)
        データ2 = 配列(32)
        データ3 = 配列(33)
        データ4 = 配列(34)
        データ1 = 配列(35)
        データ2 = 配列(36)

        kasaneX = 配列(37)
        kasaneY = 配列(38)

        データ1 = 配列(41)
        データ2 = 配列(42)
        データ1 = 配列(43)
        データ2 = 配列(44)
        データ1 = 配列(45)
        データ2 = 配列(46)

        ' kasaneR comes from index 39. The reassignments here and on the next lines decide the
        ' final kasaneY (index 40) and kasaneX (index 52).
        kasaneR = 配列(39)
        kasaneY = 配列(40)

        ' This is the last assignment to kasaneX, so index 52 is the value it keeps from here on.
        kasaneX = 配列(52)

        If DetailSettingsForm.Instance.RadioButton6.Checked = True Then
            FileNameIN1 = GetExeAppPath() & "\User\歯面動画データ\データ１\原歯面１データ.txt"
        End If
        ' Same folder choice as above, one button per folder, for the first input file.
        If DetailSettingsForm.Instance.RadioButton5.Checked = True Then
            FileNameIN1 = GetExeAppPath() & "\User\歯面動画データ\データ２\原歯面１データ.txt"
        End If

        ' Selects folder データ３ for the first input file when RadioButton13 is checked.
        If DetailSettingsForm.Instance.RadioButton13.Checked = True Then
            FileNameIN1 = GetExeAppPath() & "\User\歯面動画データ\データ３\原歯面１データ.txt"
        End If

        ' Selects folder データ４ for the first input file when RadioButton14 is checked.
        If DetailSettingsForm.Instance.RadioButton14.Checked = True Then
            FileNameIN1 = GetExeAppPath() & "\User\歯面動画データ\データ４\原歯面１データ.txt"
        End If

        ' Selects folder データ５ for the first input file when RadioButton15 is checked.
        If DetailSettingsForm.Instance.RadioButton15.Checked = True Then
            FileNameIN1 = GetExeAppPath() & "\User\歯面動画データ\データ５\原歯面１データ.txt"
        End If

        ' The second input path is chosen with the same five buttons, so both files always come
        ' from the same data folder.
        If DetailSettingsForm.Instance.RadioButton6.Checked = True Then
            FileNameIN2 = GetExeAppPath() & "\User\歯面動画データ\データ１\原歯面２データ.txt"
        End If
        If DetailSettingsForm.Instance.RadioButton5.Checked = True Then
            FileNameIN2 = GetExeAppPath() & "\User\歯面動画データ\データ２\原歯面２データ.txt"
        End If

        If DetailSettingsForm.Instance.RadioButton13.Checked = True Then
            FileNameIN2 = GetExeAppPath() & "\User\歯面動画データ\データ３\原歯面２データ.txt"
        End If

        If DetailSettingsForm.Instance.RadioButton14.Checked = True Then
            FileNameIN2 = GetExeAppPath() & "\User\歯面動画データ\データ４\原歯面２データ.txt"
        End If

        If DetailSettingsForm.Instance.RadioButton15.Checked = True Then
            FileNameIN2 = GetExeAppPath() & "\User\歯面動画データ\データ５\原歯面２データ.txt"
        End If
        ' Both input files are decoded as Shift_JIS, so they must be saved in that encoding for
        ' non-ASCII content to read correctly.
        Dim sjis2 As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim sr1, sr2 As System.IO.StreamReader
        Dim 位相1, 位相2 As String
        ' Angle1 is declared as String. Each computed angle is stored as text and converted back
        ' to Double by Math.Cos and Math.Sin.
        Dim Angle1 As String
        位相1 = 表示設定.TextBox12.Text
        位相2 = 表示設定.TextBox11.Text

        Dim x, y As Double
        ' These hold the previous point of trace 2 (x0, y0, Z0 for the main point and x, y, Z3 for
        ' the second point) between loop iterations.
        Dim x0, y0, Z0, Z3 As Double
        ' These hold the previous point of trace 1. They persist across frames as well as across
        ' lines of the file.
        Dim 一番First1, 一番First2, 一番First3, First1, First2, First3 As Double
        ' SubNo counts points since the last flag-0 line. It is shared by both drawing loops and
        ' is never reset at the start of a frame, so each polyline in a file must begin with a
        ' flag-0 line. Otherwise the count continues and the first segment joins the last point
        ' stored from an earlier pass.
        Dim SubNo As Double

        ' Frames are numbered from 1. Frame 1 has zero added rotation, and frame n adds (n - 1) *
        ' 12 degrees.
        GyouNo = 1
One:
        Dim myBitmap As Bitmap
        ' Each frame gets a fresh bitmap the size of PictureBox4, so earlier frames' lines do not
        ' carry over. A zero width or height makes the Bitmap constructor throw.
        myBitmap = New Bitmap(Instance.PictureBox4.Width, Instance.PictureBox4.Height)
        Instance.PictureBox4.Image = myBitmap

        ' Both files are reopened here for every frame, so each frame reads them from the
        ' beginning. Each reader is closed right after its own loop.
        sr1 = New System.IO.StreamReader(FileNameIN1, sjis2)
        sr2 = New System.IO.StreamReader(FileNameIN2, sjis2)

        ' Decides the drawing order. With 56+36, or any combination not listed, control falls
        ' through to FIRST, then SECOND, then Fourth. 55+35 jumps to FIRST and gives the same
        ' order. 56+35 and 55+36 jump to SECOND first and come back to FIRST afterwards.
        If (設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True) Then
        Else
            If (設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True) Then
                ' Jumping here is equivalent to falling through. The checks after each loop still
                ' send 55+35 on to SECOND and then Fourth.
                GoTo FIRST
            Else
                If (設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True) Then
                    GoTo SECOND
                Else
                    If (設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True) Then
                        GoTo SECOND
                    End If
                End If
            End If
        End If

' Trace 1 angle in radians: 位相1 - 2π + (GyouNo - 1) * 12 * π/180. For example, with 位相1 = 0, frame
' 1 gives -6.2832, frame 2 gives -6.0737 and frame 31 gives about 0. Over the 60 frames the trace
' turns through 708 degrees.
FIRST:
        Angle1 = 位相1 - 2 * es1 + ((GyouNo - 1) * 12) * (es1 / 180)
        ' 座標コントロール is called every time FIRST runs, before any trace 1 point is drawn. In the
        ' trace-2-first order it therefore runs after trace 2 has been drawn.
        Instance.座標コントロール()

        ' Reads until end of file, or until a line whose flag is 9.
        While sr1.Peek() > -1 '原歯面（１）グラフ表示
            Dim line1 As String = sr1.ReadLine()
            ' Split does a plain comma split with no quoting, so a field that contains a comma
            ' shifts every later index.
            Dim aa() As String = Split(line1, ",")

            ' Fields 0 to 6 are read into locals. The drawing below uses only Flag (index 2), Yp
            ' (8), Xs (10), Turn (12) and Ysm, Ysu, Ysl (14, 16, 18).
            Dim NO1 As String = aa(0)
            Dim Mode1 As String = aa(1)
            Dim Flag1 As String = aa(2)

            Dim Gcode1 As String = aa(3)
            Dim H1 As String = aa(4)
            Dim V1 As String = aa(5)

            ' Column 6 goes to R1.
            Dim R1 As String = aa(6)

            ' Yp1 (index 8) becomes the first input of the main-point rotation. Xp1 (index 7) is
            ' not used in the drawing.
            Dim Xp1 As String = aa(7)
            Dim Yp1 As String = aa(8)

            Dim PASS1 As String = aa(9)

            ' Xs1 (index 10) is the second input of the main-point rotation.
            Dim Xs1 As String = aa(10)
            Dim Ys1 As String = aa(11)

            ' Turn1 (index 12) is used unrotated as the main point's z value.
            Dim Turn1 As String = aa(12)


            Dim Xsm1, Ysm1, Xsu1, Ysu1, Xsl1, Ysl1 As String

            Xsm1 = aa(13)
            Ysm1 = aa(14)

            Xsu1 = aa(15)
            Ysu1 = aa(16)

            Xsl1 = aa(17)
            Ysl1 = aa(18)
            ' Assigning the number 0 to a String variable stores "0", which converts back to 0.0
            ' in the arithmetic below.
            If Xsm1 = "" Then
                Xsm1 = 0
            End If
            If Ysm1 = "" Then
                Ysm1 = 0
            End If

            ' The same defaulting applies to the upper pair.
            If Xsu1 = "" Then
                Xsu1 = 0
            End If
            If Ysu1 = "" Then
                Ysu1 = 0
            End If
            ' The same defaulting applies to the lower pair. Ysl1 becomes the second point's z
            ' value.
            If Xsl1 = "" Then
                Xsl1 = 0
            End If
            If Ysl1 = "" Then
                Ysl1 = 0
            End If

            ' Columns 19 to 27 are copied into locals. The drawing in this loop does not read
            ' them.
            Dim dx1, dy1, dz1, Ex1, Ey1, ez1, Cx1, Cy1, Cz1 As String
            dx1 = aa(19)
            dy1 = aa(20)
            dz1 = aa(21)

            Ex1 = aa(22)
            Ey1 = aa(23)
            ez1 = aa(24)


            Cx1 = aa(25)
            Cy1 = aa(26)
            Cz1 = aa(27)

            ' Columns 28 to 30 go to the Zp locals.
            Dim Zpup1 As String = aa(28)
            Dim ZPmi1 As String = aa(29)
            Dim ZPlo1 As String = aa(30)

            ' angle3 and HandAngle1 are text fields from the file. They have no part in the
            ' rotation angle Angle1.
            Dim Handsm1, HandAngle1, angle3 As String

            Handsm1 = aa(31)
            HandAngle1 = aa(32)
            angle3 = aa(33)

            Dim HTHA1, HTVA1, HTHP1, HTVP1, HTHS1, HTVS1 As String

            ' Columns 34 to 39 are copied into the HT locals.
            HTHA1 = aa(34)
            HTVA1 = aa(35)
            HTHP1 = aa(36)
            HTVP1 = aa(37)
            HTHS1 = aa(38)
            HTVS1 = aa(39)

            Dim dxs1, dys1, exs1, eys1, cxs1, cys1 As String

            ' Columns 40 to 45 are copied into locals.
            dxs1 = aa(40)
            dys1 = aa(41)

            exs1 = aa(42)
            eys1 = aa(43)
            cxs1 = aa(44)
            cys1 = aa(45)

            Dim Namber As String = aa(46)

            Dim Spare1A, Spare1B, Spare1C As String
            ' Index 49 is the highest one read, so every line, including flag-0 and flag-9 lines,
            ' needs at least 50 comma-separated fields. A shorter line throws
            ' IndexOutOfRangeException.
            Spare1A = aa(47)
            Spare1B = aa(48)
            Spare1C = aa(49)


            ' Flag values: 0 starts a new polyline, 9 ends reading the file, and anything else is
            ' a point. Comparing the string with a number converts it to Double, so a non-numeric
            ' flag throws.
            If Flag1 = 0 Then
                SubNo = 0
            ElseIf Flag1 = 9 Then
                ' Lines after a flag-9 line are ignored for this frame. The reader is reopened at
                ' the next frame anyway.
                Exit While
            Else
                ' Counts this point within the current polyline. A value of 1 marks the polyline's
                ' first point.
                SubNo = SubNo + 1

                ' Theta1 is a constant 1 sent in slot 7 of the data array.
                Dim Theta1 As Double = 1

                Dim TenXp1, TenYp1, TenXs1, TenYs1, Tenz1, Tenzs1 As String
                ' Rotates the point (Yp1, Xs1) by -Angle1: x' = Yp·cos + Xs·sin and y' = -Yp·sin +
                ' Xs·cos. For example, with Yp = 10, Xs = 0 and Angle1 = π/2, the result is (about
                ' 0, -10).
                TenXp1 = Yp1 * Math.Cos(Angle1) + Xs1 * Math.Sin(Angle1)
                TenYp1 = -Yp1 * Math.Sin(Angle1) + Xs1 * Math.Cos(Angle1)
                Tenz1 = Turn1

                ' The second point (Ysm1, Ysu1) is rotated the same way, with Ysl1 as its
                ' unrotated z value.
                TenXs1 = Ysm1 * Math.Cos(Angle1) + Ysu1 * Math.Sin(Angle1)
                TenYs1 = -Ysm1 * Math.Sin(Angle1) + Ysu1 * Math.Cos(Angle1)
                Tenzs1 = Ysl1

                ' On the first point of a polyline, the previous point is set to the current one,
                ' so the first call receives two identical points. Any polyline start is always a
                ' zero-length pair.
                If SubNo = 1 Then

                    First1 = TenXp1
                    First2 = TenYp1
                    First3 = Tenz1
                    一番First1 = TenXs1
                    一番First2 = TenYs1
                    一番First3 = Tenzs1
                End If

                ' Array layout: 0 to 2 are the current main point, 3 to 5 the previous main point,
                ' 10 to 12 the current second point, 13 to 15 the previous second point, 7 is
                ' Theta1 and 8 is 1. All other slots are 0.
                Dim Data(45) As Double
                Data(0) = TenXp1
                Data(1) = TenYp1
                Data(2) = Tenz1
                Data(3) = First1
                Data(4) = First2
                Data(5) = First3

                Data(10) = TenXs1
                Data(11) = TenYs1
                Data(12) = Tenzs1
                Data(13) = 一番First1
                Data(14) = 一番First2
                Data(15) = 一番First3
                Data(7) = Theta1
                Data(8) = 1
                ' Trace 1 points go to this form's 個別線画, one call per point line.
                Instance.個別線画(Data)
                ' The current point becomes the previous point for the next call. This chains the
                ' pairs into a continuous polyline.
                First1 = TenXp1
                First2 = TenYp1
                First3 = Tenz1
                一番First1 = TenXs1
                一番First2 = TenYs1
                一番First3 = Tenzs1
            End If

        End While

        ' Repaints the picture box after trace 1 is drawn.
        Instance.PictureBox4.Refresh()
        sr1.Close()

        '============================
        If (設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True) Then
        Else
            If (設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True) Then
                ' Continues to trace 2 for the 55+35 case.
                GoTo SECOND
            Else
                If (設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True) Then
                    ' In the trace-2-first cases, trace 2 has already been drawn, so this skips
                    ' straight to saving.
                    GoTo Fourth
                Else
                    If (設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True) Then
                        GoTo Fourth
                    End If
                End If
            End If
        End If

' Trace 2 angle: 位相1 - 2π/ダミーZp1 + ((GyouNo - 1) * 12 * π/180) / ダミーZp1. The phase term is not
' divided by ダミーZp1. For example, with 位相1 = 0, ダミーZp1 = 2 and frame 2, the result is 0 - 3.1416 +
' 0.1047 = -3.0369. If ダミーZp1 is 0, the division gives a non-finite angle.
SECOND:
        Angle1 = 位相1 - ((2 * es1) / ダミーZp1) + (((GyouNo - 1) * 12) * (es1 / 180)) / ダミーZp1
        ' Negating the angle reverses the direction of trace 2's rotation relative to trace 1. In
        ' the example above the angle becomes 3.0369.
        Angle1 = -Angle1

        ' Trace 2 uses the same line format and flag rules as trace 1.
        While sr2.Peek() > -1 '原歯面（２）グラフ表示
            Dim line2 As String = sr2.ReadLine()
            ' As for trace 1, every line must have at least 50 fields.
            Dim aa() As String = Split(line2, ",")

            Dim NO2 As String = aa(0)
            Dim Mode2 As String = aa(1)
            Dim Flag2 As String = aa(2)

            Dim Gcode2 As String = aa(3)
            Dim H2 As String = aa(4)
            Dim V2 As String = aa(5)

            Dim R2 As String = aa(6)

            ' The rotation uses Yp2 (index 8) and Xs2 (index 10), as in trace 1.
            Dim Xp2 As String = aa(7)
            Dim Yp2 As String = aa(8)

            Dim PASS2 As String = aa(9)

            Dim Xs2 As String = aa(10)
            Dim Ys2 As String = aa(11)

            Dim Turn2 As String = aa(12)

            Dim Xsm2, Ysm2, Xsu2, Ysu2, Xsl2, Ysl2 As String

            ' The same empty-to-zero defaulting as trace 1 keeps the second-point rotation from
            ' failing on blank fields.
            Xsm2 = aa(13)
            Ysm2 = aa(14)

            Xsu2 = aa(15)
            Ysu2 = aa(16)

            Xsl2 = aa(17)
            Ysl2 = aa(18)

            If Xsm2 = "" Then
                Xsm2 = 0
            End If
            If Ysm2 = "" Then
                Ysm2 = 0
            End If
            If Xsu2 = "" Then
                Xsu2 = 0
            End If
            If Ysu2 = "" Then
                Ysu2 = 0
            End If
            If Xsl2 = "" Then
                Xsl2 = 0
            End If
            If Ysl2 = "" Then
                Ysl2 = 0
            End If

            Dim dx2, dy2, dz2, Ex2, Ey2, ez2, Cx2, Cy2, Cz2 As String

            ' Columns 19 to 27 are copied but not used in the drawing here.
            dx2 = aa(19)
            dy2 = aa(20)
            dz2 = aa(21)

            Ex2 = aa(22)
            Ey2 = aa(23)
            ez2 = aa(24)


            Cx2 = aa(25)
            Cy2 = aa(26)
            Cz2 = aa(27)

            Dim Zpup2 As String = aa(28)
            Dim ZPmi2 As String = aa(29)
            Dim ZPlo2 As String = aa(30)

            ' Angle2 here is a text field from the file. It does not affect the rotation angle
            ' Angle1.
            Dim Handsm2, Angle2, angle3 As String

            Handsm2 = aa(31)
            Angle2 = aa(32)
            angle3 = aa(33)


            Dim HTHA2, HTVA2, HTHP2, HTVP2, HTHS2, HTVS2 As String

            HTHA2 = aa(34)
            HTVA2 = aa(35)
            HTHP2 = aa(36)
            HTVP2 = aa(37)
            HTHS2 = aa(38)
            HTVS2 = aa(39)

            Dim dxs2, dys2, exs2, eys2, cxs2, cys2 As String

            ' Columns 40 to 49 are copied into locals.
            dxs2 = aa(40)
            dys2 = aa(41)

            exs2 = aa(42)
            eys2 = aa(43)
            cxs2 = aa(44)
            cys2 = aa(45)

            Dim Namber2 As String = aa(46)

            Dim Spare2A, Spare2B, Spare2C As String
            Spare2A = aa(47)
            Spare2B = aa(48)
            Spare2C = aa(49)

            ' Flag 0 resets the same SubNo counter used by trace 1.
            If Flag2 = 0 Then
                SubNo = 0
            ElseIf Flag2 = 9 Then
                Exit While
            Else
                SubNo = SubNo + 1
                Dim Theta1 As Double = 1

                Dim TenXp2, TenYp2, TenXs2, TenYs2, Tenz2, Tenzs2 As String

                TenXp2 = Yp2 * Math.Cos(Angle1) + Xs2 * Math.Sin(Angle1)
                TenYp2 = -Yp2 * Math.Sin(Angle1) + Xs2 * Math.Cos(Angle1)
                Tenz2 = Turn2


                ' The second point is rotated the same way, with Ysl2 as its z value.
                TenXs2 = Ysm2 * Math.Cos(Angle1) + Ysu2 * Math.Sin(Angle1)
                TenYs2 = -Ysm2 * Math.Sin(Angle1) + Ysu2 * Math.Cos(Angle1)
                Tenzs2 = Ysl2

                ' The first point of each polyline primes the previous-point holders, which again
                ' produces a zero-length first pair.
                If SubNo = 1 Then
                    x0 = TenXp2
                    y0 = TenYp2
                    Z0 = Tenz2

                    x = TenXs2
                    y = TenYs2
                    Z3 = Tenzs2
                End If

                Dim DataV(45) As Double
                DataV(0) = TenXp2
                DataV(1) = TenYp2
                DataV(2) = Tenz2
                DataV(3) = x0
                DataV(4) = y0
                DataV(5) = Z0

                DataV(10) = TenXs2
                DataV(11) = TenYs2
                DataV(12) = Tenzs2
                DataV(13) = x
                DataV(14) = y
                DataV(15) = Z3
                DataV(7) = Theta1
                DataV(8) = 1
                解析動画Ｂ.個別線画Ｂ(DataV)

                ' Advances the previous point for trace 2's next segment.
                x0 = TenXp2
                y0 = TenYp2
                Z0 = Tenz2

                x = TenXs2
                y = TenYs2
                Z3 = Tenzs2

            End If
        End While

        sr2.Close()
        '===================================
        If (設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True) Then
        Else
            ' Routes the 55+35 case to saving, since trace 1 was drawn before trace 2.
            If (設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True) Then
                GoTo Fourth
            Else
                If (設定歯車設定.Instance.RadioButton56.Checked = True And 設定歯車設定.Instance.RadioButton35.Checked = True) Then
                    ' Trace-2-first case: returns to FIRST to draw trace 1. That pass recomputes
                    ' Angle1 for trace 1 before its loop.
                    GoTo FIRST
                Else
                    If (設定歯車設定.Instance.RadioButton55.Checked = True And 設定歯車設定.Instance.RadioButton36.Checked = True) Then
                        ' Same return to FIRST for 55+36.
                        GoTo FIRST
                    End If
                End If
            End If
        End If

' Save stage for the current frame. It is reached once per frame, after both traces are drawn.
Fourth:
        ' PictureBox4 is refreshed before its image is saved.
        Instance.PictureBox4.Refresh()
        Instance.PictureBox4.Refresh()

        ' Output names follow the input folder choice, using the same radio-button mapping. File k
        ' is 動画データk in the chosen folder. These paths use forward slashes, which Windows path APIs
        ' accept alongside the backslashes used for input.
        If DetailSettingsForm.Instance.RadioButton6.Checked = True Then
            FileNameOT1 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ1.bmp"
            FileNameOT2 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ2.bmp"
            FileNameOT3 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ3.bmp"
            FileNameOT4 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ4.bmp"
            FileNameOT5 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ5.bmp"
            FileNameOT6 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ6.bmp"
            FileNameOT7 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ7.bmp"
            FileNameOT8 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ8.bmp"
            FileNameOT9 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ9.bmp"
            FileNameOT10 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ10.bmp"
            FileNameOT11 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ11.bmp"
            FileNameOT12 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ12.bmp"
            FileNameOT13 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ13.bmp"
            FileNameOT14 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ14.bmp"
            FileNameOT15 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ15.bmp"
            FileNameOT16 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ16.bmp"
            FileNameOT17 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ17.bmp"
            FileNameOT18 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ18.bmp"
            FileNameOT19 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ19.bmp"
            FileNameOT20 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ20.bmp"
            FileNameOT21 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ21.bmp"
            FileNameOT22 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ22.bmp"
            FileNameOT23 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ23.bmp"
            FileNameOT24 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ24.bmp"
            FileNameOT25 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ25.bmp"
            FileNameOT26 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ26.bmp"
            FileNameOT27 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ27.bmp"
            FileNameOT28 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ28.bmp"
            FileNameOT29 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ29.bmp"
            FileNameOT30 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ30.bmp"
            FileNameOT31 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ31.bmp"
            FileNameOT32 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ32.bmp"
            FileNameOT33 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ33.bmp"
            FileNameOT34 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ34.bmp"
            FileNameOT35 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ35.bmp"
            FileNameOT36 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ36.bmp"
            FileNameOT37 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ37.bmp"
            FileNameOT38 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ38.bmp"
            FileNameOT39 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ39.bmp"
            FileNameOT40 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ40.bmp"
            FileNameOT41 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ41.bmp"
            FileNameOT42 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ42.bmp"
            FileNameOT43 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ43.bmp"
            FileNameOT44 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ44.bmp"
            FileNameOT45 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ45.bmp"
            FileNameOT46 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ46.bmp"
            FileNameOT47 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ47.bmp"
            FileNameOT48 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ48.bmp"
            FileNameOT49 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ49.bmp"
            FileNameOT50 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ50.bmp"
            FileNameOT51 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ51.bmp"
            FileNameOT52 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ52.bmp"
            FileNameOT53 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ53.bmp"
            FileNameOT54 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ54.bmp"
            FileNameOT55 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ55.bmp"
            FileNameOT56 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ56.bmp"
            FileNameOT57 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ57.bmp"
            FileNameOT58 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ58.bmp"
            FileNameOT59 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ59.bmp"
            FileNameOT60 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ60.bmp"

        End If
        ' The データ２ folder names are built in the same way.
        If DetailSettingsForm.Instance.RadioButton5.Checked = True Then
            FileNameOT1 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ1.bmp"
            FileNameOT2 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ2.bmp"
            FileNameOT3 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ3.bmp"
            FileNameOT4 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ4.bmp"
            FileNameOT5 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ5.bmp"
            FileNameOT6 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ6.bmp"
            FileNameOT7 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ7.bmp"
            FileNameOT8 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ8.bmp"
            FileNameOT9 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ9.bmp"
            FileNameOT10 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ10.bmp"
            FileNameOT11 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ11.bmp"
            FileNameOT12 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ12.bmp"
            FileNameOT13 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ13.bmp"
            FileNameOT14 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ14.bmp"
            FileNameOT15 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ15.bmp"
            FileNameOT16 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ16.bmp"
            FileNameOT17 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ17.bmp"
            FileNameOT18 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ18.bmp"
            FileNameOT19 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ19.bmp"
            FileNameOT20 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ20.bmp"
            FileNameOT21 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ21.bmp"
            FileNameOT22 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ22.bmp"
            FileNameOT23 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ23.bmp"
            FileNameOT24 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ24.bmp"
            FileNameOT25 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ25.bmp"
            FileNameOT26 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ26.bmp"
            FileNameOT27 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ27.bmp"
            FileNameOT28 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ28.bmp"
            FileNameOT29 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ29.bmp"
            FileNameOT30 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ30.bmp"
            FileNameOT31 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ31.bmp"
            FileNameOT32 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ32.bmp"
            FileNameOT33 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ33.bmp"
            FileNameOT34 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ34.bmp"
            FileNameOT35 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ35.bmp"
            FileNameOT36 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ36.bmp"
            FileNameOT37 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ37.bmp"
            FileNameOT38 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ38.bmp"
            FileNameOT39 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ39.bmp"
            FileNameOT40 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ40.bmp"
            FileNameOT41 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ41.bmp"
            FileNameOT42 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ42.bmp"
            FileNameOT43 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ43.bmp"
            FileNameOT44 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ44.bmp"
            FileNameOT45 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ45.bmp"
            FileNameOT46 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ46.bmp"
            FileNameOT47 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ47.bmp"
            FileNameOT48 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ48.bmp"
            FileNameOT49 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ49.bmp"
            FileNameOT50 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ50.bmp"
            FileNameOT51 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ51.bmp"
            FileNameOT52 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ52.bmp"
            FileNameOT53 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ53.bmp"
            FileNameOT54 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ54.bmp"
            FileNameOT55 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ55.bmp"
            FileNameOT56 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ56.bmp"
            FileNameOT57 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ57.bmp"
            FileNameOT58 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ58.bmp"
            FileNameOT59 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ59.bmp"
            FileNameOT60 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ60.bmp"

        End If

        ' The データ３ folder names are built in the same way.
        If DetailSettingsForm.Instance.RadioButton13.Checked = True Then
            FileNameOT1 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ1.bmp"
            FileNameOT2 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ2.bmp"
            FileNameOT3 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ3.bmp"
            FileNameOT4 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ4.bmp"
            FileNameOT5 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ5.bmp"
            FileNameOT6 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ6.bmp"
            FileNameOT7 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ7.bmp"
            FileNameOT8 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ8.bmp"
            FileNameOT9 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ9.bmp"
            FileNameOT10 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ10.bmp"
            FileNameOT11 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ11.bmp"
            FileNameOT12 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ12.bmp"
            FileNameOT13 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ13.bmp"
            FileNameOT14 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ14.bmp"
            FileNameOT15 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ15.bmp"
            FileNameOT16 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ16.bmp"
            FileNameOT17 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ17.bmp"
            FileNameOT18 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ18.bmp"
            FileNameOT19 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ19.bmp"
            FileNameOT20 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ20.bmp"
            FileNameOT21 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ21.bmp"
            FileNameOT22 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ22.bmp"
            FileNameOT23 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ23.bmp"
            FileNameOT24 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ24.bmp"
            FileNameOT25 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ25.bmp"
            FileNameOT26 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ26.bmp"
            FileNameOT27 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ27.bmp"
            FileNameOT28 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ28.bmp"
            FileNameOT29 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ29.bmp"
            FileNameOT30 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ30.bmp"
            FileNameOT31 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ31.bmp"
            FileNameOT32 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ32.bmp"
            FileNameOT33 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ33.bmp"
            FileNameOT34 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ34.bmp"
            FileNameOT35 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ35.bmp"
            FileNameOT36 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ36.bmp"
            FileNameOT37 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ37.bmp"
            FileNameOT38 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ38.bmp"
            FileNameOT39 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ39.bmp"
            FileNameOT40 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ40.bmp"
            FileNameOT41 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ41.bmp"
            FileNameOT42 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ42.bmp"
            FileNameOT43 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ43.bmp"
            FileNameOT44 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ44.bmp"
            FileNameOT45 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ45.bmp"
            FileNameOT46 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ46.bmp"
            FileNameOT47 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ47.bmp"
            FileNameOT48 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ48.bmp"
            FileNameOT49 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ49.bmp"
            FileNameOT50 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ50.bmp"
            FileNameOT51 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ51.bmp"
            FileNameOT52 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ52.bmp"
            FileNameOT53 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ53.bmp"
            FileNameOT54 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ54.bmp"
            FileNameOT55 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ55.bmp"
            FileNameOT56 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ56.bmp"
            FileNameOT57 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ57.bmp"
            FileNameOT58 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ58.bmp"
            FileNameOT59 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ59.bmp"
            FileNameOT60 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ60.bmp"

        End If

        ' The データ４ folder names are built in the same way.
        If DetailSettingsForm.Instance.RadioButton14.Checked = True Then
            FileNameOT1 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ1.bmp"
            FileNameOT2 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ2.bmp"
            FileNameOT3 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ3.bmp"
            FileNameOT4 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ4.bmp"
            FileNameOT5 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ5.bmp"
            FileNameOT6 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ6.bmp"
            FileNameOT7 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ7.bmp"
            FileNameOT8 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ8.bmp"
            FileNameOT9 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ9.bmp"
            FileNameOT10 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ10.bmp"
            FileNameOT11 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ11.bmp"
            FileNameOT12 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ12.bmp"
            FileNameOT13 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ13.bmp"
            FileNameOT14 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ14.bmp"
            FileNameOT15 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ15.bmp"
            FileNameOT16 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ16.bmp"
            FileNameOT17 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ17.bmp"
            FileNameOT18 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ18.bmp"
            FileNameOT19 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ19.bmp"
            FileNameOT20 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ20.bmp"
            FileNameOT21 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ21.bmp"
            FileNameOT22 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ22.bmp"
            FileNameOT23 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ23.bmp"
            FileNameOT24 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ24.bmp"
            FileNameOT25 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ25.bmp"
            FileNameOT26 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ26.bmp"
            FileNameOT27 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ27.bmp"
            FileNameOT28 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ28.bmp"
            FileNameOT29 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ29.bmp"
            FileNameOT30 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ30.bmp"
            FileNameOT31 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ31.bmp"
            FileNameOT32 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ32.bmp"
            FileNameOT33 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ33.bmp"
            FileNameOT34 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ34.bmp"
            FileNameOT35 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ35.bmp"
            FileNameOT36 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ36.bmp"
            FileNameOT37 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ37.bmp"
            FileNameOT38 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ38.bmp"
            FileNameOT39 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ39.bmp"
            FileNameOT40 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ40.bmp"
            FileNameOT41 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ41.bmp"
            FileNameOT42 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ42.bmp"
            FileNameOT43 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ43.bmp"
            FileNameOT44 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ44.bmp"
            FileNameOT45 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ45.bmp"
            FileNameOT46 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ46.bmp"
            FileNameOT47 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ47.bmp"
            FileNameOT48 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ48.bmp"
            FileNameOT49 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ49.bmp"
            FileNameOT50 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ50.bmp"
            FileNameOT51 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ51.bmp"
            FileNameOT52 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ52.bmp"
            FileNameOT53 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ53.bmp"
            FileNameOT54 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ54.bmp"
            FileNameOT55 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ55.bmp"
            FileNameOT56 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ56.bmp"
            FileNameOT57 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ57.bmp"
            FileNameOT58 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ58.bmp"
            FileNameOT59 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ59.bmp"
            FileNameOT60 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ60.bmp"

        End If
        ' The データ５ folder names are built in the same way.
        If DetailSettingsForm.Instance.RadioButton15.Checked = True Then
            FileNameOT1 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ1.bmp"
            FileNameOT2 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ2.bmp"
            FileNameOT3 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ3.bmp"
            FileNameOT4 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ4.bmp"
            FileNameOT5 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ5.bmp"
            FileNameOT6 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ6.bmp"
            FileNameOT7 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ7.bmp"
            FileNameOT8 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ8.bmp"
            FileNameOT9 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ9.bmp"
            FileNameOT10 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ10.bmp"
            FileNameOT11 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ11.bmp"
            FileNameOT12 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ12.bmp"
            FileNameOT13 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ13.bmp"
            FileNameOT14 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ14.bmp"
            FileNameOT15 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ15.bmp"
            FileNameOT16 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ16.bmp"
            FileNameOT17 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ17.bmp"
            FileNameOT18 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ18.bmp"
            FileNameOT19 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ19.bmp"
            FileNameOT20 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ20.bmp"
            FileNameOT21 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ21.bmp"
            FileNameOT22 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ22.bmp"
            FileNameOT23 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ23.bmp"
            FileNameOT24 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ24.bmp"
            FileNameOT25 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ25.bmp"
            FileNameOT26 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ26.bmp"
            FileNameOT27 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ27.bmp"
            FileNameOT28 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ28.bmp"
            FileNameOT29 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ29.bmp"
            FileNameOT30 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ30.bmp"
            FileNameOT31 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ31.bmp"
            FileNameOT32 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ32.bmp"
            FileNameOT33 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ33.bmp"
            FileNameOT34 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ34.bmp"
            FileNameOT35 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ35.bmp"
            FileNameOT36 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ36.bmp"
            FileNameOT37 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ37.bmp"
            FileNameOT38 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ38.bmp"
            FileNameOT39 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ39.bmp"
            FileNameOT40 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ40.bmp"
            FileNameOT41 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ41.bmp"
            FileNameOT42 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ42.bmp"
            FileNameOT43 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ43.bmp"
            FileNameOT44 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ44.bmp"
            FileNameOT45 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ45.bmp"
            FileNameOT46 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ46.bmp"
            FileNameOT47 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ47.bmp"
            FileNameOT48 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ48.bmp"
            FileNameOT49 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ49.bmp"
            FileNameOT50 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ50.bmp"
            FileNameOT51 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ51.bmp"
            FileNameOT52 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ52.bmp"
            FileNameOT53 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ53.bmp"
            FileNameOT54 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ54.bmp"
            FileNameOT55 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ55.bmp"
            FileNameOT56 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ56.bmp"
            FileNameOT57 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ57.bmp"
            FileNameOT58 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ58.bmp"
            FileNameOT59 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ59.bmp"
            FileNameOT60 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ60.bmp"

        End If

        ' Exactly one of the following 60 checks matches, because GyouNo is always between 1 and
        ' 60 at this point. The frame's bitmap is written PNG-encoded with the chosen file name,
        ' replacing any file of that name.
        If GyouNo = 1 Then
            ' Frame 1 is saved here.
            Instance.PictureBox4.Image.Save(FileNameOT1, ImageFormat.Png)
        End If

        If GyouNo = 2 Then
            Instance.PictureBox4.Image.Save(FileNameOT2, ImageFormat.Png)
        End If

        If GyouNo = 3 Then
            Instance.PictureBox4.Image.Save(FileNameOT3, ImageFormat.Png)
        End If

        If GyouNo = 4 Then
            Instance.PictureBox4.Image.Save(FileNameOT4, ImageFormat.Png)
        End If
        If GyouNo = 5 Then
            Instance.PictureBox4.Image.Save(FileNameOT5, ImageFormat.Png)
        End If
        If GyouNo = 6 Then
            Instance.PictureBox4.Image.Save(FileNameOT6, ImageFormat.Png)
        End If

        If GyouNo = 7 Then
            Instance.PictureBox4.Image.Save(FileNameOT7, ImageFormat.Png)
        End If

        If GyouNo = 8 Then
            Instance.PictureBox4.Image.Save(FileNameOT8, ImageFormat.Png)
        End If

        If GyouNo = 9 Then
            Instance.PictureBox4.Image.Save(FileNameOT9, ImageFormat.Png)
        End If

        ' Frame 10 is saved here.
        If GyouNo = 10 Then
            Instance.PictureBox4.Image.Save(FileNameOT10, ImageFormat.Png)
        End If
        If GyouNo = 11 Then
            Instance.PictureBox4.Image.Save(FileNameOT11, ImageFormat.Png)
        End If

        If GyouNo = 12 Then
            Instance.PictureBox4.Image.Save(FileNameOT12, ImageFormat.Png)
        End If
        If GyouNo = 13 Then
            Instance.PictureBox4.Image.Save(FileNameOT13, ImageFormat.Png)
        End If

        If GyouNo = 14 Then
            Instance.PictureBox4.Image.Save(FileNameOT14, ImageFormat.Png)
        End If

        If GyouNo = 15 Then
            Instance.PictureBox4.Image.Save(FileNameOT15, ImageFormat.Png)
        End If

        If GyouNo = 16 Then
            Instance.PictureBox4.Image.Save(FileNameOT16, ImageFormat.Png)
        End If

        If GyouNo = 17 Then
            Instance.PictureBox4.Image.Save(FileNameOT17, ImageFormat.Png)
        End If

        If GyouNo = 18 Then
            Instance.PictureBox4.Image.Save(FileNameOT18, ImageFormat.Png)
        End If

        If GyouNo = 19 Then
            Instance.PictureBox4.Image.Save(FileNameOT19, ImageFormat.Png)
        End If

        If GyouNo = 20 Then
            Instance.PictureBox4.Image.Save(FileNameOT20, ImageFormat.Png)
        End If

        If GyouNo = 21 Then
            Instance.PictureBox4.Image.Save(FileNameOT21, ImageFormat.Png)
        End If

        If GyouNo = 22 Then
            Instance.PictureBox4.Image.Save(FileNameOT22, ImageFormat.Png)
        End If

        If GyouNo = 23 Then
            Instance.PictureBox4.Image.Save(FileNameOT23, ImageFormat.Png)
        End If

        If GyouNo = 24 Then
            Instance.PictureBox4.Image.Save(FileNameOT24, ImageFormat.Png)
        End If

        If GyouNo = 25 Then
            Instance.PictureBox4.Image.Save(FileNameOT25, ImageFormat.Png)
        End If

        If GyouNo = 26 Then
            Instance.PictureBox4.Image.Save(FileNameOT26, ImageFormat.Png)
        End If

        If GyouNo = 27 Then
            Instance.PictureBox4.Image.Save(FileNameOT27, ImageFormat.Png)
        End If

        If GyouNo = 28 Then
            Instance.PictureBox4.Image.Save(FileNameOT28, ImageFormat.Png)
        End If

        If GyouNo = 29 Then
            Instance.PictureBox4.Image.Save(FileNameOT29, ImageFormat.Png)
        End If

        If GyouNo = 30 Then
            Instance.PictureBox4.Image.Save(FileNameOT30, ImageFormat.Png)
        End If

        If GyouNo = 31 Then
            Instance.PictureBox4.Image.Save(FileNameOT31, ImageFormat.Png)
        End If
        If GyouNo = 32 Then
            Instance.PictureBox4.Image.Save(FileNameOT32, ImageFormat.Png)
        End If

        If GyouNo = 33 Then
            Instance.PictureBox4.Image.Save(FileNameOT33, ImageFormat.Png)
        End If

        If GyouNo = 34 Then
            Instance.PictureBox4.Image.Save(FileNameOT34, ImageFormat.Png)
        End If

        If GyouNo = 35 Then
            Instance.PictureBox4.Image.Save(FileNameOT35, ImageFormat.Png)
        End If

        If GyouNo = 36 Then
            Instance.PictureBox4.Image.Save(FileNameOT36, ImageFormat.Png)
        End If

        If GyouNo = 37 Then
            Instance.PictureBox4.Image.Save(FileNameOT37, ImageFormat.Png)
        End If
        If GyouNo = 38 Then
            Instance.PictureBox4.Image.Save(FileNameOT38, ImageFormat.Png)
        End If

        If GyouNo = 39 Then
            Instance.PictureBox4.Image.Save(FileNameOT39, ImageFormat.Png)
        End If
        If GyouNo = 40 Then
            Instance.PictureBox4.Image.Save(FileNameOT40, ImageFormat.Png)
        End If

        If GyouNo = 41 Then
            Instance.PictureBox4.Image.Save(FileNameOT41, ImageFormat.Png)
        End If

        If GyouNo = 42 Then
            Instance.PictureBox4.Image.Save(FileNameOT42, ImageFormat.Png)
        End If

        If GyouNo = 43 Then
            Instance.PictureBox4.Image.Save(FileNameOT43, ImageFormat.Png)
        End If

        If GyouNo = 44 Then
            Instance.PictureBox4.Image.Save(FileNameOT44, ImageFormat.Png)
        End If

        ' Frame 45 is saved here.
        If GyouNo = 45 Then
            Instance.PictureBox4.Image.Save(FileNameOT45, ImageFormat.Png)
        End If

        If GyouNo = 46 Then
            Instance.PictureBox4.Image.Save(FileNameOT46, ImageFormat.Png)
        End If


        If GyouNo = 47 Then
            Instance.PictureBox4.Image.Save(FileNameOT47, ImageFormat.Png)
        End If
        If GyouNo = 48 Then
            Instance.PictureBox4.Image.Save(FileNameOT48, ImageFormat.Png)
        End If
        If GyouNo = 49 Then
            Instance.PictureBox4.Image.Save(FileNameOT49, ImageFormat.Png)
        End If
        If GyouNo = 50 Then
            Instance.PictureBox4.Image.Save(FileNameOT50, ImageFormat.Png)
        End If
        If GyouNo = 51 Then
            Instance.PictureBox4.Image.Save(FileNameOT51, ImageFormat.Png)
        End If
        If GyouNo = 52 Then
            Instance.PictureBox4.Image.Save(FileNameOT52, ImageFormat.Png)
        End If
        If GyouNo = 53 Then
            Instance.PictureBox4.Image.Save(FileNameOT53, ImageFormat.Png)
        End If
        If GyouNo = 54 Then
            Instance.PictureBox4.Image.Save(FileNameOT54, ImageFormat.Png)
        End If
        If GyouNo = 55 Then
            Instance.PictureBox4.Image.Save(FileNameOT55, ImageFormat.Png)
        End If
        If GyouNo = 56 Then
            Instance.PictureBox4.Image.Save(FileNameOT56, ImageFormat.Png)
        End If
        If GyouNo = 57 Then
            Instance.PictureBox4.Image.Save(FileNameOT57, ImageFormat.Png)
        End If
        If GyouNo = 58 Then
            Instance.PictureBox4.Image.Save(FileNameOT58, ImageFormat.Png)
        End If
        If GyouNo = 59 Then
            Instance.PictureBox4.Image.Save(FileNameOT59, ImageFormat.Png)
        End If
        If GyouNo = 60 Then
            Instance.PictureBox4.Image.Save(FileNameOT60, ImageFormat.Png)
        End If

        'シート数
        Dim ItemNo As Double
        ' ItemNo is 1, so the multiply and divide by it below leave the value unchanged.
        ItemNo = 1
        ' Value shown in TextBox5: GyouNo * 80 / 60 + 20. It runs from about 21.33 at frame 1 to
        ' exactly 100 at frame 60.
        Dim 現在の画像数 As Double
        Dim 現在の画像数Ｍ As Double
        ' TextBoxX holds the rounded value.
        Dim TextBoxX As Double
        現在の画像数 = (GyouNo * 80) / 60 + 20
        現在の画像数Ｍ = 現在の画像数
        現在の画像数Ｍ = 現在の画像数Ｍ * ItemNo
        ' Rounds half up by hand, using a strict greater-than. For frame 1, 21.333 becomes 21. For
        ' frame 2, 22.667 becomes 23. A fraction of exactly 0.5 never occurs, because GyouNo * 4/3
        ' only has fractional parts of 0, 1/3 or 2/3.
        TextBoxX = Int(現在の画像数Ｍ)
        If 現在の画像数Ｍ - TextBoxX > 0.5 Then
            TextBoxX = TextBoxX + 1
        End If
        現在の画像数Ｍ = TextBoxX / ItemNo
        現在の画像数 = 現在の画像数Ｍ
        ' The rounded number is written as text.
        Instance.TextBox5.Text = 現在の画像数

        ' Repaints the form so the new TextBox5 value and the frame appear before the next frame
        ' starts on this same thread.
        Instance.Refresh()

        ' Advances to the next frame number. This changes both angles and the output file used on
        ' the next pass.
        GyouNo = GyouNo + 1
        ' Loops back to One for frames 2 to 60. After frame 60, the phase strings read at the
        ' start are written back to TextBox12 and TextBox11.
        If GyouNo <= 60 Then
            GoTo One
        End If
        表示設定.TextBox12.Text = 位相1
        表示設定.TextBox11.Text = 位相2
    End Sub


End Class
