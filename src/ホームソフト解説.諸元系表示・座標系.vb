' Click handlers that turn this form into a topic-by-topic help viewer for the gear analysis
' displays. Each handler follows the same three steps. First it resets TextBox77 to a single line
' break. Then it appends a fixed block of Japanese explanation one line at a time. Finally it
' loads a matching PNG from under the application path into PictureBox1. The two controls are the
' only shared state and are reached through Instance, so the last button clicked decides what both
' show, and no handler needs another to have run first.
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the figure for the topic last chosen; every handler replaces its Image, and the text
    ''' written into TextBox77 refers to this picture as the figure on the right (右図), so each text
    ''' must stay paired with its image.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Holds the explanation text; handlers write it through Instance rather than Me, so the text
    ''' lands on whichever form Instance refers to.
    ''' </summary>
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Explains profile shift support and how the dimensions split into machining, gear and meshing
    ''' sets, then shows 転位対応.png; unlike the other handlers it has no クリア comment but resets the
    ''' text the same way.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        ' Assigning rather than appending discards the previous topic; together with the vbCrLf
        ' that starts the next piece, the text begins CRLF CRLF before the heading, leaving one
        ' blank line at the top.
        Instance.TextBox77.Text = vbCrLf


        Dim FileName As String
        Dim FileImage As Image

        ' Each appended piece starts with vbCrLf, so every string becomes its own line and a bare
        ' vbCrLf append produces a blank line between sections.
        Instance.TextBox77.Text &= vbCrLf & "　－転位対応－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】本ソフトは転位に対応しています．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位のメリットとして，アンダーカット防止，軸間距離変更，形状変更"
        ' Continuation lines in this handler are indented with ASCII spaces while the other
        ' handlers use full-width spaces, so how they line up depends on the TextBox font.
        Instance.TextBox77.Text &= vbCrLf & "            等が可能となります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】デメリットは，加工時の基本諸元と使用時の基本諸元が異なること"
        Instance.TextBox77.Text &= vbCrLf & "             です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】さらには，使用時では対歯車としての基本諸元とかみあいを扱う基"
        Instance.TextBox77.Text &= vbCrLf & "            本諸元が異なってきます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】その為に，ソフトの構成，扱いが複雑となり，解析結果，特性等が異"
        Instance.TextBox77.Text &= vbCrLf & "            なってきます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】かみあい率も変化します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ただし，不思議なことに，本歯車の特徴から，歯形論的に等角速度"
        Instance.TextBox77.Text &= vbCrLf & "            比の伝達は確保されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】これが本歯車において，転位歯車が成立する大きな要因と考えられ"
        Instance.TextBox77.Text &= vbCrLf & "            ます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－歯車状態と各種諸元－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】標準歯車に対して転位歯車や誤差等がある場合，諸元が異なり"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　ます．転位歯車や誤差等がある場合，以下のようにさらに細か"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　く諸元が分かれます．"
        Instance.TextBox77.Text &= vbCrLf
        ' The full-width space indentation builds a small tree: standard and shifted at one level,
        ' with machining, gear (use ①) and meshing (use ②) nested under shifted; changing the
        ' spaces flattens it.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　標準歯車･･････標準諸元"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　転位歯車等･･････転位諸元"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　加工時･･････加工諸元（転位加工諸元）"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　使用時①･･････歯車諸元（転位歯車諸元）"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　使用時②･･････かみあい諸元（転位かみあい諸元）"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－転位表示タイプ－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】標準歯車の場合の解析の表示タイプは１つで標準諸元に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位歯車や誤差等がある場合の解析の表示タイプとしては以下が"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　あります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　加工諸元系表示･･････加工諸元ベースの表示"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　歯車諸元系表示･･････歯車諸元ベースの表示"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　かみあい諸元系表示･･････かみあい諸元ベースの表示　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析により選択可能表示タイプが異なります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ホームに選択可能表示タイプが表示されています．"
        Instance.TextBox77.Text &= vbCrLf


        ' The path is plain concatenation of whatever GetExeAppPath returns and a relative part
        ' with forward slashes, which Windows file APIs accept as separators; the relative part
        ' must match the image file name exactly.
        FileName = GetExeAppPath() & "/System/画像/解析/転位対応.png"
        ' FromFile throws if the file is missing or not a readable image; because the text was
        ' already written, the new text would then sit beside the previous picture. GDI+ also
        ' keeps the file open while the Image is alive.
        FileImage = Drawing.Image.FromFile(FileName)
        ' The picture is assigned last, so it only changes after loading has succeeded.
        Instance.PictureBox1.Image = FileImage

    End Sub

    ''' <summary>
    ''' Explains the gear-dimension display, centred on a design reference point on the common
    ''' perpendicular of the gear axes, and shows 解析表示.png.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        'クリア
        Instance.TextBox77.Text = vbCrLf

        Dim FileName As String
        Dim FileImage As Image


        Instance.TextBox77.Text &= vbCrLf & "　－歯車諸元系表示－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図は歯車諸元系表示の例です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示は歯車諸元に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ピッチ円筒はこの設計基準点を通ります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ラック歯面はこの設計基準点を通り，ラック歯面に接する歯面は近く"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　を通ります．"
        Instance.TextBox77.Text &= vbCrLf


        ' The image numbering 解析表示, 解析表示２ and 解析表示３ belongs to the gear, meshing and machining
        ' handlers in that order, which is not the machining, gear, meshing order of the list in
        ' Button17's text.
        FileName = GetExeAppPath() & "/System/画像/解析/解析表示.png"
        FileImage = Drawing.Image.FromFile(FileName)
        Instance.PictureBox1.Image = FileImage

    End Sub

    ''' <summary>
    ''' Explains the meshing-dimension display, whose reference point lies off the common
    ''' perpendicular, and shows 解析表示２.png.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        'クリア
        Instance.TextBox77.Text = vbCrLf

        Dim FileName As String
        Dim FileImage As Image


        Instance.TextBox77.Text &= vbCrLf & "　－かみあい諸元系表示－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図はかみあい諸元系表示の例です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　を中心に表示されます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　点となります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        ' This handler ends without a trailing blank line, so its last text line has no line break
        ' after it, unlike the other topics.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　点を通ります．"


        FileName = GetExeAppPath() & "/System/画像/解析/解析表示２.png"
        FileImage = Drawing.Image.FromFile(FileName)
        Instance.PictureBox1.Image = FileImage

    End Sub

    ''' <summary>
    ''' Explains the machining-dimension display, noting that its centre distance matches the
    ''' standard gear, and shows 解析表示３.png.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        'クリア
        Instance.TextBox77.Text = vbCrLf

        Dim FileName As String
        Dim FileImage As Image


        Instance.TextBox77.Text &= vbCrLf & "　－加工諸元系表示－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図は加工諸元系表示の例です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox77.Text &= vbCrLf


        FileName = GetExeAppPath() & "/System/画像/解析/解析表示３.png"
        FileImage = Drawing.Image.FromFile(FileName)
        Instance.PictureBox1.Image = FileImage

    End Sub

    ''' <summary>
    ''' Introduces the gear pair (worm as gear 1, wheel as gear 2) and the stationary coordinate
    ''' system with origin O1, and shows 歯車と静止座標系.png.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click


        'クリア
        Instance.TextBox77.Text = vbCrLf

        Dim FileName As String
        Dim FileImage As Image

        Instance.TextBox77.Text &= vbCrLf & "　－歯車－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】本歯車はインボリュートヘリコイドを共に歯面とするウォームギヤです．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ウォームを歯車１，ホイールを歯車２とします．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－静止座標系－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に歯車と静止座標系を示します．歯車は歯車１を中心に構成し"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　ています．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１，２は角速度ω１，ω２で回転し動力を伝達します．図中の角速"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　度はベクトルで表わしています．回転は矢印方向右回転です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】静止座標は本歯車の基本座標で，ウォーム軸と両歯車軸の共通垂線"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　の交点Ｏ１を原点とする（Ｘ，Ｙ，Ｚ）座標です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図はこの座標系で表現しています．"
        Instance.TextBox77.Text &= vbCrLf

        FileName = GetExeAppPath() & "/System/画像/解析/歯車と静止座標系.png"
        FileImage = Drawing.Image.FromFile(FileName)
        Instance.PictureBox1.Image = FileImage

    End Sub

    ''' <summary>
    ''' Explains the design reference plane and point and the reference coordinate system, first for
    ''' the standard case and then for shifted gears, and shows 設計基準と基準座標系.png; it is the longest
    ''' topic, so the TextBox may need scrolling.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click

        'クリア
        Instance.TextBox77.Text = vbCrLf

        Dim FileName As String
        Dim FileImage As Image

        Instance.TextBox77.Text &= vbCrLf & "　－設計基準－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に設計基準と基準座標系を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準は設計基準面と設計基準点です．設計基準面は歯車軸の"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　共通垂線を含む平面であり，設計基準点は相対速度が設計基準面"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　に垂直な共通垂線上の点です．ここで，設計基準面と設計基準点は"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　一方が与えられれば他方が定まる関係に有ります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面は設計基準をベースに設計基準点を中心として構成されます．ま"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　た，かみ合いは設計基準点を中心に広がります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－基準座標系－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】基準座標系は共通垂線上の設計基準点Ｐを原点とする（ｘｓ，ｙｓ，ｚｓ）"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　座標です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｓはこの座標系で表現しています．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－転位歯車の場合－　　"
        Instance.TextBox77.Text &= vbCrLf
        ' From here on the text repeats the structure of the standard case for shifted gears; the
        ' lines about tooth surfaces and diagram S appear in both parts on purpose, so edits to
        ' one part may need matching edits to the other.
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位歯車でかみあい諸元の場合の設計基準面は標準の場合の設計"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　基準面に平行です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点は歯車軸上にはありません．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車軸と設計基準面の２つの交点を結ぶ直線が歯車中心線です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　設計基準点は歯車中心線上にあります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】設計基準点を通り歯車中心線に垂直な設計基準面上の直線が歯車"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　中心垂直線です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面は設計基準をベースに設計基準点を中心として構成されます．ま"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　た，かみ合いは設計基準点を中心に広がります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】従って，基本的な構成は同じですが，設計基準，解析図Ｓは異なってき"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】基準座標系は標準歯車と同様に構成された，設計基準点Ｐを原点とす"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　る（ｘｓ，ｙｓ，ｚｓ）座標です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｓはこの座標系で表現しています．"
        Instance.TextBox77.Text &= vbCrLf


        FileName = GetExeAppPath() & "/System/画像/解析/設計基準と基準座標系.png"
        FileImage = Drawing.Image.FromFile(FileName)
        Instance.PictureBox1.Image = FileImage

    End Sub


    ''' <summary>
    ''' Explains stationary coordinate system II, centred on gear 2 with origin O2 and used by
    ''' diagram B, and shows 歯車２と静止座標系Ⅱ.png.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click


        'クリア
        Instance.TextBox77.Text = vbCrLf

        Dim FileName As String
        Dim FileImage As Image

        Instance.TextBox77.Text &= vbCrLf & "　－歯車２と静止座標系Ⅱ－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に歯車と静止座標系Ⅱを示します．歯車は歯車２を中心に構"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　成しています．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】静止座標系Ⅱはホイール軸と両歯車軸の共通垂線の交点Ｏ２を"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　原点とする（ＸⅡ，ＹⅡ，ＺⅡ）座標です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｂはこの座標系で表現しています．"
        Instance.TextBox77.Text &= vbCrLf


        ' The file name contains the Roman numeral character Ⅱ rather than the letters II, and
        ' must match the file on disk character for character.
        FileName = GetExeAppPath() & "/System/画像/解析/歯車２と静止座標系Ⅱ.png"
        FileImage = Drawing.Image.FromFile(FileName)
        Instance.PictureBox1.Image = FileImage

    End Sub



End Class
