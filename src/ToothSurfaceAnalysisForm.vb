' Runs one tooth-surface pass of the analysis. It reads analysis settings, gear settings and
' design results from other singleton forms, changes radio-button and text-box state on those
' forms for the pass, calls 歯面１Ｂ once or more, then puts that state back. Output goes to Shift_JIS
' text files made of 50-field comma-separated rows: a user-chosen file when r is 1 or 34, and a
' fixed file under the program's System folder when the mode i is 2 or 4. Each file is first
' truncated and given a header row, then reopened in append mode to add three closing rows.
' Nothing is passed in or returned; everything travels through shared form state, so the order of
' set, call and restore steps matters.
Option Explicit On

Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ToothSurfaceAnalysisForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for designer components; InitializeComponent creates it and Dispose releases it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Releases the container only on an explicit dispose (disposing True). The Finally block makes
    ''' sure the base Form cleanup still runs if releasing the container throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Text = "解析歯面１Ｂ"
    End Sub

    ''' <summary>
    ''' Returns the folder of the entry assembly's file, which is the root for the User and System
    ''' data paths below. With no entry assembly it returns an empty string, so a path such as
    ''' "\System\..." built from it is rooted at the current drive instead of the program folder.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' Sequence: read settings, ask for an output file when needed, write the header rows, run 歯面１Ｂ
    ''' under one or two temporary settings, write the closing rows, then restore the forms.
    ''' Text-box values are turned into Double by implicit conversion, so a box with empty or
    ''' non-numeric text throws InvalidCastException at the line that reads it.
    ''' </summary>
    Sub ControlToothSurface()
        Dim set_middle As Double, hougen180 As Double, old_r As Double, deta_ou As Double
        Dim filename2 As String
        Dim lr2 As Double, pickin_hougenX As Double
        ' These Doubles act as 0/1 snapshots of the buttons on entry. Locals start at 0, so a flag
        ' stays 0 unless its button was checked.
        Dim rb22_on As Double, rb35_on As Double, rb36_on As Double, rb55_on As Double
        Dim initial_dir As String

        図解析図.Instance.TextBox15.Text = 0
        図解析図.Instance.Refresh()

        ' The snapshots from these three checks drive the temporary direction swap just below, the
        ' restore in the Cancel branch and the restore at the end.
        If 設定歯車設定.Instance.RadioButton55.Checked = True Then
            rb55_on = 1
        End If
        If 設定歯車設定.Instance.RadioButton36.Checked = True Then
            rb36_on = 1
        End If
        If 設定歯車設定.Instance.RadioButton35.Checked = True Then
            rb35_on = 1
        End If
        ' With RadioButton55 on, the checked direction is swapped for the pass: 36 on entry
        ' becomes 35 during the pass, and 35 on entry becomes 36.
        If rb55_on = 1 And rb36_on = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        ' This tests the entry snapshot, not the live button, so the swap made on the line above
        ' cannot trigger this one and undo it.
        If rb55_on = 1 And rb35_on = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        ' rb22_on records whether RadioButton22 was chosen. The pass then runs with RadioButton20
        ' checked, goes back to RadioButton22 only around the 歯面１Ｂ calls, and is restored at the
        ' end.
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            rb22_on = 1
        End If
        If 設定表示設定.Instance.RadioButton22.Checked = True Then
            設定表示設定.Instance.RadioButton20.Checked = True
        End If

        Dim kyocyo() As Double
        Dim kaisekidata_allz1720() As Double
        Dim gearsetteing() As Double
        Dim kyocyo52, kyocyo53, kyocyo54, kyocyo55 As Double
        Dim a1, bunsi2, kyocyo37, kyocyo40, kyocyo38, K, m0, kyocyo31, kyocyo33, kyocyo34, kyocyo32, kyocyo35, kyocyo36 As Double
        Dim bunsi, gearnametexthougen, gearnametextshiki1, kinkaiX180, haguruma01, b, c, m, jc, s12, s11, i, nr_pnr_data As Double
        Dim kyocyo58, kyocyo59, kyocyo60, kyocyo61, kyocyo62, kyocyo63, kyocyo64, kyocyo65, kyocyo66 As Double
        Dim r_tooth_txt, l, y, kyocyo20, shinha, haguruma11, c1, q, p, kyocyo71, kyocyo56, kyocyo72, kyocyo57 As Double
        Dim o, r2, cyo_button, o_hanni, haguruma13, l2, haguruma14, pikin_kaisu, haguruma14_2, r As Double
        Dim kyocyo41, kyocyo42, kyocyo78, kyocyo82, kyocyo86, kyocyo90 As Double
        Dim kyocyo67, z1, kyocyo79, kyocyo83, kyocyo87, kyocyo91, kyocyo68, yita_10, lr1, b2, d1 As Double
        Dim kyocyo80, kyocyo84, kyocyo88, kyocyo92, kyocyo69, hme, pie, kyocyo77, kyocyo81, kyocyo85, kyocyo89, kyocyo45, kyocyo46 As Double
        Dim pickin_yokomenkansuu, pickin_zure, kijyun2, pickin_kijyun, kyocyo73, g, kyocyo16, kyocyo43, kyocyo44 As Double
        Dim pickin_hougen, d, pikin_tooth_max As Double
        ' Fixed pi value, used only to turn radians into degrees as 180 * x / Mitsu.
        Dim Mitsu As Double = 3.14159265358979

        ' The array returned by 解析設定 replaces the ReDim one, so its own length decides the valid
        ' indices. Indices up to 41 are read below, and a shorter array throws
        ' IndexOutOfRangeException.
        ReDim kaisekidata_allz1720(60)
        kaisekidata_allz1720 = ホーム.Instance.解析設定()

        ' r decides the file output and which 歯面１Ｂ calls run (values 1, 3, 34 and 36 are tested).
        ' i, read from index 33, selects the calculation branch.
        r = kaisekidata_allz1720(5)
        s11 = kaisekidata_allz1720(30)
        i = kaisekidata_allz1720(33)
        s12 = kaisekidata_allz1720(39)
        Dim remda, kyocyo15 As Double
        Dim edr2 As Double
        edr2 = kaisekidata_allz1720(36)
        o_hanni = kaisekidata_allz1720(40)
        cyo_button = kaisekidata_allz1720(41)
        r_tooth_txt = kaisekidata_allz1720(2)
        l = kaisekidata_allz1720(10)
        nr_pnr_data = kaisekidata_allz1720(15)
        jc = kaisekidata_allz1720(11)
        m = kaisekidata_allz1720(12)
        m0 = kaisekidata_allz1720(37)
        shinha = kaisekidata_allz1720(25)
        ' These four values are read before any file is opened, so bad text here stops the method
        ' with nothing written.
        p = DetailSettingsFormII.Instance.TextBox3.Text
        q = DetailSettingsFormII.Instance.TextBox2.Text
        pikin_tooth_max = DetailSettingsFormII.Instance.TextBox4.Text
        y = DetailSettingsFormII.Instance.TextBox5.Text

        ' The returned gear-settings array replaces the ReDim one, and it needs indices up to 24.
        ReDim gearsetteing(60)
        gearsetteing = 設定歯車設定.Instance.歯車設定()

        haguruma01 = gearsetteing(1)
        haguruma11 = gearsetteing(11)
        ' This value of o is overwritten with +1 or -1 in each mode branch when one of the
        ' direction buttons is checked.
        o = gearsetteing(12)
        haguruma13 = gearsetteing(13)
        haguruma14 = gearsetteing(14)
        haguruma14_2 = haguruma14
        c1 = gearsetteing(21)
        r2 = gearsetteing(22)
        l2 = gearsetteing(23)
        pikin_kaisu = gearsetteing(24)

        ReDim kyocyo(300)
        ' The design-results array must reach index 92, the highest index read below.
        kyocyo = 設計諸元設計.Instance.ComputeGearDesignResults()

        K = kyocyo(11)
        pie = kyocyo(1)
        b = kyocyo(3)
        b2 = b
        lr1 = b
        c = kyocyo(4)
        d1 = c
        lr1 = b
        d = kyocyo(12)
        a1 = kyocyo(13)
        g = kyocyo(14)
        kyocyo15 = kyocyo(15)
        kyocyo16 = kyocyo(16)
        z1 = kyocyo(17)
        yita_10 = kyocyo(18)
        hme = kyocyo(19)
        kyocyo20 = kyocyo(20)
        remda = kyocyo(2)
        kyocyo31 = kyocyo(31)
        kyocyo32 = kyocyo(32)
        kyocyo33 = kyocyo(33)
        kyocyo34 = kyocyo(34)
        kyocyo35 = kyocyo(35)
        kyocyo36 = kyocyo(36)
        kyocyo37 = kyocyo(37)
        kyocyo38 = kyocyo(38)
        kyocyo41 = kyocyo(41)
        kyocyo42 = kyocyo(42)
        kyocyo43 = kyocyo(43)
        kyocyo44 = kyocyo(44)
        kyocyo45 = kyocyo(45)
        kyocyo46 = kyocyo(46)
        bunsi2 = kyocyo(39)
        kyocyo40 = kyocyo(40)

        kyocyo52 = kyocyo(52)
        kyocyo53 = kyocyo(53)
        kyocyo54 = kyocyo(54)
        kyocyo55 = kyocyo(55)

        kyocyo58 = kyocyo(58)
        kyocyo59 = kyocyo(59)
        kyocyo60 = kyocyo(60)
        kyocyo61 = kyocyo(61)
        kyocyo62 = kyocyo(62)
        kyocyo63 = kyocyo(63)
        kyocyo64 = kyocyo(64)
        kyocyo65 = kyocyo(65)
        kyocyo66 = kyocyo(66)
        kyocyo67 = kyocyo(67)
        kyocyo68 = kyocyo(68)
        kyocyo69 = kyocyo(69)

        kyocyo73 = kyocyo(73)
        kyocyo71 = kyocyo(71)
        kyocyo72 = kyocyo(72)
        kyocyo56 = kyocyo(56)
        kyocyo57 = kyocyo(57)
        kyocyo77 = kyocyo(77)
        kyocyo78 = kyocyo(78)
        kyocyo79 = kyocyo(79)
        kyocyo80 = kyocyo(80)
        kyocyo81 = kyocyo(81)
        kyocyo82 = kyocyo(82)
        kyocyo83 = kyocyo(83)
        kyocyo84 = kyocyo(84)
        kyocyo85 = kyocyo(85)
        kyocyo86 = kyocyo(86)
        kyocyo87 = kyocyo(87)
        kyocyo88 = kyocyo(88)
        kyocyo89 = kyocyo(89)
        kyocyo90 = kyocyo(90)
        kyocyo91 = kyocyo(91)
        kyocyo92 = kyocyo(92)

        ' Squaring and then taking the root gives the absolute value, so -4 becomes 4. lr1 is the
        ' divisor of the -180 / lr1 term in modes 2 to 4. Because the arithmetic is Double, a zero
        ' gives an infinite angle instead of an exception.
        lr1 = Math.Sqrt(lr1 ^ 2)

        lr2 = Math.Sqrt(lr2 ^ 2)

        ' With RadioButton23 checked, the pass is forced into mode 1 and RadioButton1 on
        ' HomeDetailSettingsForm is selected. The mode read from the settings array is kept in
        ' old_r and put back near the end.
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            old_r = i
            HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            i = 1
        End If


        ' In the same case a checked CheckBox30 is cleared for the pass, and set_middle records
        ' that it must be re-checked afterwards.
        If 設定表示設定.Instance.RadioButton23.Checked = True And HomeDetailSettingsForm.Instance.CheckBox30.Checked = True Then
            set_middle = 1

            HomeDetailSettingsForm.Instance.CheckBox30.Checked = False
        End If


        ' Only r = 1 and r = 34 write a user file, so only those values show the save dialog.
        Select Case r
            Case 1, 34


                Dim DATEN1 As New SaveFileDialog()
                ' The starting folder depends on the output type. If RadioButton17 and
                ' RadioButton11 or 12 are all checked, the later assignment wins; if none is
                ' checked, initial_dir stays Nothing.
                If DetailSettingsForm.Instance.RadioButton17.Checked = True Then


                    ' The path is built by plain concatenation under the User folder next to the
                    ' executable.
                    initial_dir = GetExeAppPath() & "\User\歯面２外形データ"


                End If

                If DetailSettingsForm.Instance.RadioButton12.Checked = True _
                Or DetailSettingsForm.Instance.RadioButton11.Checked = True Then


                    initial_dir = GetExeAppPath() & "\User\歯面２織面データ"

                End If

                ' Text files are listed first, and the all-files entry allows any extension.
                DATEN1.InitialDirectory = initial_dir
                DATEN1.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"
                ' Cancel puts back the direction buttons swapped above and leaves the method here.
                If DATEN1.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                    ' The chosen path is kept in filename2 for both writes to this file and is
                    ' shown in TextBox14 on DetailSettingsForm.
                    Dim filename As String = DATEN1.FileName

                    filename2 = filename

                    DetailSettingsForm.Instance.TextBox14.Text = filename2

                Else
                    If rb55_on = 1 And rb36_on = 1 Then 設定歯車設定.Instance.RadioButton36.Checked = True
                    If rb55_on = 1 And rb35_on = 1 Then 設定歯車設定.Instance.RadioButton35.Checked = True
                    Exit Sub
                End If




        End Select

        ' Append set to False truncates an existing file, so each run starts the user file with
        ' exactly one header row.
        Select Case r
            Case 1, 34

                Dim ENKODING As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                Dim sw As New System.IO.StreamWriter(filename2, False, ENKODING)

                ' deta_ou is the row number written in field 0; the header row is always number 1.
                deta_ou = 1

                ' Every row has 50 fields joined by commas, so each line carries 49 commas. Field
                ' 0 is the row number, field 1 the literal "D=", field 2 a numeric code (0 here),
                ' field 3 text, and fields 4 to 49 are empty.
                Dim buf(49) As String
                buf(0) = deta_ou
                buf(1) = "D="
                buf(2) = 0
                buf(3) = "ＷＩウォームギヤ解析ソフト"
                buf(4) = ""
                buf(5) = ""
                buf(6) = ""
                buf(7) = ""
                buf(8) = ""
                buf(9) = ""
                buf(10) = ""
                buf(11) = ""
                buf(12) = ""
                buf(13) = ""
                buf(14) = ""
                buf(15) = ""
                buf(16) = ""
                buf(17) = ""
                buf(18) = ""
                buf(19) = ""
                buf(20) = ""
                buf(21) = ""
                buf(22) = ""
                buf(23) = ""
                buf(24) = ""
                buf(25) = ""
                buf(26) = ""
                buf(27) = ""
                buf(28) = ""
                buf(29) = ""
                buf(30) = ""
                buf(31) = ""
                buf(32) = ""
                buf(33) = ""
                buf(34) = ""
                buf(35) = ""
                buf(36) = ""
                buf(37) = ""
                buf(38) = ""
                buf(39) = ""
                buf(40) = ""
                buf(41) = ""
                buf(42) = ""
                buf(43) = ""
                buf(44) = ""
                buf(45) = ""
                buf(46) = ""
                buf(47) = ""
                buf(48) = ""
                buf(49) = ""
                Dim bufs As String() = buf
                Dim join As String = String.Join(",", bufs)
                sw.WriteLine(join)

                sw.Close()


        End Select


        ' Modes 2 and 4 also write a header row, to the fixed system file, truncating it first.
        ' Modes 1 and 3 write no system header, and when r and i both match, both files get a
        ' header.
        Select Case i

            Case 2, 4

                Dim ENKODING As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                Dim sw As New System.IO.StreamWriter(GetExeAppPath() & "\System\各種データ\歯面２.txt", False, ENKODING)

                deta_ou = 1

                Dim buf(49) As String
                buf(0) = deta_ou
                buf(1) = "D="
                buf(2) = 0
                buf(3) = "ＷＩウォームギヤ解析ソフト"
                buf(4) = ""
                buf(5) = ""
                buf(6) = ""
                buf(7) = ""
                buf(8) = ""
                buf(9) = ""
                buf(10) = ""
                buf(11) = ""
                buf(12) = ""
                buf(13) = ""
                buf(14) = ""
                buf(15) = ""
                buf(16) = ""
                buf(17) = ""
                buf(18) = ""
                buf(19) = ""
                buf(20) = ""
                buf(21) = ""
                buf(22) = ""
                buf(23) = ""
                buf(24) = ""
                buf(25) = ""
                buf(26) = ""
                buf(27) = ""
                buf(28) = ""
                buf(29) = ""
                buf(30) = ""
                buf(31) = ""
                buf(32) = ""
                buf(33) = ""
                buf(34) = ""
                buf(35) = ""
                buf(36) = ""
                buf(37) = ""
                buf(38) = ""
                buf(39) = ""
                buf(40) = ""
                buf(41) = ""
                buf(42) = ""
                buf(43) = ""
                buf(44) = ""
                buf(45) = ""
                buf(46) = ""
                buf(47) = ""
                buf(48) = ""
                buf(49) = ""
                Dim bufs As String() = buf
                Dim join As String = String.Join(",", bufs)
                sw.WriteLine(join)

                sw.Close()


        End Select

        ' The counter is parked in TextBox13 and read back after the 歯面１Ｂ calls, so the closing
        ' rows continue from whatever number that text box holds then.
        DetailSettingsForm.Instance.TextBox13.Text = deta_ou

        ' Mode 1 runs 歯面１Ｂ with a single temporary TextBox12 value. Modes 2 to 4 run it first with
        ' an offset value and then again with a value built for the current direction.
        Select Case i


            Case 1

                ' The user's TextBox12 and TextBox11 values are saved as numbers so they can be
                ' written back after the calls; non-numeric text throws here.
                gearnametexthougen = 設定表示設定.Instance.TextBox12.Text
                gearnametextshiki1 = 設定表示設定.Instance.TextBox11.Text

                ' o becomes +1 for RadioButton36 and -1 for RadioButton35. With neither checked it
                ' keeps the gear-setting value, and the restore below then re-checks neither.
                If 設定歯車設定.Instance.RadioButton36.Checked = True Then

                    o = 1

                ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                    o = -1

                End If


                ' Without RadioButton22, TextBox12 is written back with its own value for the
                ' call.
                bunsi = gearnametexthougen

                If rb22_on = 1 Then

                    ' Worked example: TextBox13 = 45, TextBox14 = 3 and z1 = 40 give 2. With remda
                    ' = 0.1 rad, 2 * tan 0.1 ≈ 0.2007. With g = 0, dividing by cos 0 = 1 and by 40
                    ' gives ≈ 0.005017 rad, and times 180 / pi that is ≈ 0.287 degrees, which goes
                    ' into TextBox12.
                    pickin_hougen = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - z1
                    pickin_yokomenkansuu = pickin_hougen * Math.Tan(remda)

                    pickin_kijyun = pickin_yokomenkansuu / Math.Cos(g) / z1

                    bunsi = 180 * pickin_kijyun / Mitsu


                End If

                設定表示設定.Instance.TextBox12.Text = bunsi

                ' RadioButton22 is re-selected only for as long as the 歯面１Ｂ calls run.
                If rb22_on = 1 Then

                    設定表示設定.Instance.RadioButton22.Checked = True

                End If

                ' For r = 1 both this Select and the next one match, so 歯面１Ｂ runs twice in a row.
                ' r = 3 runs only the first call and r = 34 only the second.
                Select Case r

                    Case 1, 3

                        歯面１Ｂ()

                End Select

                Select Case r
                    Case 1, 34
                        歯面１Ｂ()

                End Select

                ' After the calls the display goes back to RadioButton20, and the saved TextBox12
                ' and TextBox11 values are written back.
                If rb22_on = 1 Then

                    設定表示設定.Instance.RadioButton20.Checked = True

                End If

                設定表示設定.Instance.TextBox12.Text = gearnametexthougen
                設定表示設定.Instance.TextBox11.Text = gearnametextshiki1

                ' Re-selects the direction button that matched o when this branch began.
                If o = 1 Then

                    設定歯車設定.Instance.RadioButton36.Checked = True

                ElseIf o = -1 Then

                    設定歯車設定.Instance.RadioButton35.Checked = True

                End If
            ' Modes 2, 3 and 4 share this path. A first pass is offset by the pickin angle, then a
            ' second pass runs for the direction in o.
            Case 2, 3, 4

                gearnametexthougen = 設定表示設定.Instance.TextBox12.Text
                gearnametextshiki1 = 設定表示設定.Instance.TextBox11.Text

                If 設定歯車設定.Instance.RadioButton36.Checked = True Then

                    o = 1

                ElseIf 設定歯車設定.Instance.RadioButton35.Checked = True Then
                    o = -1

                End If


                ' With RadioButton22 off, hougen180 stays 0, so the first pass uses the saved
                ' TextBox12 value unchanged.
                If rb22_on = 1 Then

                    pickin_hougen = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - z1
                    pickin_yokomenkansuu = pickin_hougen * Math.Tan(remda)

                    pickin_kijyun = pickin_yokomenkansuu / Math.Cos(g) / z1

                    hougen180 = 180 * pickin_kijyun / Mitsu

                End If

                ' The offset is added to the saved value; for example 0.287 + 10 gives 10.287.
                bunsi = hougen180 + gearnametexthougen

                設定表示設定.Instance.TextBox12.Text = bunsi

                If rb22_on = 1 Then

                    設定表示設定.Instance.RadioButton22.Checked = True

                End If


                Select Case r

                    Case 1, 3

                        歯面１Ｂ()

                End Select


                Select Case r
                    Case 1, 34
                        歯面１Ｂ()

                End Select

                If rb22_on = 1 Then

                    設定表示設定.Instance.RadioButton20.Checked = True

                End If

                ' For direction +1 a second pass runs with the gear switched to RadioButton35 and
                ' a combined angle in TextBox12. The button goes back to 36 afterwards.
                If o = 1 Then

                    ' Reads 設計基本諸元設計 through its default form instance rather than .Instance.
                    ' kinkaiX180 is this value divided by cos g and by z1, in degrees; for example
                    ' 2 / 1 / 40 = 0.05 rad ≈ 2.865 degrees.
                    bunsi2 = 設計基本諸元設計.TextBox12.Text / Math.Cos(g)

                    kijyun2 = bunsi2 / z1

                    kinkaiX180 = 180 * kijyun2 / Mitsu

                    ' pickin_hougenX is assigned only when RadioButton22 was on. Otherwise it
                    ' stays 0, and the shift comes from pickin_zure alone.
                    If rb22_on = 1 Then

                        pickin_hougen = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - z1
                        pickin_hougenX = pickin_hougen * Math.Tan(remda)

                    End If

                    ' The value is -2 * kyocyo20 * (kyocyo41 + kyocyo43) * tan remda. For example,
                    ' 1, 0.5 and 0.25 with remda = 0.1 give about -0.150.
                    pickin_zure = -kyocyo20 * (kyocyo41 + kyocyo43) * 2 * Math.Tan(remda)
                    pickin_yokomenkansuu = pickin_hougenX + pickin_zure
                    pickin_kijyun = pickin_yokomenkansuu / Math.Cos(g) / z1
                    hougen180 = 180 * pickin_kijyun / Mitsu

                    ' -360 * (Mitsu / lr1 / 2) / Mitsu simplifies to -180 / lr1, for example -45
                    ' when lr1 = 4. The shift angle, the base angle and o times the saved
                    ' TextBox12 value are added to it.
                    bunsi = -360 * (Mitsu / lr1 / 2) / Mitsu + hougen180 + kinkaiX180 + o * gearnametexthougen
                    設定表示設定.Instance.TextBox12.Text = bunsi
                    設定歯車設定.Instance.RadioButton35.Checked = True

                    If rb22_on = 1 Then

                        設定表示設定.Instance.RadioButton22.Checked = True

                    End If

                    Select Case r

                        Case 1, 3

                            歯面１Ｂ()

                    End Select

                    Select Case r
                        Case 1, 34

                            歯面１Ｂ()

                    End Select

                    If rb22_on = 1 Then

                        設定表示設定.Instance.RadioButton20.Checked = True

                    End If


                    設定歯車設定.Instance.RadioButton36.Checked = True


                End If


                ' Mirror of the +1 block: the gear is switched to RadioButton36 for the pass and
                ' back to 35 afterwards, and here o also multiplies hougen180.
                If o = -1 Then

                    bunsi2 = 設計基本諸元設計.TextBox12.Text / Math.Cos(g)

                    kijyun2 = bunsi2 / z1

                    kinkaiX180 = 180 * kijyun2 / Mitsu

                    If rb22_on = 1 Then

                        pickin_hougen = 設計諸元設計.Instance.TextBox13.Text - 設計諸元設計.Instance.TextBox14.Text - z1
                        pickin_hougenX = pickin_hougen * Math.Tan(remda)

                    End If

                    pickin_zure = -kyocyo20 * (kyocyo41 + kyocyo43) * 2 * Math.Tan(remda)
                    pickin_yokomenkansuu = pickin_hougenX + pickin_zure
                    pickin_kijyun = pickin_yokomenkansuu / Math.Cos(g) / z1
                    hougen180 = 180 * pickin_kijyun / Mitsu

                    bunsi = -360 * (Mitsu / lr1 / 2) / Mitsu + o * hougen180 + kinkaiX180 + o * gearnametexthougen
                    ' With o = -1 the negation gives 180 / lr1 + hougen180 - kinkaiX180 + saved
                    ' value. For example, lr1 = 4, hougen180 = 0.3, kinkaiX180 = 2.865 and a saved
                    ' 10 give 45 + 0.3 - 2.865 + 10 = 52.435.
                    bunsi = -bunsi

                    設定表示設定.Instance.TextBox12.Text = bunsi

                    設定歯車設定.Instance.RadioButton36.Checked = True


                    If rb22_on = 1 Then


                        設定表示設定.Instance.RadioButton22.Checked = True

                    End If

                    Select Case r

                        Case 1, 3

                            歯面１Ｂ()

                    End Select

                    Select Case r
                        Case 1, 34

                            歯面１Ｂ()

                    End Select

                    If rb22_on = 1 Then

                        設定表示設定.Instance.RadioButton20.Checked = True

                    End If


                    設定歯車設定.Instance.RadioButton35.Checked = True


                End If

                設定表示設定.Instance.TextBox12.Text = gearnametexthougen
                設定表示設定.Instance.TextBox11.Text = gearnametextshiki1

                ' Same final restore of direction as at the end of mode 1.
                If o = 1 Then

                    設定歯車設定.Instance.RadioButton36.Checked = True

                ElseIf o = -1 Then

                    設定歯車設定.Instance.RadioButton35.Checked = True

                End If

        End Select

        ' End-of-pass undo of the RadioButton55 swap made at the top, again driven by the entry
        ' snapshots.
        If rb55_on = 1 And rb36_on = 1 Then
            設定歯車設定.Instance.RadioButton36.Checked = True
        End If
        If rb55_on = 1 And rb35_on = 1 Then
            設定歯車設定.Instance.RadioButton35.Checked = True
        End If
        ' Puts RadioButton22 back if it was the user's choice on entry.
        If rb22_on = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        ' Puts the saved mode back and selects its button: 1 selects RadioButton1, 3 selects
        ' RadioButton2, 2 selects RadioButton3. Any other value leaves the buttons as they are.
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            i = old_r
            If i = 1 Then
                HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
            ElseIf i = 3 Then
                HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
            ElseIf i = 2 Then
                HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
            End If
        End If

        ' Re-checks CheckBox30 only if it was cleared at the start.
        If 設定表示設定.Instance.RadioButton23.Checked = True And set_middle = 1 Then
            HomeDetailSettingsForm.Instance.CheckBox30.Checked = True
        End If

        ' The counter is read back from the text box instead of using the local copy.
        deta_ou = DetailSettingsForm.Instance.TextBox13.Text

        ' Reopens the chosen file in append mode and adds three closing rows numbered n, n+1 and
        ' n+2. The first has code 0 and empty text, the second has code 9 and the fixed marker
        ' text, and the third has code 0 again. For example, a count of 120 gives rows 120, 121
        ' and 122.
        Select Case r
            Case 1, 34

                Dim ENKODING As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                Dim sw As New System.IO.StreamWriter(filename2, True, ENKODING)

                Dim buf(49) As String
                buf(0) = deta_ou
                buf(1) = "D="
                buf(2) = 0
                buf(3) = ""
                buf(4) = ""
                buf(5) = ""
                buf(6) = ""
                buf(7) = ""
                buf(8) = ""
                buf(9) = ""
                buf(10) = ""
                buf(11) = ""
                buf(12) = ""
                buf(13) = ""
                buf(14) = ""
                buf(15) = ""
                buf(16) = ""
                buf(17) = ""
                buf(18) = ""
                buf(19) = ""
                buf(20) = ""
                buf(21) = ""
                buf(22) = ""
                buf(23) = ""
                buf(24) = ""
                buf(25) = ""
                buf(26) = ""
                buf(27) = ""
                buf(28) = ""
                buf(29) = ""
                buf(30) = ""
                buf(31) = ""
                buf(32) = ""
                buf(33) = ""
                buf(34) = ""
                buf(35) = ""
                buf(36) = ""
                buf(37) = ""
                buf(38) = ""
                buf(39) = ""
                buf(40) = ""
                buf(41) = ""
                buf(42) = ""
                buf(43) = ""
                buf(44) = ""
                buf(45) = ""
                buf(46) = ""
                buf(47) = ""
                buf(48) = ""
                buf(49) = ""

                Dim bufs As String() = buf
                Dim join As String = String.Join(",", bufs)
                sw.WriteLine(join)

                ' Each closing row takes the next number.
                deta_ou += 1

                Dim buf1(49) As String
                buf1(0) = deta_ou
                buf1(1) = "D="
                buf1(2) = 9
                buf1(3) = "●終了"
                buf1(4) = ""
                buf1(5) = ""
                buf1(6) = ""
                buf1(7) = ""
                buf1(8) = ""
                buf1(9) = ""
                buf1(10) = ""
                buf1(11) = ""
                buf1(12) = ""
                buf1(13) = ""
                buf1(14) = ""
                buf1(15) = ""
                buf1(16) = ""
                buf1(17) = ""
                buf1(18) = ""
                buf1(19) = ""
                buf1(20) = ""
                buf1(21) = ""
                buf1(22) = ""
                buf1(23) = ""
                buf1(24) = ""
                buf1(25) = ""
                buf1(26) = ""
                buf1(27) = ""
                buf1(28) = ""
                buf1(29) = ""
                buf1(30) = ""
                buf1(31) = ""
                buf1(32) = ""
                buf1(33) = ""
                buf1(34) = ""
                buf1(35) = ""
                buf1(36) = ""
                buf1(37) = ""
                buf1(38) = ""
                buf1(39) = ""
                buf1(40) = ""
                buf1(41) = ""
                buf1(42) = ""
                buf1(43) = ""
                buf1(44) = ""
                buf1(45) = ""
                buf1(46) = ""
                buf1(47) = ""
                buf1(48) = ""
                buf1(49) = ""

                Dim bufu As String() = buf1
                Dim joinu As String = String.Join(",", bufu)
                sw.WriteLine(joinu)

                deta_ou += 1

                Dim buf2(49) As String
                buf2(0) = deta_ou

                buf2(1) = "D="
                buf2(2) = 0
                buf2(3) = ""
                buf2(4) = ""
                buf2(5) = ""
                buf2(6) = ""
                buf2(7) = ""
                buf2(8) = ""
                buf2(9) = ""
                buf2(10) = ""
                buf2(11) = ""
                buf2(12) = ""
                buf2(13) = ""
                buf2(14) = ""
                buf2(15) = ""
                buf2(16) = ""
                buf2(17) = ""
                buf2(18) = ""
                buf2(19) = ""
                buf2(20) = ""
                buf2(21) = ""
                buf2(22) = ""
                buf2(23) = ""
                buf2(24) = ""
                buf2(25) = ""
                buf2(26) = ""
                buf2(27) = ""
                buf2(28) = ""
                buf2(29) = ""
                buf2(30) = ""
                buf2(31) = ""
                buf2(32) = ""
                buf2(33) = ""
                buf2(34) = ""
                buf2(35) = ""
                buf2(36) = ""
                buf2(37) = ""
                buf2(38) = ""
                buf2(39) = ""
                buf2(40) = ""
                buf2(41) = ""
                buf2(42) = ""
                buf2(43) = ""
                buf2(44) = ""
                buf2(45) = ""
                buf2(46) = ""
                buf2(47) = ""
                buf2(48) = ""
                buf2(49) = ""

                Dim bufv As String() = buf2
                Dim joinv As String = String.Join(",", bufv)
                sw.WriteLine(joinv)

                sw.Close()


        End Select


        ' When the mode is 2 or 4, the fixed system file gets the same three closing rows with the
        ' same numbering.
        Select Case i


            Case 2, 4

                Dim ENKODING As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
                '--追記モードでオープン--
                Dim sw As New System.IO.StreamWriter(GetExeAppPath() & "\System\各種データ\歯面２.txt", True, ENKODING)


                Dim buf(49) As String
                buf(0) = deta_ou
                buf(1) = "D="
                buf(2) = 0
                buf(3) = ""
                buf(4) = ""
                buf(5) = ""
                buf(6) = ""
                buf(7) = ""
                buf(8) = ""
                buf(9) = ""
                buf(10) = ""
                buf(11) = ""
                buf(12) = ""
                buf(13) = ""
                buf(14) = ""
                buf(15) = ""
                buf(16) = ""
                buf(17) = ""
                buf(18) = ""
                buf(19) = ""
                buf(20) = ""
                buf(21) = ""
                buf(22) = ""
                buf(23) = ""
                buf(24) = ""
                buf(25) = ""
                buf(26) = ""
                buf(27) = ""
                buf(28) = ""
                buf(29) = ""
                buf(30) = ""
                buf(31) = ""
                buf(32) = ""
                buf(33) = ""
                buf(34) = ""
                buf(35) = ""
                buf(36) = ""
                buf(37) = ""
                buf(38) = ""
                buf(39) = ""
                buf(40) = ""
                buf(41) = ""
                buf(42) = ""
                buf(43) = ""
                buf(44) = ""
                buf(45) = ""
                buf(46) = ""
                buf(47) = ""
                buf(48) = ""
                buf(49) = ""

                Dim bufs As String() = buf
                Dim join As String = String.Join(",", bufs)
                sw.WriteLine(join)

                deta_ou += 1

                Dim buf1(49) As String
                buf1(0) = deta_ou
                buf1(1) = "D="
                buf1(2) = 9
                buf1(3) = "●終了"
                buf1(4) = ""
                buf1(5) = ""
                buf1(6) = ""
                buf1(7) = ""
                buf1(8) = ""
                buf1(9) = ""
                buf1(10) = ""
                buf1(11) = ""
                buf1(12) = ""
                buf1(13) = ""
                buf1(14) = ""
                buf1(15) = ""
                buf1(16) = ""
                buf1(17) = ""
                buf1(18) = ""
                buf1(19) = ""
                buf1(20) = ""
                buf1(21) = ""
                buf1(22) = ""
                buf1(23) = ""
                buf1(24) = ""
                buf1(25) = ""
                buf1(26) = ""
                buf1(27) = ""
                buf1(28) = ""
                buf1(29) = ""
                buf1(30) = ""
                buf1(31) = ""
                buf1(32) = ""
                buf1(33) = ""
                buf1(34) = ""
                buf1(35) = ""
                buf1(36) = ""
                buf1(37) = ""
                buf1(38) = ""
                buf1(39) = ""
                buf1(40) = ""
                buf1(41) = ""
                buf1(42) = ""
                buf1(43) = ""
                buf1(44) = ""
                buf1(45) = ""
                buf1(46) = ""
                buf1(47) = ""
                buf1(48) = ""
                buf1(49) = ""

                Dim bufu As String() = buf1
                Dim joinu As String = String.Join(",", bufu)
                sw.WriteLine(joinu)

                deta_ou += 1

                Dim buf2(49) As String
                buf2(0) = deta_ou

                buf2(1) = "D="
                buf2(2) = 0
                buf2(3) = ""
                buf2(4) = ""
                buf2(5) = ""
                buf2(6) = ""
                buf2(7) = ""
                buf2(8) = ""
                buf2(9) = ""
                buf2(10) = ""
                buf2(11) = ""
                buf2(12) = ""
                buf2(13) = ""
                buf2(14) = ""
                buf2(15) = ""
                buf2(16) = ""
                buf2(17) = ""
                buf2(18) = ""
                buf2(19) = ""
                buf2(20) = ""
                buf2(21) = ""
                buf2(22) = ""
                buf2(23) = ""
                buf2(24) = ""
                buf2(25) = ""
                buf2(26) = ""
                buf2(27) = ""
                buf2(28) = ""
                buf2(29) = ""
                buf2(30) = ""
                buf2(31) = ""
                buf2(32) = ""
                buf2(33) = ""
                buf2(34) = ""
                buf2(35) = ""
                buf2(36) = ""
                buf2(37) = ""
                buf2(38) = ""
                buf2(39) = ""
                buf2(40) = ""
                buf2(41) = ""
                buf2(42) = ""
                buf2(43) = ""
                buf2(44) = ""
                buf2(45) = ""
                buf2(46) = ""
                buf2(47) = ""
                buf2(48) = ""
                buf2(49) = ""


                Dim bufv As String() = buf2
                Dim joinv As String = String.Join(",", bufv)
                sw.WriteLine(joinv)

                sw.Close()


        End Select

        ' After writing, modes 2 and 4 call 全歯面2表示, but only when CheckBox32 is checked.
        Select Case i

            Case 2, 4

                If HomeDetailSettingsForm.Instance.CheckBox32.Checked = True Then

                    全歯面2表示()

                End If


        End Select
        ' r = 1 and r = 36 then call LoadToothSurfaceFile. r = 34 writes the file but does not
        ' reach this call, and r = 36 reaches it with no user file written in this method.
        Select Case r

            Case 1, 36
                LoadToothSurfaceFile()

        End Select

    End Sub

End Class
