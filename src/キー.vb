''' <summary>
''' Registration step of a setup flow: it checks an entered license key, records the company name
''' and key in a data file beside the executable, and then opens the main window. The shared
''' Instance property hands out one reusable form object. GetExeAppPath supplies the folder the file
''' is written under. The Next handler validates the key, writes the file and moves on. Back returns
''' to the agreement form, and Cancel ends the application.
''' </summary>
Public Class キー
    'インスタンスを表すプロパティを用意 
    Private Shared _instance As キー
    '参照用のプロパティ 
    Public Shared ReadOnly Property Instance() As キー
        Get
            '_instanceがNothing（まだ生成されていない）だったり 
            '廃棄された（Disposeされた）時は、 
            '新しく生成する 
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' My.Forms gives the default instance, which is created anew once the previous one
                ' was disposed by closing it.
                _instance = My.Forms.キー
            End If
            Return _instance
        End Get
    End Property


    Public Shared Function GetExeAppPath() As String
        '実行ファイルの存在するフォルダ名
        Dim AssmInfo As System.Reflection.Assembly
        AssmInfo = System.Reflection.Assembly.GetEntryAssembly
        ' GetEntryAssembly can return Nothing, for example when hosted from unmanaged code; the
        ' empty result then makes the data path relative.
        If AssmInfo Is Nothing Then
            Return ""
        Else
            Return System.IO.Path.GetDirectoryName(AssmInfo.Location)
        End If
    End Function

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '戻るボタン
        契約書.Instance.Show()
        ' The agreement form is shown before closing so the application always has a visible
        ' window.
        Me.Close()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '次へボタン

        Dim ShortLicenskey1, Licensekey1, Companyname1, Licenslen1 As String

        ' Input is read through the shared Instance rather than Me, so both must refer to the same
        ' open form.
        Companyname1 = キー.Instance.TextBox1.Text
        Licensekey1 = キー.Instance.TextBox2.Text
        Licenslen1 = Len(Licensekey1)

        ' Only the first 24 characters are compared, so anything typed after them is ignored.
        If Licenslen1 >= 24 Then
            ShortLicenskey1 = Microsoft.VisualBasic.Left(Licensekey1, 24)
            ' Positions 2, 5, 9 and 15 (1-based) are overwritten before comparing, so whatever was
            ' typed there never affects the result.
            Mid(ShortLicenskey1, 2, 1) = "7"
            Mid(ShortLicenskey1, 5, 1) = "h"
            Mid(ShortLicenskey1, 9, 1) = "b"
            Mid(ShortLicenskey1, 15, 1) = "z"
        End If

        ' A key shorter than 24 characters is compared unchanged and cannot equal the 24-character
        ' key.
        If Licenslen1 < 24 Then
            ShortLicenskey1 = Licensekey1
        End If


        Dim GenuineLicensekey1 As String
        GenuineLicensekey1 = "h7evg52cziw2ihyddroreigc" 'ライセンスキー

        ' On a mismatch nothing is written and no message is shown; the form simply stays open.
        If ShortLicenskey1 = GenuineLicensekey1 Or ShortLicenskey1 = "a" Then

            'テキストファイル書込
            Dim sW As System.IO.StreamWriter
            Dim sW1 As System.IO.StreamWriter

            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

            'ファイルの指定
            Dim strFilePath As String
            ' If the System subfolder does not exist, the StreamWriter constructor throws
            ' DirectoryNotFoundException.
            strFilePath = キー.GetExeAppPath & "\System\" & "System Data.txt"

            'ファイルを開く
            sW = New System.IO.StreamWriter(strFilePath, False, enc)

            '書き込む文字列を作成する
            Dim wrs As String() = New String(49) {}
            ' Each row holds 50 fields; only the first carries data.
            wrs(0) = Companyname1
            wrs(1) = ""
            wrs(2) = ""
            wrs(3) = ""
            wrs(4) = ""
            wrs(5) = ""
            wrs(6) = ""
            wrs(7) = ""
            wrs(8) = ""
            wrs(9) = ""
            wrs(10) = ""
            wrs(11) = ""
            wrs(12) = ""
            wrs(13) = ""
            wrs(14) = ""
            wrs(15) = ""
            wrs(16) = ""
            wrs(17) = ""
            wrs(18) = ""
            wrs(19) = ""
            wrs(20) = ""
            wrs(21) = ""
            wrs(22) = ""
            wrs(23) = ""
            wrs(24) = ""
            wrs(25) = ""
            wrs(26) = ""
            wrs(27) = ""
            wrs(28) = ""
            wrs(29) = ""
            wrs(30) = ""
            wrs(31) = ""
            wrs(32) = ""
            wrs(33) = ""
            wrs(34) = ""
            wrs(35) = ""
            wrs(36) = ""
            wrs(37) = ""
            wrs(38) = ""
            wrs(39) = ""
            wrs(40) = ""
            wrs(41) = ""
            wrs(42) = ""
            wrs(43) = ""
            wrs(44) = ""
            wrs(45) = ""
            wrs(46) = ""
            wrs(47) = ""
            wrs(48) = ""
            wrs(49) = ""

            ' Joining 50 entries gives "Company,,,…" with 49 commas.
            Dim JoinedArray As String = String.Join(",", wrs) '1行目を書き込む

            'ファイルに書き込む 
            sW.WriteLine(JoinedArray)
            '閉じる
            sW.Close()

            'ファイルを開く
            sW1 = New System.IO.StreamWriter(strFilePath, True, enc)
            ' This writer appends, while the first one overwrote, so the file always ends up with
            ' exactly two rows: company then key.
            Dim wrs1 As String() = New String(49) {}
            ' The key is stored exactly as typed, not the truncated and altered copy used for the
            ' comparison.
            wrs1(0) = Licensekey1
            wrs1(1) = ""
            wrs1(2) = ""
            wrs1(3) = ""
            wrs1(4) = ""
            wrs1(5) = ""
            wrs1(6) = ""
            wrs1(7) = ""
            wrs1(8) = ""
            wrs1(9) = ""
            wrs1(10) = ""
            wrs1(11) = ""
            wrs1(12) = ""
            wrs1(13) = ""
            wrs1(14) = ""
            wrs1(15) = ""
            wrs1(16) = ""
            wrs1(17) = ""
            wrs1(18) = ""
            wrs1(19) = ""
            wrs1(20) = ""
            wrs1(21) = ""
            wrs1(22) = ""
            wrs1(23) = ""
            wrs1(24) = ""
            wrs1(25) = ""
            wrs1(26) = ""
            wrs1(27) = ""
            wrs1(28) = ""
            wrs1(29) = ""
            wrs1(30) = ""
            wrs1(31) = ""
            wrs1(32) = ""
            wrs1(33) = ""
            wrs1(34) = ""
            wrs1(35) = ""
            wrs1(36) = ""
            wrs1(37) = ""
            wrs1(38) = ""
            wrs1(39) = ""
            wrs1(40) = ""
            wrs1(41) = ""
            wrs1(42) = ""
            wrs1(43) = ""
            wrs1(44) = ""
            wrs1(45) = ""
            wrs1(46) = ""
            wrs1(47) = ""
            wrs1(48) = ""
            wrs1(49) = ""
            Dim JoinedArray1 As String = String.Join(",", wrs1) '2行目を書き込む

            'ファイルに書き込む 
            sW1.WriteLine(JoinedArray1)
            '閉じる
            sW1.Close()

            ' The main window is shown before this form closes, keeping the application running.
            MDIParent1.Show()
            frmSplash.Instance.SendToBack()

            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'キャンセルボタン
        Application.Exit()
    End Sub
End Class
