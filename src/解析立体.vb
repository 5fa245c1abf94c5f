' Draws gear-analysis geometry as line segments onto the images held by PictureBox3 and
' PictureBox4, inside a child window of MDIParent1. PictureBox3 gets a flat view of the
' THS-rotated coordinates, and PictureBox4 gets a projection through the angles PHIS and DS.
' Instance creates, titles and shows the single window on demand. Each drawing routine takes a
' coordinate array from its caller, pulls angles, origin and scale from 座標基準 and the design table
' of 設計諸元設計, and reads the zoom factor from DetailSettingsForm.TextBox12. 個別線画 draws one shortened
' segment, while 円錐 and 円筒 sweep a cone or cylinder as a mesh of short segments whose layout comes
' from the 設定表示設定 display setting. Every routine opens and disposes its own Graphics objects, so
' both images must exist beforehand, and the boxes show the new lines only when they next repaint.
Partial Public Class 解析立体
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Target of the flat view: 円錐 and 円筒 draw the THS-rotated second and third coordinates onto
    ''' its Image, which must already hold an image before any drawing routine runs.
    ''' </summary>
    Friend WithEvents PictureBox3 As PictureBox
    ''' <summary>
    ''' Target of the projected view through PHIS and DS; 個別線画 draws only here, and 円錐 and 円筒 draw
    ''' here as well as on PictureBox3.
    ''' </summary>
    Friend WithEvents PictureBox4 As PictureBox

    ' インスタンス作成
    Private Shared _instance As 解析立体
    Public Shared ReadOnly Property Instance() As 解析立体
        Get
            ' A disposed form cannot be shown again, so a closed window is rebuilt here on next
            ' access.
            If (_instance Is Nothing) OrElse (_instance.IsDisposed) Then

                _instance = My.Forms.解析立体 ' フォームの再表示処理をここ一か所にする

                ' Setting the MDI parent before Show makes the window open inside the main frame
                ' instead of as a separate top-level window.
                _instance.MdiParent = MDIParent1

                ' The & operator turns the Single 11 into text with no decimal part, so the title
                ' reads as the name followed by 11.
                Dim 解析立体のバージョン As Single = 11
                _instance.Text = "解析立体 " & 解析立体のバージョン

                ' Show runs only when the window is created; later accesses return the open window
                ' without activating or bringing it forward.
                _instance.Show()

            End If
            ' Every access returns this same window until it is disposed.
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Gives the folder of the entry executable, or an empty string when GetEntryAssembly returns
    ''' Nothing, as it does when the process was started from unmanaged code.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' Draws a single blue segment on PictureBox4. It starts at the point in XSEN(0..2) and runs
    ''' toward the point in XSEN(3..5), pulled back toward the start by the fraction NN from
    ''' XSEN(6). Each point is rotated by THS about the first axis and projected through PHIS and
    ''' DS. It is then shifted so that the projected design reference point lands on the screen
    ''' origin, and scaled by IIs times the zoom. The points in XSEN(10..12) and XSEN(13..15) go
    ''' through the same pipeline.
    ''' </summary>
    Sub 個別線画(ByVal XSEN() As Double)

        Dim 幅 As Single = XSEN(0)
        Dim 幅1 As Single = XSEN(1)
        Dim dia As Single = XSEN(2)
        Dim 終点02 As Single = XSEN(3)
        Dim 終点12 As Single = XSEN(4)
        Dim 終点22 As Single = XSEN(5)

        Dim 始点02 As Single = XSEN(10)
        Dim 始点12 As Single = XSEN(11)
        Dim 始点22 As Single = XSEN(12)

        Dim フェース02 As Single = XSEN(13)
        Dim フェース12 As Single = XSEN(14)
        Dim フェース22 As Single = XSEN(15)

        Dim NN As Single = XSEN(6)
        Dim NNx As Single = XSEN(7)

        ' Graphics.FromImage needs both boxes to hold an image; the drawing lands on the bitmap
        ' itself, and nothing here invalidates the box afterwards.
        Dim gra As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim gra2 As Graphics = Graphics.FromImage(PictureBox4.Image)

        '定数
        Dim PAI As Double = 3.14159265358979

        Dim dimenson() As Double = New Double(60) {}
        ' Each returned array replaces the freshly allocated one, so its length is whatever the
        ' settings form returns; the fixed indexes below rely on it being long enough.
        dimenson = ホーム.Instance.解析設定()
        Dim TenFactor As Double = dimenson(5)

        Dim mix() As Double = New Double(60) {}
        mix = 設定歯車設定.Instance.歯車設定()
        Dim NewTH As Double = mix(21)

        Dim SEKKEI() As Double = New Double(60) {}
        ' 座標基準 supplies the view geometry: the base scale IIs at index 1, the projection angles
        ' PHIS and DS at 18 and 19, the first rotation THS at 21 and the origin multiplier
        ' Styouten_3 at 25.
        SEKKEI = 座標基準()
        Dim Styouten_3 As Double = SEKKEI(25)
        Dim IIs As Double = SEKKEI(1)
        Dim PHIS As Double = SEKKEI(18) 'PINIONのRX回転角から実際に入力する
        Dim DS As Double = SEKKEI(19)
        Dim THS As Double = SEKKEI(21)

        Dim s0 As Double = SEKKEI(26)
        Dim s0x As Double = SEKKEI(27)
        Dim s0C As Double = SEKKEI(28)
        Dim s0Cx As Double = SEKKEI(29)

        Dim sekkei1() As Double = New Double(300) {}
        ' From this design table, the drawing here depends on alpha0, GAMMA0 and alphaA at indexes
        ' 17, 18 and 19, which form the reference point below.
        sekkei1 = 設計諸元設計.Instance.諸元設計()

        Dim SN1 As Double = sekkei1(11)
        Dim D0 As Double = sekkei1(1)
        Dim DC1 As Double = sekkei1(3)
        Dim DC2 As Double = sekkei1(4)
        Dim Wbeta As Double = sekkei1(12)
        Dim ALPHAs As Double = sekkei1(13)
        Dim ALPHASt As Double = sekkei1(14)
        Dim BETAA As Double = sekkei1(15)
        Dim BETAAt As Double = sekkei1(16)
        Dim alpha0 As Double = sekkei1(17)
        Dim GAMMA0 As Double = sekkei1(18)
        Dim alphaA As Double = sekkei1(19)
        Dim BETAAO As Double = sekkei1(20)

        Dim Habeta0 As Double = sekkei1(2)

        Dim ZS0 As Double = sekkei1(31)
        Dim ZS2 As Double = sekkei1(32)
        Dim gammaS0 As Double = sekkei1(33)
        Dim gammaS2 As Double = sekkei1(34)
        Dim Psbeta0 As Double = sekkei1(35)
        Dim betaS2 As Double = sekkei1(36)
        Dim psbeta As Double = sekkei1(37)
        Dim P0x As Double = sekkei1(38)

        Dim TaS0 As Double = sekkei1(41)
        Dim TS0 As Double = sekkei1(42)
        Dim TS2 As Double = sekkei1(43)
        Dim Ta02 As Double = sekkei1(44)
        Dim JJx As Double = sekkei1(45)
        Dim JJC As Double = sekkei1(46)

        Dim D02 As Double = sekkei1(39)
        Dim DC2z As Double = sekkei1(40)
        Dim beta0 As Double = sekkei1(52)
        Dim Aa As Double = sekkei1(53)
        Dim Bb As Double = sekkei1(54)
        Dim CC As Double = sekkei1(55)
        Dim E02 As Double = sekkei1(58)
        Dim EC1 As Double = sekkei1(59)
        Dim EC2 As Double = sekkei1(60)
        Dim EC21 As Double = sekkei1(61)
        Dim ED02 As Double = sekkei1(62)
        Dim ED21 As Double = sekkei1(63)
        Dim ED22 As Double = sekkei1(64)
        Dim DZ As Double = sekkei1(65)
        Dim E22 As Double = sekkei1(66)

        Dim GAMMA02 As Double = sekkei1(67)
        Dim YYx As Double = sekkei1(68)
        Dim ALPHAS2 As Double = sekkei1(69)
        Dim X1 As Double = sekkei1(73)

        Dim C22 As Double = sekkei1(71)
        Dim Cf2 As Double = sekkei1(72)

        Dim Sh As Double = sekkei1(56)
        Dim Sf As Double = sekkei1(57)

        Dim D022 As Double = sekkei1(77) ' gear 2 no D0
        Dim S02 As Double = sekkei1(78)  'gear 2 no s0
        Dim S02x As Double = sekkei1(79) 'gear 2 no s0ofset
        Dim beta2S0 As Double = sekkei1(80)
        Dim ALPHAS1 As Double = sekkei1(81)
        Dim S12 As Double = sekkei1(82)
        Dim S21 As Double = sekkei1(83)
        Dim GAMMA2S0 As Double = sekkei1(84)
        Dim ALPHAS21 As Double = sekkei1(85)
        Dim LBETA2 As Double = sekkei1(86)
        Dim DRR2 As Double = sekkei1(87)
        Dim D02S1 As Double = sekkei1(88)
        Dim ALPHAS22 As Double = sekkei1(89)
        Dim LBETA1 As Double = sekkei1(90)
        Dim DRR1 As Double = sekkei1(91) 'gear1 no drr
        Dim D02S2 As Double = sekkei1(92)

        ' Design reference point. Its rotated and projected image is subtracted from every drawn
        ' point, so the reference point itself always sits at the screen origin s0.
        Dim 自分のy1 As Double = alpha0
        Dim 自分のz1 As Double = GAMMA0
        Dim 自分のD1 As Double = alphaA

        Dim 自分のy11 As Double = 自分のy1
        ' Rotation about the first axis by THS: the second and third coordinates turn as (z·cos −
        ' D·sin, z·sin + D·cos) while the first stays unchanged. Every drawn point is rotated the
        ' same way.
        Dim 自分のz11 As Double = 自分のz1 * Math.Cos(THS) - 自分のD1 * Math.Sin(THS)
        Dim YL31 As Double = 自分のz1 * Math.Sin(THS) + 自分のD1 * Math.Cos(THS)

        ' Projection: PHIS turns the first two coordinates, then DS tilts the result so the third
        ' coordinate blends into screen height. With PHIS = 0 and DS = 0 this reduces to screen X
        ' = Z and screen Y = D.
        Dim YL2 As Double = 自分のy11 * Math.Sin(PHIS) + 自分のz11 * Math.Cos(PHIS)
        Dim DL2 As Double = (自分のy11 * Math.Cos(PHIS) - 自分のz11 * Math.Sin(PHIS)) * Math.Sin(DS) + YL31 * Math.Cos(DS)

        ' The screen origin is 80 times Styouten_3 on both axes, overriding the s0 values read
        ' from 座標基準; for example, Styouten_3 = 2 puts the reference point at pixel (160, 160).
        s0 = 80 * Styouten_3
        s0x = s0
        s0C = 80 * Styouten_3
        s0Cx = s0C

        Dim XU0 As Double = 幅
        Dim ZU0 As Double = 幅1 * Math.Cos(THS) - dia * Math.Sin(THS)
        Dim DU0 As Double = 幅1 * Math.Sin(THS) + dia * Math.Cos(THS)

        Dim XU1 As Double = 終点02
        Dim ZU1 As Double = 終点12 * Math.Cos(THS) - 終点22 * Math.Sin(THS)
        Dim DU1 As Double = 終点12 * Math.Sin(THS) + 終点22 * Math.Cos(THS)

        Dim XU2 As Double = 始点02
        Dim ZU2 As Double = 始点12 * Math.Cos(THS) - 始点22 * Math.Sin(THS)
        Dim DU2 As Double = 始点12 * Math.Sin(THS) + 始点22 * Math.Cos(THS)

        Dim XU3 As Double = フェース02
        Dim ZU3 As Double = フェース12 * Math.Cos(THS) - フェース22 * Math.Sin(THS)
        Dim DU3 As Double = フェース12 * Math.Sin(THS) + フェース22 * Math.Cos(THS)

        '四点目
        Dim XP0 As Double = XU0 * Math.Sin(PHIS) + ZU0 * Math.Cos(PHIS)
        Dim YP0 As Double = (XU0 * Math.Cos(PHIS) - ZU0 * Math.Sin(PHIS)) * Math.Sin(DS) + DU0 * Math.Cos(DS)

        Dim XP1 As Double = XU1 * Math.Sin(PHIS) + ZU1 * Math.Cos(PHIS)
        Dim YP1 As Double = (XU1 * Math.Cos(PHIS) - ZU1 * Math.Sin(PHIS)) * Math.Sin(DS) + DU1 * Math.Cos(DS)

        Dim XP2 As Double = XU2 * Math.Sin(PHIS) + ZU2 * Math.Cos(PHIS)
        Dim YP2 As Double = (XU2 * Math.Cos(PHIS) - ZU2 * Math.Sin(PHIS)) * Math.Sin(DS) + DU2 * Math.Cos(DS)

        Dim XP3 As Double = XU3 * Math.Sin(PHIS) + ZU3 * Math.Cos(PHIS)
        Dim YP3 As Double = (XU3 * Math.Cos(PHIS) - ZU3 * Math.Sin(PHIS)) * Math.Sin(DS) + DU3 * Math.Cos(DS)

        ' Zoom factor typed into DetailSettingsForm; CDbl throws if the text is not a number, and
        ' its product with IIs sets how many pixels one model unit spans.
        Dim 拡大率 As Double = CDbl(DetailSettingsForm.Instance.TextBox12.Text)
        IIs = 拡大率 * IIs

        ' X grows with the projected X, while Y is subtracted because pixel rows grow downward.
        ' For example, with origin 80, IIs 10 and zoom 1, a point projected to (2, 3) relative to
        ' the reference lands at (100, 50). CInt rounds to the nearest pixel and throws outside
        ' the Integer range.
        Dim X3 As Integer = CInt(s0x + IIs * (XP0 - YL2))
        Dim Y3 As Integer = CInt(s0C - IIs * (YP0 - DL2))

        ' The end is pulled back toward the start by the fraction NN. NN = 0 keeps the full
        ' segment, 0.5 stops at the midpoint and 1 collapses it onto the start. For example, a
        ' start at 100 and an end at 140 with NN = 0.25 give 130.
        Dim X33 As Integer = CInt(s0x + IIs * (XP1 - YL2) - IIs * (XP1 - XP0) * NN)
        Dim Y33 As Integer = CInt(s0C - IIs * (YP1 - DL2) + IIs * (YP1 - YP0) * NN)

        Dim X4 As Integer = CInt(s0x + IIs * (XP2 - YL2))
        Dim Y4 As Integer = CInt(s0C - IIs * (YP2 - DL2))

        Dim X44 As Integer = CInt(s0x + IIs * (XP3 - YL2) - IIs * (XP3 - XP0) * NN)
        Dim Y44 As Integer = CInt(s0C - IIs * (YP3 - DL2) + IIs * (YP3 - YP0) * NN)

        '描画
        gra2.DrawLine(Pens.Blue, X3, Y3, X33, Y33)
        IIs = IIs / 拡大率

        gra.Dispose()
        gra2.Dispose()

    End Sub
    ''' <summary>
    ''' Sweeps a cone surface as a mesh of short black segments and draws each one twice: into the
    ''' flat view on PictureBox3, and, with its angle offset by PHIS, into the projected view on
    ''' PictureBox4. The radius at axial position フェース is (フェース − YY1tmpt)·tan(XENSUI(0)), so it is
    ''' zero where フェース equals YY1tmpt, which is built from XENSUI(2), XENSUI(3) and the tilt angle.
    ''' XENSUI(1) shifts the cone along the first axis, XENSUI(6) tilts it, and XENSUI(4) to
    ''' XENSUI(5) bound its range.
    ''' </summary>
    Sub 円錐(ByVal XENSUI() As Double)


        Dim 幅1 As Single = XENSUI(0)
        Dim 幅 As Single = XENSUI(1)
        Dim dia As Single = XENSUI(2)
        Dim 終点02 As Single = XENSUI(3)
        Dim 終点12 As Single = XENSUI(4)
        Dim 終点22 As Single = XENSUI(5)
        Dim 始点02 As Single = XENSUI(6)
        Dim Yari As Single
        Dim フェース As Single
        Dim フェース1 As Single
        Dim フェース02 As Single = XENSUI(9)
        Dim hx As Single = 0.0

        Dim フェース0 As Single
        Dim フェース01 As Single
        Dim gra As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim gra2 As Graphics = Graphics.FromImage(PictureBox4.Image)
        Dim font As New Font("ＭＳ Ｐゴシック", 8)
        '定数
        Dim PAI As Double = 3.14159265358979

        Dim dimenson() As Double = New Double(60) {}
        dimenson = ホーム.Instance.解析設定()
        Dim TenFactor As Double = dimenson(5)

        Dim mix() As Double = New Double(60) {}
        mix = 設定歯車設定.Instance.歯車設定()
        Dim NewUP As Double = mix(11)
        Dim NewTH As Double = mix(21)

        Dim HYOKA() As Double = New Double(60) {}
        HYOKA = 設定表示設定.Instance.表示設定()
        ' DO1, entry 1 of the display settings, picks the mesh layout below; only the values 1 and
        ' 2 set the loop ranges and steps.
        Dim DO1 As Double = HYOKA(1)

        Dim sekkei() As Double = New Double(60) {}
        sekkei = 座標基準()
        Dim Styouten_3 As Double = sekkei(25)
        Dim IIs As Double = sekkei(1)

        Dim PHIS As Double = sekkei(18)
        Dim DS As Double = sekkei(19)
        Dim THS As Double = sekkei(21)

        Dim s0 As Double = sekkei(26)
        Dim s0x As Double = sekkei(27)
        Dim s0C As Double = sekkei(28)
        Dim s0Cx As Double = sekkei(29)

        Dim sekkei1() As Double = New Double(300) {}
        sekkei1 = 設計諸元設計.Instance.諸元設計()

        Dim SN1 As Double = sekkei1(11)
        Dim D0 As Double = sekkei1(1)
        Dim DC1 As Double = sekkei1(3)
        Dim DC2 As Double = sekkei1(4)
        Dim Wbeta As Double = sekkei1(12)
        Dim ALPHAs As Double = sekkei1(13)
        Dim ALPHASt As Double = sekkei1(14)
        Dim BETAA As Double = sekkei1(15)
        Dim BETAAt As Double = sekkei1(16)
        Dim alpha0 As Double = sekkei1(17)
        Dim GAMMA0 As Double = sekkei1(18)
        Dim alphaA As Double = sekkei1(19)
        Dim BETAAO As Double = sekkei1(20)
        Dim Habeta0 As Double = sekkei1(2)

        Dim ZS0 As Double = sekkei1(31)
        Dim ZS2 As Double = sekkei1(32)
        Dim gammaS0 As Double = sekkei1(33)
        Dim gammaS2 As Double = sekkei1(34)
        Dim Psbeta0 As Double = sekkei1(35)
        Dim betaS2 As Double = sekkei1(36)
        Dim psbeta As Double = sekkei1(37)
        Dim P0x As Double = sekkei1(38)

        Dim TaS0 As Double = sekkei1(41)
        Dim TS0 As Double = sekkei1(42)
        Dim TS2 As Double = sekkei1(43)
        Dim Ta02 As Double = sekkei1(44)
        Dim JJx As Double = sekkei1(45)
        Dim JJC As Double = sekkei1(46)

        Dim D02 As Double = sekkei1(39)
        Dim DC2z As Double = sekkei1(40)
        Dim beta0 As Double = sekkei1(52)
        Dim Aa As Double = sekkei1(53)
        Dim Bb As Double = sekkei1(54)
        Dim CC As Double = sekkei1(55)
        Dim E02 As Double = sekkei1(58)
        Dim EC1 As Double = sekkei1(59)
        Dim EC2 As Double = sekkei1(60)
        Dim EC21 As Double = sekkei1(61)
        Dim ED02 As Double = sekkei1(62)
        Dim ED21 As Double = sekkei1(63)
        Dim ED22 As Double = sekkei1(64)
        Dim DZ As Double = sekkei1(65)
        Dim E22 As Double = sekkei1(66)

        Dim GAMMA02 As Double = sekkei1(67)
        Dim YYx As Double = sekkei1(68)
        Dim ALPHAS2 As Double = sekkei1(69)
        Dim X1 As Double = sekkei1(73)

        Dim C22 As Double = sekkei1(71)
        Dim Cf2 As Double = sekkei1(72)

        Dim Sh As Double = sekkei1(56)
        Dim Sf As Double = sekkei1(57)

        Dim D022 As Double = sekkei1(77) ' gear 2 no D0
        Dim S02 As Double = sekkei1(78)  'gear 2 no s0
        Dim S02x As Double = sekkei1(79) 'gear 2 no s0ofset
        Dim beta2S0 As Double = sekkei1(80)
        Dim ALPHAS1 As Double = sekkei1(81)
        Dim S12 As Double = sekkei1(82)
        Dim S21 As Double = sekkei1(83)
        Dim GAMMA2S0 As Double = sekkei1(84)
        Dim ALPHAS21 As Double = sekkei1(85)
        Dim LBETA2 As Double = sekkei1(86)
        Dim DRR2 As Double = sekkei1(87)
        Dim D02S1 As Double = sekkei1(88)
        Dim ALPHAS22 As Double = sekkei1(89)
        Dim LBETA1 As Double = sekkei1(90)
        Dim DRR1 As Double = sekkei1(91) 'gear1 no drr
        Dim D02S2 As Double = sekkei1(92)

        ' The tilt angle is forced by the cone's offset: 0 when 幅 is zero, and D0 when 幅 equals
        ' SN1. If SN1 is itself zero, both tests match and D0 wins because the second test runs
        ' last.
        If 幅 = 0 Then
            始点02 = 0.0

        End If

        If 幅 = SN1 Then 始点02 = D0

        Dim U As Double
        Dim 拡大率 As Double
        Dim TH As Double

        Dim XU10 As Single
        Dim XU11 As Single
        Dim XU13 As Single
        Dim XU12 As Single
        Dim XA0 As Single
        Dim XA1 As Single
        Dim YY02 As Double
        Dim YY021 As Double
        Dim XA11 As Single
        Dim Ys As Double
        Dim YY01 As Double
        Dim YY011 As Double
        Dim XA01 As Single
        Dim 自分のy1 As Double
        Dim 自分のy11 As Double
        Dim ZU10 As Single
        Dim ZU11 As Single
        Dim ZU13 As Single
        Dim ZU12 As Single
        Dim YA0 As Single
        Dim YA1 As Single
        Dim XX02 As Double
        Dim XX021 As Double
        Dim YA11 As Single
        Dim XX1tmpt As Double
        Dim XX01 As Double
        Dim XX011 As Double
        Dim YA01 As Single
        Dim XL0 As Single
        Dim XL1 As Single
        Dim YL2 As Double
        Dim 自分のz1 As Double
        Dim 自分のz11 As Double
        Dim DU10 As Single
        Dim DU11 As Single
        Dim DU13 As Single
        Dim DU12 As Single
        Dim ZA0 As Single
        Dim ZA1 As Single
        Dim ZZ02 As Double
        Dim ZZ021 As Double
        Dim ZA11 As Single
        Dim YY1tmpt As Double
        Dim ZZ01 As Double
        Dim ZZ011 As Double
        Dim ZA01 As Single
        Dim YL0 As Single
        Dim YL1 As Single
        Dim DL2 As Double
        Dim 自分のD1 As Double
        Dim YL31 As Double

        Dim X3 As Integer
        Dim X33 As Integer
        Dim Y3 As Integer
        Dim Y33 As Integer
        Dim X4 As Integer
        Dim X44 As Integer
        Dim Y4 As Integer
        Dim Y44 As Integer

        '要素数設定
        Dim 大ぶん割 As Single
        Dim 小分割 As Single

        '大分割用
        Dim 始大 As Single
        Dim 終端大 As Single

        Dim TH0 As Single
        Dim 終了0 As Single
        Dim Yari0 As Single
        Dim TH1 As Single

        ' Mode 1 draws straight lines along the axis at evenly spaced angles, and mode 2 draws
        ' circles at the two ends of the axial range. In both modes the inner loop is cut into 50
        ' pieces.
        Select Case DO1
            Case 1

                大ぶん割 = 4 '今の設定では0.0から2PI

                小分割 = 50
                始大 = 0
                終端大 = 6.28316
                ' Yari is 6.28316 / 4, a quarter turn. With the 1.001 allowance on the outer
                ' limit, U takes five values from 0 to the full turn, so the first and last lines
                ' nearly coincide.
                Yari = (終端大 - 始大) / 大ぶん割

                TH0 = 終点12
                終了0 = 終点22
                Yari0 = (終了0 - TH0) / 小分割

            Case 2
                大ぶん割 = 1

                小分割 = 50
                始大 = 終点12
                終端大 = 終点22
                ' With one division the step is the whole axial span. For example, 終点12 = 10 and
                ' 終点22 = 30 give Yari = 20, so U is 10 and then 30, since 30 stays under the limit
                ' 30.03.
                Yari = (終端大 - 始大) / 大ぶん割

                TH0 = 0.0
                終了0 = 6.28316
                Yari0 = (終了0 - TH0) / 小分割
        End Select

        ' The 1.001 factor keeps the last outer value despite rounding in the Single step. The
        ' inner limit is one step minus 0.1% short of the end, so TH stops at its 50th start, and
        ' the last piece from TH to TH1 ends at the range end instead of a 51st piece running past
        ' it.
        For U = 始大 To 終端大 * 1.001 Step Yari '大分割
            For TH = TH0 To 終了0 - Yari0 * 0.999 Step Yari0 '小分割
                TH1 = TH + Yari0
                ' Mode 1 holds the angle フェース0 at U and steps the axial position フェース from TH to
                ' TH1; mode 2 does the reverse. Each segment is therefore either a piece of a
                ' straight line or a chord of a circle.
                Select Case DO1
                    Case 1
                        フェース0 = U
                        フェース01 = U
                        フェース = TH
                        フェース1 = TH1
                    Case 2
                        フェース = U
                        フェース1 = U
                        フェース0 = TH
                        フェース01 = TH1
                End Select

                Ys = 幅 - 幅
                XX1tmpt = dia * Math.Cos(始点02) - 終点02 * Math.Sin(始点02)
                YY1tmpt = dia * Math.Sin(始点02) + 終点02 * Math.Cos(始点02)

                ' Point on the cone: the radius is split by the angle into the first coordinate
                ' (cosine) and the second (sine), with the axial position as the third. For
                ' example, 幅1 = 0.5 rad, YY1tmpt = 0 and フェース = 10 give a radius of about 5.46,
                ' all on the first coordinate at angle 0. A half-angle near ±π/2 makes the tangent
                ' huge and the CInt calls overflow.
                YY01 = (フェース - YY1tmpt) * Math.Tan(幅1) * Math.Cos(フェース0)
                XX01 = (フェース - YY1tmpt) * Math.Tan(幅1) * Math.Sin(フェース0)
                ZZ01 = フェース
                YY02 = (フェース1 - YY1tmpt) * Math.Tan(幅1) * Math.Cos(フェース01)
                XX02 = (フェース1 - YY1tmpt) * Math.Tan(幅1) * Math.Sin(フェース01)
                ZZ02 = フェース1

                ' Shifts the point along the first axis by 幅 and tilts its other two coordinates
                ' about that axis by 始点02, the same angle that entered YY1tmpt.
                XA0 = 幅 + YY01
                YA0 = XX01 * Math.Cos(始点02) + ZZ01 * Math.Sin(始点02)
                ZA0 = -XX01 * Math.Sin(始点02) + ZZ01 * Math.Cos(始点02)
                XA1 = 幅 + YY02
                YA1 = XX02 * Math.Cos(始点02) + ZZ02 * Math.Sin(始点02)
                ZA1 = -XX02 * Math.Sin(始点02) + ZZ02 * Math.Cos(始点02)

                ' THS rotation, as for the reference point, gives the flat-view coordinates ZU and
                ' DU; the first coordinate XU takes no part in the flat view.
                XU10 = XA0
                ZU10 = YA0 * Math.Cos(THS) - ZA0 * Math.Sin(THS)
                DU10 = YA0 * Math.Sin(THS) + ZA0 * Math.Cos(THS)
                XU11 = XA1
                ZU11 = YA1 * Math.Cos(THS) - ZA1 * Math.Sin(THS)
                DU11 = YA1 * Math.Sin(THS) + ZA1 * Math.Cos(THS)

                Ys = 幅 - 幅
                XX1tmpt = dia * Math.Cos(始点02) - 終点02 * Math.Sin(始点02)
                YY1tmpt = dia * Math.Sin(始点02) + 終点02 * Math.Cos(始点02)

                ' For the projected view the same point is rebuilt with its angle reduced by PHIS
                ' before it is tilted, rotated and projected; with PHIS = 0 both views start from
                ' identical points.
                YY011 = (フェース - YY1tmpt) * Math.Tan(幅1) * Math.Cos(フェース0 - PHIS)
                XX011 = (フェース - YY1tmpt) * Math.Tan(幅1) * Math.Sin(フェース0 - PHIS)
                ZZ011 = フェース
                YY021 = (フェース1 - YY1tmpt) * Math.Tan(幅1) * Math.Cos(フェース01 - PHIS)
                XX021 = (フェース1 - YY1tmpt) * Math.Tan(幅1) * Math.Sin(フェース01 - PHIS)
                ZZ021 = フェース1

                XA01 = 幅 + YY011
                YA01 = XX011 * Math.Cos(始点02) + ZZ011 * Math.Sin(始点02)
                ZA01 = -XX011 * Math.Sin(始点02) + ZZ011 * Math.Cos(始点02)
                XA11 = 幅 + YY021
                YA11 = XX021 * Math.Cos(始点02) + ZZ021 * Math.Sin(始点02)
                ZA11 = -XX021 * Math.Sin(始点02) + ZZ021 * Math.Cos(始点02)

                XU12 = XA01
                ZU12 = YA01 * Math.Cos(THS) - ZA01 * Math.Sin(THS)
                DU12 = YA01 * Math.Sin(THS) + ZA01 * Math.Cos(THS)
                XU13 = XA11
                ZU13 = YA11 * Math.Cos(THS) - ZA11 * Math.Sin(THS)
                DU13 = YA11 * Math.Sin(THS) + ZA11 * Math.Cos(THS)

                ' Projection through PHIS and DS, the same as in 個別線画, giving the projected-view
                ' coordinates before offset and scaling.
                XL0 = XU12 * Math.Sin(PHIS) + ZU12 * Math.Cos(PHIS)
                YL0 = (XU12 * Math.Cos(PHIS) - ZU12 * Math.Sin(PHIS)) * Math.Sin(DS) + DU12 * Math.Cos(DS)
                XL1 = XU13 * Math.Sin(PHIS) + ZU13 * Math.Cos(PHIS)
                YL1 = (XU13 * Math.Cos(PHIS) - ZU13 * Math.Sin(PHIS)) * Math.Sin(DS) + DU13 * Math.Cos(DS)

                自分のy1 = alpha0
                自分のz1 = GAMMA0
                自分のD1 = alphaA
                自分のy11 = 自分のy1
                自分のz11 = 自分のz1 * Math.Cos(THS) - 自分のD1 * Math.Sin(THS)
                YL31 = 自分のz1 * Math.Sin(THS) + 自分のD1 * Math.Cos(THS)
                YL2 = 自分のy11 * Math.Sin(PHIS) + 自分のz11 * Math.Cos(PHIS)
                DL2 = (自分のy11 * Math.Cos(PHIS) - 自分のz11 * Math.Sin(PHIS)) * Math.Sin(DS) + YL31 * Math.Cos(DS)

                s0 = 80 * Styouten_3
                s0x = s0
                s0C = 80 * Styouten_3
                s0Cx = s0C
                拡大率 = CDbl(DetailSettingsForm.Instance.TextBox12.Text)
                IIs = 拡大率 * IIs

                ' Flat view: the rotated second and third coordinates, taken relative to the
                ' rotated reference point, map straight to pixels with Y flipped.
                X3 = CInt(s0x + IIs * (ZU10 - 自分のz11))
                Y3 = CInt(s0Cx - IIs * (DU10 - YL31))

                ' hx is fixed at 0, so the pull-back term vanishes and each segment runs its full
                ' length.
                X33 = CInt(s0x + IIs * (ZU11 - 自分のz11) - IIs * (ZU11 - ZU10) * hx)
                Y33 = CInt(s0Cx - IIs * (DU11 - YL31) + IIs * (DU11 - DU10) * hx)

                '描画
                gra.DrawLine(Pens.Black, X3, Y3, X33, Y33)

                ' Projected view of the same segment, offset by the projected reference point YL2,
                ' DL2.
                X4 = CInt(s0x + IIs * (XL0 - YL2))
                Y4 = CInt(s0C - IIs * (YL0 - DL2))

                X44 = CInt(s0x + IIs * (XL1 - YL2) - IIs * (XL1 - XL0) * hx)
                Y44 = CInt(s0C - IIs * (YL1 - DL2) + IIs * (YL1 - YL0) * hx)

                '描画
                gra2.DrawLine(Pens.Black, X4, Y4, X44, Y44)
                ' Restores the unscaled IIs for the next segment; without this the zoom would
                ' multiply in once per segment. The division also needs a nonzero zoom.
                IIs = IIs / 拡大率
            Next TH
        Next U
        ' The Graphics handles are released only after the whole mesh is drawn; the boxes are not
        ' invalidated here, so the lines appear on their next repaint.
        gra.Dispose()
        gra2.Dispose()

        font.Dispose()

    End Sub

    ''' <summary>
    ''' Sweeps a cylinder the same way 円錐 sweeps a cone, drawing each segment into the flat view
    ''' and, with the angle offset by PHIS, into the projected view. The radius is the constant
    ''' XENTOU(3) instead of a slope times an axial distance. XENTOU(1) shifts the cylinder along
    ''' the first axis, XENTOU(2) is its tilt angle, and XENTOU(4) to XENTOU(5) bound its axial
    ''' range.
    ''' </summary>
    Sub 円筒(ByVal XENTOU() As Double)

        Dim 幅1 As Single = XENTOU(1)
        Dim dia As Single = XENTOU(2)
        Dim 終点0 As Single = XENTOU(3)
        Dim 終点1 As Single = XENTOU(4)
        Dim 終点2 As Single = XENTOU(5)
        Dim Yari As Single
        Dim フェース As Single
        Dim フェース1 As Single
        Dim フェース02 As Single = XENTOU(9)
        Dim hx As Single = 0

        Dim フェース0 As Single
        Dim フェース01 As Single
        Dim gra As Graphics = Graphics.FromImage(PictureBox3.Image)
        Dim gra2 As Graphics = Graphics.FromImage(PictureBox4.Image)
        Dim font As New Font("ＭＳ Ｐゴシック", 8)
        '定数
        Dim PAI As Double = 3.14159265358979

        Dim dimenson() As Double = New Double(60) {}
        dimenson = ホーム.Instance.解析設定()
        Dim TenFactor As Double = dimenson(5)

        Dim mix() As Double = New Double(60) {}
        mix = 設定歯車設定.Instance.歯車設定()
        Dim NewUP As Double = mix(11)
        Dim NewTH As Double = mix(21)

        Dim HYOKA() As Double = New Double(60) {}
        HYOKA = 設定表示設定.Instance.表示設定()
        Dim DO1 As Double = HYOKA(1)

        Dim sekkei() As Double = New Double(60) {}
        sekkei = 座標基準()
        Dim Styouten_3 As Double = sekkei(25)
        Dim IIs As Double = sekkei(1)

        Dim PHIS As Double = sekkei(18)
        Dim DS As Double = sekkei(19)
        Dim THS As Double = sekkei(21)

        Dim s0 As Double = sekkei(26)
        Dim s0x As Double = sekkei(27)
        Dim s0C As Double = sekkei(28)
        Dim s0Cx As Double = sekkei(29)

        Dim sekkei1() As Double = New Double(300) {}
        sekkei1 = 設計諸元設計.Instance.諸元設計()

        Dim SN1 As Double = sekkei1(11)
        Dim D0 As Double = sekkei1(1)
        Dim DC1 As Double = sekkei1(3)
        Dim DC2 As Double = sekkei1(4)
        Dim Wbeta As Double = sekkei1(12)
        Dim ALPHAs As Double = sekkei1(13)
        Dim ALPHASt As Double = sekkei1(14)
        Dim BETAA As Double = sekkei1(15)
        Dim BETAAt As Double = sekkei1(16)
        Dim alpha0 As Double = sekkei1(17)
        Dim GAMMA0 As Double = sekkei1(18)
        Dim alphaA As Double = sekkei1(19)
        Dim BETAAO As Double = sekkei1(20)
        Dim Habeta0 As Double = sekkei1(2)

        Dim ZS0 As Double = sekkei1(31)
        Dim ZS2 As Double = sekkei1(32)
        Dim gammaS0 As Double = sekkei1(33)
        Dim gammaS2 As Double = sekkei1(34)
        Dim Psbeta0 As Double = sekkei1(35)
        Dim betaS2 As Double = sekkei1(36)
        Dim psbeta As Double = sekkei1(37)
        Dim P0x As Double = sekkei1(38)

        Dim TaS0 As Double = sekkei1(41)
        Dim TS0 As Double = sekkei1(42)
        Dim TS2 As Double = sekkei1(43)
        Dim Ta02 As Double = sekkei1(44)
        Dim JJx As Double = sekkei1(45)
        Dim JJC As Double = sekkei1(46)

        Dim D02 As Double = sekkei1(39)
        Dim DC2z As Double = sekkei1(40)
        Dim beta0 As Double = sekkei1(52)
        Dim Aa As Double = sekkei1(53)
        Dim Bb As Double = sekkei1(54)
        Dim CC As Double = sekkei1(55)
        Dim E02 As Double = sekkei1(58)
        Dim EC1 As Double = sekkei1(59)
        Dim EC2 As Double = sekkei1(60)
        Dim EC21 As Double = sekkei1(61)
        Dim ED02 As Double = sekkei1(62)
        Dim ED21 As Double = sekkei1(63)
        Dim ED22 As Double = sekkei1(64)
        Dim DZ As Double = sekkei1(65)
        Dim E22 As Double = sekkei1(66)

        Dim GAMMA02 As Double = sekkei1(67)
        Dim YYx As Double = sekkei1(68)
        Dim ALPHAS2 As Double = sekkei1(69)
        Dim X1 As Double = sekkei1(73)

        Dim C22 As Double = sekkei1(71)
        Dim Cf2 As Double = sekkei1(72)

        Dim Sh As Double = sekkei1(56)
        Dim Sf As Double = sekkei1(57)

        Dim D022 As Double = sekkei1(77) ' gear 2 no D0
        Dim S02 As Double = sekkei1(78)  'gear 2 no s0
        Dim S02x As Double = sekkei1(79) 'gear 2 no s0ofset
        Dim beta2S0 As Double = sekkei1(80)
        Dim ALPHAS1 As Double = sekkei1(81)
        Dim S12 As Double = sekkei1(82)
        Dim S21 As Double = sekkei1(83)
        Dim GAMMA2S0 As Double = sekkei1(84)
        Dim ALPHAS21 As Double = sekkei1(85)
        Dim LBETA2 As Double = sekkei1(86)
        Dim DRR2 As Double = sekkei1(87)
        Dim D02S1 As Double = sekkei1(88)
        Dim ALPHAS22 As Double = sekkei1(89)
        Dim LBETA1 As Double = sekkei1(90)
        Dim DRR1 As Double = sekkei1(91) 'gear1 no drr
        Dim D02S2 As Double = sekkei1(92)

        ' The tilt is forced as in 円錐: 0 for a zero offset, and D0 when the offset equals SN1,
        ' with D0 winning if SN1 is also zero.
        If 幅1 = 0 Then
            dia = 0.0

        End If

        If 幅1 = SN1 Then dia = D0

        Dim U As Double
        Dim 拡大率 As Double
        Dim TH As Double

        Dim XU10 As Single
        Dim XU11 As Single
        Dim XU13 As Single
        Dim XU12 As Single
        Dim XA0 As Single
        Dim XA1 As Single
        Dim YY02 As Double
        Dim YY021 As Double
        Dim XA11 As Single
        Dim YY01 As Double
        Dim YY011 As Double
        Dim XA01 As Single
        Dim 自分のy1 As Double
        Dim 自分のy11 As Double
        Dim ZU10 As Single
        Dim ZU11 As Single
        Dim ZU13 As Single
        Dim ZU12 As Single
        Dim YA0 As Single
        Dim YA1 As Single
        Dim XX02 As Double
        Dim XX021 As Double
        Dim YA11 As Single
        Dim XX01 As Double
        Dim XX011 As Double
        Dim YA01 As Single
        Dim XL0 As Single
        Dim XL1 As Single
        Dim YL2 As Double
        Dim 自分のz1 As Double
        Dim 自分のz11 As Double
        Dim DU10 As Single
        Dim DU11 As Single
        Dim DU13 As Single
        Dim DU12 As Single
        Dim ZA0 As Single
        Dim ZA1 As Single
        Dim ZZ02 As Double
        Dim ZZ021 As Double
        Dim ZA11 As Single
        Dim ZZ01 As Double
        Dim ZZ011 As Double
        Dim ZA01 As Single
        Dim YL0 As Single
        Dim YL1 As Single
        Dim DL2 As Double
        Dim 自分のD1 As Double
        Dim YL31 As Double

        Dim X3 As Integer
        Dim X33 As Integer
        Dim Y3 As Integer
        Dim Y33 As Integer
        Dim X4 As Integer
        Dim X44 As Integer
        Dim Y4 As Integer
        Dim Y44 As Integer

        '要素数設定
        Dim 大ぶん割 As Single
        Dim 小分割 As Single

        '大分割用
        Dim 始大 As Single
        Dim 終端大 As Single

        Dim TH0 As Single
        Dim 終了0 As Single
        Dim Yari0 As Single
        Dim TH1 As Single

        ' These are the same two layouts as in 円錐. Mode 1 gives axial lines at quarter-turn
        ' angles, including the closing one at the full turn, and mode 2 gives circles at 終点1 and
        ' 終点2.
        Select Case DO1
            Case 1

                大ぶん割 = 4 '今の設定では0.0から2PI

                小分割 = 50
                始大 = 0
                終端大 = 6.28316
                Yari = (終端大 - 始大) / 大ぶん割

                TH0 = 終点1
                終了0 = 終点2
                Yari0 = (終了0 - TH0) / 小分割

            Case 2
                大ぶん割 = 1

                小分割 = 50
                始大 = 終点1
                終端大 = 終点2
                Yari = (終端大 - 始大) / 大ぶん割

                TH0 = 0.0
                終了0 = 6.28316
                Yari0 = (終了0 - TH0) / 小分割
        End Select

        ' These loop limits behave as in 円錐: the 1.001 allowance keeps the last outer value, and
        ' the inner limit stops at exactly 50 pieces per outer pass.
        For U = 始大 To 終端大 * 1.001 Step Yari '大分割
            For TH = TH0 To 終了0 - Yari0 * 0.999 Step Yari0 '小分割
                TH1 = TH + Yari0


                Select Case DO1
                    Case 1
                        フェース0 = U
                        フェース01 = U
                        フェース = TH
                        フェース1 = TH1
                    Case 2
                        フェース = U
                        フェース1 = U
                        フェース0 = TH
                        フェース01 = TH1
                End Select

                ' Cylinder point: the fixed radius 終点0 is split by the angle. For example, 終点0 =
                ' 20 at angle π/2 gives about 0 on the first coordinate and 20 on the second, with
                ' the axial position as the third.
                YY01 = 終点0 * Math.Cos(フェース0)
                XX01 = 終点0 * Math.Sin(フェース0)
                ZZ01 = フェース
                YY02 = 終点0 * Math.Cos(フェース01)
                XX02 = 終点0 * Math.Sin(フェース01)
                ZZ02 = フェース1

                ' Shifts the point by 幅1 along the first axis and tilts the other two coordinates
                ' about it by dia.
                XA0 = 幅1 + YY01
                YA0 = XX01 * Math.Cos(dia) + ZZ01 * Math.Sin(dia)
                ZA0 = -XX01 * Math.Sin(dia) + ZZ01 * Math.Cos(dia)
                XA1 = 幅1 + YY02
                YA1 = XX02 * Math.Cos(dia) + ZZ02 * Math.Sin(dia)
                ZA1 = -XX02 * Math.Sin(dia) + ZZ02 * Math.Cos(dia)

                XU10 = XA0
                ZU10 = YA0 * Math.Cos(THS) - ZA0 * Math.Sin(THS)
                DU10 = YA0 * Math.Sin(THS) + ZA0 * Math.Cos(THS)
                XU11 = XA1
                ZU11 = YA1 * Math.Cos(THS) - ZA1 * Math.Sin(THS)
                DU11 = YA1 * Math.Sin(THS) + ZA1 * Math.Cos(THS)

                ' For the projected view the point is rebuilt with its angle reduced by PHIS, as
                ' in 円錐.
                YY011 = 終点0 * Math.Cos(フェース0 - PHIS)
                XX011 = 終点0 * Math.Sin(フェース0 - PHIS)
                ZZ011 = フェース
                YY021 = 終点0 * Math.Cos(フェース01 - PHIS)
                XX021 = 終点0 * Math.Sin(フェース01 - PHIS)
                ZZ021 = フェース1

                XA01 = 幅1 + YY011
                YA01 = XX011 * Math.Cos(dia) + ZZ011 * Math.Sin(dia)
                ZA01 = -XX011 * Math.Sin(dia) + ZZ011 * Math.Cos(dia)
                XA11 = 幅1 + YY021
                YA11 = XX021 * Math.Cos(dia) + ZZ021 * Math.Sin(dia)
                ZA11 = -XX021 * Math.Sin(dia) + ZZ021 * Math.Cos(dia)

                XU12 = XA01
                ZU12 = YA01 * Math.Cos(THS) - ZA01 * Math.Sin(THS)
                DU12 = YA01 * Math.Sin(THS) + ZA01 * Math.Cos(THS)
                XU13 = XA11
                ZU13 = YA11 * Math.Cos(THS) - ZA11 * Math.Sin(THS)
                DU13 = YA11 * Math.Sin(THS) + ZA11 * Math.Cos(THS)

                XL0 = XU12 * Math.Sin(PHIS) + ZU12 * Math.Cos(PHIS)
                YL0 = (XU12 * Math.Cos(PHIS) - ZU12 * Math.Sin(PHIS)) * Math.Sin(DS) + DU12 * Math.Cos(DS)
                XL1 = XU13 * Math.Sin(PHIS) + ZU13 * Math.Cos(PHIS)
                YL1 = (XU13 * Math.Cos(PHIS) - ZU13 * Math.Sin(PHIS)) * Math.Sin(DS) + DU13 * Math.Cos(DS)

                自分のy1 = alpha0
                自分のz1 = GAMMA0
                自分のD1 = alphaA
                自分のy11 = 自分のy1
                自分のz11 = 自分のz1 * Math.Cos(THS) - 自分のD1 * Math.Sin(THS)
                YL31 = 自分のz1 * Math.Sin(THS) + 自分のD1 * Math.Cos(THS)
                YL2 = 自分のy11 * Math.Sin(PHIS) + 自分のz11 * Math.Cos(PHIS)
                DL2 = (自分のy11 * Math.Cos(PHIS) - 自分のz11 * Math.Sin(PHIS)) * Math.Sin(DS) + YL31 * Math.Cos(DS)

                s0 = 80 * Styouten_3
                s0x = s0
                s0C = 80 * Styouten_3
                s0Cx = s0C
                拡大率 = CDbl(DetailSettingsForm.Instance.TextBox12.Text)
                IIs = 拡大率 * IIs

                X3 = CInt(s0x + IIs * (ZU10 - 自分のz11))
                Y3 = CInt(s0Cx - IIs * (DU10 - YL31))

                X33 = CInt(s0x + IIs * (ZU11 - 自分のz11) - IIs * (ZU11 - ZU10) * hx)
                Y33 = CInt(s0Cx - IIs * (DU11 - YL31) + IIs * (DU11 - DU10) * hx)

                '描画
                gra.DrawLine(Pens.Black, X3, Y3, X33, Y33)

                X4 = CInt(s0x + IIs * (XL0 - YL2))
                Y4 = CInt(s0C - IIs * (YL0 - DL2))

                X44 = CInt(s0x + IIs * (XL1 - YL2) - IIs * (XL1 - XL0) * hx)
                Y44 = CInt(s0C - IIs * (YL1 - DL2) + IIs * (YL1 - YL0) * hx)

                '描画
                gra2.DrawLine(Pens.Black, X4, Y4, X44, Y44)
                ' Restores IIs so the zoom does not compound across segments; the zoom must be
                ' nonzero for this to work.
                IIs = IIs / 拡大率
            Next TH
        Next U
        ' Both handles are released after the full mesh is drawn; the boxes show the lines when
        ' they next repaint.
        gra.Dispose()
        gra2.Dispose()

        font.Dispose()

    End Sub


End Class
