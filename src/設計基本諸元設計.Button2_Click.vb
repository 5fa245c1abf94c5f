' Checks the basic design entries on the shared form instance when Button2 is clicked, and starts
' the design run only if every entry passes. The handler goes through a fixed chain of text boxes,
' parsing each one as a Double and testing it against inclusive bounds; between the first and
' second boxes, exactly three of the five CheckBoxes must be ticked. Each later check sits in the
' Else of the one before it, so the first failure ends the click. A failure clears that box and
' puts a message on the 各種コーション表示 form, and for several fields it also writes the bound that was
' broken into a paired hint box. When everything passes, the caution form shows a wait message
' while 基本諸元表示 on this form and then 主要諸元コントロール on 設計諸元設計.Instance run, in that order.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses in this class can bind to its events. The
    ''' Button1 that the handler below disables and hides belongs to the caution form, not to this
    ''' field.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' This handler never reads or writes it. The Label2 cleared near the end belongs to the
    ''' caution form.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Every control is read and written through 設計基本諸元設計.Instance, not Me, so the values checked
    ''' are the ones on the shared instance. Parse failures leave with Exit Sub. Range failures
    ''' reach End Sub only because each later check is nested in the previous Else. Either way no
    ''' field after the failing one is examined, and the user sees one caution per click.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Tally of ticked selection boxes. As an undeclared-initialised Double it starts at 0, so
        ' the count below comes out right whether or not CheckBox1 is ticked.
        Dim count As Double

        ' Inclusive limits for the thread count in TextBox3: 1, 2 and 3 pass, and 0 or 4 are
        ' rejected. The parsed value is a Double and is never rounded, so a fractional entry such
        ' as 2.5 also passes.
        Dim 始点値 = 1
        Dim 終点値 = 3
        ' Read once here. The range tests below compare the parsed copy, so clearing the box
        ' afterwards does not affect them.
        Dim テキストデータ = 設計基本諸元設計.Instance.TextBox3.Text
        Dim 入力値 As Double

        ' Double.TryParse uses the current culture, so it accepts surrounding spaces and a group
        ' separator. Text it cannot read, including an empty box, goes to the Else, which blanks
        ' the box and stops before any range test.
        If (Double.TryParse(テキストデータ, 入力値)) Then
        Else
            設計基本諸元設計.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を半角の数値で入力し再設計してください．"
            ' TryParse leaves 入力値 at 0 on failure. Without this Exit Sub, the lower-bound test
            ' below would then fail too and overwrite the message with a range caution.
            Exit Sub
        End If

        ' Unlike most of the later fields, an out-of-range thread count fills no hint box. The box
        ' is cleared, the caution is shown, and control then skips the whole nested Else and
        ' reaches End Sub.
        If (入力値 < 始点値) Then
            設計基本諸元設計.Instance.Show()
            設計基本諸元設計.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を有効範囲内で入力し再設計してください．"
        ElseIf (終点値 < 入力値) Then
            設計基本諸元設計.Instance.Show()
            設計基本諸元設計.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を有効範囲内で入力し再設計してください．"
        Else

            ' The first tick sets count to 1 rather than adding to it. This gives the same tally
            ' because count is still 0 at this point.
            If 設計基本諸元設計.Instance.CheckBox1.Checked = True Then count = 1
            If 設計基本諸元設計.Instance.CheckBox2.Checked = True Then count = count + 1
            If 設計基本諸元設計.Instance.CheckBox3.Checked = True Then count = count + 1
            If 設計基本諸元設計.Instance.CheckBox4.Checked = True Then count = count + 1
            If 設計基本諸元設計.Instance.CheckBox5.Checked = True Then count = count + 1

            ' Exactly three of the five must be ticked. Ticking boxes 1, 3 and 5 gives 1, 2, 3 and
            ' passes. Ticking boxes 1 to 4 gives 4 and is rejected, as are zero, one, two or five
            ' ticks.
            If (count = 3) Then
            Else
                設計基本諸元設計.Instance.Show()
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "３諸元選定で３カ所チェックし再設計してください．"
                ' On this rejection the ticks are left as they are and no text box is cleared. The
                ' user only changes the selection and clicks again.
                Exit Sub
            End If


            Dim 角範囲値 As Double
            ' TextBox4 is accepted from 1 to 1000 inclusive. Its value is only tested here, and
            ' the handler keeps no copy of it after the check.
            Dim テキストデータ基準角度 = 設計基本諸元設計.Instance.TextBox4.Text

            If (Double.TryParse(テキストデータ基準角度, 角範囲値)) Then
            Else
                設計基本諸元設計.Instance.TextBox4.Text = "" '多字データ消去
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "軸間距離を半角の数値で入力し再設計してください．"
                ' Same reasoning as the first Exit Sub: without it, the 0 left by TryParse would
                ' trip the lower bound of 1 and replace this message.
                Exit Sub
            End If

            ' Below 1, the bound 1 is written to TextBox25; above 1000, the bound 1000 goes to
            ' TextBox30. Both are Integer-to-String assignments, so the hint box shows the limit
            ' as plain text. For example, 1500 clears TextBox4 and puts 1000 in TextBox30, and
            ' TextBox25 keeps whatever it held.
            If (角範囲値 < 1) Then
                設計基本諸元設計.Instance.Show()
                設計基本諸元設計.Instance.TextBox4.Text = "" '多字データ消去
                設計基本諸元設計.Instance.TextBox25.Text = 1
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力し再設計してください．"
            ElseIf (角範囲値 > 1000) Then
                設計基本諸元設計.Instance.Show()
                設計基本諸元設計.Instance.TextBox4.Text = "" '多字データ消去
                設計基本諸元設計.Instance.TextBox30.Text = 1000
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力しし再設計てください．"
            Else

                Dim 今回値 As Double
                ' TextBox5 is the next field, and it is reached only after TextBox4 has passed.
                ' Its bounds follow.
                Dim テキストデータ基本値 = 設計基本諸元設計.Instance.TextBox5.Text

                ' Inclusive range for TextBox5 is 10 to 100. These same two values are the texts
                ' written to the hint boxes TextBox24 and TextBox29.
                Dim begin = 10
                Dim end1 = 100

                If (Double.TryParse(テキストデータ基本値, 今回値)) Then
                Else
                    設計基本諸元設計.Instance.TextBox5.Text = "" '多字データ消去
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "角速度比を半角の数値で入力しし再設計てください．"
                    ' Stops before the range test, which would otherwise see the default 0 as
                    ' below 10.
                    Exit Sub
                End If

                ' Example: 8 clears TextBox5 and writes 10 to TextBox24, and 120 writes 100 to
                ' TextBox29. Exactly 10 or exactly 100 passes, because both tests are strict
                ' comparisons.
                If (今回値 < begin) Then
                    設計基本諸元設計.Instance.Show()
                    設計基本諸元設計.Instance.TextBox5.Text = "" '多字データ消去
                    設計基本諸元設計.Instance.TextBox24.Text = begin
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力し再設計してください．"
                ElseIf (今回値 > end1) Then
                    設計基本諸元設計.Instance.Show()
                    設計基本諸元設計.Instance.TextBox5.Text = "" '多字データ消去
                    設計基本諸元設計.Instance.TextBox29.Text = end1
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力し再設計してください．"
                Else

                    Dim 角範囲値2 As Double
                    ' TextBox6 is parsed into 角範囲値2, its own variable, so the earlier 角範囲値 from
                    ' TextBox4 is left unchanged.
                    Dim テキストデータ基準角度2 = 設計基本諸元設計.Instance.TextBox6.Text

                    ' Inclusive range for TextBox6 is 60 to 89.5. The upper bound is a fractional
                    ' Double, so 89.5 itself passes and 89.6 does not.
                    Dim begin3 = 60
                    Dim end3 = 89.5

                    If (Double.TryParse(テキストデータ基準角度2, 角範囲値2)) Then
                    Else
                        設計基本諸元設計.Instance.TextBox6.Text = "" '多字データ消去
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "設計基準面の角度を半角の数値で入力し再設計してください．"
                        ' Stops here so the default 0 never reaches the lower bound of 60.
                        Exit Sub
                    End If

                    ' Example: 90 is above 89.5, so TextBox6 is cleared and TextBox28 shows 89.5.
                    ' An entry of 59 clears the box and puts 60 in TextBox23.
                    If (角範囲値2 < begin3) Then
                        設計基本諸元設計.Instance.Show()
                        設計基本諸元設計.Instance.TextBox6.Text = "" '多字データ消去
                        設計基本諸元設計.Instance.TextBox23.Text = begin3
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力し再設計してください．"
                    ElseIf (角範囲値2 > end3) Then
                        設計基本諸元設計.Instance.Show()
                        設計基本諸元設計.Instance.TextBox6.Text = "" '多字データ消去
                        設計基本諸元設計.Instance.TextBox28.Text = end3
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力し再設計してください．"
                    Else

                        Dim 中心間距離2 As Double
                        Dim テキストデータ軸間距離2 = 設計基本諸元設計.Instance.TextBox7.Text

                        ' Inclusive range for TextBox7 is 0.1 to 600. The low-side hint goes to
                        ' TextBox22 and the high-side hint goes to TextBox27.
                        Dim begin4 = 0.1
                        Dim end4 = 600

                        If (Double.TryParse(テキストデータ軸間距離2, 中心間距離2)) Then
                        Else
                            設計基本諸元設計.Instance.TextBox7.Text = "" '多字データ消去
                            各種コーション表示.Show()
                            各種コーション表示.Label1.Text = "基準点の位置を半角の数値で入力し再設計してください．"
                            ' Exit is needed because 0 from a failed parse is below 0.1 and would
                            ' otherwise raise the range caution too.
                            Exit Sub
                        End If

                        ' Example: 0.05 is below 0.1, so TextBox7 is cleared and TextBox22 shows
                        ' 0.1. Entering 700 puts 600 in TextBox27 instead.
                        If (中心間距離2 < begin4) Then
                            設計基本諸元設計.Instance.Show()
                            設計基本諸元設計.Instance.TextBox7.Text = "" '多字データ消去
                            設計基本諸元設計.Instance.TextBox22.Text = begin4
                            各種コーション表示.Show()
                            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
                        ElseIf (中心間距離2 > end4) Then
                            設計基本諸元設計.Instance.Show()
                            設計基本諸元設計.Instance.TextBox7.Text = "" '多字データ消去
                            設計基本諸元設計.Instance.TextBox27.Text = end4
                            各種コーション表示.Show()
                            各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
                        Else


                            'モジュールの設定値の入力があった場合
                            Dim 中心間距離3 As Double
                            Dim テキストデータ軸間距離3 = 設計基本諸元設計.Instance.TextBox8.Text

                            ' Inclusive range for TextBox8 is 0.001 to 300, with hints in
                            ' TextBox21 and TextBox26. Zero and negative entries fall on the low
                            ' side.
                            Dim begin5 = 0.001
                            Dim end5 = 300

                            If (Double.TryParse(テキストデータ軸間距離3, 中心間距離3)) Then
                            Else
                                設計基本諸元設計.Instance.TextBox8.Text = "" '多字データ消去
                                各種コーション表示.Show()
                                各種コーション表示.Label1.Text = "歯直角モジュールを半角の数値で入力し再設計してください．"
                                ' Leaves before the range test, where the 0 left by TryParse would
                                ' fall below 0.001.
                                Exit Sub
                            End If

                            ' Example: 0 clears TextBox8 and writes 0.001 to TextBox21, and 350
                            ' writes 300 to TextBox26. This is the last pair of hint boxes the
                            ' handler fills.
                            If (中心間距離3 < begin5) Then
                                設計基本諸元設計.Instance.Show()
                                設計基本諸元設計.Instance.TextBox8.Text = "" '多字データ消去
                                設計基本諸元設計.Instance.TextBox21.Text = begin5
                                各種コーション表示.Show()
                                各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
                            ElseIf (中心間距離3 > end5) Then
                                設計基本諸元設計.Instance.Show()
                                設計基本諸元設計.Instance.TextBox8.Text = "" '多字データ消去
                                設計基本諸元設計.Instance.TextBox26.Text = end5
                                各種コーション表示.Show()
                                各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
                            Else


                                Dim 中心間距離8 As Double
                                ' Fields are checked in the text box order 11, 10, 9, 12, 16, 15,
                                ' 14, 13, 18, 17, not in numeric order. A new field must be nested
                                ' inside the innermost Else to keep the one-caution-per-click
                                ' behaviour.
                                Dim テキストデータ軸間距離8 = 設計基本諸元設計.Instance.TextBox11.Text

                                Dim begin9 = 0.01
                                Dim end9 = 2000

                                If (Double.TryParse(テキストデータ軸間距離8, 中心間距離8)) Then
                                Else
                                    設計基本諸元設計.Instance.TextBox11.Text = "" '多字データ消去
                                    各種コーション表示.Show()
                                    各種コーション表示.Label1.Text = "歯車１歯幅を半角の数値で入力してください．"
                                    ' Leaves before the range test, which would otherwise treat
                                    ' unreadable text as 0 and reject it as below 0.01 with a
                                    ' different message.
                                    Exit Sub
                                End If

                                ' From this field on, an out-of-range entry is only cleared with a
                                ' caution, and no hint box is filled. The gear 1 face width from
                                ' TextBox11 is accepted from 0.01 to 2000 inclusive.
                                If (中心間距離8 < begin9) Then
                                    設計基本諸元設計.Instance.Show()
                                    設計基本諸元設計.Instance.TextBox11.Text = "" '多字データ消去
                                    各種コーション表示.Show()
                                    各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
                                ElseIf (中心間距離8 > end9) Then
                                    設計基本諸元設計.Instance.Show()
                                    設計基本諸元設計.Instance.TextBox11.Text = "" '多字データ消去
                                    各種コーション表示.Show()
                                    各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
                                Else

                                    Dim 中心間距離9 As Double
                                    Dim テキストデータ軸間距離9 = 設計基本諸元設計.Instance.TextBox10.Text

                                    ' TextBox10 uses the same 0.01 to 2000 range as TextBox11.
                                    ' Each is tested on its own, and nothing compares the two
                                    ' widths with each other.
                                    Dim begin10 = 0.01
                                    Dim end10 = 2000

                                    If (Double.TryParse(テキストデータ軸間距離9, 中心間距離9)) Then
                                    Else
                                        設計基本諸元設計.Instance.TextBox10.Text = "" '多字データ消去
                                        各種コーション表示.Show()
                                        各種コーション表示.Label1.Text = "歯車２歯幅を半角の数値で入力してください．"
                                        ' Stops so the 0 from a failed parse does not reach the
                                        ' lower bound of 0.01.
                                        Exit Sub
                                    End If

                                    ' Example: 0.005 or 2500 clears TextBox10 and stops. The
                                    ' TextBox11 value that already passed is kept in its box.
                                    If (中心間距離9 < begin10) Then
                                        設計基本諸元設計.Instance.Show()
                                        設計基本諸元設計.Instance.TextBox10.Text = "" '多字データ消去
                                        各種コーション表示.Show()
                                        各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
                                    ElseIf (中心間距離9 > end10) Then
                                        設計基本諸元設計.Instance.Show()
                                        設計基本諸元設計.Instance.TextBox10.Text = "" '多字データ消去
                                        各種コーション表示.Show()
                                        各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
                                    Else


                                        'obackL Score データ1のつぎの入力値があった場合
                                        Dim 中心間距離4 As Double
                                        Dim テキストデータ軸間距離4 = 設計基本諸元設計.Instance.TextBox9.Text

                                        ' Inclusive range for TextBox9 is -0.5 to 0.5. Negative
                                        ' entries are valid here, and Double.TryParse accepts a
                                        ' leading minus sign.
                                        Dim begin7 = -0.5
                                        Dim end6 = 0.5

                                        If (Double.TryParse(テキストデータ軸間距離4, 中心間距離4)) Then
                                        Else
                                            設計基本諸元設計.Instance.TextBox9.Text = "" '多字データ消去
                                            各種コーション表示.Show()
                                            各種コーション表示.Label1.Text = "歯車１バックラッシュ量１を半角の数値で入力し再設計してください．"
                                            ' This exit matters more here than for the earlier
                                            ' fields. TryParse leaves 0, which lies inside -0.5 to
                                            ' 0.5, so without this Exit Sub unreadable text would
                                            ' pass as zero.
                                            Exit Sub
                                        End If

                                        ' Example: -0.6 is below -0.5, so TextBox9 is cleared. The
                                        ' bounds -0.5 and 0.5 themselves pass.
                                        If (中心間距離4 < begin7) Then
                                            設計基本諸元設計.Instance.Show()
                                            設計基本諸元設計.Instance.TextBox9.Text = "" '多字データ消去
                                            各種コーション表示.Show()
                                            各種コーション表示.Label1.Text = "歯車１バックラッシュ量１を有効範囲内で入力してください．"
                                        ElseIf (中心間距離4 > end6) Then
                                            設計基本諸元設計.Instance.Show()
                                            設計基本諸元設計.Instance.TextBox9.Text = "" '多字データ消去
                                            各種コーション表示.Show()
                                            各種コーション表示.Label1.Text = "歯車１バックラッシュ量１を有効範囲内で入力してください．"
                                        Else

                                            'obackL Score データ2のつぎの入力値があった場合
                                            Dim 中心間距離5 As Double
                                            Dim テキストデータ軸間距離5 = 設計基本諸元設計.Instance.TextBox12.Text

                                            ' TextBox12 has the same -0.5 to 0.5 range as TextBox9
                                            ' and is tested independently of it.
                                            Dim begin6 = -0.5
                                            Dim end7 = 0.5

                                            If (Double.TryParse(テキストデータ軸間距離5, 中心間距離5)) Then
                                            Else
                                                設計基本諸元設計.Instance.TextBox12.Text = "" '多字データ消去
                                                各種コーション表示.Show()
                                                各種コーション表示.Label1.Text = "歯車２バックラッシュ量２を半角の数値で入力してください．"
                                                ' As with TextBox9, leaving here keeps a failed
                                                ' parse from being taken as the in-range value 0.
                                                Exit Sub
                                            End If

                                            ' Example: 0.7 clears TextBox12 with the range
                                            ' caution. 0.5 passes and the chain moves on to
                                            ' TextBox16.
                                            If (中心間距離5 < begin6) Then
                                                設計基本諸元設計.Instance.Show()
                                                設計基本諸元設計.Instance.TextBox12.Text = "" '多字データ消去
                                                各種コーション表示.Show()
                                                各種コーション表示.Label1.Text = "歯車２バックラッシュ量２を有効範囲内で入力してください．"
                                            ElseIf (中心間距離5 > end7) Then
                                                設計基本諸元設計.Instance.Show()
                                                設計基本諸元設計.Instance.TextBox12.Text = "" '多字データ消去
                                                各種コーション表示.Show()
                                                各種コーション表示.Label1.Text = "歯車２バックラッシュ量２を有効範囲内で入力してください．"
                                            Else

                                                'k-score データ1のつぎの入力値があった場合
                                                Dim 中心間距離22 As Double
                                                Dim テキストデータ軸間距離22 = 設計基本諸元設計.Instance.TextBox16.Text

                                                ' Inclusive range for TextBox16 is -1 to 1.
                                                Dim begin11 = -1
                                                Dim end11 = 1

                                                If (Double.TryParse(テキストデータ軸間距離22, 中心間距離22)) Then
                                                Else
                                                    設計基本諸元設計.Instance.TextBox16.Text = "" '多字データ消去
                                                    各種コーション表示.Show()
                                                    各種コーション表示.Label1.Text = "歯車１転位係数を半角の数値で入力してください．"
                                                    ' 0 lies inside -1 to 1, so this Exit Sub is the
                                                    ' only thing that keeps unreadable text from being
                                                    ' accepted.
                                                    Exit Sub
                                                End If

                                                ' Example: 1.2 clears TextBox16. Entries of 0, -1
                                                ' and 1 pass.
                                                If (中心間距離22 < begin11) Then
                                                    設計基本諸元設計.Instance.Show()
                                                    設計基本諸元設計.Instance.TextBox16.Text = "" '多字データ消去
                                                    各種コーション表示.Show()
                                                    各種コーション表示.Label1.Text = "歯車１転位係数を有効範囲内で入力してください．"
                                                ElseIf (中心間距離22 > end11) Then
                                                    設計基本諸元設計.Instance.Show()
                                                    設計基本諸元設計.Instance.TextBox16.Text = "" '多字データ消去
                                                    各種コーション表示.Show()
                                                    各種コーション表示.Label1.Text = "歯車１転位係数を有効範囲内で入力してください．"
                                                Else

                                                    'k-score データ2のつぎの入力値があった場合
                                                    Dim 中心間距離23 As Double
                                                    Dim テキストデータ軸間距離23 = 設計基本諸元設計.Instance.TextBox15.Text

                                                    ' TextBox15 repeats the -1 to 1 range of TextBox16.
                                                    Dim begin12 = -1
                                                    Dim end12 = 1

                                                    If (Double.TryParse(テキストデータ軸間距離23, 中心間距離23)) Then
                                                    Else
                                                        設計基本諸元設計.Instance.TextBox15.Text = "" '多字データ消去
                                                        各種コーション表示.Show()
                                                        各種コーション表示.Label1.Text = "歯車２転位係数を半角の数値で入力してください．"
                                                        ' As before, exiting keeps a failed parse from
                                                        ' passing as 0.
                                                        Exit Sub
                                                    End If

                                                    If (中心間距離23 < begin12) Then
                                                        設計基本諸元設計.Instance.Show()
                                                        設計基本諸元設計.Instance.TextBox15.Text = "" '多字データ消去
                                                        各種コーション表示.Show()
                                                        各種コーション表示.Label1.Text = "歯車２転位係数を有効範囲内で入力してください．"
                                                    ElseIf (中心間距離23 > end12) Then
                                                        設計基本諸元設計.Instance.Show()
                                                        設計基本諸元設計.Instance.TextBox15.Text = "" '多字データ消去
                                                        各種コーション表示.Show()
                                                        各種コーション表示.Label1.Text = "歯車２転位係数を有効範囲内で入力してください．"
                                                    Else


                                                        'AccuracyofProcessingInterval データ１のつぎの入力値があった場合
                                                        Dim 中心間距離20 As Double
                                                        ' TextBox14 begins the next pair of fields,
                                                        ' TextBox14 and TextBox13, which share one range.
                                                        Dim テキストデータ軸間距離20 = 設計基本諸元設計.Instance.TextBox14.Text

                                                        ' Inclusive range for TextBox14 is -0.3 to 0.3.
                                                        Dim begin20 = -0.3
                                                        Dim end20 = 0.3

                                                        If (Double.TryParse(テキストデータ軸間距離20, 中心間距離20)) Then
                                                        Else
                                                            設計基本諸元設計.Instance.TextBox14.Text = "" '多字データ消去
                                                            各種コーション表示.Show()
                                                            各種コーション表示.Label1.Text = "軸間加工誤差１を半角の数値で入力してください．"
                                                            ' 0 is inside -0.3 to 0.3, so without this exit an
                                                            ' unreadable entry would be accepted.
                                                            Exit Sub
                                                        End If

                                                        ' Example: 0.35 is above 0.3 and clears TextBox14,
                                                        ' and -0.31 is below -0.3 and is also cleared.
                                                        If (中心間距離20 < begin20) Then
                                                            設計基本諸元設計.Instance.Show()
                                                            設計基本諸元設計.Instance.TextBox14.Text = "" '多字データ消去
                                                            各種コーション表示.Show()
                                                            各種コーション表示.Label1.Text = "軸間加工誤差１を有効範囲内で入力してください．"
                                                        ElseIf (中心間距離20 > end20) Then
                                                            設計基本諸元設計.Instance.Show()
                                                            設計基本諸元設計.Instance.TextBox14.Text = "" '多字データ消去
                                                            各種コーション表示.Show()
                                                            各種コーション表示.Label1.Text = "軸間加工誤差１を有効範囲内で入力してください．"
                                                        Else

                                                            'AccuracyofProcessingInterval データ２のつぎの入力値があった場合
                                                            Dim 中心間距離21 As Double
                                                            Dim テキストデータ軸間距離21 = 設計基本諸元設計.Instance.TextBox13.Text

                                                            ' TextBox13 uses the same -0.3 to 0.3 range as
                                                            ' TextBox14.
                                                            Dim begin21 = -0.3
                                                            Dim end21 = 0.3

                                                            If (Double.TryParse(テキストデータ軸間距離21, 中心間距離21)) Then
                                                            Else
                                                                設計基本諸元設計.Instance.TextBox13.Text = "" '多字データ消去
                                                                各種コーション表示.Show()
                                                                各種コーション表示.Label1.Text = "軸間加工誤差２を半角の数値で入力してください．"
                                                                ' Exiting keeps the in-range default 0 from letting
                                                                ' unreadable text through.
                                                                Exit Sub
                                                            End If

                                                            If (中心間距離21 < begin21) Then
                                                                設計基本諸元設計.Instance.Show()
                                                                設計基本諸元設計.Instance.TextBox13.Text = "" '多字データ消去
                                                                各種コーション表示.Show()
                                                                各種コーション表示.Label1.Text = "軸間加工誤差２を有効範囲内で入力してください．"
                                                            ElseIf (中心間距離21 > end21) Then
                                                                設計基本諸元設計.Instance.Show()
                                                                設計基本諸元設計.Instance.TextBox13.Text = "" '多字データ消去
                                                                各種コーション表示.Show()
                                                                各種コーション表示.Label1.Text = "軸間加工誤差２を有効範囲内で入力してください．"
                                                            Else

                                                                Dim 中心間距離14 As Double
                                                                Dim テキストデータ軸間距離14 = 設計基本諸元設計.Instance.TextBox18.Text

                                                                ' Inclusive range for TextBox18 is -1 to 1.
                                                                Dim begin14 = -1
                                                                Dim end14 = 1

                                                                If (Double.TryParse(テキストデータ軸間距離14, 中心間距離14)) Then
                                                                Else
                                                                    設計基本諸元設計.Instance.TextBox18.Text = "" '多字データ消去
                                                                    各種コーション表示.Show()
                                                                    各種コーション表示.Label1.Text = "軸間組立誤差１を半角の数値で入力してください．"
                                                                    ' Without this exit, the 0 left by TryParse would
                                                                    ' pass the -1 to 1 test.
                                                                    Exit Sub
                                                                End If

                                                                If (中心間距離14 < begin14) Then
                                                                    設計基本諸元設計.Instance.Show()
                                                                    設計基本諸元設計.Instance.TextBox18.Text = "" '多字データ消去
                                                                    各種コーション表示.Show()
                                                                    各種コーション表示.Label1.Text = "軸間組立誤差１を有効範囲内で入力してください．"
                                                                ElseIf (中心間距離14 > end14) Then
                                                                    設計基本諸元設計.Instance.Show()
                                                                    設計基本諸元設計.Instance.TextBox18.Text = "" '多字データ消去
                                                                    各種コーション表示.Show()
                                                                    各種コーション表示.Label1.Text = "軸間組立誤差１を有効範囲内で入力してください．"
                                                                Else

                                                                    Dim 中心間距離15 As Double
                                                                    Dim テキストデータ軸間距離15 = 設計基本諸元設計.Instance.TextBox17.Text

                                                                    ' TextBox17 is the last field in the chain and
                                                                    ' repeats the -1 to 1 range of TextBox18.
                                                                    Dim begin15 = -1
                                                                    Dim end15 = 1

                                                                    If (Double.TryParse(テキストデータ軸間距離15, 中心間距離15)) Then
                                                                    Else
                                                                        設計基本諸元設計.Instance.TextBox17.Text = "" '多字データ消去
                                                                        各種コーション表示.Show()
                                                                        各種コーション表示.Label1.Text = "軸間組立誤差２を半角の数値で入力してください．"
                                                                        ' The 0 from a failed parse is in range here too, so
                                                                        ' this exit is what stops unreadable text.
                                                                        Exit Sub
                                                                    End If

                                                                    ' When TextBox17 passes, every field is valid. The
                                                                    ' caution form is reused as a wait notice: Label2 is
                                                                    ' cleared, Button1 is disabled and hidden, and
                                                                    ' Refresh makes the form paint before 基本諸元表示 and
                                                                    ' 主要諸元コントロール run on this same thread. Afterwards
                                                                    ' Button1 is enabled and shown again and the form is
                                                                    ' closed.
                                                                    If (中心間距離15 < begin15) Then
                                                                        設計基本諸元設計.Instance.Show()
                                                                        設計基本諸元設計.Instance.TextBox17.Text = "" '多字データ消去
                                                                        各種コーション表示.Show()
                                                                        各種コーション表示.Label1.Text = "軸間組立誤差２を有効範囲内で入力してください．"
                                                                    ElseIf (中心間距離15 > end15) Then
                                                                        設計基本諸元設計.Instance.Show()
                                                                        設計基本諸元設計.Instance.TextBox17.Text = "" '多字データ消去
                                                                        各種コーション表示.Show()
                                                                        各種コーション表示.Label1.Text = "軸間組立誤差２を有効範囲内で入力してください．"

                                                                    Else
                                                                        各種コーション表示.Show()
                                                                        各種コーション表示.Label1.Text = "少しお待ちください"
                                                                        各種コーション表示.Label2.Text = ""
                                                                        各種コーション表示.Button1.Enabled = False
                                                                        各種コーション表示.Button1.Visible = False
                                                                        各種コーション表示.Refresh()
                                                                        設計基本諸元設計.Instance.基本諸元表示()
                                                                        設計諸元設計.Instance.主要諸元コントロール()
                                                                        各種コーション表示.Button1.Enabled = True
                                                                        各種コーション表示.Button1.Visible = True
                                                                        各種コーション表示.Close()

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
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

End Class
