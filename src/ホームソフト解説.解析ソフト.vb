' Fills a help panel with explanatory text about the analysis software, one topic per button. Each
' Click handler resets the text box reached through Instance to a single CRLF and appends a fixed
' block of Japanese lines. It then loads a matching PNG from an analysis image folder under the
' executable's path into the picture box reached through Instance. The handlers share only those
' two controls, so whichever button was clicked last decides what both show, and no call order is
' needed between them.
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Assigning with = rather than &= discards whatever an earlier button left, so the panel
        ' starts from one blank line. Each later line puts its own CRLF in front, so every heading
        ' and bullet starts a fresh line and the text ends without a trailing break.
        Instance.TextBox77.Text = Chr(13) + Chr(10)

        ' The condition is the constant True, so the block always runs.
        If (True) Then
            ' Each &= reads the whole current Text, concatenates and writes it back, so the
            ' control's text is replaced once per line. The final content is the same as building
            ' one string and assigning it once.
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　ホーム(解析) 画面Ⅲ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－⑥解析項目選択－"
            ' A bare CRLF append ends the heading line, and the next line's leading CRLF starts a
            ' new one. Together they leave exactly one empty line between a heading and its
            ' bullets.
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】解析項目から解析したい項目を１つ選択します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】解析項目の詳細設定は詳細設定ボタンを押して行ってください．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】詳しくは対応HELP（取説）を参照ください．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】諸量へ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　　　・ボタンを押すと諸量画面に移動します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□各種設計へ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　　　・ボタンを押すと各種設計画面に移動します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】動画図へ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　　　・ボタンを押すと動画図画面に移動します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□立体図へ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　　　・ボタンを押すと立体図画面に移動します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－⑦解析ＧＯ－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】解析ＧＯのボタンを押すと解析が実行され結果が表示されます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Dim PicStr As String
            PicStr = GetExeAppPath() + "/System/画像/解析/" + "解析　フォーム③" + ".png"
            ' Image.FromFile raises FileNotFoundException when the file is absent, and by then the
            ' text above has already been written. The loaded Image keeps its file locked until it
            ' is disposed.
            Instance.PictureBox1.Image = Image.FromFile(PicStr)

        End If

    End Sub
    ''' <summary>
    ''' Describes the gear this software handles: a double involute (WI) worm gear whose worm and
    ''' wheel both have involute helicoid flanks. It relates this gear to helical, crossed-helical
    ''' and involute worm gears, then lists its features, typical uses and the fixed basic
    ''' specification: normal-plane reference, standard-depth rack, 90° shaft angle and 20° normal
    ''' pressure angle.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        ' Same reset as in the other handlers, so the previous topic's text is replaced, not
        ' extended.
        Instance.TextBox77.Text = Chr(13) + Chr(10)

        If (True) Then
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－解析歯車－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            ' Long sentences are broken by hand across consecutive appends, and each continuation
            ' is indented with full-width spaces to sit under the bullet text. Editing the wording
            ' means re-breaking these lines to keep that alignment.
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】本解析ソフトが扱う歯車は，ねじ歯車であり，ダブルインボリュートウ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　ォームギヤです．ＷＩウォームギヤまたはＷＩウォーム，ＷＩＷ等々と"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　略します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】WIウォームギヤは，ウォームおよびホイール共にインボリュートヘリコ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　イドを歯面形状とします．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】その為に，この歯車は歯形論的に正しい等角速度比の点接触歯車と"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　して機能します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】ホイールは平歯車でなじみのあるはすば歯車（ヘリカルギヤ）であり，"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　ウォームはヘリカルギヤのねじれ角を大きくしたものです．接触は点接"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　触です．はすば歯車は扱いが容易であり設計，製作，評価が確立され"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　ています．従って，WIウォームギヤは食違い軸歯車としては極めて扱い"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　やすい一般的な歯車といえます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】ホイールがヘリカルギヤであるウォームははすばウォームギヤ（ヘリカ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　ルウォームギヤ）とも呼ばれます．ウォームの歯面は各種ありますが，"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　WIウォームギヤのウォームの歯面はインボリュートヘリコイドです．従"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　って，WIウォームギヤははすばウォームギヤの一種とみることができ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　ます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】また，WIウォームギヤはねじ歯車の回転比を大きくしたものとも見なせ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　ます.従って，WIウォームギヤはねじ歯車の一種とみることができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】また，WIウォームギヤは，ウォームがインボリュートヘリコイドである点"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　    　 接触インボリュートウォームギヤの一種とみることができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－歯車特徴－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】減速比を大きく取れます．　"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】ホィールとして平歯車のはすば歯車(ヘリカルギヤ)を用いるために，簡"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　単に高精度のウォームギヤが得られます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】点接触のため歯車誤差に対する余裕度が大きいと言えます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－歯車用途－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】点接触のため負荷が小さい軽荷重の回転伝達歯車として多用されてい"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　　ます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】その為，本歯車はプラスチックを素材とし，射出成形で量産されることが"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　　　多いと言えます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－基本的な仕様適用範囲－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】本ソフトは一般的な仕様，適用範囲にしています．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】歯形基準平面は歯直角，基準ラックは並歯です．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】軸角は９０°，基準の歯直角圧力角は２０°です．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】入力はアンバランス防止，誤動作防止等の為，範囲を設定しています．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Dim PicStr As String
            PicStr = GetExeAppPath() + "/System/画像/解析/" + "解析　解析歯車" + ".png"
            Instance.PictureBox1.Image = Image.FromFile(PicStr)

        End If

    End Sub
    ''' <summary>
    ''' Lists the software's general features: automatic design and analysis, wide coverage of
    ''' profile shift, varied design outputs, visualized analyses, freely selectable views and
    ''' extensible data input and output.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        Instance.TextBox77.Text = Chr(13) + Chr(10)

        If (True) Then
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－解析ソフトの特徴－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【★】自動設計，自動解析により高速，高レベルの設計をサポートします．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】転位等の広い範囲をカバーします．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】基本諸元，各種諸元，外形，各種評価値等の多彩な設計を提供しま"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "           　す．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】可視化された多彩な解析を提供します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】多彩な視点からの自由度の多い選択表示により内容の詳細な把握が"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "           　可能です．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【○】データの出入力等の高い拡張性を有します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)

            Dim PicStr As String
            PicStr = GetExeAppPath() + "/System/画像/解析/" + "解析ソフト①" + ".png"
            ' Assigning a new Image replaces what the picture box showed for the previous topic.
            Instance.PictureBox1.Image = Image.FromFile(PicStr)

        End If

    End Sub
    ''' <summary>
    ''' Gives the scope and contents of the analysis. It covers the fixed basic parameters and the
    ''' supported extensions: profile shift, number of threads, backlash and center distance error.
    ''' It also covers automatic design with nine priority choices, the analysis topics grouped
    ''' under analysis I–III, and notes on feeding results back into design and on using exported
    ''' tooth-surface data.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click

        Instance.TextBox77.Text = Chr(13) + Chr(10)

        If (True) Then
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－解析範囲（基本）－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【1】歯形は並歯です．歯形基準面は歯直角面で設計基準面に一致します．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【2】次の諸元は固定です．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　     　　①軸角　　　　　　　　　　　　９０°"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　     　　②歯直角圧力角　　　　　 　２０°"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【3】基本諸元は入力範囲が設定されています．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－解析範囲（応用）－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【1】転位の設計・解析に対応しています．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【2】条数，バックラッシュ，軸間距離誤差の設計・解析に対応しています．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－設計内容－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【1】自由度の高い基本諸元の高速設計ができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 ■９種類の優先諸元の選択に対応した自動設計が可能です．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－解析内容－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            ' The heading announces nineteen topics, and the lines below enumerate ① through ⑲:
            ' eight under 解析Ⅰ, four under 解析Ⅱ and seven under 解析Ⅲ. Adding or removing a topic
            ' means changing the count in this heading as well.
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【1】解析項目は下記の１９テーマです．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　解析Ⅰ   ①外径"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　②諸量"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　③各種設計"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　④設計基準"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑤歯面基準"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑥歯面"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑦会線"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑧触線"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　解析Ⅱ   ⑨すべり"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑩曲率"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑪歯あたり"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑫切り下げ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　解析Ⅲ   ⑬データ出力"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑭データ入力"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑮DXF 変換"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑯動画制作"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑰動画再生"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑱立体制作"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　  　  　　　　　　　⑲立体再生"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【2】解析は多角的に，設計にフィードバックすることができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 ■解析の内容は設計，加工，評価そして歯車性能等々と密接な関係に"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 　　あります．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 ■解析により，設計したウォームギヤの全体および詳細な実像を総合的"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 　　に評価し，設計にフィードバックすることができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 ■歯面データ出力により外部との連携範囲，応用範囲を飛躍的に広げ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 　　ます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 ■歯面データは，外形および歯形，はすじ，母線等の歯面上曲線等の"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 　　各種データです．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 ■ＣＡＤにおける歯面の作図，モデリング，諸解析等への応用が期待さ"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 　　れす．また，各種解析ソフトのデータや歯面のNC加工の数値デー"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 　　タ，歯面形状評価時の基準歯面データとしての応用が期待されます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 ■なお，本ソフトはWIウォームギヤ用ですが，ウォームギヤ全般と共通"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　　　 　　項が多く，ウォームギヤ全般に対して準用が可能です．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【3】解析項目の詳細は各項目のHELP（取説）を参照ください．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－表示－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【1】表示設定，歯車設定，解析詳細設定等により細かな解析が可能です．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【2】多くの視点から表現し詳細な把握を可能とします．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)

            Dim PicStr As String
            ' This screenshot, 解析ソフト②.png, follows 解析ソフト①.png, which the feature page loads.
            PicStr = GetExeAppPath() + "/System/画像/解析/" + "解析ソフト②" + ".png"
            Instance.PictureBox1.Image = Image.FromFile(PicStr)

        End If

    End Sub
    ''' <summary>
    ''' Explains which analyses guide each design goal. These are compactness, strength through
    ''' profile shift, and wear resistance through relative curvature. They also include lubrication
    ''' through the angle between the minimum-curvature and sliding directions, and manufacture and
    ''' evaluation based on exported tooth-surface data.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        Instance.TextBox77.Text = Chr(13) + Chr(10)

        If (True) Then
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－小型化－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】小型化を計る場合，最低限のかみあいを確保する必要があります．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】ここでは，外形，歯面，会線，かみあい率等の解析が指針を与えます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－強度－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】転位により，切り下げを防止したり歯形形状を変形させることにより，"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "           　強度ＵＰを計ることができます． "
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】ここでは，歯面，切り下げ，切り下げ指標等の解析が指針を与えます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－耐摩耗性－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】相対曲率を小さくすることにより耐摩耗性の向上を計ることができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】ここでは，曲率，歯あたり等の解析が指針を与えます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－潤滑性－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】相対曲率最小方向とすべり方向を垂直に近づけることにより潤滑性を"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "           　向上させることができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】ここでは，すべり，曲率等の解析が指針を与えます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－製作－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】歯面データにより歯面を製作することができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】データ出力により正確な歯面データが得られます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　－評価－"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】測定データと歯面データにより歯面を評価することができます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10) + "　　　【□】データ出力により正確な歯面データが得られます．"
            Instance.TextBox77.Text &= Chr(13) + Chr(10)

            Dim PicStr As String
            ' This file name has no circled suffix, so it is a different file from the 解析ソフト① and
            ' 解析ソフト② images loaded by the other feature pages.
            PicStr = GetExeAppPath() + "/System/画像/解析/" + "解析ソフト" + ".png"
            Instance.PictureBox1.Image = Image.FromFile(PicStr)

        End If

    End Sub

End Class
