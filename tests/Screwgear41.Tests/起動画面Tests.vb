Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' MDIParent1 の起動（MDIParent1_Load が開く窓）と取説窓の話題ボタン．
''' </summary>
Public Class 起動画面Tests

    ' MDIParent1_Load は ホーム と 22 の窓を MDIParent1 の子として開き，ホーム_Load は解析図・特性図・
    ' 動画図・立体図の 27 の絵に白紙を置く．各窓の Instance は既定のインスタンス（My.Forms）と同じ一つの
    ' フォームでなければならない（別物だと一方に入れた値がもう一方で読めない）．
    <Fact>
    Public Sub 起動_ホームと各窓がコントロールと共に開く()
        プログラム起動()
        Dim 親 = My.Forms.MDIParent1
        Dim ホ = ホーム.Instance
        Assert.True(ホ.Visible)
        ' ホーム must be an MDI child of the same MDIParent1 instance that My.Forms returns.
        Assert.Same(親, ホ.MdiParent)
        Assert.Equal("解析ＧＯ", ホ.Button2.Text)
        Assert.Equal("外形", ホ.RadioButton25.Text)
        Assert.Equal("切り下げ", ホ.RadioButton8.Text)
        Assert.True(ホ.Button2.Visible AndAlso ホ.Button2.Width > 0 AndAlso ホ.Button2.Height > 0)

        ' The list holds ホーム and the 22 windows that MDIParent1_Load opens.
        Dim 窓 As Form() = {ホ, ホームソフト解説.Instance, ホーム解析手順.Instance, HomeManualForm.Instance,
            HelpManualForm.Instance, HomeManualForm2.Instance, HomeDetailSettingsForm.Instance,
            DetailSettingsFormII.Instance, DetailSettingsForm.Instance, 解析動画.Instance, 解析立体.Instance,
            図解析図.Instance, 図取説.Instance, 図特性図.Instance, 設計.Instance, 設計外形詳細設定.Instance,
            設計各種.Instance, 設計基本諸元設計.Instance, 設計取説.Instance, 設計諸元設計.Instance,
            設定歯車設定.Instance, 設定取説.Instance, 設定表示設定.Instance}
        For Each f In 窓
            Dim 名 = f.GetType().Name
            Assert.True(f.Visible, 名)
            Assert.Same(親, f.MdiParent)
            ' CallByName reads the My.Forms property with the form's type name; Same fails if
            ' Instance and My.Forms hold two different forms.
            Assert.Same(CallByName(My.Forms, 名, CallType.Get), f)
        Next
        ' The caution window is not in the list above because it need not be visible, but it must
        ' still be the My.Forms instance.
        Assert.Same(My.Forms.各種コーション表示, 各種コーション表示.Instance)

        Dim 絵 As New List(Of PictureBox)
        ' PictureBox1–20 of 図解析図 plus the seven boxes added below make the 27 pictures that
        ' ホーム_Load fills.
        For i = 1 To 20
            絵.Add(図解析図.Instance.Controls.Find("PictureBox" & i, True)(0))
        Next
        絵.AddRange({図特性図.Instance.PictureBox1, 図特性図.Instance.PictureBox2, 図特性図.Instance.PictureBox3,
            図特性図.Instance.PictureBox4, 解析動画.Instance.PictureBox4, 解析立体.Instance.PictureBox3,
            解析立体.Instance.PictureBox4})
        For Each p In 絵
            Assert.NotNull(p.Image)
            ' An image with a zero dimension would let later drawing code and GetPixel loops run
            ' without checking anything.
            Assert.True(p.Image.Width > 0 AndAlso p.Image.Height > 0, p.Name)
        Next

        ' 取説窓の Load が説明文と図を入れる．
        Assert.Contains("－概要－", ホームソフト解説.Instance.TextBox2.Text)
        Assert.NotNull(ホームソフト解説.Instance.PictureBox3.Image)
        Assert.Contains("－概要－", HomeManualForm.Instance.TextBox7.Text)
        Assert.NotNull(HomeManualForm.Instance.PictureBox7.Image)
        Assert.Contains("－概要－", 図取説.Instance.TextBox3.Text)
        Assert.NotNull(図取説.Instance.PictureBox3.Image)
    End Sub

    ' ウィンドウ メニューは開いている子窓を並べる（窓の一覧は MainMenuStrip にだけ付く）．
    <Fact>
    Public Sub ウィンドウメニュー_開いている窓を並べる()
        プログラム起動()
        Dim メニュー = My.Forms.MDIParent1.WindowsMenu
        メニュー.ShowDropDown()
        Try
            ' Only item texts are compared, and EndsWith allows for any prefix the menu adds
            ' before each window title.
            Dim 項目 = メニュー.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToList()
            Assert.Contains(項目, Function(t) t.EndsWith(ホーム.Instance.Text))
            Assert.Contains(項目, Function(t) t.EndsWith(図解析図.Instance.Text))
        Finally
            メニュー.HideDropDown()
        End Try
    End Sub

    ' 話題ボタンは説明文を入れ，System/画像/… の図を読む（ファイルが無ければ Image.FromFile が投げる）．
    ' HomeManualForm の「歯幅と外形」（外形タブの Button1）は配線し直したボタン．
    <Fact>
    Public Sub 取説_話題ボタンで説明文と図が出る()
        プログラム起動()
        Dim h = HomeManualForm.Instance
        h.TabControl1.SelectedTab = h.TabPage6
        ' The text and picture are cleared first, so the assertions show that the button itself
        ' filled them again.
        h.TextBox4b.Text = ""
        h.PictureBox4b.Image = Nothing
        h.Button1.PerformClick()
        Assert.Contains("－歯幅と外形－", h.TextBox4b.Text)
        ' Image.FromFile throws if the picture file under System is missing, so a non-null image
        ' shows the file was found.
        Assert.NotNull(h.PictureBox4b.Image)

        Dim z = 図取説.Instance
        z.TabControl1.SelectedTab = z.TabPage6
        z.TextBox6.Text = ""
        z.PictureBox6.Image = Nothing
        ' The same clear-then-click check is applied to the 図取説 topic button on its own tab.
        z.ButtonF2.PerformClick()
        Assert.Contains("－倍率－", z.TextBox6.Text)
        Assert.NotNull(z.PictureBox6.Image)
    End Sub
End Class
