' Gives the directory of the running executable, and a single shown HomeManualForm window attached
' to MDIParent1 that is created again only after the last one was disposed.
Imports System.Reflection

Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    Public Shared Function GetExeAppPath() As String

        ' 実行中の .exe の Assembly オブジェクトを取得する
        Dim exeApp As Assembly = Assembly.GetEntryAssembly()
        ' GetEntryAssembly can return Nothing when there is no managed entry point, and the caller
        ' then gets an empty string.
        If exeApp Is Nothing Then Return ""

        ' .exe のファイルパスを返す
        Return IO.Path.GetDirectoryName(exeApp.Location)

    End Function


    ' このフォームは唯一のインスタンスです
    Public Shared ReadOnly Property Instance() As HomeManualForm
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeManualForm
                _instance.MdiParent = MDIParent1
                Dim myver As Single
                myver = 4
                _instance.Text = "ホーム取説Ⅰ " & myver
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

End Class
