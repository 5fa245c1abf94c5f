' Provides a help window inside an MDI application that shows explanatory Japanese text in a text
' box beside a screenshot, and switches both when the user presses one of several topic buttons.
' The shared Instance property is the single entry point: it creates or revives the form, attaches
' it to MDIParent1, sets its title and shows it. Every handler then writes to the controls through
' that same property. On load the form fills the main text box and picture with the general
' overview, and also fills a second text box and picture with a short usage-guidance summary; the
' topic buttons later replace only the main text and picture. Images are read from a System folder
' beside the running executable, so those files must be deployed with it under exactly the names
' used here.
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Second picture box, given the guidance image once in Load; no topic button changes it
    ''' afterwards.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Second text box holding the guidance summary written once in Load, kept separate from the
    ''' topic text that the buttons swap.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    ' インスタンス作成
    Private Shared _instance As ホームソフト解説

    ' このフォームは唯一のインスタンスです
    Public Shared ReadOnly Property Instance() As ホームソフト解説
        Get
            ' A disposed form cannot be shown again, so closing the window makes the next access
            ' build a fresh form instead of returning the dead object.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' The field is assigned before Show is called because Show raises Load, and Load
                ' reads Instance again; at that point the field is already set and not disposed,
                ' so the getter returns this same form instead of entering this block a second
                ' time.
                _instance = My.Forms.ホームソフト解説
                ' Setting MdiParent makes the help window open inside the parent window rather
                ' than as a separate top-level window.
                _instance.MdiParent = MDIParent1
                ' The version is a Single, so the title gets the number's plain text form: 2
                ' yields "ホームソフト解説 2", and a value such as 2.5 would yield "ホームソフト解説 2.5".
                Dim myver As Single
                myver = 2
                _instance.Text = "ホームソフト解説 " & myver
                ' Show raises Load only on this first display. Later accesses skip the whole block
                ' and return the existing form without showing it again or bringing it forward.
                _instance.Show()
            End If
            ' The same object is returned whether it was just created or already existed, so
            ' callers can chain control access directly onto Instance.
            Return _instance
        End Get
    End Property

    'アプリケーションの実行しているパスを取得する
    Public Shared Function GetExeAppPath() As String
        ' GetEntryAssembly gives the assembly of the started executable, or Nothing when the
        ' process was not launched from a managed executable, such as some hosting or designer
        ' environments.
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If asm Is Nothing Then
            ' Returning an empty string instead of Nothing lets callers concatenate the image path
            ' without a null check.
            Return ""
        End If
        ' GetDirectoryName drops the file name and returns the folder without a trailing
        ' separator, which is why callers append paths that start with "/"; Windows accepts the
        ' forward slash as a separator. For example, C:\App\Soft.exe gives C:\App, and the image
        ' path becomes C:\App/System/画像/...
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' Runs when Show first displays the form. By then Instance already refers to this form, so
    ''' every access below writes to this form's own controls.
    ''' </summary>
    Private Sub ホームソフト解説_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' The first line assigns rather than appends, which clears any earlier content and starts
        ' the text with a blank line. Each later line carries its own leading newline, so a bare
        ' vbNewLine line leaves an empty line between sections.
        Instance.TextBox77.Text = vbNewLine

        Instance.TextBox77.Text &= vbNewLine & "　－対象歯車－　　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】本歯車ははすばウォームギヤ（ヘリカルウォームギヤ）です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯面形状はウォームおよびホイール共にインボリュートヘリコイドです．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　この意味でWIウォームギヤ（ダブルインボリュートウォームギヤ）とも"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　よびます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】この歯車は使い勝手が良く，かつ高精度で誤差に強い特徴を有する"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　為，軽荷重用として多用されています．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－解析ソフト－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ウォームギヤ解析ソフトHは，はすばウォームギヤの設計 ・解析の為"
        Instance.TextBox77.Text &= vbNewLine & "           の基本ソフトです． "
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】本解析ソフトははすばウォームギヤの設計・解析を強力にサポートし"
        Instance.TextBox77.Text &= vbNewLine & "           ます． "
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】また，本解析ソフトは食違い軸歯車の教材として役立ちます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－ソフトの特徴－　　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】広い適用範囲をカバーします．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】多彩な設計を提供します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】豊富な解析を提供します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】多彩な表示により詳細な把握が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】高い拡張性を有します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－内容－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【適用範囲】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□転位設計対応"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□条数，バックラッシュ，誤差等対応"
        Instance.TextBox77.Text &= vbNewLine & "　　　【設計】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□自由度の高い高速自動設計ができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□外形，諸元等の設計が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□各種設計により設計精度を高めます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【解析】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□１５種類の解析が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□多角的に，設計にフィードバックすることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【表示】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□各種設定が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□多くの視点から表現し詳細な把握を可能とします．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－応用－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【小型化】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□小型化を計る場合，最低限のかみあいを確保する必要があります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，外形，歯面，会線，かみあい率等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【強度】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□転位により，切り下げを防止したり歯形形状を変形させることにより，"
        Instance.TextBox77.Text &= vbNewLine & "           　強度ＵＰを計ることができます． "
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，歯面，切り下げ，切り下げ指標等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【耐摩耗性】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□相対曲率を小さくすることにより耐摩耗性の向上を計ることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，曲率，歯あたり等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【潤滑性】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□相対曲率最小方向とすべり方向を垂直に近づけることにより潤滑性を"
        Instance.TextBox77.Text &= vbNewLine & "           　向上させることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，すべり，曲率等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【製作】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□歯面データにより歯面を製作することができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□データ出力により正確な歯面データが得られます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【評価】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□測定データと歯面データにより歯面を評価することができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□データ出力により正確な歯面データが得られます．"
        ' The overview text above must stay identical to the block in Button4_Click, because that
        ' button restores this same topic.
        Instance.TextBox77.Text &= vbNewLine

        ' This file name has two ASCII spaces between the words, while other images use a
        ' full-width space; the string must match the file on disk character for character.
        Dim filepath As String = GetExeAppPath() & "/System/画像/解析/解析  概要.png"
        ' Image.FromFile throws FileNotFoundException when the file is absent, and
        ' OutOfMemoryException when the file is not a readable image. GDI+ also keeps the file
        ' open for as long as the Image object lives.
        Dim img As System.Drawing.Image = System.Drawing.Image.FromFile(filepath)
        Instance.PictureBox1.Image = img

        ' The guidance summary is written only here, so it stays unchanged while the topic buttons
        ' swap the main text box.
        Instance.TextBox2.Text = vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　－概要－　　"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】ここでは，本ソフトの案内・注意事項を示します．"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】本ソフトご使用の際は案内・注意事項に従ってご使用ください．"
        Instance.TextBox2.Text &= vbNewLine

        ' This image comes from the 注意事項 folder rather than the 解析 folder that holds the topic
        ' screenshots.
        Dim filepath2 As String = GetExeAppPath() & "/System/画像/注意事項/概要.png"
        Dim img2 As System.Drawing.Image = System.Drawing.Image.FromFile(filepath2)

        ' This is the only assignment to the second picture box, so the guidance image persists
        ' for the life of the form.
        Instance.PictureBox3.Image = img2

    End Sub

    ''' <summary>
    ''' Shows the form exposed by ホーム.Instance and raises it above the other windows, leaving this
    ''' help window open behind it.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Restores the overview topic that Load shows at startup by rewriting the same text and image.
    ''' It touches only the main text box and picture, not the guidance pair.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click


        ' Assignment first, so the text of whichever topic was previously displayed is discarded
        ' before the overview lines are appended.
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－対象歯車－　　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】本歯車ははすばウォームギヤ（ヘリカルウォームギヤ）です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯面形状はウォームおよびホイール共にインボリュートヘリコイドです．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　この意味でWIウォームギヤ（ダブルインボリュートウォームギヤ）とも"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　よびます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】この歯車は使い勝手が良く，かつ高精度で誤差に強い特徴を有する"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　為，軽荷重用として多用されています．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－解析ソフト－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ウォームギヤ解析ソフトHは，はすばウォームギヤの設計 ・解析の為"
        Instance.TextBox77.Text &= vbNewLine & "           の基本ソフトです． "
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】本解析ソフトははすばウォームギヤの設計・解析を強力にサポートし"
        Instance.TextBox77.Text &= vbNewLine & "           ます． "
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】また，本解析ソフトは食違い軸歯車の教材として役立ちます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－ソフトの特徴－　　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】広い適用範囲をカバーします．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】多彩な設計を提供します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】豊富な解析を提供します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】多彩な表示により詳細な把握が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【★】高い拡張性を有します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－内容－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【適用範囲】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□転位設計対応"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□条数，バックラッシュ，誤差等対応"
        Instance.TextBox77.Text &= vbNewLine & "　　　【設計】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□自由度の高い高速自動設計ができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□外形，諸元等の設計が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□各種設計により設計精度を高めます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【解析】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□１５種類の解析が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□多角的に，設計にフィードバックすることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【表示】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□各種設定が可能です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□多くの視点から表現し詳細な把握を可能とします．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－応用－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【小型化】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□小型化を計る場合，最低限のかみあいを確保する必要があります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，外形，歯面，会線，かみあい率等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【強度】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□転位により，切り下げを防止したり歯形形状を変形させることにより，"
        Instance.TextBox77.Text &= vbNewLine & "           　強度ＵＰを計ることができます． "
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，歯面，切り下げ，切り下げ指標等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【耐摩耗性】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□相対曲率を小さくすることにより耐摩耗性の向上を計ることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，曲率，歯あたり等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【潤滑性】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□相対曲率最小方向とすべり方向を垂直に近づけることにより潤滑性を"
        Instance.TextBox77.Text &= vbNewLine & "           　向上させることができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□ここでは，すべり，曲率等の解析が指針を与えます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【製作】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□歯面データにより歯面を製作することができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□データ出力により正確な歯面データが得られます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【評価】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□測定データと歯面データにより歯面を評価することができます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□データ出力により正確な歯面データが得られます．"
        Instance.TextBox77.Text &= vbNewLine

        ' This is the same file as in Load, including the two ASCII spaces in the name, so both
        ' paths must change together if the image is renamed.
        Dim filepath As String = GetExeAppPath() & "/System/画像/解析/解析  概要.png"
        Dim img As System.Drawing.Image = System.Drawing.Image.FromFile(filepath)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Shows the first part of the home-screen explanation: the title and the menu bar entries
    ''' under ファイル, ウィンドウ and ヘルプ. These match the numbered areas ① and ② in the accompanying
    ''' screenshot.
    ''' </summary>
    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click


        ' Replacing rather than appending means switching topics never stacks text from several
        ' buttons.
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　ホーム(解析) 画面Ⅰ"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－①タイトル－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ホーム　：本画面が本ソフトのホームであることを示します．　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－②メニューバー－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【ファイル】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□新規作成　：基本諸元設計の入力画面に移動します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□開く　：基本諸元設計の入力諸元が入力されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　※誤動作を起こしますので本データ保存ファイル以外は開かな"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　　　いようにしてください．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□名前を付けて保存　：基本諸元設計の入力諸元が保存されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　－－－－－－－－－－－－－－－－"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□アプリケーションの終了　：ボタンを押すとアプリケーションが終了し"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　ます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【ウィンドウ】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□重ねて表示　：ウィンドが重ねて表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□左右に並べて表示　：ウィンドが左右に並べて表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□上下に並べて表示　：ウィンドが上下に並べて表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　★ウィンドウ　：ウィンドウの名前が表示されます．項目を押すと各ウィン"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　ドウへ移動します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【ヘルプ】"
        Instance.TextBox77.Text &= vbNewLine & "　　　　□バージョン情報　：バージョンが表示されています．"
        Instance.TextBox77.Text &= vbNewLine

        ' This file name uses a full-width space between 解析 and フォーム, unlike the overview image;
        ' typing an ASCII space here would point to a different, absent file.
        Dim filepath As String = GetExeAppPath() & "/System/画像/解析/解析　フォーム.png"
        Dim img As System.Drawing.Image = System.Drawing.Image.FromFile(filepath)
        Instance.PictureBox1.Image = img


    End Sub

    ''' <summary>
    ''' Shows the second part of the home-screen explanation: the buttons, design and settings areas
    ''' numbered ③ to ⑤ in its screenshot. Text and image are swapped together, so the two always
    ''' describe the same screen part.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click

        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　ホーム(解析) 画面Ⅱ"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－③各種ボタン－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ソフト解説"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと本ソフトの解説（HELP，取説）の画面が表示"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　　　されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・同時に案内・注意事項の画面が表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】解析手順"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと本ソフトの基本的な手順を示す解析手順画面が"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　　　表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】諸元取説"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと諸元取説画面に移動します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】画面クリア"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと解析諸量，諸図の画面がクリアされます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】解析図へ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと解析図画面に移動します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□特性図へ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと特性図画面に移動します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】終了"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと本ソフトが終了します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－④設計－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】基本諸元設計へ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと基本諸元設計画面に移動します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－⑤各種設定－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車設定へ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと歯車設定画面に移動します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】表示設定へ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・ボタンを押すと表示設定画面に移動します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】詳細は各設定のHELP（取説）を参照ください．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　・表示タイプ選択，変数選択の詳細は表示設定のHELPを参"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　　　照ください．"
        Instance.TextBox77.Text &= vbNewLine

        ' The file name ends with the full-width circled digit ②, which must match the file on
        ' disk exactly.
        Dim filepath As String = GetExeAppPath() & "/System/画像/解析/解析　フォーム②.png"
        Dim img As System.Drawing.Image = System.Drawing.Image.FromFile(filepath)
        Instance.PictureBox1.Image = img

    End Sub

End Class
