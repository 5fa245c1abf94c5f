' Draws a 3D reference diagram onto the bitmap in PictureBox4: a labelled axis triad, a marked
' reference point and circles. Each drawing method takes fresh values from other forms: the 座標基準
' constants, the 諸元設計 result array and a display magnification text box. Every point goes through
' the same steps: rotate about X by Ba0, project to 2D with Ga0 and Gb0, scale by Rw0 times the
' magnification, then offset from a screen origin of 80*Nw pixels. 座標コントロール draws the axes first
' and then the reference point. Each method opens and disposes its own Graphics on
' PictureBox4.Image, so drawings accumulate on that one bitmap.
Partial Public Class 解析動画
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every drawing method creates its Graphics from this control's Image, so the image must
    ''' already exist; Graphics.FromImage throws on a null image.
    ''' </summary>
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Returns a 61-element Double array of view constants used by every drawing method: index 1
    ''' base scale, 18 and 19 projection angles, 21 X-axis tilt, 25 Nw, 26 to 29 screen offsets; all
    ''' other slots stay zero.
    ''' </summary>
    Public Function 座標基準() As Double()
        Dim PI As Double = 3.14159265358979

        ' Nw and Mo are fixed here rather than read from the forms, so MMRw is always 3 and the
        ' screen offsets depend only on these literals.
        Dim Nw As Double = 3 '条数
        Dim Mo As Double = 1 '直列モジュール
        Dim MMRw As Double = Nw * Mo  '軸直角モジュール
        Dim Bt As Double = 50 '歯幅
        Dim Tw As Double
        Dim Tw0 As Double = Tw
        ' The text is converted implicitly to Double, so non-numeric text throws
        ' InvalidCastException and "0" gives an infinite Rw0 through Double division.
        Tw = 設計基本諸元設計.TextBox4.Text
        ' Scale factor for model units to pixels; with Tw = 30 it is 3 * 50 / 30 = 5.
        Dim Rw0 As Double = MMRw * Bt / Tw 'ウオーム平均直列半径
        Tw = Tw0
        ' Both projection angles are entered in degrees and converted to radians below.
        Dim Ga0Dgr As Double = 設定表示設定.Instance.TextBox8.Text
        Dim Gb0Dgr As Double = 設定表示設定.Instance.TextBox13.Text
        Dim Ga0 As Double = PI * Ga0Dgr / 180.0
        ' The second angle has its sign flipped, so an entry of 30 becomes about -0.5236 rad.
        Dim Gb0 As Double = -PI * Gb0Dgr / 180.0

        ' Read through the form's default instance rather than .Instance, unlike the two angles
        ' above.
        Dim BtanDgr As Double = 設定表示設定.TextBox9.Text
        ' Converts degrees to radians with 1.57079 standing for a quarter turn per 90 degrees; 30
        ' gives about 0.52360.
        Dim Ba0 As Double = 1.57079 * BtanDgr / 90.0


        ' With MMRw = 3 the offsets are DXo = DYo = 240 and DXw = DYw = 480 pixels.
        Dim DXo As Double = 80 * MMRw
        Dim DXw As Double = DXo + 80 * MMRw
        Dim DYo As Double = 80 * MMRw
        Dim DYw As Double = DYo + 80 * MMRw

        ' Returned array always has indices 0 to 60; callers read fixed slots by position, so
        ' moving a value breaks every reader.
        Dim 座標定数(60) As Double
        座標定数(25) = Nw
        座標定数(1) = Rw0

        座標定数(18) = Ga0
        座標定数(19) = Gb0
        座標定数(21) = Ba0

        座標定数(26) = DXo
        座標定数(27) = DXw
        座標定数(28) = DYo
        座標定数(29) = DYw
        Return 座標定数
    End Function
    ''' <summary>
    ''' Shows the singleton form, draws the axis triad, then marks the reference point; the bitmap
    ''' keeps both drawings because neither method clears it.
    ''' </summary>
    Public Sub 座標コントロール()

        解析動画.Instance.Show()
        解析動画.Instance.座標Ａ()
        解析動画.Instance.Show()
        解析動画.Instance.基準点()
    End Sub
    ''' <summary>
    ''' Draws the X, Y and Z axes from a projected origin plus a fourth line labelled S2, all with
    ''' the same rotate-and-project formula used by the other drawing methods.
    ''' </summary>
    Public Sub 座標Ａ()

        ' Graphics and Font are disposed explicitly at the end; an exception before that leaves
        ' them to the finalizer.
        Dim PB10 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(PictureBox4.Image)
        Dim font As System.Drawing.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Dim PI As Double = 3.14159265358979
        Dim XYZ() As Double
        ReDim XYZ(60)
        ' The preallocated array is replaced by the one 座標基準 returns.
        XYZ = 座標基準()
        Dim Nw As Double = XYZ(25)
        Dim Rw0 As Double = XYZ(1)
        Dim Ga0 As Double = XYZ(18)
        Dim Gb0 As Double = XYZ(19)
        Dim Ba0 As Double = XYZ(21)
        Dim DXo As Double = XYZ(26)
        Dim DXw As Double = XYZ(27)
        Dim DYo As Double = XYZ(28)
        Dim DYw As Double = XYZ(29)

        Dim XEN(300) As Double
        ' 諸元設計 must return at least 93 elements, since slots up to 92 are read; a shorter array
        ' throws IndexOutOfRangeException here.
        XEN = 設計諸元設計.Instance.諸元設計()
        Dim DTyaku As Double = XEN(11)
        Dim Rs0 As Double = XEN(1)
        Dim Rs As Double = XEN(3)
        Dim Rw As Double = XEN(4)
        Dim AW0 As Double = XEN(12)
        Dim Ga As Double = XEN(13)
        Dim Bd As Double = XEN(14)
        Dim Gae As Double = XEN(15)
        Dim Bde As Double = XEN(16)
        Dim ADWd As Double = XEN(17)
        Dim ADSd0 As Double = XEN(18)
        Dim YWd0 As Double = XEN(19)
        Dim YSd0 As Double = XEN(20)
        Dim PCd As Double = XEN(2)

        Dim Xw As Double = XEN(31)
        Dim Yw As Double = XEN(32)
        Dim Zw As Double = XEN(33)
        Dim ADw As Double = XEN(34)
        Dim BDw As Double = XEN(35)
        Dim YDw As Double = XEN(36)

        Dim Xs0 As Double = XEN(37)
        Dim Ys0 As Double = XEN(38)
        Dim Zs01 As Double = XEN(41)
        Dim Zs02 As Double = XEN(42)

        Dim ADs1 As Double = XEN(43)
        Dim BDs1 As Double = XEN(44)
        Dim ADs2 As Double = XEN(45)
        Dim BDs2 As Double = XEN(46)

        Dim Xs1 As Double = XEN(39)
        Dim Ys1 As Double = XEN(40)

        Dim Mo As Double = XEN(52)
        Dim X00 As Double = XEN(53)
        Dim Y00 As Double = XEN(54)
        Dim Z00 As Double = XEN(55)

        Dim Xo As Double = XEN(58)
        Dim Yo As Double = XEN(59)
        Dim Zo As Double = XEN(60)
        Dim DRo As Double = XEN(61)
        Dim DRs As Double = XEN(62)
        Dim YGd0 As Double = XEN(63)
        Dim ZGDw0 As Double = XEN(64)
        Dim ZGds0 As Double = XEN(65)


        Dim ZGs0 As Double = XEN(66)
        Dim AFw As Double = XEN(67)
        Dim ALw As Double = XEN(68)
        Dim XF1 As Double = XEN(69)

        Dim AL2w As Double = XEN(73)
        Dim ADF2s As Double = XEN(71)
        Dim BDF2s As Double = XEN(72)

        Dim ALZw As Double = XEN(56)
        Dim ALZs As Double = XEN(57)


        Dim XHw As Double = XEN(77)
        Dim YHw As Double = XEN(78)
        Dim ZHw As Double = XEN(79)
        Dim XGw As Double = XEN(80)
        Dim YGw As Double = XEN(81)
        Dim ZGw As Double = XEN(82)

        Dim XHs As Double = XEN(83)
        Dim YHs As Double = XEN(84)
        Dim ZHs As Double = XEN(85)
        Dim XGs As Double = XEN(86)
        Dim YGs As Double = XEN(87)
        Dim ZGs As Double = XEN(88)

        Dim XHwr As Double = XEN(89)
        Dim YHwr As Double = XEN(90)
        Dim ZHwr As Double = XEN(91)
        Dim XGwr As Double = XEN(92)
        '基準ポイント'
        Dim DL As Double
        ' Display magnification as text; it multiplies Rw0 for all pixel distances in this method.
        DL = DetailSettingsForm.Instance.TextBox11.Text
        ' Rw0 now holds pixels per model unit including magnification, for example 5 * 2 = 10 with
        ' DL = 2.
        Rw0 = DL * Rw0 '表示倍率'
        ' Recomputed from Nw rather than taken from the array; with Mo = 1 both give 240 for Nw =
        ' 3.
        DXo = 80 * Nw
        DYo = 80 * Nw   '基準座標計算'
        Dim A0X As Double = ADWd
        Dim A0Y As Double = ADSd0
        Dim A0Z As Double
        A0Z = YWd0
        Dim A2X As Double
        A2X = A0X
        Dim A2Y As Double
        ' Rotation about the X axis by Ba0: X is kept, Y and Z are mixed by cos and sin of the
        ' tilt.
        A2Y = A0Y * Math.Cos(Ba0) - A0Z * Math.Sin(Ba0)
        Dim A2Z As Double
        A2Z = A0Y * Math.Sin(Ba0) + A0Z * Math.Cos(Ba0)
        Dim X00K0 As Double
        ' Projection to screen X: x*sin(Ga0) + y*cos(Ga0); with Ga0 = 90 degrees this is just x.
        X00K0 = A2X * Math.Sin(Ga0) + A2Y * Math.Cos(Ga0)
        Dim Y00K0 As Double
        ' Projection to screen Y: (x*cos(Ga0) - y*sin(Ga0))*sin(Gb0) + z*cos(Gb0); with Ga0 = 90
        ' degrees and Gb0 = 0 it is z, so the view shows the X-Z plane.
        Y00K0 = (A2X * Math.Cos(Ga0) - A2Y * Math.Sin(Ga0)) * Math.Sin(Gb0) + A2Z * Math.Cos(Gb0)
        ' X axis direction vector with length DTyaku, projected the same way to give the X axis
        ' tip.
        Dim A0X1 As Double = DTyaku
        Dim A0Y1 As Double = 0
        Dim A0Z1 As Double = 0
        Dim A2X1 As Double
        A2X1 = A0X1
        Dim A2Y1 As Double
        A2Y1 = A0Y1 * Math.Cos(Ba0) - A0Z1 * Math.Sin(Ba0)
        Dim A2Z1 As Double
        A2Z1 = A0Y1 * Math.Sin(Ba0) + A0Z1 * Math.Cos(Ba0)
        Dim X00K01 As Double
        X00K01 = A2X1 * Math.Sin(Ga0) + A2Y1 * Math.Cos(Ga0)
        Dim Y00K01 As Double
        Y00K01 = (A2X1 * Math.Cos(Ga0) - A2Y1 * Math.Sin(Ga0)) * Math.Sin(Gb0) + A2Z1 * Math.Cos(Gb0)
        Dim A0X2 As Double = 0
        Dim A0Y2 As Double
        ' The length is divided by Rw0 so that after scaling by Rw0 the axis adds about 0.6 * DYo
        ' pixels, 144 for DYo = 240, whatever the magnification.
        A0Y2 = A0Y + 0.6 * DYo / Rw0
        Dim A0Z2 As Double = 0
        Dim A2X2 As Double
        A2X2 = A0X2
        Dim A2Y2 As Double
        A2Y2 = A0Y2 * Math.Cos(Ba0) - A0Z2 * Math.Sin(Ba0)
        Dim A2Z2 As Double
        A2Z2 = A0Y2 * Math.Sin(Ba0) + A0Z2 * Math.Cos(Ba0)
        Dim X00K02 As Double
        X00K02 = A2X2 * Math.Sin(Ga0) + A2Y2 * Math.Cos(Ga0)
        Dim Y00K02 As Double
        Y00K02 = (A2X2 * Math.Cos(Ga0) - A2Y2 * Math.Sin(Ga0)) * Math.Sin(Gb0) + A2Z2 * Math.Cos(Gb0)
        Dim A0X3 As Double = 0
        Dim A0Y3 As Double
        ' Uses DXo where the Y axis above uses DYo; the two are equal since both are 80 * Nw.
        A0Y3 = A0Y + 0.6 * DXo / Rw0
        Dim A0Z3 As Double = 0
        Dim A0X4 As Double = 0
        Dim A0Y4 As Double = 0
        Dim A0Z4 As Double
        ' Z axis end point, scaled like the Y axis so its on-screen length also does not depend on
        ' Rw0.
        A0Z4 = A0Z + 0.6 * DYo / Rw0
        Dim A2X4 As Double
        A2X4 = A0X4
        Dim A2Y4 As Double
        A2Y4 = A0Y4 * Math.Cos(Ba0) - A0Z4 * Math.Sin(Ba0)
        Dim A2Z4 As Double
        A2Z4 = A0Y4 * Math.Sin(Ba0) + A0Z4 * Math.Cos(Ba0)
        Dim X00K04 As Double
        X00K04 = A2X4 * Math.Sin(Ga0) + A2Y4 * Math.Cos(Ga0)
        Dim Y00K04 As Double
        Y00K04 = (A2X4 * Math.Cos(Ga0) - A2Y4 * Math.Sin(Ga0)) * Math.Sin(Gb0) + A2Z4 * Math.Cos(Gb0)
        '描画'
        Dim XB1, YB1, YB2, XB3, XB4, YB4 As Double
        XB1 = DXo
        YB1 = DYo
        XB1 = DXo
        YB2 = DYo
        XB3 = DXo
        YB2 = DYo
        XB4 = DXo
        YB4 = DYo
        Dim X, Y, Z, Y2, XS, YS As System.Single
        X = XB1 - Rw0 * A0X
        Y = YB1 + Rw0 * A0Y
        X = XB1 - Rw0 * A0X
        Z = YB2 + Rw0 * A0Z
        Y2 = XB3 - Rw0 * A0Y
        Z = YB2 + Rw0 * A0Z
        ' Screen origin of the triad: the reference point's projection moved from (DXo, DYo), with
        ' X mirrored and Y added.
        XS = XB4 - Rw0 * X00K0
        YS = YB4 + Rw0 * Y00K0
        Dim X2, Y3, Z2, Y4, XAx, YAx As System.Single
        X2 = X + Rw0 * A0X1
        Y3 = Y
        X2 = X + Rw0 * A0X1
        Z2 = Z
        Y4 = Y2
        Z2 = Z
        ' Axis tips are offsets from the origin; screen Y is subtracted because GDI+ Y grows
        ' downward, so a positive projected Y points up.
        XAx = XS + Rw0 * X00K01
        YAx = YS - Rw0 * Y00K01
        Dim X3, Y5, Z3, Y6, XAy, YAy As System.Single
        X3 = X
        Y5 = Y - Rw0 * A0Y2
        X3 = X
        Z3 = Z
        Y6 = Y2 + Rw0 * A0Y3
        Z3 = Z
        ' Y axis tip, from the vector (0, A0Y2, 0) projected and scaled.
        XAy = XS + Rw0 * X00K02
        YAy = YS - Rw0 * Y00K02
        Dim X4, Y7, Z4, Y8, XAz, YAz As System.Single
        X4 = X
        Y7 = Y
        X4 = X
        Z4 = Z - Rw0 * A0Z4
        Y8 = Y2
        Z4 = Z - Rw0 * A0Z4
        ' Z axis tip, from the vector (0, 0, A0Z4).
        XAz = XS + Rw0 * X00K04
        YAz = YS - Rw0 * Y00K04
        Dim X5, Y9, Z5, Y10 As System.Single
        X5 = X + Rw0 * DTyaku
        Y9 = Y
        X5 = X + Rw0 * DTyaku
        Z5 = Z
        Y10 = Y
        Z5 = Z
        Dim XC, YC As System.Single
        XC = XAx
        YC = YAx
        Dim X6, Y11, Z6, Y12 As System.Single
        X6 = X + Rw0 * DTyaku
        Y11 = Y5
        X6 = X + Rw0 * DTyaku
        Z6 = Z
        Y12 = Y6
        Z6 = Z
        Dim XC2, YC2 As System.Single
        ' S2 starts at the X axis tip and adds the Y axis screen vector, so it is drawn parallel
        ' to and as long as the Y axis.
        XC2 = XAx + (XAy - XS)
        YC2 = YAx + (YAy - YS)
        ' Lines are drawn with Single coordinates; the axis labels are drawn with their top-left
        ' corner at each tip.
        PB10.DrawLine(Pens.Black, XS, YS, XAx, YAx)
        PB10.DrawString("X", font, Brushes.Black, XAx, YAx)
        PB10.DrawLine(Pens.Black, XS, YS, XAy, YAy)
        PB10.DrawString("Y", font, Brushes.Black, XAy, YAy)
        PB10.DrawLine(Pens.Black, XS, YS, XAz, YAz)
        ' The Z label is shifted right by Nw pixels, 3 for Nw = 3.
        PB10.DrawString("Z,S1", font, Brushes.Black, XAz + Nw, YAz)
        PB10.DrawLine(Pens.Black, XC, YC, XC2, YC2)
        PB10.DrawString("S2", font, Brushes.Black, XC2, YC2)
        ' The Graphics is disposed before Rw0 is restored; Rw0 is local, so the restore does not
        ' carry into the next method.
        PB10.Dispose()
        font.Dispose()
        ' Divides out the magnification applied at the start of this method.
        Rw0 = Rw0 / DL

    End Sub

    ''' <summary>
    ''' Marks the point stored in slots 17 to 19 of 諸元設計 with a circle and a "P" label, both through
    ''' the shared projection.
    ''' </summary>
    Public Sub 基準点()
        'オプション'
        Dim XEN(300) As Double

        ' Fresh array each call, so the point follows any change in the design values.
        XEN = 設計諸元設計.Instance.諸元設計()
        ' The same three slots are read as the reference point A0 in 円 and 文字, so the point
        ' projects onto that method's screen origin.
        Dim ADSo As Double = XEN(17) : Dim YSO0 As Double = XEN(18) : Dim ZSo0 As Double = XEN(19)
        Dim ARRAY(12) As Double
        ' Slot 3 becomes DR4 in 円 and sets the circle size; slots 0 to 2 are the model
        ' coordinates.
        ARRAY(0) = ADSo : ARRAY(1) = YSO0 : ARRAY(2) = ZSo0 : ARRAY(3) = 1 : ARRAY(8) = 1
        解析動画.Instance.円(ARRAY)

        ' Object array because 文字 takes Object(); the Double values convert implicitly to Single
        ' when 文字 reads them.
        Dim XA(12) As Object
        XA(0) = ADSo : XA(1) = YSO0 : XA(2) = ZSo0 : XA(3) = "Ｐ" : XA(8) = 1
        解析動画.Instance.文字(XA)
    End Sub
    ''' <summary>
    ''' Draws a circle centred on the projected model point (XEN(0), XEN(1), XEN(2)) with a size
    ''' factor XEN(3); the circle is flat on screen, not projected.
    ''' </summary>
    Public Sub 円(ByVal XEN() As Double)   ' 円を描画'
        '直径'
        Dim DR1 As System.Single = XEN(0)
        Dim DR2 As System.Single = XEN(1)
        Dim DR3 As System.Single = XEN(2)
        Dim DR4 As System.Single = XEN(3)
        Dim DR5 As System.Single = XEN(4)
        ' Draws onto the same bitmap as the axes, adding to what is there.
        Dim PB10 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(PictureBox4.Image)
        Dim font As System.Drawing.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Dim PI As Double = 3.14159265358979
        Dim XYAZ(60) As Double
        ' These reads force the settings forms to evaluate even though the circle is drawn without
        ' their values.
        XYAZ = ホーム.Instance.解析設定()
        Dim Schema As Double = XYAZ(5)
        Dim XYA(60) As Double
        XYA = 設定歯車設定.Instance.歯車設定()
        Dim Dconsen As Double = XYA(11)
        Dim tpl As Double = XYA(21)
        Dim XYZ(60) As Double
        ' Same view constants as 座標Ａ, rebuilt from the text boxes on each call.
        XYZ = 座標基準()
        Dim Nw As Double = XYZ(25)
        Dim Rw0 As Double = XYZ(1)
        Dim Ga0 As Double = XYZ(18)
        Dim Gb0 As Double = XYZ(19)
        Dim Ba0 As Double = XYZ(21)
        Dim DXo As Double = XYZ(26)
        Dim DXw As Double = XYZ(27)
        Dim DYo As Double = XYZ(28)
        Dim DYw As Double = XYZ(29)
        Dim XEND(300) As Double
        ' The result array must have at least 93 elements for the reads below.
        XEND = 設計諸元設計.Instance.諸元設計()
        Dim DTyaku As Double = XEND(11)
        Dim Rs0 As Double = XEND(1)
        Dim Rs As Double = XEND(3)
        Dim Rw As Double = XEND(4)
        Dim AW0 As Double = XEND(12)
        Dim Ga As Double = XEND(13)
        Dim Bd As Double = XEND(14)
        Dim Gae As Double = XEND(15)
        Dim Bde As Double = XEND(16)
        Dim ADWd As Double = XEND(17)
        Dim ADSd0 As Double = XEND(18)
        Dim YWd0 As Double = XEND(19)
        Dim YSd0 As Double = XEND(20)
        Dim PCd As Double = XEND(2)

        Dim Xw As Double = XEND(31)
        Dim Yw As Double = XEND(32)
        Dim Zw As Double = XEND(33)
        Dim ADw As Double = XEND(34)
        Dim BDw As Double = XEND(35)
        Dim YDw As Double = XEND(36)

        Dim Xs0 As Double = XEND(37)
        Dim Ys0 As Double = XEND(38)
        Dim Zs01 As Double = XEND(41)
        Dim Zs02 As Double = XEND(42)

        Dim ADs1 As Double = XEND(43)
        Dim BDs1 As Double = XEND(44)
        Dim ADs2 As Double = XEND(45)
        Dim BDs2 As Double = XEND(46)

        Dim Xs1 As Double = XEND(39)
        Dim Ys1 As Double = XEND(40)

        Dim Mo As Double = XEND(52)
        Dim X00 As Double = XEND(53)
        Dim Y00 As Double = XEND(54)
        Dim Z00 As Double = XEND(55)

        Dim Xo As Double = XEND(58)
        Dim Yo As Double = XEND(59)
        Dim Zo As Double = XEND(60)
        Dim DRo As Double = XEND(61)
        Dim DRs As Double = XEND(62)
        Dim YGd0 As Double = XEND(63)
        Dim ZGDw0 As Double = XEND(64)
        Dim ZGds0 As Double = XEND(65)


        Dim ZGs0 As Double = XEND(66)
        Dim AFw As Double = XEND(67)
        Dim ALw As Double = XEND(68)
        Dim XF1 As Double = XEND(69)

        Dim AL2w As Double = XEND(73)
        Dim ADF2s As Double = XEND(71)
        Dim BDF2s As Double = XEND(72)

        Dim ALZw As Double = XEND(56)
        Dim ALZs As Double = XEND(57)


        Dim XHw As Double = XEND(77)
        Dim YHw As Double = XEND(78)
        Dim ZHw As Double = XEND(79)
        Dim XGw As Double = XEND(80)
        Dim YGw As Double = XEND(81)
        Dim ZGw As Double = XEND(82)

        Dim XHs As Double = XEND(83)
        Dim YHs As Double = XEND(84)
        Dim ZHs As Double = XEND(85)
        Dim XGs As Double = XEND(86)
        Dim YGs As Double = XEND(87)
        Dim ZGs As Double = XEND(88)

        Dim XHwr As Double = XEND(89)
        Dim YHwr As Double = XEND(90)
        Dim ZHwr As Double = XEND(91)
        Dim XGwr As Double = XEND(92)
        ' Reference point A0 projected the same way as in 座標Ａ; the circle centre is placed
        ' relative to it.
        Dim A0X As Double = ADWd
        Dim A0Y As Double = ADSd0
        Dim A0Z As Double = YWd0
        Dim A2X As Double = A0X
        Dim A2Y As Double = A0Y * Math.Cos(Ba0) - A0Z * Math.Sin(Ba0)
        Dim A2Z As Double = A0Y * Math.Sin(Ba0) + A0Z * Math.Cos(Ba0)
        Dim X00K0 As Double = A2X * Math.Sin(Ga0) + A2Y * Math.Cos(Ga0)
        Dim Y00K0 As Double = (A2X * Math.Cos(Ga0) - A2Y * Math.Sin(Ga0)) * Math.Sin(Gb0) + A2Z * Math.Cos(Gb0)
        ' Overrides the 480-pixel DXw from 座標基準 with 80 * Nw, so the reference point maps to (240,
        ' 240) for Nw = 3.
        DXo = 80 * Nw
        DXw = DXo
        DYo = 80 * Nw
        DYw = DYo
        ' Projects the requested centre; when it equals A0, as from 基準点, XK1 - X00K0 and YK1 -
        ' Y00K0 are zero apart from Single rounding.
        Dim B0X As Double = DR1
        Dim B2Y As Double = DR2 * Math.Cos(Ba0) - DR3 * Math.Sin(Ba0)
        Dim B2Z As Double = DR2 * Math.Sin(Ba0) + DR3 * Math.Cos(Ba0)
        Dim XK1 As Double = B0X * Math.Sin(Ga0) + B2Y * Math.Cos(Ga0)
        ' Screen Y of the centre, with the same formula as Y00K0.
        Dim YK1 As Double = (B0X * Math.Cos(Ga0) - B2Y * Math.Sin(Ga0)) * Math.Sin(Gb0) + B2Z * Math.Cos(Gb0)
        Dim DL As Double
        DL = DetailSettingsForm.Instance.TextBox11.Text
        ' Rw0 is scaled by the magnification for placing the centre.
        Rw0 = DL * Rw0 '表示倍率'
        Dim DZ As Double
        ' DZ recovers the unmagnified Rw0, so the circle size does not change with the display
        ' magnification.
        DZ = Rw0 / DL
        Dim ICB As Double
        ICB = 50
        ' Size unit per DR4: with Rw0 = 5 and DTyaku = 100, DZ = 5 * 100 / 50 = 10 pixels.
        DZ = DZ * DTyaku / ICB
        ' Diameter 2 * DZ * DR4; assigning a Double to Integer rounds to nearest with ties to
        ' even, so 20.5 becomes 20.
        Dim DRi As Integer = DZ * 2 * DR4
        Dim DXi1 As Int32
        ' DrawEllipse takes a bounding box, so the centre is moved left and up by the radius DZ *
        ' DR4 to get the top-left corner.
        DXi1 = DXw + Rw0 * (XK1 - X00K0) - DZ * DR4
        Dim DYi1 As Int32
        DYi1 = DYo - Rw0 * (YK1 - Y00K0) - DZ * DR4
        ' With the values above and the centre at A0, the box is (230, 230) with size 20.
        PB10.DrawEllipse(Pens.Black, DXi1, DYi1, DRi, DRi)
        ' Divides out the magnification; Rw0 is local, so the next call starts again from 座標基準.
        Rw0 = Rw0 / DL
        PB10.Dispose()
        font.Dispose()

    End Sub
    ''' <summary>
    ''' Draws a circle of radius XjikuEN(3) as 50 projected line segments, in a plane tilted about
    ''' the X axis by XjikuEN(2), shifted along X by XjikuEN(1) and offset by XjikuEN(4) within that
    ''' plane.
    ''' </summary>
    Public Sub 軸円(ByVal XjikuEN() As Double)                      ' 軸円を描画'
        'ピッチ径その位置'
        Dim DR1 As System.Single
        ' Position along the X axis; the two checks below choose the tilt from this value.
        DR1 = XjikuEN(1)
        Dim DR2 As System.Single = XjikuEN(2)
        Dim DR3 As System.Single = XjikuEN(3)
        Dim DR4 As System.Single = XjikuEN(4)
        Dim Ka As System.Single
        Ka = 0
        Dim PB10 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(PictureBox4.Image)
        Dim font As System.Drawing.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Dim PI As Double = 3.14159265358979
        Dim XYAZ(60) As Double
        XYAZ = ホーム.Instance.解析設定()
        Dim Schema As Double = XYAZ(5)
        Dim XYA(60) As Double
        XYA = 設定歯車設定.Instance.歯車設定()
        Dim Dconsen As Double = XYA(11)
        Dim tpl As Double = XYA(21)
        Dim XYZ(60) As Double
        XYZ = 座標基準()
        Dim Nw As Double = XYZ(25)
        Dim Rw0 As Double = XYZ(1)
        Dim Ga0 As Double = XYZ(18)
        Dim Gb0 As Double = XYZ(19)
        Dim Ba0 As Double = XYZ(21)
        Dim DXo As Double = XYZ(26)
        Dim DXw As Double = XYZ(27)
        Dim DYo As Double = XYZ(28)
        Dim DYw As Double = XYZ(29)
        Dim XEND(300) As Double
        XEND = 設計諸元設計.Instance.諸元設計()
        Dim DTyaku As Double = XEND(11)
        Dim Rs0 As Double = XEND(1)
        Dim Rs As Double = XEND(3)
        Dim Rw As Double = XEND(4)
        Dim AW0 As Double = XEND(12)
        Dim Ga As Double = XEND(13)
        Dim Bd As Double = XEND(14)
        Dim Gae As Double = XEND(15)
        Dim Bde As Double = XEND(16)
        Dim ADWd As Double = XEND(17)
        Dim ADSd0 As Double = XEND(18)
        Dim YWd0 As Double = XEND(19)
        Dim YSd0 As Double = XEND(20)
        Dim PCd As Double = XEND(2)

        Dim Xw As Double = XEND(31)
        Dim Yw As Double = XEND(32)
        Dim Zw As Double = XEND(33)
        Dim ADw As Double = XEND(34)
        Dim BDw As Double = XEND(35)
        Dim YDw As Double = XEND(36)

        Dim Xs0 As Double = XEND(37)
        Dim Ys0 As Double = XEND(38)
        Dim Zs01 As Double = XEND(41)
        Dim Zs02 As Double = XEND(42)

        Dim ADs1 As Double = XEND(43)
        Dim BDs1 As Double = XEND(44)
        Dim ADs2 As Double = XEND(45)
        Dim BDs2 As Double = XEND(46)

        Dim Xs1 As Double = XEND(39)
        Dim Ys1 As Double = XEND(40)

        Dim Mo As Double = XEND(52)
        Dim X00 As Double = XEND(53)
        Dim Y00 As Double = XEND(54)
        Dim Z00 As Double = XEND(55)

        Dim Xo As Double = XEND(58)
        Dim Yo As Double = XEND(59)
        Dim Zo As Double = XEND(60)
        Dim DRo As Double = XEND(61)
        Dim DRs As Double = XEND(62)
        Dim YGd0 As Double = XEND(63)
        Dim ZGDw0 As Double = XEND(64)
        Dim ZGds0 As Double = XEND(65)


        Dim ZGs0 As Double = XEND(66)
        Dim AFw As Double = XEND(67)
        Dim ALw As Double = XEND(68)
        Dim XF1 As Double = XEND(69)

        Dim AL2w As Double = XEND(73)
        Dim ADF2s As Double = XEND(71)
        Dim BDF2s As Double = XEND(72)

        Dim ALZw As Double = XEND(56)
        Dim ALZs As Double = XEND(57)


        Dim XHw As Double = XEND(77)
        Dim YHw As Double = XEND(78)
        Dim ZHw As Double = XEND(79)
        Dim XGw As Double = XEND(80)
        Dim YGw As Double = XEND(81)
        Dim ZGw As Double = XEND(82)

        Dim XHs As Double = XEND(83)
        Dim YHs As Double = XEND(84)
        Dim ZHs As Double = XEND(85)
        Dim XGs As Double = XEND(86)
        Dim YGs As Double = XEND(87)
        Dim ZGs As Double = XEND(88)

        Dim XHwr As Double = XEND(89)
        Dim YHwr As Double = XEND(90)
        Dim ZHwr As Double = XEND(91)
        Dim XGwr As Double = XEND(92)
        ' A circle at X = 0 is always drawn untilted, whatever tilt was passed.
        If DR1 = 0 Then
            DR2 = 0
        End If
        ' A circle at X = DTyaku takes Rs0 as its tilt instead of the value passed; the test is an
        ' exact equality after DR1 was narrowed to Single.
        If DR1 = DTyaku Then
            DR2 = Rs0
        End If
        ' 50 segments over Rt2 = 6.28316 rad, so Dstep is about 0.12566.
        Dim Ndiv As System.Single = 50
        Dim jStart As System.Single = 0 '位相動作スタート'
        ' Rt2 is a literal a little above 2π, so the last segment closes just past the start.
        Dim Rt2 As System.Single = 6.28316
        Dim Dstep As System.Single
        Dstep = (Rt2 - jStart) / Ndiv
        Dim Rph As Double
        ' The upper bound is Rt2 - 0.999 * Dstep, which is 49.001 * Dstep, so small drift from
        ' adding Dstep still allows exactly 50 starts, 0 to 49 * Dstep, and no 51st.
        For Rph = jStart To Rt2 - (Dstep * 0.999) Step Dstep
            Dim RX1 As System.Single = Rph + Dstep
            Dim RX2 As System.Single = Rph
            Dim RX3 As System.Single = RX1
            Dim XA1, YA1, ZA1 As Double
            Dim XA2, YA2, ZA2 As Double
            ' Start and end of one segment on a circle of radius DR3 in a Y-Z offset frame, with Z
            ' fixed at DR4.
            XA1 = DR3 * Math.Cos(RX2)
            YA1 = DR3 * Math.Sin(RX2)
            ZA1 = DR4
            XA2 = DR3 * Math.Cos(RX3)
            YA2 = DR3 * Math.Sin(RX3)
            ZA2 = DR4
            Dim X1, Y1, Z1 As System.Single
            Dim X2, Y2, Z2 As System.Single
            ' Moves the circle along X by DR1 and rotates it about X by DR2; this rotation has the
            ' opposite sign convention to the Ba0 rotation below.
            X1 = DR1 + XA1
            ' Example: with DR2 = 0 the point stays at (DR1 + DR3*cos, DR3*sin, DR4).
            Y1 = YA1 * Math.Cos(DR2) + ZA1 * Math.Sin(DR2)
            Z1 = -YA1 * Math.Sin(DR2) + ZA1 * Math.Cos(DR2)
            X2 = DR1 + XA2
            Y2 = YA2 * Math.Cos(DR2) + ZA2 * Math.Sin(DR2)
            Z2 = -YA2 * Math.Sin(DR2) + ZA2 * Math.Cos(DR2)
            Dim A0X As Double = ADWd
            Dim A0Y As Double = ADSd0
            Dim A0Z As Double = YWd0
            Dim A2X As Double = A0X
            Dim A2Y As Double = A0Y * Math.Cos(Ba0) - A0Z * Math.Sin(Ba0)
            Dim A2Z As Double = A0Y * Math.Sin(Ba0) + A0Z * Math.Cos(Ba0)
            Dim X00K0 As Double = A2X * Math.Sin(Ga0) + A2Y * Math.Cos(Ga0)
            Dim Y00K0 As Double = (A2X * Math.Cos(Ga0) - A2Y * Math.Sin(Ga0)) * Math.Sin(Gb0) + A2Z * Math.Cos(Gb0)
            DXo = 80 * Nw
            DXw = DXo
            DYo = 80 * Nw
            DYw = DYo
            ' Both segment ends then go through the shared Ba0 tilt and Ga0/Gb0 projection.
            Dim B0X1 As Double = X1
            Dim B2Y1 As Double = Y1 * Math.Cos(Ba0) - Z1 * Math.Sin(Ba0)
            Dim B2Z1 As Double = Y1 * Math.Sin(Ba0) + Z1 * Math.Cos(Ba0)
            Dim B0X2 As Double = X2
            Dim B2Y2 As Double = Y2 * Math.Cos(Ba0) - Z2 * Math.Sin(Ba0)
            Dim B2Z2 As Double = Y2 * Math.Sin(Ba0) + Z2 * Math.Cos(Ba0)
            Dim XK1 As Double = B0X1 * Math.Sin(Ga0) + B2Y1 * Math.Cos(Ga0)
            Dim YK1 As Double = (B0X1 * Math.Cos(Ga0) - B2Y1 * Math.Sin(Ga0)) * Math.Sin(Gb0) + B2Z1 * Math.Cos(Gb0)
            Dim XK2 As Double = B0X2 * Math.Sin(Ga0) + B2Y2 * Math.Cos(Ga0)
            Dim YK2 As Double = (B0X2 * Math.Cos(Ga0) - B2Y2 * Math.Sin(Ga0)) * Math.Sin(Gb0) + B2Z2 * Math.Cos(Gb0)
            Dim DL As Double
            ' The magnification is read from the text box once per segment.
            DL = DetailSettingsForm.Instance.TextBox11.Text
            ' Scaled for this segment only; the division at the end of the loop body keeps the
            ' factor from compounding over the 50 passes.
            Rw0 = DL * Rw0 '表示倍率'
            ' Each end is placed relative to the reference point A0 at screen origin (DXw, DYo),
            ' as in 円.
            Dim LX1 As Integer = DXw + Rw0 * (XK1 - X00K0)
            Dim LY1 As Integer = DYo - Rw0 * (YK1 - Y00K0)
            ' With Ka = 0 the correction terms vanish and LX2, LY2 are the plain projected end
            ' point; a nonzero Ka would pull the end point back along the segment.
            Dim LX2 As Integer = DXw + Rw0 * (XK2 - X00K0) - Rw0 * (XK2 - XK1) * Ka
            Dim LY2 As Integer = DYo - Rw0 * (YK2 - Y00K0) + Rw0 * (YK2 - YK1) * Ka
            ' Endpoints are rounded to Integer, so short segments can snap to the same pixel row
            ' or column.
            PB10.DrawLine(Pens.Black, LX1, LY1, LX2, LY2)
            Rw0 = Rw0 / DL
        Next
        PB10.Dispose()
        font.Dispose()

    End Sub
    ''' <summary>
    ''' Draws the letter "P" at the projected model point (XMOJI(0), XMOJI(1), XMOJI(2)) with the
    ''' same placement as 円.
    ''' </summary>
    Public Sub 文字(ByVal XMOJI() As Object)
        '座標'
        Dim DC1 As System.Single = XMOJI(0)
        Dim DC2 As System.Single = XMOJI(1)                      '計算値'
        Dim DC3 As System.Single = XMOJI(2)                      '計算値'
        ' The text goes onto the shared bitmap on top of any circle drawn there.
        Dim PB10 As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(PictureBox4.Image)
        Dim font As System.Drawing.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8)
        Dim PI As Double = 3.14159265358979
        Dim XYAZ(60) As Double
        XYAZ = ホーム.Instance.解析設定()
        Dim Schema As Double = XYAZ(5)
        Dim XYA(60) As Double
        XYA = 設定歯車設定.Instance.歯車設定()
        Dim Dconsen As Double = XYA(11)
        Dim tpl As Double = XYA(21)
        Dim XYZ(60) As Double
        XYZ = 座標基準()
        Dim Nw As Double = XYZ(25)
        Dim Rw0 As Double = XYZ(1)
        Dim Ga0 As Double = XYZ(18)
        Dim Gb0 As Double = XYZ(19)
        Dim Ba0 As Double = XYZ(21)
        Dim DXo As Double = XYZ(26)
        Dim DXw As Double = XYZ(27)
        Dim DYo As Double = XYZ(28)
        Dim DYw As Double = XYZ(29)
        Dim XEND(300) As Double
        XEND = 設計諸元設計.Instance.諸元設計()
        Dim DTyaku As Double = XEND(11)
        Dim Rs0 As Double = XEND(1)
        Dim Rs As Double = XEND(3)
        Dim Rw As Double = XEND(4)
        Dim AW0 As Double = XEND(12)
        Dim Ga As Double = XEND(13)
        Dim Bd As Double = XEND(14)
        Dim Gae As Double = XEND(15)
        Dim Bde As Double = XEND(16)
        Dim ADWd As Double = XEND(17)
        Dim ADSd0 As Double = XEND(18)
        Dim YWd0 As Double = XEND(19)
        Dim YSd0 As Double = XEND(20)
        Dim PCd As Double = XEND(2)

        Dim Xw As Double = XEND(31)
        Dim Yw As Double = XEND(32)
        Dim Zw As Double = XEND(33)
        Dim ADw As Double = XEND(34)
        Dim BDw As Double = XEND(35)
        Dim YDw As Double = XEND(36)

        Dim Xs0 As Double = XEND(37)
        Dim Ys0 As Double = XEND(38)
        Dim Zs01 As Double = XEND(41)
        Dim Zs02 As Double = XEND(42)

        Dim ADs1 As Double = XEND(43)
        Dim BDs1 As Double = XEND(44)
        Dim ADs2 As Double = XEND(45)
        Dim BDs2 As Double = XEND(46)

        Dim Xs1 As Double = XEND(39)
        Dim Ys1 As Double = XEND(40)

        Dim Mo As Double = XEND(52)
        Dim X00 As Double = XEND(53)
        Dim Y00 As Double = XEND(54)
        Dim Z00 As Double = XEND(55)

        Dim Xo As Double = XEND(58)
        Dim Yo As Double = XEND(59)
        Dim Zo As Double = XEND(60)
        Dim DRo As Double = XEND(61)
        Dim DRs As Double = XEND(62)
        Dim YGd0 As Double = XEND(63)
        Dim ZGDw0 As Double = XEND(64)
        Dim ZGds0 As Double = XEND(65)


        Dim ZGs0 As Double = XEND(66)
        Dim AFw As Double = XEND(67)
        Dim ALw As Double = XEND(68)
        Dim XF1 As Double = XEND(69)

        Dim AL2w As Double = XEND(73)
        Dim ADF2s As Double = XEND(71)
        Dim BDF2s As Double = XEND(72)

        Dim ALZw As Double = XEND(56)
        Dim ALZs As Double = XEND(57)


        Dim XHw As Double = XEND(77)
        Dim YHw As Double = XEND(78)
        Dim ZHw As Double = XEND(79)
        Dim XGw As Double = XEND(80)
        Dim YGw As Double = XEND(81)
        Dim ZGw As Double = XEND(82)

        Dim XHs As Double = XEND(83)
        Dim YHs As Double = XEND(84)
        Dim ZHs As Double = XEND(85)
        Dim XGs As Double = XEND(86)
        Dim YGs As Double = XEND(87)
        Dim ZGs As Double = XEND(88)

        Dim XHwr As Double = XEND(89)
        Dim YHwr As Double = XEND(90)
        Dim ZHwr As Double = XEND(91)
        Dim XGwr As Double = XEND(92)
        Dim A0X As Double = ADWd
        Dim A0Y As Double = ADSd0
        Dim A0Z As Double = YWd0
        Dim A2X As Double = A0X
        Dim A2Y As Double = A0Y * Math.Cos(Ba0) - A0Z * Math.Sin(Ba0)
        Dim A2Z As Double = A0Y * Math.Sin(Ba0) + A0Z * Math.Cos(Ba0)
        Dim X00K0 As Double = A2X * Math.Sin(Ga0) + A2Y * Math.Cos(Ga0)
        Dim Y00K0 As Double = (A2X * Math.Cos(Ga0) - A2Y * Math.Sin(Ga0)) * Math.Sin(Gb0) + A2Z * Math.Cos(Gb0)
        DXo = 80 * Nw
        DXw = DXo
        DYo = 80 * Nw
        DYw = DYo
        ' Same centre projection as 円, so a circle and a label given the same point share one
        ' screen anchor.
        Dim B0X As Double = DC1
        Dim B2Y As Double = DC2 * Math.Cos(Ba0) - DC3 * Math.Sin(Ba0)
        Dim B2Z As Double = DC2 * Math.Sin(Ba0) + DC3 * Math.Cos(Ba0)
        Dim XK1 As Double = B0X * Math.Sin(Ga0) + B2Y * Math.Cos(Ga0)
        Dim YK1 As Double = (B0X * Math.Cos(Ga0) - B2Y * Math.Sin(Ga0)) * Math.Sin(Gb0) + B2Z * Math.Cos(Gb0)
        Dim DL As Double
        ' The magnification is read again rather than passed in, so it must still be numeric here.
        DL = DetailSettingsForm.Instance.TextBox11.Text
        Rw0 = DL * Rw0 '表示倍率'
        Dim DZ As Double
        ' DZ is computed as in 円, but the label position below uses only Rw0.
        DZ = Rw0 / DL
        Dim ICB As Double
        ICB = 50
        DZ = DZ * DTyaku / ICB
        '描画'
        Dim DXi1 As Int32
        ' Relative to the reference point at (DXw, DYo); with the point equal to A0 the label
        ' lands at (240, 240) for Nw = 3.
        DXi1 = DXw + Rw0 * (XK1 - X00K0)
        Dim DYi1 As Int32
        DYi1 = DYo - Rw0 * (YK1 - Y00K0)
        ' The label's top-left corner is moved down by Nw pixels, 3 for Nw = 3, so it starts just
        ' below the point and overlaps a circle centred there.
        PB10.DrawString("P", font, Brushes.Black, DXi1, DYi1 + Nw)

        ' Divides out the magnification before the Graphics and Font are disposed.
        Rw0 = Rw0 / DL
        PB10.Dispose()
        font.Dispose()

    End Sub
End Class
