''' <summary>
''' Checks five display-magnification text boxes on the analysis figure form. If all of them parse
''' and lie between 0.1 and 100, it redraws both coordinate frames and then overlays outline
''' geometry for the gear pair. 外形コントロール is the entry point: it records the radio-button states it
''' is about to override, runs 外形 and 外形Ｂ once with RadioButton12 forced on and once with
''' RadioButton16 forced on, then restores the earlier selections. 外形 and 外形Ｂ each read fresh result
''' arrays from other forms by fixed index and emit cone, cylinder and disc primitives. 外形 can also
''' build a three-layer wireframe of line segments placed through a 3×3 transform. All shared state
''' lives in the singleton forms, and this class keeps nothing between calls.
''' </summary>
Public Class 設計外形

    ''' <summary>
    ''' Nothing is drawn unless all five text boxes parse as Double and each value lies in the
    ''' closed range 0.1 to 100. Any failure clears the offending box, shows the caution form with a
    ''' message and ends the call without drawing.
    ''' </summary>
    Sub 外形コントロール()
        ' 斜歯選択Ⅰ and 斜歯選択Ⅱ start at 0, the Double default. Each becomes 1 only when RadioButton20
        ' or RadioButton23 is checked on entry, so the user's choice survives the temporary switch
        ' to RadioButton22.
        Dim 斜歯選択Ⅰ As Double
        Dim 斜歯選択Ⅱ As Double
        ' 斜歯選択Ⅰ１ and 斜歯選択Ⅱ１ record whether RadioButton12 and RadioButton16 were on before the
        ' drawing phase forces each of them on in turn.
        Dim 斜歯選択Ⅰ１ As Double
        Dim 斜歯選択Ⅱ１ As Double
        ' Holds the array returned by ホーム.解析設定. Only element 5 is read here, so that array must
        ' have at least six elements.
        Dim x() As Double
        Dim 正規軸数 As Double
        ' Each of the five fields has its own UL/UH pair, and every pair is set to the same 0.1
        ' and 100 below.
        Dim UH As Double
        Dim UL As Double
        ' A, AS1, AB, A11 and A22 hold raw TextBox text typed as Object. Passing them to
        ' Double.TryParse relies on VB's implicit conversion back to String.
        Dim A As Object
        Dim A倍率 As Double                          ' 解析図表示倍率 
        Dim UHS As Double
        Dim ULS As Double
        Dim AS1 As Object
        Dim AS1倍率 As Double                        ' 解析図Ｓ表示倍率 
        Dim UHB As Double
        Dim ULB As Double
        Dim AB As Object
        Dim AB倍率 As Double                         ' 解析図Ｂ表示倍率 
        Dim UH11 As Double
        Dim UL11 As Double
        Dim A11 As Object
        Dim A11倍率 As Double                        ' 解析図１表示倍率 
        Dim UH22 As Double
        Dim UL22 As Double
        Dim A22 As Object
        Dim A22倍率 As Double                        ' 解析図２表示倍率 

        ' Both flags are captured before RadioButton22 is checked, so only the successful path at
        ' the end can re-check RadioButton20 or RadioButton23. On a parse failure or a range
        ' error, RadioButton22 stays checked.
        If 設定表示設定.Instance.RadioButton20.Checked = True Then
            斜歯選択Ⅰ = 1
        End If
        If 設定表示設定.Instance.RadioButton23.Checked = True Then
            斜歯選択Ⅱ = 1
        End If
        If 斜歯選択Ⅰ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If
        If 斜歯選択Ⅱ = 1 Then
            設定表示設定.Instance.RadioButton22.Checked = True
        End If

        ' The bounds are inclusive because the checks below use a strict < on each side. For
        ' example, 0.1 and 100 pass, 0.09 fails the lower bound and 100.5 fails the upper bound.
        UL = 0.1
        UH = 100

        ULS = 0.1
        UHS = 100

        ULB = 0.1
        UHB = 100

        UL11 = 0.1
        UH11 = 100

        UL22 = 0.1
        UH22 = 100

        ' A parse failure, such as empty text or letters, clears TextBox1, shows the figure form
        ' and the caution text, and returns. TextBox3, 5, 7 and 9 follow the same pattern in that
        ' order, so only the first unparsable field is reported.
        A = 図解析図.Instance.TextBox1.Text()
        If Double.TryParse(A, A倍率) = True Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を半角の数値で入力してください．"
            ' Leaving here skips every drawing step and leaves RadioButton22 as set above.
            Exit Sub
        End If

        AS1 = 図解析図.Instance.TextBox3.Text()
        If Double.TryParse(AS1, AS1倍率) = True Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        AB = 図解析図.Instance.TextBox5.Text()
        If Double.TryParse(AB, AB倍率) = True Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        A11 = 図解析図.Instance.TextBox7.Text()
        If Double.TryParse(A11, A11倍率) = True Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        A22 = 図解析図.Instance.TextBox9.Text()
        If Double.TryParse(A22, A22倍率) = True Then
        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        ' The range checks form one ElseIf chain in field order, with the low bound tested before
        ' the high bound, so at most one field is cleared per call. For example, with A倍率 = 200
        ' and AS1倍率 = 0.01, only TextBox1 is cleared and reported. The parsed magnifications are
        ' used in this method only for these checks.
        If A倍率 < UL Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を有効範囲内で入力してください．"
        ElseIf UH < A倍率 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を有効範囲内で入力してください．"
        ElseIf AS1倍率 < ULS Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を有効範囲内で入力してください．"
        ElseIf UHS < AS1倍率 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を有効範囲内で入力してください．"
        ElseIf AB倍率 < ULB Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を有効範囲内で入力してください．"
        ElseIf UHB < AB倍率 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を有効範囲内で入力してください．"
        ElseIf A11倍率 < UL11 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を有効範囲内で入力してください．"
        ElseIf UH11 < A11倍率 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を有効範囲内で入力してください．"
        ElseIf A22倍率 < UL22 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を有効範囲内で入力してください．"
        ElseIf UH22 < A22倍率 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を有効範囲内で入力してください．"
        Else
            ' ReDim allocates 61 slots, but the next assignment replaces x with the array 解析設定
            ' returns, so its length is whatever that method gives.
            ReDim x(60)
            x = ホーム.Instance.解析設定()

            正規軸数 = x(5)


            図解析図.Instance.Show()
            図解析図.Instance.BringToFront()
            図解析図.Instance.座標コントロール()
            図解析図.Instance.Refresh()
            ' Both the main figure form and AnalysisDrawingFormB get their coordinate setup before
            ' any outline primitive is emitted. The main form is refreshed after each call so the
            ' frames are repainted first.
            AnalysisDrawingFormB.座標コントロールＢ()
            図解析図.Instance.Refresh()

            ' The only purpose is to remember RadioButton12 and RadioButton16, because the two
            ' passes below force both of them on.
            If 設定表示設定.Instance.RadioButton12.Checked = True Then          ' 〔表示設定〕解析図Ｓ表示ＯＮ
                斜歯選択Ⅰ１ = 1
            End If
            If 設定表示設定.Instance.RadioButton16.Checked = True Then          ' 〔表示設定〕解析図Ｂ表示ＯＮ
                斜歯選択Ⅱ１ = 1
            End If

            '        ----- 左歯車 --------------------------------------------------

            設定表示設定.Instance.RadioButton12.Checked = True          ' 〔表示設定〕解析図Ｓ表示ＯＮ

            ' First pass, with RadioButton12 forced on. 外形 runs when CheckBox27 or CheckBox25 is
            ' checked and tests those boxes again inside to choose which parts to draw. 外形Ｂ runs
            ' only when CheckBox26 is checked.
            If HomeDetailSettingsForm.Instance.CheckBox27.Checked = True Or HomeDetailSettingsForm.Instance.CheckBox25.Checked = True Then         ' 〔設定〕ねじ歯車の外形表示ＯＮ
                外形()
            End If
            If HomeDetailSettingsForm.Instance.CheckBox26.Checked = True Then         ' 〔設定〕ねじ歯車Ｂの外形表
                外形Ｂ()
            End If

            ' ----- 右歯車 --------------------------------------------------
            設定表示設定.Instance.RadioButton16.Checked = True          ' 〔表示設定〕解析図Ｂ表示ＯＮ

            ' Second pass with identical conditions, now with RadioButton16 forced on. Each
            ' enabled outline method is therefore called twice per redraw.
            If HomeDetailSettingsForm.Instance.CheckBox27.Checked = True Or HomeDetailSettingsForm.Instance.CheckBox25.Checked = True Then         ' 〔設定〕ねじ歯車の外形表示ＯＮ
                外形()
            End If
            If HomeDetailSettingsForm.Instance.CheckBox26.Checked = True Then         ' 〔設定〕ねじ歯車Ｂの外形表
                外形Ｂ()
            End If

            ' These lines only re-check and never uncheck. If neither RadioButton12 nor
            ' RadioButton16 was on at entry, RadioButton16 remains checked from the second pass.
            If 斜歯選択Ⅰ１ = 1 Then
                設定表示設定.Instance.RadioButton12.Checked = True
            End If

            If 斜歯選択Ⅱ１ = 1 Then
                設定表示設定.Instance.RadioButton16.Checked = True
            End If


            ホーム.Instance.RadioButton25.Checked = True             ' 〔ホーム〕解析図表示ＯＮ

            設計諸元設計.Instance.解析図説明コントロール()

            ' 正規軸数 is X(5) from 解析設定, and each listed value selects one ホーム radio button; for
            ' example, 21 selects RadioButton10 and 42 selects RadioButton1. The comparison is
            ' exact Double equality, so an unlisted value, or a near miss such as 4.0000001,
            ' changes no button.
            If 正規軸数 = 4 Then
                ホーム.Instance.RadioButton3.Checked = True
            ElseIf 正規軸数 = 6 Then
                ホーム.Instance.RadioButton4.Checked = True
            ElseIf 正規軸数 = 3 Then
                ホーム.Instance.RadioButton5.Checked = True
            ElseIf 正規軸数 = 5 Then
                ホーム.Instance.RadioButton6.Checked = True
            ElseIf 正規軸数 = 7 Then
                ホーム.Instance.RadioButton7.Checked = True
            ElseIf 正規軸数 = 10 Then
                ホーム.Instance.RadioButton11.Checked = True
            ElseIf 正規軸数 = 21 Then
                ホーム.Instance.RadioButton10.Checked = True
            ElseIf 正規軸数 = 24 Then
                ホーム.Instance.RadioButton9.Checked = True
            ElseIf 正規軸数 = 22 Then
                ホーム.Instance.RadioButton8.Checked = True
            ElseIf 正規軸数 = 34 Then
                ホーム.Instance.RadioButton15.Checked = True
            ElseIf 正規軸数 = 36 Then
                ホーム.Instance.RadioButton14.Checked = True
            ElseIf 正規軸数 = 40 Then
                ホーム.Instance.RadioButton19.Checked = True
            ElseIf 正規軸数 = 41 Then
                ホーム.Instance.RadioButton13.Checked = True
            ElseIf 正規軸数 = 42 Then
                ホーム.Instance.RadioButton1.Checked = True
            ElseIf 正規軸数 = 43 Then
                ホーム.Instance.RadioButton2.Checked = True
            End If

            ' Restores the RadioButton20 and RadioButton23 selections captured at the start,
            ' undoing the earlier switch to RadioButton22.
            If 斜歯選択Ⅰ = 1 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If
            If 斜歯選択Ⅱ = 1 Then
                設定表示設定.Instance.RadioButton23.Checked = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads the design results afresh on every call and draws on 図解析図. CheckBox27 produces
    ''' axis-aligned primitives (cones, cylinders, discs) and CheckBox25 produces a line wireframe
    ''' of a base profile; both can run in one call. Every primitive is passed as a fixed-layout
    ''' Double array.
    ''' </summary>
    Sub 外形()

        ' π written as a literal. Angles compared or passed to Math.Tan below are in radians.
        Dim PI As Double
        Dim X() As Double
        Dim W101() As Double
        Dim W1() As Double
        Dim W6() As Double
        Dim W16() As Double
        Dim W20() As Double
        Dim W11() As Double

        Dim 正規軸数, BZ0, E, A1, ベクトル的, ベクトル的計算値 As Double
        Dim 転位Ｅ２, 転位Ｔ２, 転位Ｉ２, 転位ＣＥ２, 転位Ｆb2, 転位Ｆｒ２, 転位Ｆt２, 転位Ｋt２, 転位０２, 転位０１ As Double
        Dim ベクトルの大きさ, ホブズレ, 軸間のすべり距離L, MTL, 真直刃具, 回転刃具, 中心距離E１, 中心距離ED As Double
        Dim 外形上, 外形下, 外形用１Ａ, 外形用１Ｅ, 軸角Ⅱ外形用１Ａ, 軸角Ⅱ外形用１Ｅ As Double
        Dim 軸間角, 軸間角２, SIGMA, B0, B0L, B2 As Double
        Dim FUXSL11, FUXSL12, FUXSL21, FUXSL22, FUXSL1, FUXSL2 As Double
        Dim FUGSL11, FUGSL12, FUGSL21, FUGSL22, FUGSL1, FUGSL2 As Double
        Dim FUYSLＥ, FUDSL11, FUDSL21, FUKSL11, FUKSL21 As Double
        Dim L11, L12, L13, L14, L15, L16, L17, L21, L22, L23, L24 As Double
        Dim L51, L52, L53, L54, L61, L62, L63, L64 As Double
        Dim mn, mｔ, pｔ, Pno, B0x, α, B1, B2x, B3 As Double
        Dim DA, DF, DB, DE, DEG, DBG, SE, DAW, DFW, DFS, DAs, DOW As Double
        Dim ベクトル的Ｈ, ベクトル的Ｌ, ベクトル的Ｂ, ベクトル的a0, ベクトル的Ｂ0, 最小３Ｒ, 最小４Ｒ As Double
        Dim FUD112t, FUC11l, FUDB1, FUDt2, FUDOD, FUA0, FUA0T, FUD11st, FUDED, FUZD As Double
        Dim L204, L205, L206, L211, L212, L213, L214, L215, L216, L219 As Double
        Dim L220, L221, L222, L223, L224, L225, L226, L227, L228, L229 As Double
        Dim L230, L231, L232, L233, L234, L235, L236, L237, L238, L239 As Double
        Dim L240, L241, L242, L243, L244, L245, L246, L247, L248, L249 As Double
        Dim L250, L254, L255, L260, L261 As Double
        Dim CI1 As Double
        Dim 円錐位置, 円錐Ｌ１, 円錐Ｌ２, 円筒Ｌ１, 円筒Ｌ２, 回転角 As Double

        Dim L108, L109, L110 As Double
        Dim RFA, RFF, RFR As Double
        Dim A1ｐｂ, B0P, B11, B102, B14 As Double
        Dim 若数Ｌ173, 若数Ｌ174, 若数Ｌ175, 若数Ｌ176, 若数Ｌ177, 若数Ｌ178, 若数Ｌ179, 若数Ｌ180, 若数Ｌ181, 若数Ｌ182 As Double
        Dim 若数Ｌ141, 若数Ｌ142, 若数Ｌ143, 若数Ｌ144, 若数Ｌ145, 若数Ｌ146, 若数Ｌ147, 若数Ｌ148, 若数Ｌ149, 若数Ｌ150 As Double
        Dim B132, B133, B134, B135, B136, B137, B138, B139, B140, B141 As Double
        Dim BH101X, BH101Y, BH101Z, BH102X, BH102Y, BH102Z, BH103X, BH103Y, BH103Z, BH104X, BH104Y, BH104Z, BH105X, BH105Y, BH105Z As Double
        Dim BH106X, BH106Y, BH106Z, BH107X, BH107Y, BH107Z, BH108X, BH108Y, BH108Z, BH109X, BH109Y, BH109Z, BH110X, BH110Y, BH110Z As Double

        Dim 中Ｚ As Double
        Dim 中Ｘ1, 中Ｘ2, 中Ｘ3, 中Ｘ4, 中Ｘ5, 中Ｘ6, 中Ｘ7, 中Ｘ8, 中Ｘ9, 中Ｘ10 As Double
        Dim 中Ｙ1, 中Ｙ2, 中Ｙ3, 中Ｙ4, 中Ｙ5, 中Ｙ6, 中Ｙ7, 中Ｙ8, 中Ｙ9, 中Ｙ10 As Double
        Dim 中Ｚ1, 中Ｚ2, 中Ｚ3, 中Ｚ4, 中Ｚ5, 中Ｚ6, 中Ｚ7, 中Ｚ8, 中Ｚ9, 中Ｚ10 As Double
        Dim BH201X, BH201Y, BH201Z, BH202X, BH202Y, BH202Z, BH203X, BH203Y, BH203Z, BH204X, BH204Y, BH204Z, BH205X, BH205Y, BH205Z As Double
        Dim BH206X, BH206Y, BH206Z, BH207X, BH207Y, BH207Z, BH208X, BH208Y, BH208Z, BH209X, BH209Y, BH209Z, BH210X, BH210Y, BH210Z As Double

        Dim 下Ｚ As Double
        Dim 下Ｘ1, 下Ｘ2, 下Ｘ3, 下Ｘ4, 下Ｘ5, 下Ｘ6, 下Ｘ7, 下Ｘ8, 下Ｘ9, 下Ｘ10 As Double
        Dim 下Ｙ1, 下Ｙ2, 下Ｙ3, 下Ｙ4, 下Ｙ5, 下Ｙ6, 下Ｙ7, 下Ｙ8, 下Ｙ9, 下Ｙ10 As Double
        Dim 下Ｚ1, 下Ｚ2, 下Ｚ3, 下Ｚ4, 下Ｚ5, 下Ｚ6, 下Ｚ7, 下Ｚ8, 下Ｚ9, 下Ｚ10 As Double
        Dim BH301X, BH301Y, BH301Z, BH302X, BH302Y, BH302Z, BH303X, BH303Y, BH303Z, BH304X, BH304Y, BH304Z, BH305X, BH305Y, BH305Z As Double
        Dim BH306X, BH306Y, BH306Z, BH307X, BH307Y, BH307Z, BH308X, BH308Y, BH308Z, BH309X, BH309Y, BH309Z, BH310X, BH310Y, BH310Z As Double

        Dim XA1, YA1, ZA1, XA2, YA2, ZA2, UA1, VA1, WA1, UA2, VA2, WA2 As Double
        Dim XB1, YB1, ZB1, XB2, YB2, ZB2, UB1, VB1, WB1, UB2, VB2, WB2 As Double
        Dim XC1, YC1, ZC1, XC2, YC2, ZC2, UC1, VC1, WC1, UC2, VC2, WC2 As Double
        Dim IJ, IK, N1, IH As Integer

        PI = 3.14159265358979

        ' The ReDim size does not matter, because the returned array replaces it. Only X(5) is
        ' read.
        ReDim X(60)
        X = ホーム.Instance.解析設定()
        正規軸数 = X(5)

        ' 軸数 
        ReDim W101(60)
        ' Only index 1 of the gear-setting array is read, into BZ0.
        W101 = 設定歯車設定.Instance.歯車設定()

        ' 軸順序
        BZ0 = W101(1)
        '
        ReDim W1(300)
        ' All design values come from this one array by fixed index. The reads below go up to
        ' index 268, so the returned array must have at least 269 elements or an
        ' IndexOutOfRangeException is raised.
        W1 = 設計諸元設計.Instance.諸元設計()
        E = W1(11)                        ' E：軸間距離
        A1 = W1(1)                        ' A：平行軸の選択
        ベクトル的 = W1(3)
        ベクトル的計算値 = W1(4)
        転位Ｅ２ = W1(12)
        転位Ｔ２ = W1(13)
        転位Ｉ２ = W1(14)
        転位ＣＥ２ = W1(15)
        転位Ｆb2 = W1(16)
        転位Ｆｒ２ = W1(17)
        転位Ｆt２ = W1(18)
        転位Ｋt２ = W1(19)
        転位０２ = W1(20)
        ベクトルの大きさ = W1(2)          ' 右ねじ左ねじの選択
        ホブズレ = W1(31)                 ' ホブズレ
        転位０１ = W1(32)                 ' 転位０１
        軸間のすべり距離L = W1(33)              ' 軸間のすべり距離L
        MTL = W1(34)
        真直刃具 = W1(35)
        回転刃具 = W1(36)
        中心距離E１ = W1(37)                ' 中心距離
        中心距離ED = W1(38)                 ' 中心距離ED
        外形上 = W1(41)                    ' 外形用Ｇa2 = (Da2 - Db2)
        外形下 = W1(42)                    ' 外形用Ｇb2 = (Da2 - Db2)
        外形用１Ａ = W1(43)
        外形用１Ｅ = W1(44)
        軸角Ⅱ外形用１Ａ = W1(45)
        軸角Ⅱ外形用１Ｅ = W1(46)
        軸間角 = W1(39)                   ' 軸間角
        SIGMA = W1(40)                   ' SIGMA=(軸角)
        B0 = W1(52)
        B0L = W1(53)
        B2 = W1(54)
        軸間角２ = W1(55)
        FUXSL11 = W1(58)
        FUXSL12 = W1(59)
        FUXSL21 = W1(60)
        FUXSL22 = W1(61)
        FUXSL1 = W1(62)
        FUXSL2 = W1(63)
        FUGSL11 = W1(64)
        FUGSL12 = W1(65)
        FUGSL21 = W1(66)
        FUGSL22 = W1(67)
        FUGSL1 = W1(68)
        FUGSL2 = W1(69)
        FUYSLＥ = W1(73)
        FUDSL11 = W1(71)
        FUDSL21 = W1(72)
        FUKSL11 = W1(56)
        FUKSL21 = W1(57)

        ' L11–L64 are first read from W1(77)–W1(92). Several of them are assigned again further
        ' down, and the later read is the value used.
        L11 = W1(77)
        L12 = W1(78)
        L13 = W1(79)
        L14 = W1(80)
        L21 = W1(81)
        L22 = W1(82)
        L23 = W1(83)
        L24 = W1(84)
        L51 = W1(85)
        L52 = W1(86)
        L53 = W1(87)
        L54 = W1(88)
        L61 = W1(89)
        L62 = W1(90)
        L63 = W1(91)
        L64 = W1(92)

        ' These reads replace earlier ones: L51 becomes W1(101) instead of W1(85), and L12–L14
        ' become W1(102)–W1(104) instead of W1(78)–W1(80). The L51 tested by the cone/cylinder
        ' branches below is therefore W1(101).
        L51 = W1(101)
        L12 = W1(102)
        L13 = W1(103)
        L14 = W1(104)
        L15 = W1(105)
        L16 = W1(106)
        L17 = W1(107)

        mn = W1(108)
        mｔ = W1(109)
        pｔ = W1(110)
        軸間のすべり距離L = W1(111)
        MTL = W1(112)
        Pno = W1(113)
        B0x = W1(115)
        α = W1(116)
        B1 = W1(117)
        B2x = W1(118)
        B3 = W1(119)
        DA = W1(120)
        DF = W1(121)
        DB = W1(122)
        DE = W1(123)
        DEG = W1(124)
        DBG = W1(125)
        SE = W1(126)
        DAW = W1(127)
        DFW = W1(128)
        DFS = W1(129)
        DAs = W1(130)
        ベクトル的Ｈ = W1(131)
        ベクトル的Ｌ = W1(132)
        ベクトル的Ｂ = W1(123)
        DOW = W1(134)
        ベクトル的a0 = W1(135)
        ベクトル的Ｂ0 = W1(136)
        最小３Ｒ = W1(137)
        最小４Ｒ = W1(138)
        ' Later reads in this block also overwrite earlier ones. The values in effect for drawing
        ' are ベクトル的Ｂ = W1(145), DOW = W1(146), FUA0 = W1(150), ベクトル的Ｈ = W1(151), ベクトル的Ｌ = W1(152),
        ' FUZD = W1(156), ベクトル的a0 = W1(159), FUA0T = W1(160), FUC11l = W1(161) and FUDED =
        ' W1(162).
        FUD112t = W1(139)
        FUC11l = W1(140)
        FUDB1 = W1(141)
        FUDt2 = W1(142)
        FUDOD = W1(143)
        FUA0 = W1(144)
        ベクトル的Ｂ = W1(145)
        DOW = W1(146)
        ベクトル的a0 = W1(147)
        FUA0T = W1(148)
        FUD11st = W1(149)
        FUA0 = W1(150)
        ベクトル的Ｈ = W1(151)
        ベクトル的Ｌ = W1(152)
        FUC11l = W1(153)
        FUDED = W1(154)
        FUZD = W1(155)
        FUZD = W1(156)
        FUC11l = W1(157)
        ベクトル的a0 = W1(158)
        ベクトル的a0 = W1(159)
        FUA0T = W1(160)
        FUC11l = W1(161)
        FUDED = W1(162)
        L204 = W1(204)
        L205 = W1(205)
        L206 = W1(206)
        ' Here L61 and L22–L24 are replaced by W1(207)–W1(210). Further on, 真直刃具 and 回転刃具 become
        ' W1(217) and W1(218), which replaces W1(35) and W1(36) before the base profile uses 真直刃具.
        L61 = W1(207)
        L22 = W1(208)
        L23 = W1(209)
        L24 = W1(210)
        L211 = W1(211)
        L212 = W1(212)
        L213 = W1(213)
        L214 = W1(214)
        L215 = W1(215)
        L216 = W1(216)
        真直刃具 = W1(217)
        回転刃具 = W1(218)
        L219 = W1(219)
        L220 = W1(220)
        L221 = W1(221)
        L222 = W1(222)
        L223 = W1(223)
        L224 = W1(224)
        L225 = W1(225)
        L226 = W1(226)
        L227 = W1(227)
        L228 = W1(228)
        L229 = W1(229)
        L230 = W1(230)
        L231 = W1(231)
        L232 = W1(232)
        L233 = W1(233)
        L234 = W1(234)
        L235 = W1(235)
        L236 = W1(236)
        L237 = W1(237)
        L238 = W1(238)
        L239 = W1(239)
        L240 = W1(240)
        L241 = W1(241)
        L242 = W1(242)
        L243 = W1(243)
        L244 = W1(244)
        L245 = W1(245)
        L246 = W1(246)
        L247 = W1(247)
        L248 = W1(248)
        L249 = W1(249)
        L250 = W1(250)
        ' In the remaining reads the last assignment of each name wins. For example, L241 ends as
        ' W1(265), L246 as W1(267), L260 as W1(268) and L261 as W1(262).
        L239 = W1(251)
        L240 = W1(252)
        L241 = W1(253)
        L254 = W1(254)
        L255 = W1(255)
        L250 = W1(256)
        L237 = W1(257)
        L238 = W1(258)
        L246 = W1(259)
        L260 = W1(260)
        L261 = W1(261)
        L261 = W1(262)
        L246 = W1(263)
        L241 = W1(264)
        L241 = W1(265)
        L254 = W1(266)
        L246 = W1(267)
        L260 = W1(268)

        '***************************************************************
        ' 外形図マーク 
        CI1 = 0.001
        ' Primitive section, controlled only by CheckBox27.
        If HomeDetailSettingsForm.Instance.CheckBox27.Checked = True Then ' ねじ歯車の外形表示ＯＮ
            ' CI1·PI/180 is 0.001 degree expressed in radians, about 1.745e-5. A |L51| above it
            ' takes this branch and a value below it takes the next. A value exactly equal to it
            ' takes neither branch, so nothing is drawn here for CheckBox27.
            If Math.Abs(L51) > CI1 * PI / 180 Then
                ' Each primitive is a 13-element array (indices 0–12), and unset slots stay 0.
                ' Slot 9 is 1 on every call in this method and 2 on the matching calls in 外形Ｂ.
                Dim 円錐1(12) As Double
                円錐1(0) = B3 : 円錐1(1) = L12 : 円錐1(2) = L13 : 円錐1(3) = L14 : 円錐1(4) = ベクトル的Ｈ : 円錐1(5) = ベクトル的Ｂ
                円錐1(9) = 1
                ' All five cones share L12 and L13 in slots 1 and 2. They differ in slot 0 (B3,
                ' L51, B2x or FUA0) and in slots 3–5, which take lengths and radii from W1.
                Call 図解析図.Instance.円錐(円錐1)

                Dim 円錐2(12) As Double
                円錐2(0) = L51 : 円錐2(1) = L12 : 円錐2(2) = L13 : 円錐2(3) = L14 : 円錐2(4) = DFS : 円錐2(5) = DAs
                円錐2(9) = 1
                Call 図解析図.Instance.円錐(円錐2)

                Dim 円錐3(12) As Double
                円錐3(0) = B2x : 円錐3(1) = L12 : 円錐3(2) = L13 : 円錐3(3) = L14 : 円錐3(4) = ベクトル的Ｂ0 : 円錐3(5) = 最小４Ｒ
                円錐3(9) = 1
                Call 図解析図.Instance.円錐(円錐3)

                Dim 円錐4(12) As Double
                円錐4(0) = FUA0 : 円錐4(1) = L12 : 円錐4(2) = L13 : 円錐4(3) = FUDOD : 円錐4(4) = ベクトル的Ｂ : 円錐4(5) = ベクトル的a0
                円錐4(9) = 1
                Call 図解析図.Instance.円錐(円錐4)

                Dim 円錐5(12) As Double
                円錐5(0) = FUA0 : 円錐5(1) = L12 : 円錐5(2) = L13 : 円錐5(3) = FUD11st : 円錐5(4) = ベクトル的Ｈ : 円錐5(5) = FUC11l
                円錐5(9) = 1
                Call 図解析図.Instance.円錐(円錐5)

                ' Cylinders and discs set slot 1 to 0 explicitly and leave slots 0 and 2 at 0.
                ' Slots 3–5 carry the W1 values.
                Dim 円筒1(12) As Double
                円筒1(1) = 0 : 円筒1(3) = FUZD : 円筒1(4) = FUC11l : 円筒1(5) = ベクトル的a0
                円筒1(9) = 1
                Call 図解析図.Instance.円筒(円筒1)

                ' Both discs put 0 in slot 4 and a W1 value in slot 5. Their slot 3 takes ベクトル的a0
                ' and FUC11l, the same values that end the cylinder just above.
                Dim 円板1(12) As Double
                円板1(1) = 0 : 円板1(3) = ベクトル的a0 : 円板1(4) = 0 : 円板1(5) = FUA0T
                円板1(9) = 1
                Call 図解析図.Instance.円板(円板1)

                Dim 円板2(12) As Double
                円板2(1) = 0 : 円板2(3) = FUC11l : 円板2(4) = 0 : 円板2(5) = FUDED
                円板2(9) = 1
                Call 図解析図.Instance.円板(円板2)
            End If

            ' This branch handles a near-zero L51. 円錐位置 is set to FUA0 twice with the same value.
            ' ベクトル的Ｌ is replaced by DOW here, so cylinder 2 gets W1(146) in slot 3.
            If Math.Abs(L51) < CI1 * PI / 180 Then
                円錐Ｌ１ = FUDB1
                円錐位置 = FUA0
                ベクトル的Ｌ = DOW

                円錐Ｌ２ = FUD11st

                円錐位置 = FUA0
                ' The same test picks both cylinder radii and, below, whether the two cones are
                ' drawn. For example, ホブズレ = 6 and 転位０２ = 2 give 3 < 4, so 円筒Ｌ１ = ベクトル的Ｂ0, 円筒Ｌ２ =
                ' 最小４Ｒ and no cones are drawn. ホブズレ = 10 gives 5 ≥ 4, which selects ベクトル的Ｈ and
                ' ベクトル的Ｂ and draws both cones.
                If ホブズレ / 2 < 2 * 転位０２ Then
                    円筒Ｌ１ = ベクトル的Ｂ0
                Else
                    円筒Ｌ１ = ベクトル的Ｈ
                End If

                If ホブズレ / 2 < 2 * 転位０２ Then
                    円筒Ｌ２ = 最小４Ｒ
                Else
                    円筒Ｌ２ = ベクトル的Ｂ
                End If

                ' Slot 7 carries a rotation angle, which is always 0 in this method.
                Dim 円筒2(12) As Double
                円筒2(1) = 0 : 円筒2(3) = ベクトル的Ｌ : 円筒2(4) = 円筒Ｌ１ : 円筒2(5) = 円筒Ｌ２
                回転角 = 0
                円筒2(7) = 回転角
                円筒2(9) = 1
                Call 図解析図.Instance.円筒(円筒2)

                ' Cylinder 3, with SE, DFS and DAs, and cylinder 4, with 最小３Ｒ, ベクトル的Ｂ0 and 最小４Ｒ,
                ' are drawn in either case of the test above.
                Dim 円筒3(12) As Double
                円筒3(1) = 0 : 円筒3(3) = SE : 円筒3(4) = DFS : 円筒3(5) = DAs
                回転角 = 0
                円筒3(7) = 回転角
                円筒3(9) = 1
                Call 図解析図.Instance.円筒(円筒3)

                Dim 円筒4(12) As Double
                円筒4(1) = 0 : 円筒4(3) = 最小３Ｒ : 円筒4(4) = ベクトル的Ｂ0 : 円筒4(5) = 最小４Ｒ
                回転角 = 0
                円筒4(7) = 回転角
                円筒4(9) = 1
                Call 図解析図.Instance.円筒(円筒4)

                ' The Then part is empty on purpose, so the cones are drawn only when ホブズレ/2 ≥
                ' 2·転位０２.
                If ホブズレ / 2 < 2 * 転位０２ Then             ' ---------------
                Else
                    ' Cone 6 sits at −円錐位置 with FUDB1 in slot 3, and cone 7 sits at +円錐位置 with
                    ' FUD11st in slot 3. The pair is therefore placed symmetrically about zero.
                    Dim 円錐6(12) As Double
                    円錐6(0) = -円錐位置 : 円錐6(1) = L12 : 円錐6(2) = L13 : 円錐6(3) = 円錐Ｌ１ : 円錐6(4) = ベクトル的Ｂ : 円錐6(5) = ベクトル的a0
                    回転角 = 0
                    円錐6(7) = 回転角
                    円錐6(9) = 1
                    Call 図解析図.Instance.円錐(円錐6)

                    ' Cone 7 reuses ベクトル的Ｈ and FUC11l, the same slot 4–5 values as cone 5 in the
                    ' other branch.
                    Dim 円錐7(12) As Double
                    円錐7(0) = 円錐位置 : 円錐7(1) = L12 : 円錐7(2) = L13 : 円錐7(3) = 円錐Ｌ２ : 円錐7(4) = ベクトル的Ｈ : 円錐7(5) = FUC11l
                    回転角 = 0
                    円錐7(7) = 回転角
                    円錐7(9) = 1
                    Call 図解析図.Instance.円錐(円錐7)
                End If
            End If

        End If

        ' Base-profile wireframe, controlled only by CheckBox25 and independent of the CheckBox27
        ' section above.
        If HomeDetailSettingsForm.Instance.CheckBox25.Checked = True Then ' 基部の外形表示ＯＮ

            ' FUDSL11 is recomputed as the length of the vector (Fr2, Ft2, Kt2 − T2), replacing
            ' W1(71). For example, 3, 4 and a difference of 0 give 5.
            FUDSL11 = Math.Sqrt(転位Ｆｒ２ ^ 2 + 転位Ｆt２ ^ 2 + (転位Ｋt２ - 転位Ｔ２) ^ 2)
            ' The translation (L108, L109, L110) added to every transformed point is
            ' FUDSL11·(FUXSL11, FUXSL12, FUXSL21), with 転位Ｔ２ added to z.
            L108 = FUXSL11 * FUDSL11
            L109 = FUXSL12 * FUDSL11
            L110 = FUXSL21 * FUDSL11 + 転位Ｔ２


            ' RFH(premilary Root Form Hight)
            RFA = 1                     ' RFA(RFC=低下量) 
            RFF = 3                     ' RFF(RFF=歯末のたけ)
            RFR = 1.6

            ' A1ｐｂ simplifies to (軸間のすべり距離L − 真直刃具)/2; for example, 10 and 4 give 3. B0P, equal to
            ' this value, is the u-centre of every profile point.
            A1ｐｂ = (軸間のすべり距離L * 1 + 真直刃具 * 1) / 2 - 真直刃具 * 1
            B0P = A1ｐｂ
            ' B11 = π·転位０２/4 shifts every v value. With B102 = 0, B14 = RFR·転位０１/2 = 0.8·転位０１ is
            ' the w of the top layer.
            B11 = PI * 転位０２ / 4
            B102 = 0
            B14 = RFR * 転位０１ / 2 + B102

            若数Ｌ174 = RFA * 1.25 * 転位０２ + B0P
            若数Ｌ141 = -(RFF * PI * 転位０２ / 4 - 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            ' Every top-layer point has w = B14. Its u is B0P, or B0P ± 1.25·転位０２. Its v is
            ' ±RFF·π·転位０２/4 or ±3·RFF·π·転位０２/4, tilted by ±1.25·転位０２·tan(ベクトルの大きさ) in radians,
            ' plus B11. With 転位０２ = 2 and a zero angle, the v values are −π, −4π, 2π and 5π.
            B132 = B14

            若数Ｌ175 = -RFA * 1.25 * 転位０２ + B0P
            若数Ｌ142 = -(RFF * PI * 転位０２ / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            B133 = B14

            若数Ｌ177 = RFA * 1.25 * 転位０２ + B0P
            若数Ｌ145 = -(RFF * PI * 転位０２ * 3 / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            ' Points 3, 4 and 5 (u from Ｌ176, Ｌ177 and Ｌ173, with v = Ｌ143 = Ｌ145 = Ｌ144) share
            ' one v and differ only in u. They lie on a straight line across the width, with point
            ' 5 at its centre.
            B135 = B14
            若数Ｌ176 = -RFA * 1.25 * 転位０２ + B0P
            若数Ｌ143 = 若数Ｌ145
            B134 = B14
            若数Ｌ173 = B0P
            若数Ｌ144 = 若数Ｌ145
            B136 = B14


            若数Ｌ178 = RFA * 1.25 * 転位０２ + B0P
            若数Ｌ146 = RFF * PI * 転位０２ / 4 - 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            B137 = B14
            若数Ｌ179 = -RFA * 1.25 * 転位０２ + B0P
            若数Ｌ147 = RFF * PI * 転位０２ / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            B138 = B14
            若数Ｌ181 = RFA * 1.25 * 転位０２ + B0P
            若数Ｌ149 = RFF * PI * 転位０２ * 3 / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            ' Points 8, 9 and 10 mirror points 3, 4 and 5 on the positive-v side: they share v =
            ' Ｌ149, with u = B0P ∓ 1.25·転位０２ and B0P.
            B140 = B14
            若数Ｌ180 = -RFA * 1.25 * 転位０２ + B0P
            若数Ｌ148 = 若数Ｌ149
            B139 = B14
            若数Ｌ182 = B0P
            若数Ｌ150 = 若数Ｌ149
            B141 = B14


            ' Each local point (u, v, w) maps to x = FUXSL11·u + FUXSL22·v + FUGSL11·w + L108, and
            ' likewise for y and z with the next coefficients. This is a 3×3 matrix with columns
            ' (FUXSL11, FUXSL12, FUXSL21), (FUXSL22, FUXSL1, FUXSL2) and (FUGSL11, FUGSL12,
            ' FUGSL21). For example, u = 1, v = w = 0 lands at (FUXSL11 + L108, FUXSL12 + L109,
            ' FUXSL21 + L110).
            BH101X = FUXSL11 * 若数Ｌ174 + FUXSL22 * 若数Ｌ141 + FUGSL11 * B132 + L108
            BH101Y = FUXSL12 * 若数Ｌ174 + FUXSL1 * 若数Ｌ141 + FUGSL12 * B132 + L109
            BH101Z = FUXSL21 * 若数Ｌ174 + FUXSL2 * 若数Ｌ141 + FUGSL21 * B132 + L110
            BH102X = FUXSL11 * 若数Ｌ175 + FUXSL22 * 若数Ｌ142 + FUGSL11 * B133 + L108
            BH102Y = FUXSL12 * 若数Ｌ175 + FUXSL1 * 若数Ｌ142 + FUGSL12 * B133 + L109
            BH102Z = FUXSL21 * 若数Ｌ175 + FUXSL2 * 若数Ｌ142 + FUGSL21 * B133 + L110
            BH103X = FUXSL11 * 若数Ｌ176 + FUXSL22 * 若数Ｌ143 + FUGSL11 * B134 + L108
            BH103Y = FUXSL12 * 若数Ｌ176 + FUXSL1 * 若数Ｌ143 + FUGSL12 * B134 + L109
            BH103Z = FUXSL21 * 若数Ｌ176 + FUXSL2 * 若数Ｌ143 + FUGSL21 * B134 + L110
            BH104X = FUXSL11 * 若数Ｌ177 + FUXSL22 * 若数Ｌ145 + FUGSL11 * B135 + L108
            BH104Y = FUXSL12 * 若数Ｌ177 + FUXSL1 * 若数Ｌ145 + FUGSL12 * B135 + L109
            BH104Z = FUXSL21 * 若数Ｌ177 + FUXSL2 * 若数Ｌ145 + FUGSL21 * B135 + L110
            BH105X = FUXSL11 * 若数Ｌ173 + FUXSL22 * 若数Ｌ144 + FUGSL11 * B136 + L108
            BH105Y = FUXSL12 * 若数Ｌ173 + FUXSL1 * 若数Ｌ144 + FUGSL12 * B136 + L109
            BH105Z = FUXSL21 * 若数Ｌ173 + FUXSL2 * 若数Ｌ144 + FUGSL21 * B136 + L110
            BH106X = FUXSL11 * 若数Ｌ178 + FUXSL22 * 若数Ｌ146 + FUGSL11 * B137 + L108
            BH106Y = FUXSL12 * 若数Ｌ178 + FUXSL1 * 若数Ｌ146 + FUGSL12 * B137 + L109
            BH106Z = FUXSL21 * 若数Ｌ178 + FUXSL2 * 若数Ｌ146 + FUGSL21 * B137 + L110
            BH107X = FUXSL11 * 若数Ｌ179 + FUXSL22 * 若数Ｌ147 + FUGSL11 * B138 + L108
            BH107Y = FUXSL12 * 若数Ｌ179 + FUXSL1 * 若数Ｌ147 + FUGSL12 * B138 + L109
            BH107Z = FUXSL21 * 若数Ｌ179 + FUXSL2 * 若数Ｌ147 + FUGSL21 * B138 + L110
            BH108X = FUXSL11 * 若数Ｌ180 + FUXSL22 * 若数Ｌ148 + FUGSL11 * B139 + L108
            BH108Y = FUXSL12 * 若数Ｌ180 + FUXSL1 * 若数Ｌ148 + FUGSL12 * B139 + L109
            BH108Z = FUXSL21 * 若数Ｌ180 + FUXSL2 * 若数Ｌ148 + FUGSL21 * B139 + L110
            BH109X = FUXSL11 * 若数Ｌ181 + FUXSL22 * 若数Ｌ149 + FUGSL11 * B140 + L108
            BH109Y = FUXSL12 * 若数Ｌ181 + FUXSL1 * 若数Ｌ149 + FUGSL12 * B140 + L109
            BH109Z = FUXSL21 * 若数Ｌ181 + FUXSL2 * 若数Ｌ149 + FUGSL21 * B140 + L110
            BH110X = FUXSL11 * 若数Ｌ182 + FUXSL22 * 若数Ｌ150 + FUGSL11 * B141 + L108
            BH110Y = FUXSL12 * 若数Ｌ182 + FUXSL1 * 若数Ｌ150 + FUGSL12 * B141 + L109
            BH110Z = FUXSL21 * 若数Ｌ182 + FUXSL2 * 若数Ｌ150 + FUGSL21 * B141 + L110

            ' Five segments per layer: 3–4 and 8–9 across the width, 8–3 and 9–4 joining the two
            ' sides, and 10–5 along the centre. Together they draw rectangle 3-4-9-8 with a
            ' midline.
            For IJ = 1 To 5

                ' Each case loads the transformed endpoints. The U/V/W values loaded beside them
                ' are not passed to 線画.
                If IJ = 1 Then
                    XA1 = BH103X : YA1 = BH103Y : ZA1 = BH103Z
                    XA2 = BH104X : YA2 = BH104Y : ZA2 = BH104Z
                    UA1 = 若数Ｌ176 : VA1 = 若数Ｌ143 : WA1 = B134
                    UA2 = 若数Ｌ177 : VA2 = 若数Ｌ145 : WA2 = B135
                End If

                If IJ = 2 Then
                    XA1 = BH108X : YA1 = BH108Y : ZA1 = BH108Z
                    XA2 = BH109X : YA2 = BH109Y : ZA2 = BH109Z
                    UA1 = 若数Ｌ180 : VA1 = 若数Ｌ148 : WA1 = B139
                    UA2 = 若数Ｌ181 : VA2 = 若数Ｌ149 : WA2 = B140
                End If

                If IJ = 3 Then
                    XA1 = BH108X : YA1 = BH108Y : ZA1 = BH108Z
                    XA2 = BH103X : YA2 = BH103Y : ZA2 = BH103Z
                    UA1 = 若数Ｌ180 : VA1 = 若数Ｌ148 : WA1 = B139
                    UA2 = 若数Ｌ176 : VA2 = 若数Ｌ143 : WA2 = B134
                End If

                If IJ = 4 Then
                    XA1 = BH109X : YA1 = BH109Y : ZA1 = BH109Z
                    XA2 = BH104X : YA2 = BH104Y : ZA2 = BH104Z
                    UA1 = 若数Ｌ181 : VA1 = 若数Ｌ149 : WA1 = B140
                    UA2 = 若数Ｌ177 : VA2 = 若数Ｌ145 : WA2 = B135
                End If

                If IJ = 5 Then
                    XA1 = BH110X : YA1 = BH110Y : ZA1 = BH110Z
                    XA2 = BH105X : YA2 = BH105Y : ZA2 = BH105Z
                    UA1 = 若数Ｌ182 : VA1 = 若数Ｌ150 : WA1 = B141
                    UA2 = 若数Ｌ173 : VA2 = 若数Ｌ144 : WA2 = B136
                End If


                ' A fresh 21-element array is built on each pass. Only slots 0–5 are filled, as
                ' start x, y, z and end x, y, z, and the rest stay 0.
                ReDim W6(20)
                W6(0) = XA1 : W6(1) = YA1 : W6(2) = ZA1
                W6(3) = XA2 : W6(4) = YA2 : W6(5) = ZA2

                ' Each call draws one segment, so the loop issues exactly five 線画 calls.
                Call 図解析図.Instance.線画(W6)
            Next IJ

            '     ----------------------------------------------------------------------------------------------------

            中Ｚ = 0 + B102
            中Ｘ1 = RFA * 1.25 * 転位０２ + B0P
            中Ｙ1 = -(RFF * PI * 転位０２ / 4 - 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            中Ｚ1 = 中Ｚ
            中Ｘ2 = -RFA * 1.25 * 転位０２ + B0P
            中Ｙ2 = -(RFF * PI * 転位０２ / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            中Ｚ2 = 中Ｚ
            中Ｘ4 = RFA * 1.25 * 転位０２ + B0P
            中Ｙ4 = -(RFF * PI * 転位０２ * 3 / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            中Ｚ4 = 中Ｚ
            中Ｘ3 = -RFA * 1.25 * 転位０２ + B0P
            中Ｙ3 = 中Ｙ4
            中Ｚ3 = 中Ｚ
            中Ｘ5 = B0P
            中Ｙ5 = 中Ｙ4
            中Ｚ5 = 中Ｚ
            中Ｘ6 = RFA * 1.25 * 転位０２ + B0P
            中Ｙ6 = RFF * PI * 転位０２ / 4 - 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            中Ｚ6 = 中Ｚ
            中Ｘ7 = -RFA * 1.25 * 転位０２ + B0P
            中Ｙ7 = RFF * PI * 転位０２ / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            中Ｚ7 = 中Ｚ
            中Ｘ9 = RFA * 1.25 * 転位０２ + B0P
            中Ｙ9 = RFF * PI * 転位０２ * 3 / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            中Ｚ9 = 中Ｚ
            中Ｘ8 = -RFA * 1.25 * 転位０２ + B0P
            中Ｙ8 = 中Ｙ9
            中Ｚ8 = 中Ｚ
            中Ｘ10 = B0P
            中Ｙ10 = 中Ｙ9
            中Ｚ10 = 中Ｚ

            ' The middle layer repeats the top layer's u and v formulas with w = B102 = 0, midway
            ' between the top layer (+0.8·転位０１) and the bottom layer (−0.8·転位０１). Its points go
            ' through the same transform.
            BH201X = FUXSL11 * 中Ｘ1 + FUXSL22 * 中Ｙ1 + FUGSL11 * 中Ｚ1 + L108
            BH201Y = FUXSL12 * 中Ｘ1 + FUXSL1 * 中Ｙ1 + FUGSL12 * 中Ｚ1 + L109
            BH201Z = FUXSL21 * 中Ｘ1 + FUXSL2 * 中Ｙ1 + FUGSL21 * 中Ｚ1 + L110
            BH202X = FUXSL11 * 中Ｘ2 + FUXSL22 * 中Ｙ2 + FUGSL11 * 中Ｚ2 + L108
            BH202Y = FUXSL12 * 中Ｘ2 + FUXSL1 * 中Ｙ2 + FUGSL12 * 中Ｚ2 + L109
            BH202Z = FUXSL21 * 中Ｘ2 + FUXSL2 * 中Ｙ2 + FUGSL21 * 中Ｚ2 + L110
            BH203X = FUXSL11 * 中Ｘ3 + FUXSL22 * 中Ｙ3 + FUGSL11 * 中Ｚ3 + L108
            BH203Y = FUXSL12 * 中Ｘ3 + FUXSL1 * 中Ｙ3 + FUGSL12 * 中Ｚ3 + L109
            BH203Z = FUXSL21 * 中Ｘ3 + FUXSL2 * 中Ｙ3 + FUGSL21 * 中Ｚ3 + L110
            BH204X = FUXSL11 * 中Ｘ4 + FUXSL22 * 中Ｙ4 + FUGSL11 * 中Ｚ4 + L108
            BH204Y = FUXSL12 * 中Ｘ4 + FUXSL1 * 中Ｙ4 + FUGSL12 * 中Ｚ4 + L109
            BH204Z = FUXSL21 * 中Ｘ4 + FUXSL2 * 中Ｙ4 + FUGSL21 * 中Ｚ4 + L110
            BH205X = FUXSL11 * 中Ｘ5 + FUXSL22 * 中Ｙ5 + FUGSL11 * 中Ｚ5 + L108
            BH205Y = FUXSL12 * 中Ｘ5 + FUXSL1 * 中Ｙ5 + FUGSL12 * 中Ｚ5 + L109
            BH205Z = FUXSL21 * 中Ｘ5 + FUXSL2 * 中Ｙ5 + FUGSL21 * 中Ｚ5 + L110
            BH206X = FUXSL11 * 中Ｘ6 + FUXSL22 * 中Ｙ6 + FUGSL11 * 中Ｚ6 + L108
            BH206Y = FUXSL12 * 中Ｘ6 + FUXSL1 * 中Ｙ6 + FUGSL12 * 中Ｚ6 + L109
            BH206Z = FUXSL21 * 中Ｘ6 + FUXSL2 * 中Ｙ6 + FUGSL21 * 中Ｚ6 + L110
            BH207X = FUXSL11 * 中Ｘ7 + FUXSL22 * 中Ｙ7 + FUGSL11 * 中Ｚ7 + L108
            BH207Y = FUXSL12 * 中Ｘ7 + FUXSL1 * 中Ｙ7 + FUGSL12 * 中Ｚ7 + L109
            BH207Z = FUXSL21 * 中Ｘ7 + FUXSL2 * 中Ｙ7 + FUGSL21 * 中Ｚ7 + L110
            BH208X = FUXSL11 * 中Ｘ8 + FUXSL22 * 中Ｙ8 + FUGSL11 * 中Ｚ8 + L108
            BH208Y = FUXSL12 * 中Ｘ8 + FUXSL1 * 中Ｙ8 + FUGSL12 * 中Ｚ8 + L109
            BH208Z = FUXSL21 * 中Ｘ8 + FUXSL2 * 中Ｙ8 + FUGSL21 * 中Ｚ8 + L110
            BH209X = FUXSL11 * 中Ｘ9 + FUXSL22 * 中Ｙ9 + FUGSL11 * 中Ｚ9 + L108
            BH209Y = FUXSL12 * 中Ｘ9 + FUXSL1 * 中Ｙ9 + FUGSL12 * 中Ｚ9 + L109
            BH209Z = FUXSL21 * 中Ｘ9 + FUXSL2 * 中Ｙ9 + FUGSL21 * 中Ｚ9 + L110
            BH210X = FUXSL11 * 中Ｘ10 + FUXSL22 * 中Ｙ10 + FUGSL11 * 中Ｚ10 + L108
            BH210Y = FUXSL12 * 中Ｘ10 + FUXSL1 * 中Ｙ10 + FUGSL12 * 中Ｚ10 + L109
            BH210Z = FUXSL21 * 中Ｘ10 + FUXSL2 * 中Ｙ10 + FUGSL21 * 中Ｚ10 + L110

            ' Same five-segment pattern as the top layer, giving a rectangle with a midline at w =
            ' 0.
            For IK = 1 To 5
                If IK = 1 Then
                    XB1 = BH203X : YB1 = BH203Y : ZB1 = BH203Z
                    XB2 = BH204X : YB2 = BH204Y : ZB2 = BH204Z
                    UB1 = 中Ｘ3 : VB1 = 中Ｙ3 : WB1 = 中Ｚ3
                    UB2 = 中Ｘ4 : VB2 = 中Ｙ4 : WB2 = 中Ｚ4
                End If
                If IK = 2 Then
                    XB1 = BH208X : YB1 = BH208Y : ZB1 = BH208Z
                    XB2 = BH209X : YB2 = BH209Y : ZB2 = BH209Z
                    UB1 = 中Ｘ8 : VB1 = 中Ｙ8 : WB1 = 中Ｚ8
                    UB2 = 中Ｘ9 : VB2 = 中Ｙ9 : WB2 = 中Ｚ9
                End If
                If IK = 3 Then
                    XB1 = BH208X : YB1 = BH208Y : ZB1 = BH208Z
                    XB2 = BH203X : YB2 = BH203Y : ZB2 = BH203Z
                    UB1 = 中Ｘ8 : VB1 = 中Ｙ8 : WB1 = 中Ｚ8
                    UB2 = 中Ｘ3 : VB2 = 中Ｙ3 : WB2 = 中Ｚ3
                End If
                If IK = 4 Then
                    XB1 = BH209X : YB1 = BH209Y : ZB1 = BH209Z
                    XB2 = BH204X : YB2 = BH204Y : ZB2 = BH204Z
                    UB1 = 中Ｘ9 : VB1 = 中Ｙ9 : WB1 = 中Ｚ9
                    UB2 = 中Ｘ4 : VB2 = 中Ｙ4 : WB2 = 中Ｚ4
                End If
                If IK = 5 Then
                    XB1 = BH210X : YB1 = BH210Y : ZB1 = BH210Z
                    XB2 = BH205X : YB2 = BH205Y : ZB2 = BH205Z
                    UB1 = 中Ｘ10 : VB1 = 中Ｙ10 : WB1 = 中Ｚ10
                    UB2 = 中Ｘ5 : VB2 = 中Ｙ5 : WB2 = 中Ｚ5
                End If

                ' A separate 21-element array, filled in slots 0–5 only, for the middle-layer
                ' segment.
                ReDim W16(20)
                W16(0) = XB1 : W16(1) = YB1 : W16(2) = ZB1
                W16(3) = XB2 : W16(4) = YB2 : W16(5) = ZB2

                Call 図解析図.Instance.線画(W16)

            Next IK


            '     ----------------------------------------------------------------------------------------------------

            下Ｚ = -RFR * 転位０１ / 2 + B102
            下Ｘ1 = RFA * 1.25 * 転位０２ + B0P
            下Ｙ1 = -(RFF * PI * 転位０２ / 4 - 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            下Ｚ1 = 下Ｚ
            下Ｘ2 = -RFA * 1.25 * 転位０２ + B0P
            下Ｙ2 = -(RFF * PI * 転位０２ / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            下Ｚ2 = 下Ｚ
            下Ｘ4 = RFA * 1.25 * 転位０２ + B0P
            下Ｙ4 = -(RFF * PI * 転位０２ * 3 / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ)) + B11
            下Ｚ4 = 下Ｚ
            下Ｘ3 = -RFA * 1.25 * 転位０２ + B0P
            下Ｙ3 = 下Ｙ4
            下Ｚ3 = 下Ｚ
            下Ｘ5 = B0P
            下Ｙ5 = 下Ｙ4
            下Ｚ5 = 下Ｚ
            下Ｘ6 = RFA * 1.25 * 転位０２ + B0P
            下Ｙ6 = RFF * PI * 転位０２ / 4 - 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            下Ｚ6 = 下Ｚ
            下Ｘ7 = -RFA * 1.25 * 転位０２ + B0P
            下Ｙ7 = RFF * PI * 転位０２ / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            下Ｚ7 = 下Ｚ
            下Ｘ9 = RFA * 1.25 * 転位０２ + B0P
            下Ｙ9 = RFF * PI * 転位０２ * 3 / 4 + 1.25 * 転位０２ * Math.Tan(ベクトルの大きさ) + B11
            下Ｚ9 = 下Ｚ
            下Ｘ8 = -RFA * 1.25 * 転位０２ + B0P
            下Ｙ8 = 下Ｙ9
            下Ｚ8 = 下Ｚ
            下Ｘ10 = B0P
            下Ｙ10 = 下Ｙ9
            下Ｚ10 = 下Ｚ

            ' The bottom layer uses w = −RFR·転位０１/2 + B102. For example, 転位０１ = 2 gives w = −1.6,
            ' mirroring the top layer at +1.6.
            BH301X = FUXSL11 * 下Ｘ1 + FUXSL22 * 下Ｙ1 + FUGSL11 * 下Ｚ1 + L108
            BH301Y = FUXSL12 * 下Ｘ1 + FUXSL1 * 下Ｙ1 + FUGSL12 * 下Ｚ1 + L109
            BH301Z = FUXSL21 * 下Ｘ1 + FUXSL2 * 下Ｙ1 + FUGSL21 * 下Ｚ1 + L110
            BH302X = FUXSL11 * 下Ｘ2 + FUXSL22 * 下Ｙ2 + FUGSL11 * 下Ｚ2 + L108
            BH302Y = FUXSL12 * 下Ｘ2 + FUXSL1 * 下Ｙ2 + FUGSL12 * 下Ｚ2 + L109
            BH302Z = FUXSL21 * 下Ｘ2 + FUXSL2 * 下Ｙ2 + FUGSL21 * 下Ｚ2 + L110
            BH303X = FUXSL11 * 下Ｘ3 + FUXSL22 * 下Ｙ3 + FUGSL11 * 下Ｚ3 + L108
            BH303Y = FUXSL12 * 下Ｘ3 + FUXSL1 * 下Ｙ3 + FUGSL12 * 下Ｚ3 + L109
            BH303Z = FUXSL21 * 下Ｘ3 + FUXSL2 * 下Ｙ3 + FUGSL21 * 下Ｚ3 + L110
            BH304X = FUXSL11 * 下Ｘ4 + FUXSL22 * 下Ｙ4 + FUGSL11 * 下Ｚ4 + L108
            BH304Y = FUXSL12 * 下Ｘ4 + FUXSL1 * 下Ｙ4 + FUGSL12 * 下Ｚ4 + L109
            BH304Z = FUXSL21 * 下Ｘ4 + FUXSL2 * 下Ｙ4 + FUGSL21 * 下Ｚ4 + L110
            BH305X = FUXSL11 * 下Ｘ5 + FUXSL22 * 下Ｙ5 + FUGSL11 * 下Ｚ5 + L108
            BH305Y = FUXSL12 * 下Ｘ5 + FUXSL1 * 下Ｙ5 + FUGSL12 * 下Ｚ5 + L109
            BH305Z = FUXSL21 * 下Ｘ5 + FUXSL2 * 下Ｙ5 + FUGSL21 * 下Ｚ5 + L110
            BH306X = FUXSL11 * 下Ｘ6 + FUXSL22 * 下Ｙ6 + FUGSL11 * 下Ｚ6 + L108
            BH306Y = FUXSL12 * 下Ｘ6 + FUXSL1 * 下Ｙ6 + FUGSL12 * 下Ｚ6 + L109
            BH306Z = FUXSL21 * 下Ｘ6 + FUXSL2 * 下Ｙ6 + FUGSL21 * 下Ｚ6 + L110
            BH307X = FUXSL11 * 下Ｘ7 + FUXSL22 * 下Ｙ7 + FUGSL11 * 下Ｚ7 + L108
            BH307Y = FUXSL12 * 下Ｘ7 + FUXSL1 * 下Ｙ7 + FUGSL12 * 下Ｚ7 + L109
            BH307Z = FUXSL21 * 下Ｘ7 + FUXSL2 * 下Ｙ7 + FUGSL21 * 下Ｚ7 + L110
            BH308X = FUXSL11 * 下Ｘ8 + FUXSL22 * 下Ｙ8 + FUGSL11 * 下Ｚ8 + L108
            BH308Y = FUXSL12 * 下Ｘ8 + FUXSL1 * 下Ｙ8 + FUGSL12 * 下Ｚ8 + L109
            BH308Z = FUXSL21 * 下Ｘ8 + FUXSL2 * 下Ｙ8 + FUGSL21 * 下Ｚ8 + L110
            BH309X = FUXSL11 * 下Ｘ9 + FUXSL22 * 下Ｙ9 + FUGSL11 * 下Ｚ9 + L108
            BH309Y = FUXSL12 * 下Ｘ9 + FUXSL1 * 下Ｙ9 + FUGSL12 * 下Ｚ9 + L109
            BH309Z = FUXSL21 * 下Ｘ9 + FUXSL2 * 下Ｙ9 + FUGSL21 * 下Ｚ9 + L110
            BH310X = FUXSL11 * 下Ｘ10 + FUXSL22 * 下Ｙ10 + FUGSL11 * 下Ｚ10 + L108
            BH310Y = FUXSL12 * 下Ｘ10 + FUXSL1 * 下Ｙ10 + FUGSL12 * 下Ｚ10 + L109
            BH310Z = FUXSL21 * 下Ｘ10 + FUXSL2 * 下Ｙ10 + FUGSL21 * 下Ｚ10 + L110

            ' Same five-segment pattern again for the bottom layer.
            For N1 = 1 To 5
                If N1 = 1 Then
                    XC1 = BH303X : YC1 = BH303Y : ZC1 = BH303Z
                    XC2 = BH304X : YC2 = BH304Y : ZC2 = BH304Z
                    UC1 = 下Ｘ3 : VC1 = 下Ｙ3 : WC1 = 下Ｚ3
                    UC2 = 下Ｘ4 : VC2 = 下Ｙ4 : WC2 = 下Ｚ4
                End If
                If N1 = 2 Then
                    XC1 = BH308X : YC1 = BH308Y : ZC1 = BH308Z
                    XC2 = BH309X : YC2 = BH309Y : ZC2 = BH309Z
                    UC1 = 下Ｘ8 : VC1 = 下Ｙ8 : WC1 = 下Ｚ8
                    UC2 = 下Ｘ9 : VC2 = 下Ｙ9 : WC2 = 下Ｚ9
                End If
                If N1 = 3 Then
                    XC1 = BH308X : YC1 = BH308Y : ZC1 = BH308Z
                    XC2 = BH303X : YC2 = BH303Y : ZC2 = BH303Z
                    UC1 = 下Ｘ8 : VC1 = 下Ｙ8 : WC1 = 下Ｚ8
                    UC2 = 下Ｘ3 : VC2 = 下Ｙ3 : WC2 = 下Ｚ3
                End If
                If N1 = 4 Then
                    XC1 = BH309X : YC1 = BH309Y : ZC1 = BH309Z
                    XC2 = BH304X : YC2 = BH304Y : ZC2 = BH304Z
                    UC1 = 下Ｘ9 : VC1 = 下Ｙ9 : WC1 = 下Ｚ9
                    UC2 = 下Ｘ4 : VC2 = 下Ｙ4 : WC2 = 下Ｚ4
                End If
                If N1 = 5 Then
                    XC1 = BH310X : YC1 = BH310Y : ZC1 = BH310Z
                    XC2 = BH305X : YC2 = BH305Y : ZC2 = BH305Z
                    UC1 = 下Ｘ10 : VC1 = 下Ｙ10 : WC1 = 下Ｚ10
                    UC2 = 下Ｘ5 : VC2 = 下Ｙ5 : WC2 = 下Ｚ5
                End If

                ' The bottom-layer segment buffer, with the same layout as W6 and W16.
                ReDim W20(20)

                W20(0) = XC1 : W20(1) = YC1 : W20(2) = ZC1
                W20(3) = XC2 : W20(4) = YC2 : W20(5) = ZC2

                Call 図解析図.Instance.線画(W20)
            Next N1


            ' Six edges join top points 3, 4, 5, 8, 9 and 10 to the bottom points with the same
            ' index, closing the box. The transform is affine and w = 0 lies halfway between
            ' ±0.8·転位０１, so each middle-layer corner falls at the midpoint of its vertical edge.
            For IH = 1 To 6

                If IH = 1 Then
                    XA1 = BH103X : YA1 = BH103Y : ZA1 = BH103Z
                    XC1 = BH303X : YC1 = BH303Y : ZC1 = BH303Z
                    UA1 = 若数Ｌ176 : VA1 = 若数Ｌ143 : WA1 = B134
                    UC1 = 下Ｘ3 : VC1 = 下Ｙ3 : WC1 = 下Ｚ3
                End If

                If IH = 2 Then
                    XA1 = BH104X : YA1 = BH104Y : ZA1 = BH104Z
                    XC1 = BH304X : YC1 = BH304Y : ZC1 = BH304Z
                    UA1 = 若数Ｌ177 : VA1 = 若数Ｌ145 : WA1 = B135
                    UC1 = 下Ｘ4 : VC1 = 下Ｙ4 : WC1 = 下Ｚ4
                End If

                If IH = 3 Then
                    XA1 = BH105X : YA1 = BH105Y : ZA1 = BH105Z
                    XC1 = BH305X : YC1 = BH305Y : ZC1 = BH305Z
                    UA1 = 若数Ｌ173 : VA1 = 若数Ｌ144 : WA1 = B136
                    UC1 = 下Ｘ5 : VC1 = 下Ｙ5 : WC1 = 下Ｚ5
                End If

                If IH = 4 Then
                    XA1 = BH108X : YA1 = BH108Y : ZA1 = BH108Z
                    XC1 = BH308X : YC1 = BH308Y : ZC1 = BH308Z
                    UA1 = 若数Ｌ180 : VA1 = 若数Ｌ148 : WA1 = B139
                    UC1 = 下Ｘ8 : VC1 = 下Ｙ8 : WC1 = 下Ｚ8
                End If

                If IH = 5 Then
                    XA1 = BH109X : YA1 = BH109Y : ZA1 = BH109Z
                    XC1 = BH309X : YC1 = BH309Y : ZC1 = BH309Z
                    UA1 = 若数Ｌ181 : VA1 = 若数Ｌ149 : WA1 = B140
                    UC1 = 下Ｘ9 : VC1 = 下Ｙ9 : WC1 = 下Ｚ9
                End If

                If IH = 6 Then
                    XA1 = BH110X : YA1 = BH110Y : ZA1 = BH110Z
                    XC1 = BH310X : YC1 = BH310Y : ZC1 = BH310Z
                    UA1 = 若数Ｌ182 : VA1 = 若数Ｌ150 : WA1 = B141
                    UC1 = 下Ｘ10 : VC1 = 下Ｙ10 : WC1 = 下Ｚ10
                End If

                ' Start is the top-layer point and end is the bottom-layer point, in slots 0–2 and
                ' 3–5.
                ReDim W11(20)

                W11(0) = XA1 : W11(1) = YA1 : W11(2) = ZA1
                W11(3) = XC1 : W11(4) = YC1 : W11(5) = ZC1

                ' Six calls, one per vertical edge. With 5 + 5 + 5 from the layer loops,
                ' CheckBox25 produces 21 segments in total.
                Call 図解析図.Instance.線画(W11)
            Next IH

        End If

    End Sub

    ''' <summary>
    ''' Mirrors the primitive part of 外形 for AnalysisDrawingFormB, with the same reads, thresholds
    ''' and branch choice. It differs in four ways: data comes from ComputeGearDesignResults, it
    ''' runs only under CheckBox26, slot 9 is 2, and no base wireframe is drawn.
    ''' </summary>
    Sub 外形Ｂ()

        Dim 正規軸数 As Double
        Dim x() As Double
        Dim W101() As Double
        Dim W1() As Double
        Dim PI1 As Double

        Dim BZ01, MB0, A1, ベクトル的, ベクトル的計算値 As Double
        Dim 転位Ｅ２, 転位Ｔ２, 転位Ｉ２, 転位ＣＥ２, 転位Ｆb2, 転位Ｆｒ２, 転位Ｆt２, 転位Ｋt２, 転位０２, 転位０１ As Double
        Dim ベクトルの大きさ, ホブズレ, 軸間のすべり距離L, MTL, 真直刃具, 回転刃具, 中心距離E１, 中心距離ED As Double
        Dim 外形上, 外形下, 外形用１Ａ, 外形用１Ｅ, 軸角Ⅱ外形用１Ａ, 軸角Ⅱ外形用１Ｅ As Double
        Dim 軸間角, 軸間角２, SIGMA, B0, B0L, B2 As Double
        Dim FUXSL11, FUXSL12, FUXSL21, FUXSL22, FUXSL1, FUXSL2 As Double
        Dim FUGSL11, FUGSL12, FUGSL21, FUGSL22, FUGSL1, FUGSL2 As Double
        Dim FUYSLＥ, FUDSL11, FUDSL21, FUKSL11, FUKSL21 As Double
        Dim L11, L12, L13, L14, L15, L16, L17, L21, L22, L23, L24 As Double
        Dim L51, L52, L53, L54, L61, L62, L63, L64 As Double
        Dim mn, mｔ, pｔ, Pno, B0x, α, B1, B2x, B3 As Double
        Dim DA, DF, DB, DE, DEG, DBG, SE, DAW, DFW, DFS, DAs, DOW As Double
        Dim ベクトル的Ｈ, ベクトル的Ｌ, ベクトル的Ｂ, ベクトル的a0, ベクトル的Ｂ0, 最小３Ｒ, 最小４Ｒ As Double
        Dim FUD112t, FUC11l, FUDB1, FUDt2, FUDOD, FUA0, FUA0T, FUD11st, FUDED, FUZD As Double
        Dim L204, L205, L206, L211, L212, L213, L214, L215, L216, L219 As Double
        Dim L220, L221, L222, L223, L224, L225, L226, L227, L228, L229 As Double
        Dim L230, L231, L232, L233, L234, L235, L236, L237, L238, L239 As Double
        Dim L240, L241, L242, L243, L244, L245, L246, L247, L248, L249 As Double
        Dim L250, L254, L255, L260, L261 As Double
        Dim CI11 As Double
        Dim 円錐位置, 円錐Ｌ１, 円錐Ｌ２, 円筒Ｌ１, 円筒Ｌ２, 回転角 As Double


        ' π literal, used only to convert the 0.001-degree threshold to radians.
        PI1 = 3.14159265358979
        ReDim x(60)
        x = ホーム.Instance.解析設定()
        正規軸数 = x(5)

        '

        ReDim W101(60)
        W101 = 設定歯車設定.Instance.歯車設定()

        ' 軸順序
        BZ01 = W101(1)
        '
        ReDim W1(300)
        ' Results come from ComputeGearDesignResults rather than 諸元設計 but are read with the same
        ' index map. The array again needs at least 269 elements.
        W1 = 設計諸元設計.Instance.ComputeGearDesignResults()
        ' Index 11 goes into MB0 here, where 外形 stores it in E.
        MB0 = W1(11)
        A1 = W1(1)
        '
        ベクトル的 = W1(3)
        ベクトル的計算値 = W1(4)
        転位Ｅ２ = W1(12)
        転位Ｔ２ = W1(13)
        転位Ｉ２ = W1(14)
        転位ＣＥ２ = W1(15)
        転位Ｆb2 = W1(16)
        転位Ｆｒ２ = W1(17)
        転位Ｆt２ = W1(18)
        転位Ｋt２ = W1(19)
        転位０２ = W1(20)
        ベクトルの大きさ = W1(2)
        ホブズレ = W1(31)
        転位０１ = W1(32)
        軸間のすべり距離L = W1(33)
        MTL = W1(34)
        真直刃具 = W1(35)
        回転刃具 = W1(36)
        中心距離E１ = W1(37)
        中心距離ED = W1(38)
        外形上 = W1(41)
        外形下 = W1(42)
        外形用１Ａ = W1(43)
        外形用１Ｅ = W1(44)
        軸角Ⅱ外形用１Ａ = W1(45)
        軸角Ⅱ外形用１Ｅ = W1(46)
        軸間角 = W1(39)
        SIGMA = W1(40)
        B0 = W1(52)
        B0L = W1(53)
        B2 = W1(54)
        軸間角２ = W1(55)
        FUXSL11 = W1(58)
        FUXSL12 = W1(59)
        FUXSL21 = W1(60)
        FUXSL22 = W1(61)
        FUXSL1 = W1(62)
        FUXSL2 = W1(63)
        FUGSL11 = W1(64)
        FUGSL12 = W1(65)
        FUGSL21 = W1(66)
        FUGSL22 = W1(67)
        FUGSL1 = W1(68)
        FUGSL2 = W1(69)
        FUYSLＥ = W1(73)
        FUDSL11 = W1(71)
        FUDSL21 = W1(72)
        FUKSL11 = W1(56)
        FUKSL21 = W1(57)
        L11 = W1(77)
        L12 = W1(78)
        L13 = W1(79)
        L14 = W1(80)
        L21 = W1(81)
        L22 = W1(82)
        L23 = W1(83)
        L24 = W1(84)
        L51 = W1(85)
        L52 = W1(86)
        L53 = W1(87)
        L54 = W1(88)
        L61 = W1(89)
        L62 = W1(90)
        L63 = W1(91)
        L64 = W1(92)
        ' As in 外形, L51 and L12–L14 are overwritten by W1(101)–W1(104). The later reads below also
        ' replace ベクトル的Ｂ, DOW, FUA0, FUC11l, ベクトル的a0, FUZD and the others with their higher-index
        ' values.
        L51 = W1(101)
        L12 = W1(102)
        L13 = W1(103)
        L14 = W1(104)
        L15 = W1(105)
        L16 = W1(106)
        L17 = W1(107)
        mn = W1(108)
        mｔ = W1(109)
        pｔ = W1(110)
        軸間のすべり距離L = W1(111)
        MTL = W1(112)
        Pno = W1(113)
        B0x = W1(115)
        α = W1(116)
        B1 = W1(117)
        B2x = W1(118)
        B3 = W1(119)
        DA = W1(120)
        DF = W1(121)
        DB = W1(122)
        DE = W1(123)
        DEG = W1(124)
        DBG = W1(125)
        SE = W1(126)
        DAW = W1(127)
        DFW = W1(128)
        DFS = W1(129)
        DAs = W1(130)
        ベクトル的Ｈ = W1(131)
        ベクトル的Ｌ = W1(132)
        ベクトル的Ｂ = W1(123)
        ' DOW is read here and again from W1(146). The second read is the one that becomes
        ' cylinder 2's slot 3.
        DOW = W1(134)
        ベクトル的a0 = W1(135)
        ベクトル的Ｂ0 = W1(136)
        最小３Ｒ = W1(137)
        最小４Ｒ = W1(138)
        FUD112t = W1(139)
        FUC11l = W1(140)
        FUDB1 = W1(141)
        FUDt2 = W1(142)
        FUDOD = W1(143)
        FUA0 = W1(144)
        ベクトル的Ｂ = W1(145)
        DOW = W1(146)
        ベクトル的a0 = W1(147)
        FUA0T = W1(148)
        FUD11st = W1(149)
        FUA0 = W1(150)
        ベクトル的Ｈ = W1(151)
        ベクトル的Ｌ = W1(152)
        FUC11l = W1(153)
        FUDED = W1(154)
        FUZD = W1(155)
        FUZD = W1(156)
        FUC11l = W1(157)
        ベクトル的a0 = W1(158)
        ベクトル的a0 = W1(159)
        FUA0T = W1(160)
        FUC11l = W1(161)
        FUDED = W1(162)
        L204 = W1(204)
        L205 = W1(205)
        L206 = W1(206)
        L61 = W1(207)
        L22 = W1(208)
        L23 = W1(209)
        L24 = W1(210)
        L211 = W1(211)
        L212 = W1(212)
        L213 = W1(213)
        L214 = W1(214)
        L215 = W1(215)
        L216 = W1(216)
        真直刃具 = W1(217)
        回転刃具 = W1(218)
        L219 = W1(219)
        L220 = W1(220)
        L221 = W1(221)
        L222 = W1(222)
        L223 = W1(223)
        L224 = W1(224)
        L225 = W1(225)
        L226 = W1(226)
        L227 = W1(227)
        L228 = W1(228)
        L229 = W1(229)
        L230 = W1(230)
        L231 = W1(231)
        L232 = W1(232)
        L233 = W1(233)
        L234 = W1(234)
        L235 = W1(235)
        L236 = W1(236)
        L237 = W1(237)
        L238 = W1(238)
        L239 = W1(239)
        L240 = W1(240)
        L241 = W1(241)
        L242 = W1(242)
        L243 = W1(243)
        L244 = W1(244)
        L245 = W1(245)
        L246 = W1(246)
        L247 = W1(247)
        L248 = W1(248)
        L249 = W1(249)
        L250 = W1(250)
        L239 = W1(251)
        L240 = W1(252)
        L241 = W1(253)
        L254 = W1(254)
        L255 = W1(255)
        L250 = W1(256)
        L237 = W1(257)
        L238 = W1(258)
        L246 = W1(259)
        L260 = W1(260)
        L261 = W1(261)
        L261 = W1(262)
        L246 = W1(263)
        L241 = W1(264)
        L241 = W1(265)
        L254 = W1(266)
        L246 = W1(267)
        L260 = W1(268)

        ' The same 0.001-degree threshold in radians, about 1.745e-5. An |L51| exactly equal to it
        ' draws nothing.
        CI11 = 0.001
        ' The whole body depends on CheckBox26. 外形コントロール also checks CheckBox26 before calling, so
        ' this test repeats that one.
        If HomeDetailSettingsForm.Instance.CheckBox26.Checked = True Then

            If Math.Abs(L51) > CI11 * PI1 / 180 Then

                ' Same five cones as in 外形, sent to 円錐Ｂ with slot 9 = 2 so these calls differ from
                ' the main form's calls.
                Dim 円錐1(12) As Double
                円錐1(0) = B3 : 円錐1(1) = L12 : 円錐1(2) = L13 : 円錐1(3) = L14 : 円錐1(4) = ベクトル的Ｈ : 円錐1(5) = ベクトル的Ｂ
                円錐1(9) = 2
                Call AnalysisDrawingFormB.円錐Ｂ(円錐1)

                Dim 円錐2(12) As Double
                円錐2(0) = L51 : 円錐2(1) = L12 : 円錐2(2) = L13 : 円錐2(3) = L14 : 円錐2(4) = DFS : 円錐2(5) = DAs
                円錐2(9) = 2
                Call AnalysisDrawingFormB.円錐Ｂ(円錐2)

                Dim 円錐3(12) As Double
                円錐3(0) = B2x : 円錐3(1) = L12 : 円錐3(2) = L13 : 円錐3(3) = L14 : 円錐3(4) = ベクトル的Ｂ0 : 円錐3(5) = 最小４Ｒ
                円錐3(9) = 2
                Call AnalysisDrawingFormB.円錐Ｂ(円錐3)

                Dim 円錐4(12) As Double
                円錐4(0) = FUA0 : 円錐4(1) = L12 : 円錐4(2) = L13 : 円錐4(3) = FUDOD : 円錐4(4) = ベクトル的Ｂ : 円錐4(5) = ベクトル的a0
                円錐4(9) = 2
                Call AnalysisDrawingFormB.円錐Ｂ(円錐4)

                Dim 円錐5(12) As Double
                円錐5(0) = FUA0 : 円錐5(1) = L12 : 円錐5(2) = L13 : 円錐5(3) = FUD11st : 円錐5(4) = ベクトル的Ｈ : 円錐5(5) = FUC11l
                円錐5(9) = 2
                Call AnalysisDrawingFormB.円錐Ｂ(円錐5)

                ' The cylinder and both discs use FUZD, FUC11l, ベクトル的a0, FUA0T and FUDED, the same
                ' as in 外形, drawn through 円筒Ｂ and 円板Ｂ.
                Dim 円筒1(12) As Double
                円筒1(1) = 0 : 円筒1(3) = FUZD : 円筒1(4) = FUC11l : 円筒1(5) = ベクトル的a0
                円筒1(9) = 2
                Call AnalysisDrawingFormB.円筒Ｂ(円筒1)

                Dim 円板1(12) As Double
                円板1(1) = 0 : 円板1(3) = ベクトル的a0 : 円板1(4) = 0 : 円板1(5) = FUA0T
                円板1(9) = 2
                Call AnalysisDrawingFormB.円板Ｂ(円板1)

                Dim 円板2(12) As Double
                円板2(1) = 0 : 円板2(3) = FUC11l : 円板2(4) = 0 : 円板2(5) = FUDED
                円板2(9) = 2
                Call AnalysisDrawingFormB.円板Ｂ(円板2)

            End If

            ' Near-zero L51 branch. ベクトル的Ｌ becomes DOW, and 円錐位置 is FUA0 for the symmetric cone
            ' pair.
            If Math.Abs(L51) < CI11 * PI1 / 180 Then
                円錐Ｌ１ = FUDB1
                円錐位置 = FUA0
                ベクトル的Ｌ = DOW

                円錐Ｌ２ = FUD11st

                円錐位置 = FUA0
                ' For example, ホブズレ = 6 and 転位０２ = 2 give 3 < 4, which selects ベクトル的Ｂ0 and 最小４Ｒ
                ' and suppresses the two cones below.
                If ホブズレ / 2 < 2 * 転位０２ Then
                    円筒Ｌ１ = ベクトル的Ｂ0
                Else
                    円筒Ｌ１ = ベクトル的Ｈ
                End If


                If ホブズレ / 2 < 2 * 転位０２ Then
                    円筒Ｌ２ = 最小４Ｒ
                Else
                    円筒Ｌ２ = ベクトル的Ｂ
                End If

                ' All three cylinders carry a 0 rotation angle in slot 7 and 2 in slot 9.
                Dim 円筒2(12) As Double
                円筒2(1) = 0 : 円筒2(3) = ベクトル的Ｌ : 円筒2(4) = 円筒Ｌ１ : 円筒2(5) = 円筒Ｌ２
                回転角 = 0
                円筒2(7) = 回転角
                円筒2(9) = 2
                Call AnalysisDrawingFormB.円筒Ｂ(円筒2)

                Dim 円筒3(12) As Double
                円筒3(1) = 0 : 円筒3(3) = SE : 円筒3(4) = DFS : 円筒3(5) = DAs
                回転角 = 0
                円筒3(7) = 回転角
                円筒3(9) = 2
                Call AnalysisDrawingFormB.円筒Ｂ(円筒3)

                Dim 円筒4(12) As Double
                円筒4(1) = 0 : 円筒4(3) = 最小３Ｒ : 円筒4(4) = ベクトル的Ｂ0 : 円筒4(5) = 最小４Ｒ
                回転角 = 0
                円筒4(7) = 回転角
                円筒4(9) = 2
                Call AnalysisDrawingFormB.円筒Ｂ(円筒4)

                ' The empty Then part means the cones are drawn only when ホブズレ/2 ≥ 2·転位０２.
                If ホブズレ / 2 < 2 * 転位０２ Then
                Else
                    ' The cones sit at −円錐位置 and +円錐位置, with FUDB1 and FUD11st in slot 3, as in
                    ' 外形.
                    Dim 円錐6(12) As Double
                    円錐6(0) = -円錐位置 : 円錐6(1) = L12 : 円錐6(2) = L13 : 円錐6(3) = 円錐Ｌ１ : 円錐6(4) = ベクトル的Ｂ : 円錐6(5) = ベクトル的a0
                    回転角 = 0
                    円錐6(7) = 回転角
                    円錐6(9) = 2
                    Call AnalysisDrawingFormB.円錐Ｂ(円錐6)

                    Dim 円錐7(12) As Double
                    円錐7(0) = 円錐位置 : 円錐7(1) = L12 : 円錐7(2) = L13 : 円錐7(3) = 円錐Ｌ２ : 円錐7(4) = ベクトル的Ｈ : 円錐7(5) = FUC11l
                    回転角 = 0
                    円錐7(7) = 回転角
                    円錐7(9) = 2
                    Call AnalysisDrawingFormB.円錐Ｂ(円錐7)
                End If


            End If
        End If
    End Sub
End Class
