Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' 図解析図のプレビューと印刷．印刷は既定のプリンタに行く（.ci/run が置く CUPS の PDF プリンタは
''' ~/PDF に書く）．
''' </summary>
Public Class 印刷Tests

    ' プレビュー（Button4）は PrintPage で平面図の頁を描いて見せ，閉じた後の 印刷（Button11）は
    ' 同じ頁をプリンタに送る．
    <Fact>
    Public Sub プレビューの後の印刷がプリンタに頁を送る()
        プログラム起動()
        Dim z = 図解析図.Instance
        Dim 出力先 = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' CUPS-PDF は同じ名前のファイルを上書きすることがあるので，数ではなく時刻で新しい PDF を見る．
        Dim 始め = Date.Now
        Dim 頁 = 0
        ' Counts every page drawn by PrintDocument2, whether for the preview or for the printer.
        Dim 数える As PrintPageEventHandler = Sub(s, e) 頁 += 1
        ' プレビュー窓と，出るなら注意の箱（どちらもモーダル）を，一秒ごとに閉じる．
        Dim t As New Timer With {.Interval = 1000}
        ' A Windows Forms timer ticks on the UI thread, and the modal loops of the preview and the
        ' message box keep pumping messages, so the tick can close them.
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList().ForEach(Sub(f) f.Close())
        AddHandler z.PrintDocument2.PrintPage, 数える
        Try
            t.Start()
            z.Button4.PerformClick()
            Assert.Equal(1, 頁)
            z.Button11.PerformClick()
            Assert.Equal(2, 頁)
            Dim 待ち = Stopwatch.StartNew()
            ' Polls every 200 ms, for up to 30 seconds, until a PDF written at or after the start
            ' appears.
            Do Until Directory.Exists(出力先) AndAlso Directory.GetFiles(出力先, "*.pdf").Any(Function(f) File.GetLastWriteTime(f) >= 始め)
                Assert.True(待ち.Elapsed.TotalSeconds < 30, "プリンタが頁を受けない")
                Threading.Thread.Sleep(200)
            Loop
        Finally
            ' The handler is removed so that later tests using the same form instance do not add
            ' to this closure's count.
            RemoveHandler z.PrintDocument2.PrintPage, 数える
            t.Dispose()
        End Try
    End Sub
End Class
