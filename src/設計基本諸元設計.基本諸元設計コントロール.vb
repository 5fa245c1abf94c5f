' Validates the worm gear's basic design inputs on the shared Instance form, then may start the
' specification calculation. It first range-checks the thread count and requires exactly three of
' the five parameter check boxes. It then parses and range-checks only the checked inputs,
' stopping at the first bad one with a message on 各種コーション表示. When a value is out of range, the
' limit it broke is written into a paired candidate box so the user can see the allowed bound.
' After every check passes it calls 基本諸元設計, and it calls CalculateSpecifications only while at
' least one of TextBox4 through TextBox8 is still empty.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox26 through TextBox30 receive an upper limit that a checked input went over: 26 for
    ''' the module, 27 the reference-point position, 28 the reference-plane angle, 29 the ratio and
    ''' 30 the center distance.
    ''' </summary>
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox21 through TextBox25 hold lower limits for the same five inputs in the same order,
    ''' and all ten boxes are cleared on each run that reaches the parameter checks.
    ''' </summary>
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These choose which of TextBox4 through TextBox8 the user supplies, with CheckBox1 matching
    ''' TextBox4 and so on, and exactly three must be checked.
    ''' </summary>
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each failure path stops at the first bad value, so one call shows at most one caution
    ''' message, and the calculation is reached only through the label near the end.
    ''' </summary>
    Sub 基本諸元設計コントロール()
        Dim 防止制御 As Double

        'ウォーム条数の入力制御を行う

        Dim minWo As Double = 1
        ' Thread count is accepted inclusively from 1 to 3, so 1 and 3 pass while 0.5 or 4 are
        ' rejected.
        Dim maxWo As Double = 3
        Dim インターナル1 As String
        インターナル1 = Instance.TextBox3.Text
        Dim AWo As Double

        ' The empty Then branch lets a parsed value carry on, while unparsable text clears the box
        ' and leaves before any other check.
        If Double.TryParse(インターナル1, AWo) = True Then

        Else
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を半角の数値で入力してください．"
            Exit Sub
        End If

        ' An out-of-range count has no explicit exit, but all later work sits in the final Else
        ' branch, so nothing further runs.
        If AWo < minWo Then
            Instance.Show()
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を有効範囲内で入力してください．"
        ElseIf maxWo < AWo Then
            Instance.Show()
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を有効範囲内で入力してください．"
        Else

            '３諸元選定の動作
            '３つの指定がなければエラーコードを出してやり直し
            '3つのチェックボックスにチェックされているかを判定する
            防止制御 = 0
            ' Each checked box adds one to the counter. For example, CheckBox1, CheckBox2 and
            ' CheckBox5 give 3 and pass, while four checked boxes give 4 and are rejected.
            If Instance.CheckBox1.Checked = True Then
                防止制御 = 防止制御 + 1
            End If
            If Instance.CheckBox2.Checked = True Then
                防止制御 = 防止制御 + 1
            End If
            If Instance.CheckBox3.Checked = True Then
                防止制御 = 防止制御 + 1
            End If
            If Instance.CheckBox4.Checked = True Then
                防止制御 = 防止制御 + 1
            End If
            If Instance.CheckBox5.Checked = True Then
                防止制御 = 防止制御 + 1
            End If

            If 防止制御 = 3 Then

            Else
                Instance.Show()
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "３諸元選定で３カ所チェックしてください．"
                Exit Sub
            End If

            ' Candidate boxes are cleared before validation so that a limit shown after an earlier
            ' attempt does not stay beside a different failure.
            Instance.TextBox25.Text = ""
            Instance.TextBox30.Text = ""
            Instance.TextBox24.Text = ""
            Instance.TextBox29.Text = ""
            Instance.TextBox23.Text = ""
            Instance.TextBox28.Text = ""
            Instance.TextBox22.Text = ""
            Instance.TextBox27.Text = ""
            Instance.TextBox21.Text = ""
            Instance.TextBox26.Text = ""

            '軸間距離の入力制御を行う
            If Instance.CheckBox1.Checked = True Then
                ' Only checked parameters are validated here, so an unchecked input may hold any
                ' text, including none.
                Dim インターナル As Object
                インターナル = Instance.TextBox4.Text
                Dim Ax As Double

                If Double.TryParse(インターナル, Ax) = True Then

                Else
                    Instance.TextBox4.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "軸間距離を半角の数値で入力してください．"
                    Exit Sub
                End If

                ' Bounds are inclusive. An entry of 1500 clears TextBox4, puts 1000 into TextBox30
                ' and stops, while 1 and 1000 themselves are accepted.
                If Ax < 1 Then
                    Instance.Show()
                    Instance.TextBox4.Text = ""
                    Instance.TextBox25.Text = 1
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 1000 < Ax Then
                    Instance.Show()
                    Instance.TextBox4.Text = ""
                    Instance.TextBox30.Text = 1000
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力してください．"
                    Exit Sub
                End If

            End If

            ' The ratio must lie between 10 and 100 inclusive, and a broken limit is shown in
            ' TextBox24 for the low side or TextBox29 for the high side.
            If Instance.CheckBox2.Checked = True Then
                Dim min2 As Double = 10
                Dim max2 As Double = 100
                Dim インターナル2 As Object
                インターナル2 = Instance.TextBox5.Text
                Dim RV As Double

                If Double.TryParse(インターナル2, RV) = True Then

                Else
                    Instance.TextBox5.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "角速度比を半角の数値で入力してください．"
                    Exit Sub
                End If

                If RV < min2 Then
                    Instance.Show()
                    Instance.TextBox5.Text = ""
                    Instance.TextBox24.Text = min2
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf max2 < RV Then
                    Instance.Show()
                    Instance.TextBox5.Text = ""
                    Instance.TextBox29.Text = max2
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に回転比を有効範囲内で入力してください．"
                    Exit Sub
                End If
            End If

            ' The angle must lie between 60 and 89.5 inclusive, and a broken limit is reported
            ' through TextBox23 or TextBox28.
            If Instance.CheckBox3.Checked = True Then
                Dim min3 As Double = 60
                Dim max3 As Double = 89.5
                Dim インターナル3 As Object
                インターナル3 = Instance.TextBox6.Text
                Dim Beta As Double

                If Double.TryParse(インターナル3, Beta) = True Then

                Else
                    Instance.TextBox6.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "設計基準面の角度を半角の数値で入力してください．"
                    Exit Sub
                End If

                If Beta < 60 Then
                    Instance.Show()
                    Instance.TextBox6.Text = ""
                    Instance.TextBox23.Text = 60
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 89.5 < Beta Then
                    Instance.Show()
                    Instance.TextBox6.Text = ""
                    Instance.TextBox28.Text = 89.5
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に基準面の傾きを有効範囲内で入力してください．"
                    Exit Sub
                End If
            End If

            ' The position must lie between 0.1 and 600 inclusive, and a broken limit is reported
            ' through TextBox22 or TextBox27.
            If Instance.CheckBox4.Checked = True Then
                Dim インターナル4 As Object
                インターナル4 = Instance.TextBox7.Text
                Dim L As Double

                If Double.TryParse(インターナル4, L) = True Then

                Else
                    Instance.TextBox7.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "基準点の位置を半角の数値で入力してください．"
                    Exit Sub
                End If

                If L < 0.1 Then
                    Instance.Show()
                    Instance.TextBox7.Text = ""
                    Instance.TextBox22.Text = 0.1
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 600 < L Then
                    Instance.Show()
                    Instance.TextBox7.Text = ""
                    Instance.TextBox27.Text = 600
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力してください．"
                    Exit Sub
                End If
            End If

            ' The module must lie between 0.001 and 300 inclusive, and a broken limit is reported
            ' through TextBox21 or TextBox26.
            If Instance.CheckBox5.Checked = True Then
                Dim インターナル5 As Object
                インターナル5 = Instance.TextBox8.Text
                Dim mn As Double

                If Double.TryParse(インターナル5, mn) = True Then

                Else
                    Instance.TextBox8.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "歯直角モジュールを半角の数値で入力してください．"
                    Exit Sub
                End If

                If mn < 0.001 Then
                    Instance.Show()
                    Instance.TextBox8.Text = ""
                    Instance.TextBox21.Text = 0.001
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力してください．"
                    Exit Sub
                ElseIf 300 < mn Then
                    Instance.Show()
                    Instance.TextBox8.Text = ""
                    Instance.TextBox26.Text = 300
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力してください．"
                    Exit Sub
                End If
            End If

            ' This runs only after every checked value has passed. The emptiness tests below read
            ' the boxes after this call, so whatever it leaves in TextBox4 through TextBox8
            ' decides whether the calculation follows.
            Instance.基本諸元設計()
            ' While RadioButton24 on ホーム is selected, any empty box among TextBox4 through
            ' TextBox8 ends the routine here without calculating.
            If ホーム.Instance.RadioButton24.Checked = True Then

                If Instance.TextBox4.Text = "" Then
                    Exit Sub
                ElseIf Instance.TextBox5.Text = "" Then
                    Exit Sub
                ElseIf Instance.TextBox6.Text = "" Then
                    Exit Sub
                ElseIf Instance.TextBox7.Text = "" Then
                    Exit Sub
                ElseIf Instance.TextBox8.Text = "" Then
                    Exit Sub
                End If

            End If

            ' If any of TextBox4 through TextBox8 is empty, control reaches label 1000; if all
            ' five hold text, the routine exits. An empty TextBox4 reaches the label by falling
            ' through the empty Then branch rather than by GoTo. For example, TextBox4 "100" with
            ' TextBox6 "" jumps to 1000.
            If Instance.TextBox4.Text = "" Then

            ElseIf Instance.TextBox5.Text = "" Then
                GoTo 1000
            ElseIf Instance.TextBox6.Text = "" Then
                GoTo 1000
            ElseIf Instance.TextBox7.Text = "" Then
                GoTo 1000
            ElseIf Instance.TextBox8.Text = "" Then
                GoTo 1000
            Else
                Exit Sub
            End If
1000:
            ' Refresh repaints the form first, so the inputs are drawn before the long calculation
            ' holds the thread and the waiting message appears.
            Instance.Refresh()
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "計算中です．お待ちください． "
            ' The caution window showing the waiting message is closed only after
            ' CalculateSpecifications returns.
            Instance.CalculateSpecifications()
            各種コーション表示.Close()
        End If

    End Sub
End Class
