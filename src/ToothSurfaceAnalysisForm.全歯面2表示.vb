' Computes a reference point on the large gear's tooth slot from a parameter array. It also plots
' pinion tooth-surface points, read from comma-separated Shift_JIS text files, onto the analysis
' drawing. CalculateToothSurface chooses a case from radio buttons on HomeDetailSettingsForm,
' rotates a cutter-derived point into the gear frame and writes the result back into slots 25 to
' 28 of the array it was given. 全歯面2表示 reads a fixed data file once for each copy, turning every
' point by a further equal angle so the copies spread around a full turn, and shows progress in
' 図解析図. LoadToothSurfaceFile lets the user choose a file and draws its points as one set of
' polylines. Both drawing routines hand segments to AnalysisDrawingFormB.線画Ｂ in a 46-slot array
' that holds current and previous points.
Imports System.Math 'Math関数を直接使用する
Imports System.IO
Imports System.Text

Partial Public Class ToothSurfaceAnalysisForm
    Inherits Form

    '90*スクリュークリアランスなぞった時の歯面座標Ｂ
    Function CalculateToothSurface(ByVal XHAMEN1 As Double()) As Double()

        '前処理（伝達誤差Ｒ*を計算して座標原点を移行してある）
        Dim u As Double, Rm As Double, z1 As Double, xi As Double, Te As Double, ckf As Double, a2 As Double, B2 As Double, r2 As Double, Rt As Double, Ws As Double, HZ As Double

        ' Inputs are read by fixed index. Slots 26, 27 and 28 are read here and then overwritten
        ' with results at the end, so a caller that reuses the array afterwards sees the outputs,
        ' not these inputs.
        Dim p As Double = XHAMEN1(1) '基準ラック転位係数Ｘn
        Dim ALFA As Double = XHAMEN1(2) '基準ラック歯形角α0
        Dim TH2 As Double = XHAMEN1(3) '　小歯車の実歯面領域のパラメータTh2(ラジアン）
        Dim W As Double = XHAMEN1(4) '　整列誤差ΔＷ
        Dim s As Double = XHAMEN1(5) '　側隙
        Dim M0 As Double = XHAMEN1(6) '　標準モジュールＭn
        Dim N2 As Double = XHAMEN1(10) '　大歯車のピッチ円半径r2
        Dim Z2 As Double = XHAMEN1(11) '　大歯車のねじれ角ψ2
        Dim B0 As Double = XHAMEN1(12) '　大歯車の歯幅Ｆ
        Dim r1 As Double = XHAMEN1(7) '　小歯車のピッチ円半径(歯先円半径）Ra1
        Dim ra1 As Double = XHAMEN1(8) '　小歯車の歯先円半径（歯底円半径）Rf1
        Dim rf1 As Double = XHAMEN1(9) '　小歯車の歯底円半径（基礎円半径）Rb1
        Dim z0 As Double = XHAMEN1(30) '　小歯車の歯数Zn
        Dim xn As Double = XHAMEN1(31) '　クリアランスを製作する際のカッター半径に用いる標準ラック転位係数(素材形状の設定の時使う）
        Dim alpha0 As Double = XHAMEN1(32) '　クリアランスを製作する際のカッター半径に用いる標準ラック歯形角(素材形状の設定の時使う）
        Dim g As Double = XHAMEN1(33) '　クリアランスを製作する際のカッター半径に用いるクリアランス係数(素材形状の設定の時使う）
        Dim th1 As Double = XHAMEN1(34) '　弧1
        Dim ths21 As Double = XHAMEN1(35) '弧21  小歯車の歯底円と基礎円とで囲まれる外形を描くためにこの弧は追加した。
        Dim beta As Double = XHAMEN1(22) '　らせんれる角β1(小歯車の方)
        Dim M01 As Double = XHAMEN1(23) '　直角モジュールｍｎ
        Dim ze As Double = XHAMEN1(13) '　刃数Ｚc
        Dim e As Double = XHAMEN1(14) '　カッター転位係数ΔＸn
        Dim r0 As Double = XHAMEN1(16) '　カッター円筒部半径Ｒc
        Dim alp0 As Double = XHAMEN1(17) '　基準ラック歯形角α0c
        Dim d0 As Double = XHAMEN1(18) '　ラック1ピッチdr
        Dim py0 As Double = XHAMEN1(19) '　ラック1ピッチpy
        Dim c1 As Double = XHAMEN1(36) '　クリアランス係数ｃｃ
        Dim rc As Double = XHAMEN1(37) '　コーナー半径rc
        Dim stype As Double = XHAMEN1(38) '　すくい面Ｓ型　Ｓrake
        Dim gam5 As Double = XHAMEN1(39) '　すくい面直線部角度λ2
        Dim xn1 As Double = XHAMEN1(27) '　標準ラック転位係数Ｘn
        Dim alpha01 As Double = XHAMEN1(28) '　標準ラック歯形角α01
        Dim c01 As Double = XHAMEN1(29) '　クリアランス0
        Dim lambda0 As Double = XHAMEN1(40) '　すくい角λ0
        Dim dr As Double = XHAMEN1(41) '　弧1に対するカッター半径dr
        Dim rk As Double = XHAMEN1(42) '　弧2に対するコーナー半径rk
        Dim pk As Double = XHAMEN1(43) '　弧3に対するカッター半径pk
        Dim th3 As Double = XHAMEN1(24) '　弧3
        ' The value from slot 44 is kept only when none of the three radio buttons below is
        ' checked.
        Dim ind As Double = XHAMEN1(44) '整列誤差の方向
        Dim jh As Double = XHAMEN1(45) '指定断面

        Dim uji As Double = XHAMEN1(26) '運動幾何学台数
        Dim pai As Double = 3.14159265358979


        ' RadioButton7 gives case 1, RadioButton6 case 2 and RadioButton8 case 4. The checks run
        ' in this order, so the first checked button wins.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            ind = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            ind = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            ind = 4
        End If
        '大歯車規準歯面の計算
        Select Case ind
            ' Cases 1 to 3 share one branch. W is forced to 0, so the alignment error from slot 4
            ' never enters the result. With u = 0, Rm reduces to -ALFA·Sin(r0) + (N2 −
            ' ze·Sin(e))/Cos(e), and Te reduces to ALFA·Cos(r0) + B0.
            Case 1, 2, 3
                '90*軸直角平面での大歯車歯溝の刃形(大歯車が誤差がない標準の場合)
                W = 0.0
                u = 0.0 : z1 = ALFA
                Rm = -u * Cos(r0) - z1 * Sin(r0) + (N2 - ze * Sin(e)) / Cos(e)
                xi = 0.0 : Te = -u * Sin(r0) + z1 * Cos(r0) + B0
                ' A zero arc 3 falls back to TH2. With W = 0, ckf is then ze·(e − TH2); for
                ' example, ze = 2, e = 0.1 and TH2 = 0.3 give ckf = 2·(0.1 − 0.3) = −0.4.
                If th3 = 0.0 Then
                    th3 = TH2
                Else
                    th3 = th3
                End If
                '歯車２基準の歯面において、CCa1のXI-0ねじれ6.6.2
                ckf = ze * (W + e - th3)
                '歯車１基準の歯面において、CCa1のXI-0ねじれ6.6.1
                a2 = (Rm + ckf) * Cos(TH2) + ze * Sin(TH2)
                ' Together with the line above, this expresses the point (Rm + ckf, ze) in axes
                ' turned by TH2. The distance from the origin is preserved, and at TH2 = 0 the
                ' result is simply a2 = Rm + ckf, B2 = ze.
                B2 = -(Rm + ckf) * Sin(TH2) + ze * Cos(TH2)
                r2 = Te
                'すくい面上の点はRksiとして移行後の座標で与えられる
                Rt = Rm + ckf
                ' Rt and Ws both hold the radial value after the ckf offset; only Rt is returned
                ' to the caller.
                Ws = Rt
                ' Section 5 repeats the computation but ignores th3. ckf uses TH2 directly and the
                ' rotation angle is e instead of TH2, replacing every value set just above.
                If jh = 5 Then
                    '90*軸直角平面での大歯車歯溝の刃形
                    Rm = -u * Cos(r0) - z1 * Sin(r0) + (N2 - ze * Sin(e)) / Cos(e)
                    xi = 0.0 : Te = -u * Sin(r0) + z1 * Cos(r0) + B0
                    ckf = ze * (W + e - TH2)
                    '歯車１基準の歯面において、CCa1のXI-0ねじれ6.6.1
                    a2 = (Rm + ckf) * Cos(e) + ze * Sin(e)
                    B2 = -(Rm + ckf) * Sin(e) + ze * Cos(e)
                    r2 = Te
                    'すくい面上の点はRksiとして移行後の座標で与えられる
                    Rt = Rm + ckf
                    Ws = Rt
                End If
            ' Case 4 leaves Rm without the ckf offset. Instead, it turns the same ze·(W + e − TH2)
            ' quantity into an axial shift HZ by dividing by Tan(r0), so r0 = 0 makes HZ infinite
            ' or NaN.
            Case 4
                '90*軸直角平面での大歯車歯溝の刃形
                W = 0.0
                u = 0.0 : z1 = ALFA
                Rm = -u * Cos(r0) - z1 * Sin(r0) + (N2 - ze * Sin(e)) / Cos(e)
                xi = 0.0 : Te = -u * Sin(r0) + z1 * Cos(r0) + B0
                HZ = ze * (W + e - TH2) / Tan(r0)
                '歯車１基準の歯面において、CCa1のX-0ねじれ6.6.1
                a2 = Rm * Cos(TH2) + ze * Sin(TH2)
                B2 = -Rm * Sin(TH2) + ze * Cos(TH2)
                r2 = Te + HZ
                'すくい面上の点はRksiとして移行後の座標で与えられる
                Rt = Rm
                Ws = Rt
        End Select

        ' Results go into the caller's own array, which is also the return value. If ind matched
        ' no case, a2, B2, r2 and Rt are still 0, and zeros are written.
        XHAMEN1(25) = a2
        XHAMEN1(26) = B2
        XHAMEN1(27) = r2
        XHAMEN1(28) = Rt
        CalculateToothSurface = XHAMEN1
    End Function






    ''' <summary>
    ''' Draws |m0| rotated copies of the surface stored in 歯面２.txt. Only RadioButton3 on
    ''' HomeDetailSettingsForm sets w; otherwise w stays 0 and the loop body never runs.
    ''' </summary>
    Public Sub 全歯面2表示()
        '全歯面算出表示

        Dim XSOSY(300) As Double
        Dim 表示設定 = 設定表示設定.Instance
        Dim jwsy As 設計諸元設計 = New 設計諸元設計


        Dim a As Double, Te As Double, xn As Double, ALFA As Double, alpha0 As Double, g As Double, z0 As Double, uji As Double, Th1 As Double, Thsw As Double, Th2 As Double, H As Double, Z1 As Double, m0 As Double, B2 As Double, r1 As Double, ra1 As Double, rb1 As Double, ist As String, sCode1 As System.Text.Encoding, w As Double, tcn As Double, tcm As Double, itype As Double, xu As Double, beta1 As Double, ws2 As Double, ind As Double, pai As Double = 3.14159265358979
        Dim delta As Double, rc0 As Double, xcin As Double, x1m As Double, dck As Double, b0 As Double, s0 As Double, theta0 As Double

        ' Design values come from 諸元設計 by fixed index; m0 at index 4 sets both the number of
        ' copies and their angular spacing.
        XSOSY = 設計諸元設計.Instance.諸元設計()
        B2 = XSOSY(11) ' 大歯車歯幅ｂ2
        a = XSOSY(1) ' 中心距離a0
        Z1 = XSOSY(3) ' ねじれ角ψ１
        m0 = XSOSY(4) ' 標準歯直角モジュールｍn
        ra1 = XSOSY(12) ' 小歯車の歯先円半径Ra1
        ws2 = XSOSY(13) ' 小歯車の歯先歯厚ws1
        xu = XSOSY(14) ' 小歯車の不完全歯の形状および寸法
        beta1 = XSOSY(15) ' 小歯車のらせん角β1
        rb1 = XSOSY(16) ' 小歯車の歯底円半径Rf1
        r1 = XSOSY(17) ' 小歯車の歯元円半径Rb1
        H = XSOSY(18) ' 小歯車の実歯面領域のパラメータH
        uji = XSOSY(19) ' 動作条件uji
        ALFA = XSOSY(20)

        Te = XSOSY(2)

        z0 = XSOSY(31) ' 小歯車の歯数z0
        xn = XSOSY(32) ' クリアランスを製作する際のカッター半径に用いる標準ラック転位係数xn
        alpha0 = XSOSY(33) ' クリアランスを製作する際のカッター半径に用いるラック歯形角alpha0
        g = XSOSY(34) ' クリアランスを製作する際のカッター半径に用いら
        ind = XSOSY(35)
        delta = XSOSY(36) ' 小歯車の歯先円と面取り円との間の領域の最大幅δ
        rc0 = XSOSY(37)
        xcin = XSOSY(38) ' 小歯車の歯底円と面取り円の間で区切られる領域の最大幅γn
        x1m = XSOSY(39) ' 面取り円と基礎円の間で区切られる領域の最大幅φn
        dck = XSOSY(40)
        b0 = XSOSY(41)
        s0 = XSOSY(42)
        theta0 = XSOSY(43)
        Th1 = XSOSY(44)
        Th2 = XSOSY(45)
        Thsw = XSOSY(46)
        itype = XSOSY(52)

        ist = GetExeAppPath() + "\System\各種データ\歯面２.txt"

        sCode1 = System.Text.Encoding.GetEncoding("Shift_JIS")

        ' The text of TextBox12 and TextBox11 is converted to Double here, so non-numeric text
        ' raises an error before anything is drawn. Both values are written back at the end of the
        ' method from these Double copies.
        tcn = 表示設定.TextBox12.Text
        tcm = 表示設定.TextBox11.Text

        If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
            w = Math.Abs(m0)
        End If

        Dim unitx As Double
        Dim ci As Double

        '全歯面原点移行
        '小歯車の中心座標を原点にすることに注意する。

        Dim Randam As Double

        ' The previous-point variables Zhm to Zan are declared outside both loops. They start at 0
        ' and carry the last point of one pass into the next.
        Dim wdd As System.IO.StreamReader, Thdm As Double, Za4 As Double, Zn As String, Zm As String, Zy As String, Zt As String, Zp As String, Zk As String, th As String, zia As String, Zd As String, Zb As String, Zq As String
        Dim Zibc As String, Zr2m As String, Zpn1 As String, Zpn2 As String, Zpn3 As String, str As String(), Zfi As String, Zr1m As String, Zfr As String, Zfy As String
        Dim zim As String, zin As String, Zcta As String, zipe As String, zint As String, Zctc As String, Zphia As String, zifa As String, Zfh As String, Zpi As String, Zprc As String, Zrc As String, Zref As String, Zur As String, Zoi As String
        Dim Zri As String, Zel As String, Zat As String, Zst As String, Zata As String, Zetad As String, Zk5 As String, Zcip As String, Zcif As String, Zk5p As String, Zromi As String, Zhr As String, Zjp As String, Zjf As String, Zdij As String
        Dim unitz As Double, Zh1 As Double, Zc1 As Double, Za1 As Double, Zh2 As Double, Zc2 As Double, Za2 As Double
        Dim Zhm As Double, Zcm As Double, Zam As Double, Zhn As Double, Zcn As Double, Zan As Double

        '１行ずつの読み取り
        For ci = 1 To w
            ' The file is reopened for each copy so every pass reads it from the start; Finally
            ' closes it even when a row throws.
            wdd = New System.IO.StreamReader(ist, sCode1)
            ' Copies are spaced by 2π/|m0| starting at −2π. For example, m0 = 4 gives −2π, −2.5π,
            ' −3π and −3.5π for ci = 1 to 4.
            Thdm = -2 * pai - (ci - 1) * 2 * pai / Math.Abs(m0)
            Dim Zpchk As String, Zryi As Double
            Try
            Do While wdd.Peek() > -1

                'データ抽出
                'データの読み込み
                Zpchk = wdd.ReadLine()
                ' Indexes up to 49 are read, so every row must have at least 50 comma-separated
                ' fields; a shorter row throws out of the loop.
                str = Split(Zpchk, ",")


                Zn = str(0)  '小歯車歯面上の点の識別番号Ｎ
                Zm = str(1) '基礎円上の点に対するΤn２の符号　sn2
                Zy = str(2) '基礎円上の点に対するν2の符号　sv2
                Zt = str(3) '小歯車歯面上の点の列番号Iw
                Zp = str(4) '小歯車実歯面上の点のTh1座標　Th1
                Zk = str(5) '小歯車実歯面上の点のTｎ２座標　Tn２
                Zq = str(6) '小歯車実歯面上の点のν2座標　v2
                th = str(7) 'パラメータ1
                zia = str(8) 'パラメータj
                Zd = str(9) 'パラメータm
                Zb = str(10) 'パラメータn
                Zibc = str(11)
                Zr2m = str(12)
                Zpn1 = str(13)
                Zpn2 = str(14)
                Zpn3 = str(15)
                Zfi = str(16)
                Zr1m = str(17)
                Zfr = str(18)

                '空白の時は０を与える
                If Zpn1 = "" Then
                    ' Only fields 13 to 18 are defaulted to "0" when blank; the other fields are
                    ' used as they stand in the numeric steps below.
                    Zpn1 = 0
                End If
                If Zpn2 = "" Then
                    Zpn2 = 0
                End If
                If Zpn3 = "" Then
                    Zpn3 = 0
                End If
                If Zfi = "" Then
                    Zfi = 0
                End If
                If Zr1m = "" Then
                    Zr1m = 0
                End If
                If Zfr = "" Then
                    Zfr = 0
                End If

                Zfy = str(19)
                zim = str(20)
                zin = str(21)
                Zcta = str(22)
                zipe = str(23)
                zint = str(24)
                Zctc = str(25)
                Zphia = str(26)
                zifa = str(27)
                Zfh = str(28)
                Zpi = str(29)
                Zprc = str(30)
                Zrc = str(31)
                Zref = str(32)
                Zur = str(33)
                Zoi = str(34)
                Zri = str(35)
                Zel = str(36)
                Zat = str(37)
                Zst = str(38)
                Zata = str(39)
                Zetad = str(40)
                Zk5 = str(41)
                Zcip = str(42)
                Zcif = str(43)
                Zk5p = str(44)
                Zromi = str(45)
                Zhr = str(46)
                Zjp = str(47)
                Zjf = str(48)
                Zdij = str(49)

                ' Column 2 is the control column. A value of 0 skips the row and 9 ends the file.
                ' A value of 11 stores the point without drawing, which starts a new polyline. Any
                ' other value draws from the previous point to this one.
                If Zy = 0 Then
                ElseIf Zy = 9 Then  'データの末尾
                    Exit Do
                Else
                    '作図
                    unitz = 2.0
                    '新座標に直す
                    Zh1 = zia * Cos(Thdm) + Zb * Sin(Thdm)
                    ' (zia, Zb) and (Zpn2, Zfi) are turned by Thdm with the same rotation form as
                    ' CalculateToothSurface. Columns 12 and 18 supply the axial coordinates
                    ' unchanged, giving two curves per row.
                    Zc1 = -zia * Sin(Thdm) + Zb * Cos(Thdm)
                    Za1 = Zr2m
                    Zh2 = Zpn2 * Cos(Thdm) + Zfi * Sin(Thdm)
                    Zc2 = -Zpn2 * Sin(Thdm) + Zfi * Cos(Thdm)
                    Za2 = Zfr
                    If Zy = 11 Then  'データの段替わり
                    Else
                        ' Two segments are packed into the array: slots 0 to 5 hold the first
                        ' curve and slots 10 to 15 the second, each as the current point then the
                        ' previous one. Slot 7 carries the length 2.0 and slot 8 the drawing mode
                        ' 1.
                        Dim ydmy(45) As Double
                        ydmy(0) = Zh1
                        ydmy(1) = Zc1
                        ydmy(2) = Za1
                        ydmy(3) = Zhm  '前の値
                        ydmy(4) = Zcm  '前の値
                        ydmy(5) = Zam  '前の値
                        ydmy(10) = Zh2
                        ydmy(11) = Zc2
                        ydmy(12) = Za2
                        ydmy(13) = Zhn  '前の値
                        ydmy(14) = Zcn  '前の値
                        ydmy(15) = Zan  '前の値
                        ydmy(7) = unitz  '座標を貫く長さ
                        ydmy(8) = 1  '描画モード＝１
                        AnalysisDrawingFormB.線画Ｂ(ydmy)
                    End If
                    ' The previous point is updated here for every drawn row and also for rows
                    ' marked 11. This is what links consecutive rows into polylines.
                    Zhm = Zh1
                    Zcm = Zc1
                    Zam = Za1
                    Zhn = Zh2
                    Zcn = Zc2
                    Zan = Za2

                End If
            Loop
            Finally
                wdd.Close()
            End Try
            '進捗の表示
            Za4 = 100.0 * ci / w
            ' Progress is the share of copies completed, rounded to a whole percent. A fraction
            ' above 0.5 rounds up and exactly 0.5 rounds down. For example, ci = 2 and w = 3 give
            ' 66.67 → 67, while ci = 1 and w = 8 give 12.5 → 12.
            unitx = 1.0
            Randam = Za4
            Randam = Randam * unitx
            Zryi = Int(Randam)
            '小数点以下が0.5を超える時は繰り上げ
            If Randam - Zryi > 0.5 Then
                Zryi = Zryi + 1
            End If
            Randam = Zryi / unitx
            Za4 = Randam
            図解析図.Instance.TextBox15.Text = Za4
            図解析図.Instance.Refresh()

        Next ci


        表示設定.TextBox12.Text = tcn
        表示設定.TextBox11.Text = tcm


    End Sub


    ''' <summary>
    ''' Lets the user choose a text file and draws its rows once, without the repeated copies of
    ''' 全歯面2表示; cancelling the dialog draws nothing.
    ''' </summary>
    Sub LoadToothSurfaceFile()
        Dim ist As String
        Dim XSOSY(300) As Double
        Dim 表示設定 = 設定表示設定.Instance
        Dim jwsy As 設計諸元設計 = New 設計諸元設計


        Dim a As Double, Te As Double, xn As Double, ALFA As Double, alpha0 As Double, g As Double, z0 As Double, uji As Double, Th1 As Double, Thsw As Double, Th2 As Double, H As Double, Z1 As Double, m0 As Double, B2 As Double, r1 As Double, ra1 As Double, rb1 As Double, itype As Double, xu As Double, beta1 As Double, ws2 As Double, ind As Double, pai As Double = 3.14159265358979
        Dim delta As Double, rc0 As Double, xcin As Double, x1m As Double, dck As Double, b0 As Double, s0 As Double, theta0 As Double

        ' Here the design results come from ComputeGearDesignResults rather than 諸元設計, read at the
        ' same indexes.
        XSOSY = 設計諸元設計.Instance.ComputeGearDesignResults()

        B2 = XSOSY(11) ' 大歯車歯幅ｂ2
        a = XSOSY(1) ' 中心距離a0
        Z1 = XSOSY(3) ' ねじれ角ψ１
        m0 = XSOSY(4) ' 標準歯直角モジュールｍn
        ra1 = XSOSY(12) ' 小歯車の歯先円半径Ra1
        ws2 = XSOSY(13) ' 小歯車の歯先歯厚ws1
        xu = XSOSY(14) ' 小歯車の不完全歯の形状および寸法
        beta1 = XSOSY(15) ' 小歯車のらせん角β1
        rb1 = XSOSY(16) ' 小歯車の歯底円半径Rf1
        r1 = XSOSY(17) ' 小歯車の歯元円半径Rb1
        H = XSOSY(18) ' 小歯車の実歯面領域のパラメータH
        uji = XSOSY(19) ' 動作条件uji
        ALFA = XSOSY(20)

        Te = XSOSY(2)

        z0 = XSOSY(31) ' 小歯車の歯数z0
        xn = XSOSY(32) ' クリアランスを製作する際のカッター半径に用いる標準ラック転位係数xn
        alpha0 = XSOSY(33) ' クリアランスを製作する際のカッター半径に用いるラック歯形角alpha0
        g = XSOSY(34) ' クリアランスを製作する際のカッター半径に用いら
        ind = XSOSY(35)
        delta = XSOSY(36) ' 小歯車の歯先円と面取り円との間の領域の最大幅δ
        rc0 = XSOSY(37)
        xcin = XSOSY(38) ' 小歯車の歯底円と面取り円の間で区切られる領域の最大幅γn
        x1m = XSOSY(39) ' 面取り円と基礎円の間で区切られる領域の最大幅φn
        dck = XSOSY(40)
        b0 = XSOSY(41)
        s0 = XSOSY(42)
        theta0 = XSOSY(43)
        Th1 = XSOSY(44)
        Th2 = XSOSY(45)
        Thsw = XSOSY(46)
        itype = XSOSY(52)

        Dim openFileDialog1 As New OpenFileDialog()
        ' The start folder follows the same radio buttons that CalculateToothSurface reads.
        ' RadioButton6 picks the outline data folder, while 7 and 8 both pick the other folder.
        If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            ist = GetExeAppPath() + "\User\歯面２外形データ"
        End If

        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            ist = GetExeAppPath() + "\User\歯面２織面データ"
        End If
        If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            ist = GetExeAppPath() + "\User\歯面２織面データ"
        End If

        'デフォルトで表示されるフォルダを指定する
        openFileDialog1.InitialDirectory = ist

        '[ファイルの種類]を設定する
        openFileDialog1.Filter = _
            "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        'ダイアログを表示する
        If openFileDialog1.ShowDialog(Me) = _
            Windows.Forms.DialogResult.OK Then

            Dim xst As String = openFileDialog1.FileName
            Dim fname As String = xst

            Dim sCode1 As System.Text.Encoding = _
               System.Text.Encoding.GetEncoding("Shift_JIS")
            Dim Ts As String, TS2 As String
            Ts = 表示設定.TextBox12.Text
            TS2 = 表示設定.TextBox11.Text

            ' The chosen file is read as Shift_JIS, and Finally closes it even when a row throws.
            Dim sr As New System.IO.StreamReader(fname, sCode1)
            Try

            Dim Zs As String, Zk As String, Zv As String, Zp2 As String, Zo As String, Zu As String, Zj As String, Za2 As String, Zp4 As String, Zp5 As String, Zp6 As String, Zchk As Double, Zpn1 As String, Zf2 As String, Zf3 As String, Thdm As String
            Dim Zk2 As String, Zky2 As String, Zty2 As String, str As String(), Zpn10 As String, Zpyk As String, Zpts As String, Zpnn1 As String, Zpnn2 As String, zpnn3 As String
            Dim Zp7 As String, Zp8 As String, Zp9 As String, Zpc As String, Zq As String, Zf1 As String, Zab As String, Zc3 As String, Zd1 As String, Za3 As String, Zh3 As String, Zg1 As String, Ze1 As String, Zj1 As String, Zi1 As String, Zm1 As String, Zl1 As String
            Dim Zf4 As String, Zh4 As String, Zi4 As String, Zj4 As String, Zj5 As String, Zk5 As String, Zr1 As String, Zf5 As String, Zx1 As String, Zz1 As String, Zz2 As String
            Dim unitz As Double, Zh1 As String, Zc1 As String, Za1 As String, Zhmm As Double, Zhmn As Double, Zhmr As Double

            '１行ずつの読み取りZ線画くように
            Do While sr.Peek() > -1
                'データ抽出
                'データの読み込み
                Zpn10 = sr.ReadLine()
                ' As in 全歯面2表示, each row needs at least 50 fields, but here no blank field is
                ' replaced. Column 2 is again the control column.
                str = Split(Zpn10, ",")

                Zpn1 = str(0) '小歯車歯面上の点の識別番号Ｎ
                Zs = str(1) '基礎円上の点に対するΤn２の符号　sn2
                Zk = str(2) '基礎円上の点に対するν2の符号　sv2
                Zv = str(3) '小歯車歯面上の点の列番号Iw
                Zp2 = str(4) '小歯車実歯面上の点のTh1座標　Th1
                Zo = str(5) '小歯車実歯面上の点のTｎ２座標　Tn２
                Zu = str(6) '小歯車実歯面上の点のν2座標　v2
                Zf2 = str(7) 'パラメータ1
                Zf3 = str(8) 'パラメータj
                Zp4 = str(9) 'パラメータm
                Zp5 = str(10) 'パラメータn
                Zpnn1 = str(11)
                Zpnn2 = str(12)
                zpnn3 = str(13)
                Zpyk = str(14)
                Zpts = str(15)
                Zk2 = str(16)
                Zky2 = str(17)
                Zty2 = str(18)
                Zj = str(19)
                Za2 = str(20)
                Zp6 = str(21)
                Zp7 = str(22)
                Zp8 = str(23)
                Zp9 = str(24)
                Zpc = str(25)
                Zq = str(26)
                Zf1 = str(27)
                Zab = str(28)
                Zc3 = str(29)
                Zd1 = str(30)
                Za3 = str(31)
                Zh3 = str(32)
                Zg1 = str(33)
                Ze1 = str(34)
                Zj1 = str(35)
                Zi1 = str(36)
                Zm1 = str(37)
                Zl1 = str(38)
                Zf4 = str(39)
                Zh4 = str(40)
                Zi4 = str(41)
                Zj4 = str(42)
                Zj5 = str(43)
                Zk5 = str(44)
                Zr1 = str(45)
                Zf5 = str(46)
                Zx1 = str(47)
                Zz1 = str(48)
                Zz2 = str(49)

                ' A value of 0 resets Zchk to mark a break between polylines, 9 stops reading, and
                ' any other value draws one segment.
                If Zk = 0 Then
                    Zchk = 0
                ElseIf Zk = 9 Then
                    Exit Do
                Else
                    Zchk = Zchk + 1   '描画公差のため線を引く順序が逆の二つの座標データの取得
                    unitz = 2.0
                    ' In-plane coordinates come from columns 8 and 10 and the axial value from
                    ' column 12. They pass through String variables before reaching the Double
                    ' drawing array.
                    Zh1 = Zf3 * Cos(Thdm) + Zp5 * Sin(Thdm)
                    Zc1 = -Zf3 * Sin(Thdm) + Zp5 * Cos(Thdm)
                    Za1 = Zpnn2
                    ' On the first row after a break, the previous point is set to the current
                    ' one. The first segment therefore has zero length, and no line joins two
                    ' separate polylines.
                    If Zchk = 1 Then
                        Zhmm = Zh1
                        Zhmn = Zc1
                        Zhmr = Za1
                    End If
                    ' Only slots 0 to 5 and 7 are filled, so unlike 全歯面2表示, slot 8 stays 0 and the
                    ' second-segment slots stay empty.
                    Dim ydmy(45) As Double
                    ydmy(0) = Zh1
                    ydmy(1) = Zc1
                    ydmy(2) = Za1
                    ydmy(3) = Zhmm  '前の値（描画順序が逆の時）
                    ydmy(4) = Zhmn    '前の値（描画順序が逆の時）
                    ydmy(5) = Zhmr    '前の値（描画順序が逆の時）
                    ydmy(7) = unitz  '座標を貫く長さ
                    AnalysisDrawingFormB.線画Ｂ(ydmy)
                    Zhmm = Zh1
                    Zhmn = Zc1
                    Zhmr = Za1
                End If
            Loop

            Finally
                ' Once reading ends, all four picture boxes of 図解析図 are refreshed so the new lines
                ' appear.
                sr.Close()
            End Try
            図解析図.Instance.PictureBox1.Refresh()
            図解析図.Instance.PictureBox2.Refresh()
            図解析図.Instance.PictureBox3.Refresh()
            図解析図.Instance.PictureBox4.Refresh()


        End If


    End Sub

End Class
