' Help-page handlers for a gear-design manual. Each button click rebuilds one help text box from
' scratch with a fixed Japanese explanation, then shows a matching PNG diagram loaded from a
' folder under the application path. The Button54 handler fills TextBox7 and PictureBox7 with the
' page on displayed quantities. Every other handler writes to the shared TextBox5b and
' PictureBox5b, so whichever of them ran last decides what that pair shows. The handlers keep no
' state and need no call order; they depend only on the controls reached through Instance and on
' the image files under the path GetExeAppPath returns.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

#Region "諸量表示"


    ''' <summary>
    ''' Shows the page on the specification display: drawing-related specifications, general
    ''' specifications and setting/analysis quantities, with lengths in mm and angles in degrees.
    ''' Its diagram goes into PictureBox7.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click

        ' Plain assignment wipes whatever page was shown before. Each later statement appends with
        ' += and starts with vbCrLf, so every string lands on its own line and a bare vbCrLf
        ' leaves a blank line. After the first three statements the box holds CRLF, CRLF, heading,
        ' CRLF, which puts the heading on the second line with an empty line below it.
        Instance.TextBox7.Text = vbCrLf
        ' Leading full-width spaces set the indent: section headings get one, bullet lines three,
        ' and numbered sub-items five.
        Instance.TextBox7.Text += vbCrLf + "　－諸量表示図－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【★】この図は諸元等を示す図で，設計，製作，評価する上で役立ち"
        Instance.TextBox7.Text += vbCrLf + "　　　　　　ます．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】諸元（設計図関連）は設計図に関連した各歯車の諸元を示します．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】諸元は基本諸元および各歯車の諸元です．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】諸量は設定，解析等に関する諸量を示します．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】長さの単位は（mm），角度の単位は（°）です．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　－諸元（設計図関連）－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【★】諸元（設計図関連）は設計図に関連した各歯車の諸元を示します．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】標準歯形と転位歯形の2種類で示しています．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】誤差は零です．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】この諸元は設計図の作成に必要な諸元です．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】項目は，以下の項目です．"
        ' Numbered sub-items sit directly under their bullet line, with no blank line between
        ' them.
        Instance.TextBox7.Text += vbCrLf + "　　　　　①歯車１諸元"
        Instance.TextBox7.Text += vbCrLf + "　　　　　②歯車２諸元"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　－諸元－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【★】諸元は基本諸元および各歯車の諸元です．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】標準歯形と転位歯形の2種類で示しています．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】標準歯形の転位および誤差は零です．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】転位歯形は下記の２種類で示しています．"
        Instance.TextBox7.Text += vbCrLf + "　　　　　①加工諸元"
        Instance.TextBox7.Text += vbCrLf + "　　　　　②使用諸元"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】項目は，以下の項目です．"
        Instance.TextBox7.Text += vbCrLf + "　　　　　①基本諸元"
        Instance.TextBox7.Text += vbCrLf + "　　　　　②歯車１諸元"
        Instance.TextBox7.Text += vbCrLf + "　　　　　③歯車２諸元"
        Instance.TextBox7.Text += vbCrLf + "　　　　　④基準ラック諸元"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　－諸量－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【★】諸量は設定，解析に関する諸量を示します．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf + "　　　【□】項目は，以下の項目です．"
        Instance.TextBox7.Text += vbCrLf + "　　　　　①設定"
        Instance.TextBox7.Text += vbCrLf + "　　　　　②解析"
        Instance.TextBox7.Text += vbCrLf

        ' The path is rebuilt on every click, so the file is read from disk each time the button
        ' is pressed.
        Dim LoadFilePath As String
        ' Forward-slash separators are appended to the base path; Windows file APIs accept them,
        ' so the mixed path still resolves.
        LoadFilePath = GetExeAppPath() & "/System/画像/各種諸元/諸量表示図　諸量表示図Ｗ.png"
        ' Image.FromFile throws if the file is missing or not a readable image. The text box has
        ' already been replaced by then, so the new text can end up beside the old picture. The
        ' file stays locked for as long as this Image object is alive.
        Dim myImage7 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        ' Assigning Image replaces the picture the box displayed, and the PictureBox now holds the
        ' new image.
        Instance.PictureBox7.Image = myImage7
    End Sub

#End Region

#Region "各種設計"
    ''' <summary>
    ''' Outline page for the design section. It lists the five topics (contact ratio, undercut
    ''' index, minimum tooth count, face widths and backlash) that the following handlers explain
    ''' one by one.
    ''' </summary>
    Private Sub Button19b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19b.Click

        ' Every handler in this region resets TextBox5b the same way, so only the most recently
        ' clicked topic is ever shown.
        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－概要－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】主要な設計の１つです．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】基本諸元設計時の評価の役割も果たします．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】下記の設計があります．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　         かみあい率"
        Instance.TextBox5b.Text += vbCrLf + "　　　         切り下げ指標"
        Instance.TextBox5b.Text += vbCrLf + "　　　         最小歯数"
        Instance.TextBox5b.Text += vbCrLf + "　　　         各種歯幅"
        Instance.TextBox5b.Text += vbCrLf + "　　　         バックラッシュ"


        ' Each topic's image file shares its name with the topic heading, inside the 各種設計 folder.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/概要.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1


    End Sub

    ''' <summary>
    ''' Contact-ratio page. The text states that a ratio above 1 is required for meshing and that
    ''' undercut, by shortening the contact length, lowers the ratio.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－かみあい率－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】かみあい諸元と標準諸元の場合のかみあい率を示します．"
        Instance.TextBox5b.Text += vbCrLf
        ' The second half of this sentence is a separate appended line, indented with mixed spaces
        ' so it lines up under the first.
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】かみあいを確保するにはかみ合い率を１より大きくすることが必要です．"
        Instance.TextBox5b.Text += vbCrLf + "　　        　 　　これは歯車として絶対条件です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】切り下げによりかみ合い長さが短くなる場合，かみ合い率が下がります．"
        Instance.TextBox5b.Text += vbCrLf



        ' Same load-and-show step as the other handlers; only the file name differs.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/かみあい率.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1

    End Sub


    ''' <summary>
    ''' Undercut-index page. Undercut occurs when the index is positive. Adding at least the index
    ''' to the shift coefficient prevents it, and the text describes the 指標零 and 軸間距離一定 buttons that
    ''' apply this.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－切り下げ指標－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】かみあいの場合の切り下げ指標を示します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】 切り下げは，切り下げ指標が正の符号の時に発生します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】切り下げを発生させない為には切り下げ指標を零以下とする必要"
        Instance.TextBox5b.Text += vbCrLf + "　　        　　　があ ります．これは必ずしも絶対条件とは言えません．"
        Instance.TextBox5b.Text += vbCrLf
        ' Second heading of the page; the lines below describe the detailed view rather than the
        ' summary.
        Instance.TextBox5b.Text += vbCrLf + "　－詳細－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】詳細ではかみあい諸元と標準諸元の場合の切り下げ指標を示します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】 切り下げがある場合，切り下げ指標以上の値を転位係数に追加する"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　ことにより防止することができます．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】｢指標零の転位係数｣は，転位係数にこの数値を加えたもので，切り"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　下げ指標を零にすることができます．"
        ' Appends a line holding only indentation spaces, which displays as a blank separator
        ' line.
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】ボタン｢指標零｣をクリックすれば，この数値が転位係数に代入され，"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　ます．"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　"
        ' Explains that the mating gear's shift coefficient is set to the negative of the target
        ' gear's, which keeps the centre distance unchanged when the error is zero.
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】また，ボタン｢軸間距離一定｣をクリックすれば，相手歯車の転位係数"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　の値が対象歯車の転位係数の逆符号の値により置換され，誤差零"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　の場合に軸間距離が一定に保たれます．"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】これは，歯車2の場合が特に有効です．理由は，ウォームが切り下げ"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　に強いためです．"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　"


        ' Loads the undercut-index diagram into the shared picture box.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/切り下げ指標.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1

    End Sub


    ''' <summary>
    ''' Minimum tooth-count page. It defines the minimum as the tooth count at which the undercut
    ''' index is zero, shown both exactly and in the conventional form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－最小歯数－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】厳密な最小歯数および従来の最小歯数を示します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】最小歯数は切下防止の最小歯数です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】最小歯数は切り下げ指標が零の場合の歯数です．"
        Instance.TextBox5b.Text += vbCrLf

        ' Loads the minimum tooth-count diagram, replacing whatever topic image was shown.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/最小歯数.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1


    End Sub

    ''' <summary>
    ''' Face-width page covering the three reference widths: outside-diameter, contact and pitch
    ''' widths.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－各種歯幅－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】かみあい諸元と標準諸元の場合の各種歯幅を示します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】３種類の参考歯幅を表示します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【■】外径歯幅は相手歯車の外径の値です．"
        Instance.TextBox5b.Text += vbCrLf
        ' The contact width is described as twice the larger of the upper and lower widths; this
        ' page only displays that rule and does not compute it.
        Instance.TextBox5b.Text += vbCrLf + "　　　【■】かみあい歯幅はかみ合い率を確保するために必要な歯幅です．"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　なお，歯幅は上下歯幅の大きい方の倍の値です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【■】ピッチ歯幅はかみ合い率１のかみ合いを確保するために必要な最"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　低歯幅です．"
        Instance.TextBox5b.Text += vbCrLf
        ' Mentions the assign buttons that copy a reference width into the input field.
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】参考の歯幅は代入ボタンを押すことにより入力欄に入力することが"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　できます．"


        ' Loads the face-width diagram into the shared picture box.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/各種歯幅.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1

    End Sub

    ''' <summary>
    ''' Backlash page: total normal and transverse backlash in the summary, and linear and angular
    ''' backlash in the detail part.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－バックラッシュ－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】最終(合計)のバックラッシュを示します．"
        ' A line of spaces only, used as a blank line between the two bullets.
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】歯直角バックラッシュと正面バックラッシュを示します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－詳細－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】詳細では各種バックラッシュと最終(合計)のバックラッシュを示します．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】線上のバックラッシュと角度バックラッシュを示します．"
        Instance.TextBox5b.Text += vbCrLf


        ' Loads the backlash diagram into the shared picture box.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/バックラッシュ.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1


    End Sub

    ''' <summary>
    ''' "Design 1" page. It groups contact ratio, minimum tooth count for undercut prevention,
    ''' undercut index and shift coefficient, and points to "Design 3" for the case with error.
    ''' </summary>
    Private Sub Button18b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18b.Click


        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－各種設計１－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】かみあい率，切り下げ防止最小歯数，切り下げ指標，転位係数等が"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　対象です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】基本諸元Ⅱ設計時の評価の役割も果たします．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】かみあいを確保するにはかみ合い率を１より大きくすることが必要です．"
        Instance.TextBox5b.Text += vbCrLf + "　　        　 　　これは歯車として絶対条件です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】切下防止ホイール最小歯数が示されますので確認してください．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】切り下げを発生させない為には切り下げ指標を零以下とする必要"
        Instance.TextBox5b.Text += vbCrLf + "　　        　　　があ ります．これは必ずしも絶対条件とは言えません．"
        Instance.TextBox5b.Text += vbCrLf
        ' A single long paragraph is split into fixed-width appended pieces. Rewording it means
        ' re-splitting every piece by hand so the line widths stay even.
        Instance.TextBox5b.Text += vbCrLf + "　　　【★】切り下げ指標は，切り下げ指標を零とする転位係数でもあります．"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　切り下げがある場合（符号が正の場合）は，切下防止最小転位係"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　数となります．従って，切り下げ指標を転位係数として転位させれば，"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　切り下げ指標を零とすることができます．また，切り下げがある場合"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　はこれを防止することができます．ボタン「指標零」をクリックすれば"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　切り下げ指標が転位係数に代入されます．なお，これは誤差が零の"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　場合です，誤差がある場合は，「各種設計３」での説明を参照くださ"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　　　い．"
        Instance.TextBox5b.Text += vbCrLf


        ' Loads the "Design 1" diagram into the shared picture box.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/各種設計１.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1

    End Sub

    ''' <summary>
    ''' "Design 2" page on face widths. Its width explanations repeat the Button7 page almost word
    ''' for word as separate literals, so an edit to one page does not change the other.
    ''' </summary>
    Private Sub Button17b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17b.Click


        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　－各種設計２－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】各種歯幅が対象です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】基本諸元Ⅲ設計時の評価の役割も果たします．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】３種類の参考歯幅が表示されます．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【■】外径歯幅は相手歯車の外径の値です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【■】かみあい歯幅はかみ合い率を確保するために必要な歯幅です．"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　なお，歯幅は上下歯幅の大きい方の倍の値です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【■】ピッチ歯幅はかみ合い率１のかみ合いを確保するために必要な最"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　低歯幅です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf + "　　　【□】参考の歯幅は代入ボタンを押すことにより入力欄に入力することが"
        Instance.TextBox5b.Text += vbCrLf + "　　　　　　できます．"


        ' Loads the "Design 2" diagram, named after the page heading like the other topic images.
        Dim LoadFilePath As String
        LoadFilePath = GetExeAppPath() & "/System/画像/各種設計/各種設計２.png"
        Dim myImage1 As System.Drawing.Image = Image.FromFile(LoadFilePath)
        Instance.PictureBox5b.Image = myImage1

    End Sub
#End Region


End Class
