' Keeps one shared form instance and shows it as an MDI child, fetching a new one whenever none
' exists or the previous one has been disposed; it also returns the entry executable's folder.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ' デフォルトインスタンスの公開
    Private Shared _instance As HomeManualForm2

    Public Shared ReadOnly Property Instance As HomeManualForm2
        Get
            ' A closed form is disposed and cannot be shown again, so a replacement is fetched and
            ' set up.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeManualForm2
                _instance.MdiParent = MDIParent1
                Dim Version As Single = 6
                ' The title is the label plus the version, giving the suffix "6".
                _instance.Text = "ホーム取説Ⅲ " & CStr(Version)
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    Public Shared Function GetExeAppPath() As String
        'Assembly情報の取得
        Dim asm As System.Reflection.Assembly _
            = System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly can return Nothing, for example when started from unmanaged code, so an
        ' empty path is returned instead.
        If asm Is Nothing Then
            Return ""
        End If

        '実行ファイルのあるフォルダへのパスを返す
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function
End Class
