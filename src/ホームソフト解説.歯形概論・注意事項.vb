' Fills two help panels with fixed explanatory text and a matching picture when one of six buttons
' is clicked. Four handlers write to one text box and one picture box on the form reached through
' Instance, and show successive pages of a tooth-profile explanation whose image files are
' numbered ① to ④. The other two handlers use a second text box and picture box to show usage
' notes. Each handler replaces the page shown before it: it resets the text, appends every line
' with a leading line break, then loads a PNG from a folder under GetExeAppPath() into the picture
' box. No state is kept between clicks, so the buttons can be pressed in any order.
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the first page of the tooth-profile explanation: the design reference point and plane,
    ''' the virtual rack that generates both gears, and the point contact and line of action that
    ''' follow from it. The text refers to the figure on the right, which is the image this handler
    ''' loads at the end.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click

        ' Assigning rather than appending discards the previous page. Every later line also starts
        ' with vbCrLf, so the heading appears after two empty lines.
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text += vbCrLf + "　－歯形概論－"
        ' vbCrLf followed by an empty string adds a blank line that separates the heading from the
        ' body.
        Instance.TextBox77.Text += vbCrLf + ""
        ' The markers 【★】, 【□】, 【■】, 【○】 and 【●】 group related statements; the usage-notes page
        ' loaded by Button3 explains them to the user.
        Instance.TextBox77.Text += vbCrLf + "　　　【★】本ソフトの特徴は設計基準およびラックを媒介とする歯形理論を基礎"
        ' Continuation lines start with full-width spaces so they line up under the text after the
        ' marker. This alignment only holds in a fixed-width font.
        Instance.TextBox77.Text += vbCrLf + "　　　　　　としている点です．当然，結果は従来理論と等価ですが，歯形理論を"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　系統的に扱うことができます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】ウォームを歯車１，ホイールを歯車２とします．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】右図に示すように，両歯車軸の共通垂線（歯車中心線）上の任意の"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　点を設計基準点として選択します．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】次に，共通垂線を含み設計基準点での相対速度に垂直な平面を設計"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　基準面とします．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】共通垂線に垂直で設計基準点を通る設計基準面上の直線を歯車中"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　心垂直線とすれば，設計基準点での両歯車の歯車速度成分は歯車"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　中心垂線方向で一致します．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】いま，この歯車速度に等しい速度を有し，設計基準面に垂直な平面"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　を歯面とするラックを考えます．なお，この歯面は零に近い厚みで無"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　限大の強度を有する仮想の面です．"
        Instance.TextBox77.Text += vbCrLf + "　　　【■】このラックにより両歯車を間接創成します．"
        Instance.TextBox77.Text += vbCrLf + "　　　【■】これにより，等角速度比歯車が実現されます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【■】歯面１，２はラック歯面の包絡面となりますが，この包絡面はインボ"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　リュートヘリコイドになります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【○】次ベージの図に示すように，両歯面はラック歯面をはさんで反対側"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　にあり，歯面とラックは直線で接触し，かみあい条件を満たします．"
        Instance.TextBox77.Text += vbCrLf + "　　　【○】歯車１，２は，この２つの接触線の交点で点接触し，かみあい条件"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　を満たします．従って，歯車１，２は点接触でかみあいます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【●】接触点は歯車回転と共に空間上に接触点軌跡線（会線）を描きます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【●】この会線は設計基準点での歯面法線に一致し，設計基準点を通る"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　設計基準面上の直線となります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【●】これはかみあい条件より簡単に証明できます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【●】なお，歯車中心垂直線とこの歯面法線の角度が圧力角になります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【●】他方，接触点は歯車回転と共に歯面上に接触点軌跡線（触線）を描"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 きます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【★】以上が本歯車の歯形論の基礎を成すかみあい理論の骨子です．本"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 かみあい理論は等角速度比の点接触歯車である本歯車を実現する"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 為の理論で，全ての基礎を成します．歯形論，設計論はこれを元に"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 広がります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【★】本ソフトは等角速度比の本歯車を実現する為の支援ソフトで，この"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 かみあい理論を基礎とします．なお，かみあい理論は上記理論に限"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 定されません．異なる視点，性質の可逆性，選択変数の種類等々"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 により異なる形を示します．本ソフトはこれを重視した自由度の高い"
        Instance.TextBox77.Text += vbCrLf + "　　　    　 ものです．"
        Instance.TextBox77.Text += vbCrLf + ""

        ' The picture is chosen after the text is written, so the text is already visible even if
        ' loading the image fails.
        Dim gg33 As String

        ' The relative path is appended directly to the result of GetExeAppPath(), so the file is
        ' looked up under the folder that call returns. Windows file APIs accept the forward
        ' slashes.
        gg33 = GetExeAppPath() + "/System/画像/解析/歯形概論①.png"

        Dim cover1 As Image
        ' Image.FromFile throws FileNotFoundException if the PNG is absent; nothing here catches
        ' it. The returned Image keeps the file open for as long as the Image exists.
        cover1 = Image.FromFile(gg33)

        Instance.PictureBox1.Image = cover1   'PictureBox1がピクチャボックスコントロール

    End Sub


    ''' <summary>
    ''' Second page: pitch cylinders fixed by the reference point, and the one-to-one link between
    ''' reference point and plane. It also covers rolling-sliding contact on the pitch plane, rack
    ''' construction from module and pressure angle, envelope surfaces, the contact point, and the
    ''' line of action as the force direction.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        ' Resets the shared text box as the first page does, so switching pages never leaves old
        ' lines behind.
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text += vbCrLf + "　－設計基準点とピッチ円筒－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】設計基準点が定まれば，この点で接するピッチ円筒が定まり両歯車"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　の外形バランスが決まります．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－設計基準点と設計基準面－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】設計基準点と設計基準面は一対一の関係にあり，一方が与えられ"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　れば他方が定まります．設計基準点は設計基準面上で相対速度が"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　設計基準面に垂直な点です．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－ピッチ平面ところがり接触－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】設計基準点で両ピッチ円筒に接し共通垂線に垂直なピッチ平面が定"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　まり，設計基準面と歯車中心垂直線で交差します．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】ピッチ円筒とピッチ平面は歯車中心垂直線方向でころがり，設計基準"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　面に垂直方向ですべる，ずりころがり接触をしていると見なせます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】従って，設計基準面上では平歯車に似た関係が成立します．たとえ"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　ば，相対速度場は設計基準点を中心とする円周方向を向く相対速度"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　の場となり，ラック歯形に立てた歯形法線が設計基準点を通ることが"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　かみ合い条件となります．かみ合い条件を満たす点が接触点となりま"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　す．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－ピッチ平面と歯車速度－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】設計基準点での歯車速度はピッチ平面上に乗ります．ここで，歯車"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　１，２とラックの速度ベクトルの関係は，各種ピッチ，各種モジュール，"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　各種圧力角等と深い関係にあります．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－歯形構成－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】ラックの歯形はモジュールや圧力角をもとに，設計基準面上に設計"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　基準点を中心として構成されます．これにより，ラックの歯面や歯形，"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　諸元等が定まります．また，これに従って歯車１，２の諸元等も定ま"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　ります．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－包絡面とインボリュートヘリコイド－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯面１，２はラックの包絡面ですが，構成，性質等を扱うときは，理解"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　しやすいように視点を変えてインボリュートヘリコイドとして扱います．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－接触点－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】右図に示すように，ラック歯面は平面でこの上にはウォームおよびホ"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　イールとの２つの接触線が描かれます．他方，ウォームとホイールの"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　歯面はラック歯面を挟んで反対側にあります．従って，２つの接触線"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　の交点で，ウォームとホイールが点接触でかみ合うことになります．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－会線と力の伝達方向－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】会線は設計基準点を通る共通歯面法線に一致し，力の伝達方向とな"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　ります．"
        Instance.TextBox77.Text += vbCrLf + ""

        Dim gg33 As String

        ' Loading works the same as on the first page; only the file name changes, to the ②
        ' picture, so text and figure stay paired.
        gg33 = GetExeAppPath() + "/System/画像/解析/歯形概論②.png"

        Dim cover1 As Image
        cover1 = Image.FromFile(gg33)

        ' Assigning the new Image replaces the figure of whichever page was shown before in the
        ' same picture box.
        Instance.PictureBox1.Image = cover1   'PictureBox1がピクチャボックスコントロール


    End Sub


    ''' <summary>
    ''' Third page: the contact trace and tooth bearing, and machining methods derived from the
    ''' profile theory. It also covers sliding and relative velocity, relative curvature and wear,
    ''' undercut and how to reduce it, the number of worm threads, and backlash.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click

        ' Resets the shared text box so that this page fully replaces the previous one.
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text += vbCrLf + "　－触線と歯あたり－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯あたり，摩耗等は触線を中心に発生します．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－歯形論と加工論－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】加工理論や評価理論は歯形論を基に展開されます．実際の加工では"
        Instance.TextBox77.Text += vbCrLf + "　　　    　ラックに 限らず，これと等価なホブ切りやバイトによる歯切り等により"
        Instance.TextBox77.Text += vbCrLf + "　　　    　加工されます．NC加工機による数値加工も可能です．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－すべり－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】相対速度は瞬間軸のまわりのねじ運動になります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】すべりは歯車速度１と２の相対速度により発生し，摩耗因子の１つにな"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　まります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】接触点でのこの相対速度の方向は歯面接線方向であり，すべり方向，"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　摩耗方向となります．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－相対曲率－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－歯あたり－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯あたりはかみあい，摩耗等に関係します．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】接触点での瞬間的な歯あたりは歯面１，２で同じですが，各歯車の"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　回転後の歯あたりは瞬間的歯あたりの軌跡で，歯面上の触線に沿"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　って現れます．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－切り下げ－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯数が小さいと切り下げが発生します．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】切り下げを防止するには歯数を多くとることが有効です．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯数を多くとることができない場合は，転位させることが有効です．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】また，圧力角，ねじれ角，条数等を大きくとることにより切り下げを小"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　　さくできます．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－条数－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】ウォーム条数は任意です．ウォーム条数を大きくすることにより，同一"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　モジュールで回転比を下げることができます．但し，進み角とピッチ円"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　半径は変化します．進み角は大きくなり切り下げに対しては有利に働"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　きます．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－バックラッシュ－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯車がスムースに動作するためにはバックラッシュが必要です．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】バックラッシュは加工誤差や組立誤差により増減しますが，平歯車の"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　ような転位によるバックラッシュの増加はありません．"
        Instance.TextBox77.Text += vbCrLf + ""

        Dim gg33 As String

        ' Pairs the third page of text with the ③ picture from the same analysis folder.
        gg33 = GetExeAppPath() + "/System/画像/解析/歯形概論③.png"

        Dim cover1 As Image
        cover1 = Image.FromFile(gg33)

        Instance.PictureBox1.Image = cover1   'PictureBox1がピクチャボックスコントロール


    End Sub

    ''' <summary>
    ''' Fourth and last page of the series: profile shift, meaning its purposes and the three kinds
    ''' of shifted dimensions, and centre-distance errors from machining or assembly.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click

        ' Resets the shared text box so that this page fully replaces the previous one.
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text += vbCrLf + "　－転位－"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】転位設計はピッチ線からラック中心線を離す設計です．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】本歯車の転位の解析は平歯車に比べ複雑です．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】転位の目的はアンダーカット防止，軸間距離変更，形状変更等です．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】転位諸元としては加工諸元，歯車諸元，かみあい諸元があります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯面等の計算は加工諸元を用いて計算されます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】歯車諸元は基準の諸元で，表示，設計基準等の計算に用います．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】会線等の計算はかみあい諸元を用いて計算されます．"
        ' The text states that equal and opposite shifts on gears 1 and 2 keep the centre distance
        ' unchanged.
        Instance.TextBox77.Text += vbCrLf + "　　　【□】本歯車では，歯車１，２の転位の和を零として軸間距離を一定に保つ"
        Instance.TextBox77.Text += vbCrLf + "　　　　　　ことができます．"
        Instance.TextBox77.Text += vbCrLf + ""
        Instance.TextBox77.Text += vbCrLf + "　－軸間距離誤差－　　"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】軸間距離誤差としては加工や組立時の誤差があります．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】この軸間距離誤差はバックラッシュ等に影響を与えます．"
        Instance.TextBox77.Text += vbCrLf + "　　　【□】軸間距離の加工誤差は転位と同等の意味合いをもちます．"
        Instance.TextBox77.Text += vbCrLf + ""

        Dim gg33 As String

        ' Pairs the fourth page with the ④ picture, the last of the numbered analysis images.
        gg33 = GetExeAppPath() + "/System/画像/解析/歯形概論④.png"

        Dim cover1 As Image
        cover1 = Image.FromFile(gg33)

        Instance.PictureBox1.Image = cover1   'PictureBox1がピクチャボックスコントロール


    End Sub

    ''' <summary>
    ''' Usage notes write to TextBox2 and PictureBox3, a separate pair of controls. Showing them
    ''' therefore leaves whatever tooth-profile page is in TextBox77 and PictureBox1 untouched.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Resetting TextBox2 here, and again in Button3_Click, makes the two notes pages replace
        ' each other.
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－概要－　　"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここでは，本ソフトの案内・注意事項を示します．"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　　　【□】本ソフトご使用の際は案内・注意事項に従ってご使用ください．"
        Instance.TextBox2.Text += vbCrLf + ""

        Dim gg33 As String

        ' Notes pictures come from the 注意事項 folder instead of the analysis folder used by the
        ' tooth-profile pages.
        gg33 = GetExeAppPath() + "/System/画像/注意事項/概要.png"

        Dim cover1 As Image
        cover1 = Image.FromFile(gg33)

        ' Like the other handlers, this shows the image without resizing it; the picture box's own
        ' settings decide how it fits.
        Instance.PictureBox3.Image = cover1

    End Sub

    ''' <summary>
    ''' Guidance page: where basic data, design quantities and tooth-surface data are read and
    ''' written. It also covers the copy and print buttons, the default units, and the meaning of
    ''' the bullet markers used in all explanation texts.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－ファイル出入力－"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基本諸元設計の基本諸元データの出入力はメニューバーのファイルで"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　行えます．"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】基本諸元設計の基本諸元表を保存ボタンを押すことによりファイルへ"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　出力することができます．"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】諸量設計の設計諸量を保存ボタンを押すことによりファイルへ出力する"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　ことができます．"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】解析「歯面データ出入力」より歯面データをファイルへ出入力するこ"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　とができます．"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】詳しくは該当するヘルプを参照ください．"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　－コピー－"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　　　【□】コピーボタンが配置してある設計・解析結果のコピー，他ソフトによる編"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　集文書への貼り付けが可能で能です．"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】コピーボタンを押すことにより，クリップボードにコピーされます．"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　－印刷－"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　　　【□】印刷ボタンが配置してある設計・解析結果の印刷が可能です．"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】印刷ボタンを押すことにより印刷されます．"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　－単位－"
        Instance.TextBox2.Text += vbCrLf + ""
        ' The text tells users that any length shown without a unit is in millimetres and any
        ' unlabelled angle is in degrees.
        Instance.TextBox2.Text += vbCrLf + "　　　【□】表記のない長さの単位はｍｍ，角度の単位は度（°）です．"
        Instance.TextBox2.Text += vbCrLf + ""
        Instance.TextBox2.Text += vbCrLf + "　－説明文の【□】，【○】，【●】等－"
        Instance.TextBox2.Text += vbCrLf + ""
        ' Lists the same markers that the tooth-profile pages above use at the start of each
        ' statement.
        Instance.TextBox2.Text += vbCrLf + "　　　【□】説明文が理解しやすいように，「【□】，【○】，【●】」等を箇条書きの"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　文の頭に付しています．"
        Instance.TextBox2.Text += vbCrLf + ""

        Dim gg33 As String

        ' The guidance page pairs with its own picture, distinct from the overview picture loaded
        ' by Button2.
        gg33 = GetExeAppPath() + "/System/画像/注意事項/案内.png"

        Dim cover1 As Image
        cover1 = Image.FromFile(gg33)

        ' Replaces the overview picture if Button2 was pressed earlier, keeping the notes picture
        ' box in step with the text shown.
        Instance.PictureBox3.Image = cover1

    End Sub

End Class
