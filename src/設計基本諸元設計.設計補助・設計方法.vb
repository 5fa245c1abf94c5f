Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' TextBox48, TextBox50 and TextBox51 hold the degree, minute and second parts that
  ''' Button20_Click writes from TextBox36 and Button18_Click reads back. The handlers reach them
  ''' through Instance rather than Me.
  ''' </summary>
  Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
  ''' <summary>
  ''' PictureBox2 and TextBox45 form the help pane. Each help button below replaces the text in
  ''' TextBox45 and loads a picture into PictureBox2.
  ''' </summary>
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
  Friend WithEvents TextBox45 As System.Windows.Forms.TextBox

  '***************************************************************************************
  Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
    ' p3 receives the requested center distance from TextBox35. It is never scaled itself; it is
    ' the target that the ratio below is derived from.
    Dim p3 As Double
    Dim 軸間距離例示 As String

    軸間距離例示 = Instance.TextBox35.Text 'X3代入
    ' The text is checked with TryParse first, so a bad entry in TextBox35 only clears that box
    ' and never reaches the scaling below.
    If Double.TryParse(軸間距離例示, p3) Then '数値に変換可能か
    Else
      Instance.TextBox35.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "軸間距離を半角の数値で入力してください．"
      Exit Sub
    End If
    ' Accepted range is 1 to 1000 inclusive. Anything outside is cleared and nothing is rescaled.
    If p3 < 1 Then
      Instance.Show()
      Instance.TextBox35.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力し再設計してください．"
      Exit Sub
    End If
    ' The same bounds are applied again to the recomputed R further down. Both checks use strict
    ' comparisons, so exactly 1 and exactly 1000 pass.
    If p3 > 1000 Then
      Instance.Show()
      Instance.TextBox35.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力しし再設計てください．"
      Exit Sub
    End If

    ' M is the old center distance from TextBox4. R1, R2, B1 and B2 are the four dependent values
    ' scaled with it.
    Dim M As Double
    Dim R, R1, R2 As Double
    Dim B1, B2 As Double
    Dim a, b, c, d As Double
    Dim m1 As Double
    ' These five boxes must hold numbers; CDbl raises an exception on text it cannot convert,
    ' including an empty box, and the rescale then stops with a caution.
    Try
      M = CDbl(Instance.TextBox4.Text) 'X4代入
      R1 = CDbl(Instance.TextBox7.Text) 'X5代入
      R2 = CDbl(Instance.TextBox8.Text) 'X6代入
      B1 = CDbl(Instance.TextBox11.Text) 'X9代入
      B2 = CDbl(Instance.TextBox10.Text) 'X10代入
    Catch ex As InvalidCastException
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "各諸元を半角の数値で入力してください．"
      Exit Sub
    End Try

    ' m1 is the ratio of new to old center distance, and the same factor scales all five values so
    ' the design stays similar. Example: old 100 and new 150 give m1 = 1.5, so 40 in TextBox7
    ' becomes 60 and a face width of 20 becomes 30.
    m1 = p3 / M
    ' After this line M equals p3 up to floating-point rounding.
    M = m1 * M

    ' All four use the same m1, so their ratios to each other and to M are unchanged. For example,
    ' 40 in TextBox7 and 2 in TextBox8 keep a ratio of 20 after any rescale.
    R1 = m1 * R1
    R2 = m1 * R2
    B1 = m1 * B1
    B2 = m1 * B2

    ' R and a to d are the values that the range checks test and that are written back, so each
    ' check always guards exactly the number that would be stored.
    R = M
    a = R1
    b = R2
    c = B1
    d = B2
    ' Each failed check clears the box whose scaled value is out of range and writes the crossed
    ' limit into a candidate box, e.g. TextBox22 for the lower limit of TextBox7 and TextBox27 for
    ' its upper limit. The face width checks write no candidate.
    If R < 1 Then
      ' R is p3 recomputed through m1 * M, so it passes here in the ordinary case because p3 has
      ' already passed the same limits. On failure the candidate box receives 1 as the lower
      ' limit.
      Instance.Show()
      Instance.TextBox4.Text = ""
      Instance.TextBox25.Text = 1
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力し再設計してください．"
      Exit Sub
    End If
    If R > 1000 Then
      Instance.Show()
      Instance.TextBox4.Text = ""
      Instance.TextBox30.Text = 1000
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照に軸間距離を有効範囲内で入力しし再設計てください．"
      Exit Sub
    End If

    ' The 0.1 to 600 range on TextBox7 matches the PV limits used by the theta1 search in 基本諸元設計,
    ' which writes its PV to the same box.
    If a < 0.1 Then
      Instance.Show()
      Instance.TextBox7.Text = ""
      Instance.TextBox22.Text = 0.1
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
      Exit Sub
    End If
    If a > 600 Then
      Instance.Show()
      Instance.TextBox7.Text = ""
      Instance.TextBox27.Text = 600
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照に設計基準点の位置を有効範囲内で入力し再設計してください．"
      Exit Sub
    End If

    ' TextBox8 is the box where 基本諸元設計 writes Ca22. Its scaled value must lie in 0.001 to 300,
    ' with TextBox21 and TextBox26 as its candidate boxes.
    If b < 0.001 Then
      Instance.Show()
      Instance.TextBox8.Text = ""
      Instance.TextBox21.Text = 0.001
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
      Exit Sub
    End If
    If b > 300 Then
      Instance.Show()
      Instance.TextBox8.Text = ""
      Instance.TextBox26.Text = 300
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "再設定範囲の候補を参照にモジュールを有効範囲内で入力し再設計してください．"
      Exit Sub
    End If

    ' TextBox11 must lie in 0.001 to 2000 and TextBox10 in 0.01 to 2000. Because the lower limits
    ' differ, a scaled width of 0.005 passes for the first box and fails for the second.
    If c < 0.001 Then
      Instance.Show()
      Instance.TextBox11.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
      Exit Sub
    End If
    If c > 2000 Then
      Instance.Show()
      Instance.TextBox11.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "歯車１歯幅を有効範囲内で入力してください．"
      Exit Sub
    End If

    If d < 0.01 Then
      Instance.Show()
      Instance.TextBox10.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
      Exit Sub
    End If
    If d > 2000 Then
      Instance.Show()
      Instance.TextBox10.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "歯車２歯幅を有効範囲内で入力してください．"
      Exit Sub
    End If

    ' Nothing is written back until every check has passed. A rejected rescale leaves no box
    ' holding a scaled value; only the offending box is cleared.
    Instance.TextBox4.Text = CStr(R)  'X4へ書込
    ' CStr writes the full Double with no rounding, so an inexact ratio leaves long decimals. For
    ' example, old 30 and new 10 give m1 = 1/3, and 40 in TextBox7 becomes 13.333 repeating.
    Instance.TextBox7.Text = CStr(a)  'X5へ書込
    Instance.TextBox8.Text = CStr(b)  'X6へ書込
    Instance.TextBox11.Text = CStr(c) 'X9へ書込
    Instance.TextBox10.Text = CStr(d) 'X10へ書込

    Instance.BringToFront()

    ' Called last so that it sees the complete rescaled set.
    Instance.基本諸元設計コントロール()
  End Sub
  '***************************************************************************************
  Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
    ' Splits the decimal angle in TextBox36 into whole degrees, minutes and seconds, each
    ' truncated rather than rounded.
    Dim d例示 As String
    Dim d変換 As Double
    Dim 度, 分, 秒 As Double
    Dim a, b As Double

    d例示 = Instance.TextBox36.Text 'X19代入
    If Double.TryParse(d例示, d変換) Then '数値に変換可能か
    Else
      Instance.TextBox36.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "小数点付の角度を半角の数値で入力してください．"
      Exit Sub
    End If
    度 = Int(d変換)
    ' The fraction is taken in Decimal because the Double subtraction does not keep the exact
    ' tenth. With 10.7, Double gives 0.6999999999999993 and just under 42 minutes, which Int turns
    ' into 41. CDec(10.7) minus 10 gives 0.7 and exactly 42 minutes.
    a = CDbl((CDec(d変換) - CDec(度)) * 60)
    分 = Int(a)
    b = CDbl((CDec(a) - CDec(分)) * 60)
    秒 = Int(b)

    ' Int floors, so a negative angle comes out as a negative degree with positive minutes. For
    ' example, -10.5 gives -11 degrees, 30 minutes and 0 seconds.
    Instance.TextBox48.Text = CStr(度)
    Instance.TextBox50.Text = CStr(分)
    Instance.TextBox51.Text = CStr(秒)
  End Sub
  '***************************************************************************************
  Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
    ' Rebuilds a decimal angle from TextBox48, TextBox50 and TextBox51 and writes it into
    ' TextBox36, rounded to three decimals, where Button20_Click can split it again.
    Dim 度, 分, 秒 As Double
    Dim 度例示, 分例示, 秒例示 As String
    Dim c, a, b As Double

    度例示 = Instance.TextBox48.Text 'X19代入
    ' The three boxes are parsed in order. The first failure clears only its own box and exits, so
    ' the boxes after it are not checked on that click.
    If Double.TryParse(度例示, 度) Then '数値に変換可能か
    Else
      Instance.TextBox48.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "度を半角の数値で入力してください．"
      Exit Sub
    End If

    分例示 = Instance.TextBox50.Text 'X20代入
    If Double.TryParse(分例示, 分) Then '数値に変換可能か
    Else
      Instance.TextBox50.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "分を半角の数値で入力してください．"
      Exit Sub
    End If

    秒例示 = Instance.TextBox51.Text 'X21代入
    If Double.TryParse(秒例示, 秒) Then '数値に変換可能か
    Else
      Instance.TextBox51.Text = ""
      各種コーション表示.Show()
      各種コーション表示.Label1.Text = "秒を半角の数値で入力してください．"
      Exit Sub
    End If

    ' Minutes and seconds are not range-checked; 90 minutes simply adds 1.5 degrees.
    c = 度 + 分 / 60 + 秒 / 3600
    ' Each part is added with its own sign, so -10 degrees and 30 minutes give -9.5. The -11, 30,
    ' 0 split that Button20_Click makes from -10.5 does give back -10.5.
    a = 1000
    c = c * a
    ' Rounds to three decimals, with a fraction of exactly 0.5 rounding down. Example: 10°20'30"
    ' is 10.341666..., scaled to 10341.67 and truncated to 10341; the fraction is above 0.5, so
    ' the result is 10342, shown as 10.342.
    b = Int(c)
    If c - b > 0.5 Then
      b = b + 1
    End If
    ' Three decimals of a degree is 3.6 seconds, so converting back with Button20_Click need not
    ' restore the entered seconds: 10.342 gives 10°20'31".
    c = b / a

    Instance.TextBox36.Text = CStr(c)
  End Sub
  '***************************************************************************************
  Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
    ' Each help button starts by assigning rather than appending, so only one topic's text is
    ' shown at a time.
    Instance.TextBox45.Text = vbCrLf
    ' Every appended line starts with vbCrLf, and the text begins with one, so each help page
    ' opens with two blank lines before its heading.
    Instance.TextBox45.Text += vbCrLf & "　－概要－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】設計は取説等を参考に基本諸元設計プロセスに従って進めます．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】ここではさらに詳しい基本諸元Ⅰ，Ⅱの設計方法を示します．"
    Instance.TextBox45.Text += vbCrLf
    ' The picture is loaded from the System\画像\基本諸元設計(方法) folder under the path GetExeAppPath
    ' returns. Image.FromFile throws if the file is missing, after the text has already been
    ' replaced.
    Dim DSPPath1 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/概要.png"
    ' Each click loads a new Image from disk into PictureBox2, replacing the one shown. The path
    ' joins the result of GetExeAppPath with forward-slash separators.
    Dim img1 As Image = Image.FromFile(DSPPath1)
    Instance.PictureBox2.Image = img1
  End Sub
  ''' <summary>
  ''' Shows the first of three pages about 条数, with the picture 条数.png. Button27_Click and
  ''' Button25_Click show the second and third pages, and each page holds a different set of values
  ''' fixed.
  ''' </summary>
  Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
    Instance.TextBox45.Text = vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　－条数設計法１－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】設計は目的，条件に応じ，条数の性質を活用して進めます．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】軸間距離，回転比，設計基準面（または設計基準点）一定で条数を大"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　きく変更すれば，ピッチやモジュールが条数の増加に反比例して小さく"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　なります．ホイールの切り下げ指標２も小さくなります．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】右図は，軸間距離，回転比，設計基準面一定で条数を１から２へ変更"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　した場合の説明図です．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】条数を変更すると歯車１の正面ピッチが半分になります．これに従っ"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　て，歯直角ピッチも半分になり，最終的にモジュールが半分になります．"
    Instance.TextBox45.Text += vbCrLf
    Dim DSPPath2 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/条数.png"
    Dim img2 As Image = Image.FromFile(DSPPath2)
    Instance.PictureBox2.Image = img2
  End Sub
  Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
    Instance.TextBox45.Text = vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　－条数設計法２－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】軸間距離，回転比，モジュール一定で条数を大きく変更すれば，設計"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　基準面の傾きや設計基準点の位置が小さくなります．ホイールの切り"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　下げ指標２も小さくなります．解がない場合は回転比，モジュール等"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　（の単独あるいは両方）をある範囲で一定量小さくする必要があります．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】右図は，軸間距離，回転比，モジュール一定で条数を１から２へ変更"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　した場合の説明図です．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】条数を１変更すると歯車１の正面ピッチが半分になりますが，歯直角"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　ピッチは一定です．従って，図のように，ピッチの先端を結ぶ相対速度"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　方向が変化し，設計基準面の傾きが小さくなります．また，設計基準面"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　の傾きが変化するのに従って設計基準点は矢印の方向に移動します．"
    Instance.TextBox45.Text += vbCrLf
    Dim DSPPath3 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/条数２.png"
    Dim img3 As Image = Image.FromFile(DSPPath3)
    Instance.PictureBox2.Image = img3
  End Sub
  Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
    Instance.TextBox45.Text = vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　－条数設計法３－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】軸間距離，設計基準点の位置，モジュール一定で条数を大きく変更す"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　れば，設計基準面の傾きや回転比が小さくなります．解がない場合は"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　設計基準点の位置，モジュール等（の単独あるいは両方）をある範囲"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　で一定量小さくする必要があります．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】右図は，軸間距離，設計基準点の位置，モジュール一定で条数を１か"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　ら２へ変更した場合の説明図です．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】条数を１変更すると歯車１の正面ピッチが半分になりますが，歯直角"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　ピッチは一定です．従って，図のように，ピッチの先端を結ぶ相対速度"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　方向が変化し，設計基準面の傾きが小さくなります．ここで，設計基準"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　面の傾きが変化するが設計基準点は一定なので回転比が小さくなり"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　ます．"
    Instance.TextBox45.Text += vbCrLf
    Dim DSPPath4 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/条数３.png"
    Dim img4 As Image = Image.FromFile(DSPPath4)
    Instance.PictureBox2.Image = img4
  End Sub
  ''' <summary>
  ''' The 基本諸元設計Ⅱ page opens with two lines of full-width spaces before its heading, then gives a
  ''' two-step general procedure with the picture 一般的方法.png.
  ''' </summary>
  Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
    Instance.TextBox45.Text = vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
    Instance.TextBox45.Text += vbCrLf & "　－基本諸元設計Ⅱ－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】基本諸元設計Ⅱでは基本諸元設計Ⅱの全体としての設計法を示します．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
    Instance.TextBox45.Text += vbCrLf & "　－一般的方法－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】 手順"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　１．値が与えられている２諸元を優先諸元として選定し入力します．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　２．次に，目的に応じて残りの優先諸元を選定し最適値を探します．"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】例　　軸間距離，回転比優先設計"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　①軸間距離と回転比を優先諸元として選定し入力します．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　②次に，基準点の位置を残りの優先諸元として選定し入力します．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　③基準点の位置を変化させて，一対の歯車の大きさのバランスを最"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　適化します．"
    Instance.TextBox45.Text += vbCrLf
    Dim DSPPath5 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/一般的方法.png"
    Dim img5 As Image = Image.FromFile(DSPPath5)
    Instance.PictureBox2.Image = img5
  End Sub
  Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
    Instance.TextBox45.Text = vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　－諸元の性質を利用する方法－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【□】例　　回転比，基準点の位置に対するモジュールの設定"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　①３諸元選定の際，回転比，基準点の位置を非選定，モジュールを"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　選定とします．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　②モジュールを小さくすると回転比が大きく，基準点の位置は小さく"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　なります．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　③この性質を利用して回転比，基準点の位置，モジュールのバラン"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　スをとります．"
    Instance.TextBox45.Text += vbCrLf
    ' Shows the same picture as Button21_Click.
    Dim DSPPath6 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/一般的方法.png"
    Dim img6 As Image = Image.FromFile(DSPPath6)
    Instance.PictureBox2.Image = img6
  End Sub
  ''' <summary>
  ''' The rescale in step 3 is what Button26_Click applies: the new center distance is entered in
  ''' TextBox35, and every scaled box is multiplied by the same ratio.
  ''' </summary>
  Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
    Instance.TextBox45.Text = vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　－スケーリング法－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【※】 相似形を確保して軸間距離を変更する方法"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】 手順"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　１．設計３諸元として軸間距離，基準点の位置，歯直角モジュールを"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　選定します．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　２．次に，軸間距離を変更します．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　３．次に，基準点の位置，歯直角モジュールを軸間距離の変更比率"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　と同じ比率で変更します．"
    Instance.TextBox45.Text += vbCrLf
    Dim DSPPath7 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/スケーリング法.png"
    Dim img7 As Image = Image.FromFile(DSPPath7)
    Instance.PictureBox2.Image = img7
  End Sub
  ''' <summary>
  ''' The page suggests working at a center distance of 100 first. Rescaling from 100 to 250 through
  ''' Button26_Click then multiplies every scaled value by 2.5.
  ''' </summary>
  Private Sub Button34_Click(sender As System.Object, e As System.EventArgs) Handles Button34.Click
    Instance.TextBox45.Text = vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　－バランス設計方法－　　"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【※】 歯車の大きさ，歯の大きさのバランス設計"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　【★】 手順"
    Instance.TextBox45.Text += vbCrLf
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　１．軸間距離と基準点の位置，モジュールを３諸元として選定します．"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　２．軸間距離を100とし，これを基準として基準点の位置，モジュールを"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　バランスよく定めます．"
    Instance.TextBox45.Text += vbCrLf
    ' The rescale referred to here matches Button26_Click, which applies one ratio to the center
    ' distance and the four other values.
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　３．この作業が終了したら，スケーリング法により軸間距離を所望の値"
    Instance.TextBox45.Text += vbCrLf & "　　　　　　　　　に戻します．"
    Instance.TextBox45.Text += vbCrLf
    Dim DSPPath8 As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/バランス設計方法.png"
    Dim img8 As Image = Image.FromFile(DSPPath8)
    Instance.PictureBox2.Image = img8
  End Sub

End Class
