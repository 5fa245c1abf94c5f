''' <summary>
''' Starts the program as its user does, once for all tests: this test exe becomes the entry
''' assembly (the program looks for its System and User folders beside it), the trial licence file
''' that キー writes on a first run is put in place, and MDIParent1 is shown, whose Load opens ホーム
''' and the other windows.
''' </summary>
Module 起動
    ' ExecuteAssembly needs an entry point.
    Sub Main()
    End Sub

    Private 起動済み As Boolean

    Sub プログラム起動()
        If 起動済み Then Return
        起動済み = True
        If Reflection.Assembly.GetEntryAssembly() Is Nothing Then
            AppDomain.CurrentDomain.ExecuteAssembly(GetType(起動).Assembly.Location)
        End If
        Dim sys = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "System")
        IO.File.WriteAllText(IO.Path.Combine(sys, "System Data.txt"), "test" & vbCrLf & "a" & vbCrLf)
        My.Forms.MDIParent1.Show()
        System.Windows.Forms.Application.DoEvents()
    End Sub
End Module
