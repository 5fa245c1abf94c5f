' Collects the settings shown on a Windows Forms dialog into one numeric array. 表示設定 reads
' radio-button groups on the form reached through Instance and on ホーム.Instance, and turns the
' checked option in each group into a small integer code. It parses the text boxes with CDbl. It
' then writes every value into a fixed slot of a 61-element Double array and returns it. The
' meaning of each returned value comes only from its index, so moving an assignment to another
' slot changes what a consumer of the array reads. The two click handlers have empty bodies.
Partial Public Class 設定表示設定
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These control references are declared WithEvents, so Handles clauses in this class can bind
    ''' to their events; 表示設定 itself reads the controls through Instance, not through these fields.
    ''' </summary>
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton

    '1種歯直斜 ‘1ねじれ方向2処理順3熱処理4歯厚誤差Zi5外周形状パラメータ&誤差 6標準中心距離の変化量7Module8massagu9アンギュラー10ギア齒面計測11非接触側  12接触側 13直接角14ピンゲージXZ位相9
    Public Function 表示設定() As Double()
        ' Every code variable filled from a radio group (種別, No, ZX24, ZC5矯正前仕上, 投影面, 標準実測, 外周形状,
        ' 補正) stays 0 when no button in its group is checked, because an Integer local starts at 0
        ' and the If chains have no Else branch.
        Dim 種別 As Integer
        Dim No As Integer                  'oki
        Dim 熱処理炎焼入高周波焼入 As Double
        Dim Module1 As Double              'module
        Dim ZC5矯正前仕上 As Integer        'kyousei me sima keijo keisiki
        Dim 標準実測 As Integer
        Dim beta As Double          'beta
        Dim beta0 As Double
        Dim ZP5 As Double           'saidai angle
        Dim ZELS As Double
        Dim ZELI As Double
        Dim 投影面 As Integer
        Dim 接触角A As Double               'PA
        Dim 接触A種 As Double                'pami
        Dim FRo As Double           'onndo
        Dim FRpo As Double          'onndo
        Dim ZX24 As Integer                  '位相差６
        Dim DZS5 As Double       'tikeizennka
        Dim ZI17 As Double                 'angle
        Dim TZ17 As Double
        Dim KA4 As Double
        Dim PT14 As Double
        Dim ZX15 As Double
        Dim SE16 As Double
        Dim SC17 As Double
        Dim FX27 As Double                'test mon
        Dim ZI21 As Double
        Dim TZ21 As Double
        Dim KA5 As Double
        Dim PT15 As Double
        Dim ddx As Double
        Dim SE17 As Double
        Dim SC18 As Double
        Dim FX28 As Double
        Dim FX2 As Double         'test  mon
        Dim PAI As Double
        Dim データ() As Double

        Dim 外周形状 As Integer
        Dim 補正 As Integer
        Dim AV8 As Double

        Dim NA1 As Double    'kaiten ho syu
        Dim Drum04 As Double
        Dim WAA04 As Double
        Dim DLE04 As Double
        Dim Wide As Double
        Dim T04 As Double
        Dim T05 As Double
        Dim AV07 As Double
        Dim 歯厚誤差 As Double
        Dim Pd5 As Double
        Dim FR4 As Double
        Dim FRp1 As Double
        '設定
        If Instance.RadioButton21.Checked = True Then
            種別 = 1
        ElseIf Instance.RadioButton20.Checked = True Then
            種別 = 2
        ElseIf Instance.RadioButton22.Checked = True Then
            種別 = 3
        ElseIf Instance.RadioButton23.Checked = True Then
            種別 = 4
        End If
        ' No takes only 1 or 2; with neither RadioButton12 nor RadioButton16 checked it is stored
        ' as 0 in slot 1.
        If Instance.RadioButton12.Checked = True Then
            No = 1
        ElseIf Instance.RadioButton16.Checked = True Then
            No = 2
        End If                                          'No

        ' These buttons belong to the ホーム form, not to this one; Instance.RadioButton18, read
        ' later for 標準実測, is a different control with the same name, so changing one does not
        ' change the other. ZX24 acts as a sign, +1 or -1 (0 if neither is checked).
        If ホーム.Instance.RadioButton18.Checked = True Then                'right=>left　逆転　反転　
            ZX24 = 1
        ElseIf ホーム.Instance.RadioButton17.Checked = True Then
            ZX24 = -1
        End If
        ' The same name clash applies here: ホーム.Instance.RadioButton48 sets ZC5矯正前仕上, while
        ' Instance.RadioButton48 on the next lines sets 投影面.
        If ホーム.Instance.RadioButton49.Checked = True Then
            ZC5矯正前仕上 = 1
        ElseIf ホーム.Instance.RadioButton48.Checked = True Then
            ZC5矯正前仕上 = 2
        End If
        ' CDbl throws InvalidCastException when a text box is empty or holds non-numeric text, and
        ' the exception leaves the function before any array is built; this holds for every CDbl
        ' read below. Parsing follows the current culture, so the decimal separator depends on the
        ' machine settings.
        Module1 = CDbl(Instance.TextBox1.Text)
        If Instance.RadioButton48.Checked = True Then
            投影面 = 1
        ElseIf Instance.RadioButton47.Checked = True Then
            投影面 = 2
        End If                                                           'Module,1
        NA1 = CDbl(Instance.TextBox7.Text)     'kaiten
        Drum04 = CDbl(Instance.TextBox6.Text)
        WAA04 = CDbl(Instance.TextBox9.Text)
        DLE04 = CDbl(Instance.TextBox8.Text)
        Wide = CDbl(Instance.TextBox13.Text)
        ' 標準実測 uses the codes 1, 2 and 4; no button maps to 3, and 0 means none of the three is
        ' checked.
        If Instance.RadioButton19.Checked = True Then
            標準実測 = 1
        ElseIf Instance.RadioButton18.Checked = True Then
            標準実測 = 2
        ElseIf Instance.RadioButton40.Checked = True Then
            標準実測 = 4
        End If                                                  'hyouzyunn
        T04 = CDbl(Instance.TextBox14.Text)
        ' PAI is used only to turn the two angle boxes from degrees into radians.
        PAI = 3.14159265358979
        ' The angle is converted from degrees to radians and its sign is flipped. Example:
        ' TextBox12 = 30 gives FX27 = -3.14159265358979 * 30 / 180 ≈ -0.5236. FX2 on the next line
        ' is computed the same way from TextBox11.
        FX27 = -PAI * CDbl(Instance.TextBox12.Text) / 180
        FX2 = -PAI * CDbl(Instance.TextBox11.Text) / 180           '傾斜
        ' The codes follow the order in which the buttons are tested (RadioButton14, 41, 10, 50
        ' give 1 to 4), not the numbers in the control names.
        If Instance.RadioButton14.Checked = True Then
            外周形状 = 1
        ElseIf Instance.RadioButton41.Checked = True Then
            外周形状 = 2
        ElseIf Instance.RadioButton10.Checked = True Then
            外周形状 = 3
        ElseIf Instance.RadioButton50.Checked = True Then
            外周形状 = 4
        End If      'gaisyuu

        ' Only the first checked button in this chain sets 補正 (1 to 7). If grouping ever let two
        ' be checked at once, the earlier one in the chain would win.
        If Instance.RadioButton26.Checked = True Then
            補正 = 1
        ElseIf Instance.RadioButton25.Checked = True Then
            補正 = 2
        ElseIf Instance.RadioButton27.Checked = True Then
            補正 = 3
        ElseIf Instance.RadioButton24.Checked = True Then
            補正 = 4
        ElseIf Instance.RadioButton30.Checked = True Then
            補正 = 5
        ElseIf Instance.RadioButton29.Checked = True Then
            補正 = 6
        ElseIf Instance.RadioButton31.Checked = True Then
            補正 = 7
        End If
        ' These values are stored exactly as typed, with no unit conversion, unlike FX27 and FX2.
        AV8 = CDbl(Instance.TextBox36.Text)
        Pd5 = CDbl(Instance.TextBox40.Text)
        FR4 = CDbl(Instance.TextBox39.Text)
        FRo = CDbl(Instance.TextBox38.Text)
        FRpo = CDbl(Instance.TextBox37.Text)
        T05 = CDbl(Instance.TextBox41.Text)
        FRp1 = CDbl(Instance.TextBox42.Text)
        AV07 = CDbl(Instance.TextBox43.Text)
        歯厚誤差 = CDbl(Instance.TextBox2.Text)
        DZS5 = CDbl(Instance.TextBox3.Text)
        熱処理炎焼入高周波焼入 = CDbl(Instance.TextBox5.Text)
        beta0 = CDbl(Instance.TextBox4.Text)                               '誤差
        '接触
        ZELS = CDbl(Instance.TextBox17.Text)
        SC17 = CDbl(Instance.TextBox24.Text)
        SE16 = CDbl(Instance.TextBox31.Text)
        TZ17 = CDbl(Instance.TextBox18.Text)
        ZI17 = CDbl(Instance.TextBox28.Text)
        KA4 = CDbl(Instance.TextBox35.Text)
        ZP5 = CDbl(Instance.TextBox16.Text)
        ZELI = CDbl(Instance.TextBox27.Text)
        PT14 = CDbl(Instance.TextBox34.Text)
        beta = CDbl(Instance.TextBox15.Text)
        接触A種 = CDbl(Instance.TextBox26.Text)
        PT15 = CDbl(Instance.TextBox33.Text)
        接触角A = CDbl(Instance.TextBox19.Text)
        TZ21 = CDbl(Instance.TextBox25.Text)
        ZI21 = CDbl(Instance.TextBox32.Text)
        KA5 = CDbl(Instance.TextBox20.Text)
        ddx = CDbl(Instance.TextBox23.Text)
        ZX15 = CDbl(Instance.TextBox30.Text)
        SE17 = CDbl(Instance.TextBox21.Text)
        SC18 = CDbl(Instance.TextBox22.Text)
        FX28 = CDbl(Instance.TextBox29.Text)
        ' ReDim データ(60) creates indices 0 through 60, which is 61 elements. Only slots 1 to 49 are
        ' assigned below, so slot 0 and slots 50 to 60 are always returned as 0.0. 種別 and FX2 sit
        ' at 48 and 49, apart from the other values.
        ReDim データ(60)
        データ(48) = 種別
        データ(1) = No
        データ(2) = ZX24
        データ(3) = ZC5矯正前仕上
        データ(4) = Module1
        データ(5) = 投影面
        データ(6) = NA1
        データ(7) = Drum04
        データ(8) = WAA04
        データ(9) = DLE04
        データ(10) = Wide
        データ(11) = 標準実測
        データ(12) = T04
        データ(13) = FX27
        データ(49) = FX2
        データ(14) = 外周形状
        データ(15) = 補正
        データ(16) = AV8
        データ(17) = Pd5
        データ(18) = FR4
        データ(19) = FRo
        データ(20) = FRpo
        データ(21) = T05
        データ(22) = FRp1
        データ(23) = 歯厚誤差
        データ(24) = DZS5
        データ(25) = 熱処理炎焼入高周波焼入
        データ(26) = beta0
        データ(27) = ZELS
        データ(28) = SC17
        データ(29) = SE16
        データ(30) = TZ17
        データ(31) = ZI17
        データ(32) = KA4
        データ(33) = ZP5
        データ(34) = ZELI
        データ(35) = PT14
        データ(36) = beta
        データ(37) = 接触A種
        データ(38) = PT15
        データ(39) = 接触角A
        データ(40) = TZ21
        データ(41) = ZI21
        データ(42) = KA5
        データ(43) = ddx
        データ(44) = ZX15
        データ(45) = SE17
        データ(46) = SC18
        データ(47) = FX28
        ' A new array is built on every call and no field of the form is changed, so calling this
        ' repeatedly has no side effects beyond reading the controls.
        Return データ
    End Function

    ''' <summary>
    ''' Empty handler: clicking Label152 has no effect.
    ''' </summary>
    Private Sub Label152_Click(sender As Object, e As EventArgs) Handles Label152.Click
    End Sub

    ''' <summary>
    ''' Empty handler: clicking PictureBox12 has no effect.
    ''' </summary>
    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click

    End Sub
End Class
