' Hosts the application's forms in one MDI window and moves gear basic-specification values
' between a Shift_JIS comma-separated text file and the input boxes of 設計基本諸元設計. On load it
' parents every form reached through an Instance property to this window, numbers their titles,
' shows them, and leaves ホーム maximized on top. Open reads a file in either of two layouts into
' local Doubles, copies them into the boxes and then has the design forms recalculate from them.
' Save As reads the same boxes back and writes the newer layout, which Open's second branch reads.
' New, Open and Save As each first bring 設計基本諸元設計 forward on TabPage2, and both dialogs start in
' User\基本諸元データ under the executable's folder.
Imports System.IO
Imports System.Reflection
Public Class MDIParent1
    ''' <summary>
    ''' Save As declares its own local StrPrint, which hides this field inside that method.
    ''' </summary>
    Private StrPrint As String
    Private PageSetting As New Printing.PageSettings() 'ページの設定とプリンタの印刷設定
    ''' <summary>
    ''' Title counter used only during load; it starts at 0 and is raised before each title, so the
    ''' first form gets 1 and the twenty-fourth gets 24.
    ''' </summary>
    Private m_ChildFormNumber As Integer
    ''' <summary>
    ''' Returns the folder holding the entry assembly's file, or an empty string when there is no
    ''' entry assembly, in which case callers are left with only the "\User\基本諸元データ" suffix as the
    ''' dialog path.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim entryAssembly As Assembly = System.Reflection.Assembly.GetEntryAssembly()
        If entryAssembly Is Nothing Then
            Return ""
        End If
        Return System.IO.Path.GetDirectoryName(entryAssembly.Location)
    End Function

    ''' <summary>
    ''' Runs three passes over the same forms in the same order: parent each to this window, then
    ''' title each, then show them. Parenting comes first so that each form opens inside this window
    ''' when shown.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load 'メインフォーム
        ホーム.Instance.MdiParent = Me
        ホームソフト解説.Instance.MdiParent = Me
        ホーム解析手順.Instance.MdiParent = Me
        HomeManualForm.Instance.MdiParent = Me
        HelpManualForm.Instance.MdiParent = Me
        HomeManualForm2.Instance.MdiParent = Me
        HomeDetailSettingsForm.Instance.MdiParent = Me
        DetailSettingsFormII.Instance.MdiParent = Me
        DetailSettingsForm.Instance.MdiParent = Me
        解析動画.Instance.MdiParent = Me
        解析立体.Instance.MdiParent = Me
        各種コーション表示.Instance.MdiParent = Me
        図解析図.Instance.MdiParent = Me
        図取説.Instance.MdiParent = Me
        図特性図.Instance.MdiParent = Me
        設計.Instance.MdiParent = Me
        設計外形詳細設定.Instance.MdiParent = Me
        設計各種.Instance.MdiParent = Me
        設計基本諸元設計.Instance.MdiParent = Me
        設計取説.Instance.MdiParent = Me
        設計諸元設計.Instance.MdiParent = Me
        設定歯車設定.Instance.MdiParent = Me
        設定取説.Instance.MdiParent = Me
        設定表示設定.Instance.MdiParent = Me


        ' Each increment comes before its title, so ホーム becomes "ホーム 1", ホームソフト解説 "ホームソフト解説 2",
        ' and so on in listing order up to 24 for 設定表示設定. Reordering these pairs renumbers the
        ' titles.
        m_ChildFormNumber += 1
        ホーム.Instance.Text = "ホーム " & m_ChildFormNumber
        m_ChildFormNumber += 1
        ホームソフト解説.Instance.Text = "ホームソフト解説 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        ホーム解析手順.Instance.Text = "ホーム解析手順 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        HomeManualForm.Instance.Text = "ホーム取説Ⅰ " & m_ChildFormNumber
        m_ChildFormNumber += 1
        HelpManualForm.Instance.Text = "ホーム取説Ⅱ " & m_ChildFormNumber
        m_ChildFormNumber += 1
        HomeManualForm2.Instance.Text = "ホーム取説Ⅲ " & m_ChildFormNumber
        m_ChildFormNumber += 1
        HomeDetailSettingsForm.Instance.Text = "ホーム詳細設定Ⅰ " & m_ChildFormNumber
        m_ChildFormNumber += 1
        DetailSettingsFormII.Instance.Text = "ホーム詳細設定Ⅱ " & m_ChildFormNumber
        m_ChildFormNumber += 1
        DetailSettingsForm.Instance.Text = "ホーム詳細設定Ⅲ " & m_ChildFormNumber
        m_ChildFormNumber += 1
        解析動画.Instance.Text = "解析動画 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        解析立体.Instance.Text = "解析立体 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        各種コーション表示.Instance.Text = "各種コーション表示 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        図解析図.Instance.Text = "図解析図 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        図取説.Instance.Text = "図取説 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        図特性図.Instance.Text = "図特性図 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設計.Instance.Text = "設計 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設計外形詳細設定.Instance.Text = "設計外形詳細設定 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設計各種.Instance.Text = "設計各種 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設計基本諸元設計.Instance.Text = "設計基本諸元設計 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設計取説.Instance.Text = "設計取説 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設計諸元設計.Instance.Text = "設計諸量設計 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設定歯車設定.Instance.Text = "設定歯車設定 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設定取説.Instance.Text = "設定取説 " & m_ChildFormNumber
        m_ChildFormNumber += 1
        設定表示設定.Instance.Text = "設定表示設定 " & m_ChildFormNumber

        ホームソフト解説.Instance.Show()
        ホーム解析手順.Instance.Show()
        ' Every form except ホーム and 各種コーション表示 is shown in this pass. 各種コーション表示 is parented and
        ' titled but stays hidden here. ホーム is shown last, maximized and brought to front, so it
        ' covers the rest.
        HomeManualForm.Instance.Show()
        HelpManualForm.Instance.Show()
        HomeManualForm2.Instance.Show()
        HomeDetailSettingsForm.Instance.Show()
        DetailSettingsFormII.Instance.Show()
        DetailSettingsForm.Instance.Show()
        解析動画.Instance.Show()
        解析立体.Instance.Show()
        図解析図.Instance.Show()
        図取説.Instance.Show()
        図特性図.Instance.Show()
        設計.Instance.Show()
        設計外形詳細設定.Instance.Show()
        設計各種.Instance.Show()
        設計基本諸元設計.Instance.Show()
        設計取説.Instance.Show()
        設計諸元設計.Instance.Show()
        設定歯車設定.Instance.Show()
        設定取説.Instance.Show()
        設定表示設定.Instance.Show()

        ホーム.Instance.WindowState = FormWindowState.Maximized
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()


    End Sub

    ''' <summary>
    ''' Loads no defaults and clears no box. It only brings 設計基本諸元設計 forward on TabPage2, the same
    ''' step Open and Save As take before their dialogs.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click

        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
        設計基本諸元設計.Instance.TabControl1.SelectedTab = 設計基本諸元設計.Instance.TabPage2

    End Sub

    ''' <summary>
    ''' The form is switched to TabPage2 even when the dialog is then cancelled, and cancelling
    ''' changes no box. After the boxes are filled, a 500 by 50 notice with its labels and button
    ''' hidden is shown while 基本諸元設計コントロール, 主要諸元コントロール, 諸元コントロール and 基本諸元表示 run in that order on the
    ''' loaded values; the notice is closed afterwards.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim OpenFileDialog1 As OpenFileDialog
        OpenFileDialog1 = New OpenFileDialog

        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
        設計基本諸元設計.Instance.TabControl1.SelectedTab = 設計基本諸元設計.Instance.TabPage2

        ' An executable folder ending in \Bin gives ...\Bin\User\基本諸元データ as the starting folder.
        Dim initialPath As String = GetExeAppPath() & "\User\基本諸元データ"
        OpenFileDialog1.InitialDirectory = initialPath

        ' Text files are the first filter entry, so only .txt files are listed unless the user
        ' picks the second entry.
        OpenFileDialog1.Filter = "テキスト ファイル (*.txt)|*.txt|" & "すべてのファイル (*.*)|*.*"
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then


            Dim OpenFileName As String = OpenFileDialog1.FileName

            Dim StrCell As String
            Dim StrLine As String

            ' Every value starts at 0 and keeps it unless a branch below sets it, so any value the
            ' file does not supply shows as 0 in its box.
            Dim AthetaG1 As Double
            Dim AthetaG2 As Double
            Dim AthetaS As Double
            Dim AthetaA As Double
            Dim AthetaC As Double

            Dim Ap12G As Double
            Dim An2G As Double
            Dim AnG As Double
            Dim AsG As Double
            Dim As1 As Double

            Dim Ar1 As Double
            Dim Ar2 As Double
            Dim Ar3 As Double
            Dim AxG As Double
            Dim Ab1 As Double
            Dim Ab2 As Double
            Dim Abs As Double

            Dim Az As Double
            Dim An As Double
            Dim Ap As Double
            Dim At As Double
            Dim Ac As Double
            Dim Ah As Double
            Dim Ag As Double
            Dim Aw As Double

            Dim Pi As Double = 3.14159265358979

            ' Holds a number as text. In the legacy layout it counts lines read, with the header
            ' line as 1. In the newer layout it is replaced by each row's first field.
            Dim CellCheck As String 'Cellのカウント

            ' Save As writes with the same encoding, so the 歯車データ３ marker written there matches
            ' the comparison made here.
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            Dim sr As New System.IO.StreamReader(OpenFileName, enc)
            Try

            CellCheck = CellCheck + 1
            StrLine = sr.ReadLine() '今回の行
            Dim ary() As String = Split(StrLine, ",")
            StrCell = ary(0) '今回の列
            ' Only a first field of exactly 歯車データ３, the header Save As writes, selects the newer
            ' layout. Any other value, including an empty first field, takes the legacy branch.
            If StrCell = "" OrElse StrCell <> "歯車データ３" Then
                '読み込みできる文字がなくなるまで繰り返す
                While (sr.Peek() > -1)
                    CellCheck = CellCheck + 1
                    Dim ary1() As String = Split(sr.ReadLine(), ",")

                    StrCell = ary1(0) '今回の列

                    ' These constants and the derived values below are reassigned on every line,
                    ' so their final values come from the last pass. A file with only a header
                    ' line leaves them all at 0.
                    AthetaG1 = 90
                    AthetaG2 = 20


                    ' Assigning the text to a Double converts it. A non-numeric first field on a
                    ' selected line therefore raises an error, which leaves the handler after
                    ' Finally closes the reader.
                    If CellCheck = 48 Then AnG = StrCell
                    If CellCheck = 49 Then AsG = StrCell
                    If CellCheck = 51 Then Ap12G = StrCell
                    An2G = Ap12G * AsG
                    If CellCheck = 53 Then As1 = StrCell
                    AthetaC = 0
                    If CellCheck = 55 Then Ar1 = StrCell
                    AxG = 90 - Ar1
                    AthetaS = 0
                    If CellCheck = 202 Then Ab1 = StrCell

                    ' Ab2 and Abs have no source in this layout and always end as 0.
                    Ab2 = 0
                    Abs = 0

                    If CellCheck = 203 Then Az = StrCell
                    If CellCheck = 204 Then An = StrCell
                    If CellCheck = 208 Then Ac = StrCell
                    If CellCheck = 209 Then Ah = StrCell



                    If CellCheck = 210 Then Ap = StrCell
                    If CellCheck = 211 Then At = StrCell
                    If CellCheck = 212 Then Ag = StrCell
                    If CellCheck = 213 Then Aw = StrCell
                    If CellCheck = 214 Then Ar2 = StrCell
                    If CellCheck = 215 Then Ar3 = StrCell
                End While


            Else
                '読み込みできる文字がなくなるまで繰り返す
                While (sr.Peek() > -1)
                    ' Newer layout: every line must split into at least 50 fields, indexes 0 to
                    ' 49. Each line Save As writes has exactly 50. A shorter line raises an index
                    ' error.
                    CellCheck = CellCheck + 1
                    Dim Cell1, Cell2, Cell3, Cell4, Cell5, Cell6, Cell7, Cell8, Cell9, Cell10 As String
                    Dim Cell11, Cell12, Cell13, Cell14, Cell15, Cell16, Cell17, Cell18, Cell19, Cell20 As String
                    Dim Cell21, Cell22, Cell23, Cell24, Cell25, Cell26, Cell27, Cell28, Cell29, Cell30 As String
                    Dim Cell31, Cell32, Cell33, Cell34, Cell35, Cell36, Cell37, Cell38, Cell39, Cell40 As String
                    Dim Cell41, Cell42, Cell43, Cell44, Cell45, Cell46, Cell47, Cell48, Cell49 As String
                    Dim ary1() As String = Split(sr.ReadLine(), ",")

                    StrCell = ary1(0) '今回の列
                    Cell1 = ary1(1)
                    Cell2 = ary1(2)
                    Cell3 = ary1(3)
                    Cell4 = ary1(4)
                    Cell5 = ary1(5)
                    Cell6 = ary1(6)
                    Cell7 = ary1(7)
                    Cell8 = ary1(8)
                    Cell9 = ary1(9)
                    Cell10 = ary1(10)
                    Cell11 = ary1(11)
                    Cell12 = ary1(12)
                    Cell13 = ary1(13)
                    Cell14 = ary1(14)
                    Cell15 = ary1(15)
                    Cell16 = ary1(16)
                    Cell17 = ary1(17)
                    Cell18 = ary1(18)
                    Cell19 = ary1(19)
                    Cell20 = ary1(20)
                    Cell21 = ary1(21)
                    Cell22 = ary1(22)
                    Cell23 = ary1(23)
                    Cell24 = ary1(24)
                    Cell25 = ary1(25)
                    Cell26 = ary1(26)
                    Cell27 = ary1(27)
                    Cell28 = ary1(28)
                    Cell29 = ary1(29)
                    Cell30 = ary1(30)
                    Cell31 = ary1(31)
                    Cell32 = ary1(32)
                    Cell33 = ary1(33)
                    Cell34 = ary1(34)
                    Cell35 = ary1(35)
                    Cell36 = ary1(36)
                    Cell37 = ary1(37)
                    Cell38 = ary1(38)
                    Cell39 = ary1(39)
                    Cell40 = ary1(40)
                    Cell41 = ary1(41)
                    Cell42 = ary1(42)
                    Cell43 = ary1(43)
                    Cell44 = ary1(44)
                    Cell45 = ary1(45)
                    Cell46 = ary1(46)
                    Cell47 = ary1(47)
                    Cell48 = ary1(48)
                    Cell49 = ary1(49)

                    ' Rows are chosen by the value of their first field, not by position. Only a
                    ' row whose first field is 3 fills the values, so the row starting with 2 is
                    ' read and skipped, and a later row starting with 3 would overwrite an earlier
                    ' one.
                    CellCheck = StrCell

                    ' Positions 1 to 25 follow the order in which Save As fills CellA, so position
                    ' 7 holds AthetaC and position 11 is the value Save As stores from AthetaZ.
                    If CellCheck = 3 Then
                        AthetaG1 = Cell1
                        AthetaG2 = Cell2 '幾何学的軸角[度]
                        Ap12G = Cell3 '指令歯数[枚]
                        An2G = Cell4 '指令歯幅[mm]
                        AnG = Cell5 '倣い用事後側径[mm]
                        AsG = Cell6 '倣い用主軸径[mm]
                        AthetaC = Cell7 '中心間距離[mm]
                        Ar1 = Cell8
                        AxG = Cell9
                        AthetaA = Cell10
                        AthetaS = Cell11
                        Ab1 = Cell12
                        Ab2 = Cell13
                        Abs = Cell14
                        As1 = Cell15
                        Az = Cell16
                        An = Cell17
                        Ap = Cell18
                        At = Cell19
                        Ac = Cell20
                        Ah = Cell21
                        Ag = Cell22
                        Aw = Cell23
                        Ar2 = Cell24
                        Ar3 = Cell25
                    End If

                End While
            End If


            設計基本諸元設計.Instance.TextBox1.Text = AthetaG1
            設計基本諸元設計.Instance.TextBox2.Text = AthetaG2

            設計基本諸元設計.Instance.TextBox3.Text = Ap12G
            設計基本諸元設計.Instance.TextBox19.Text = An2G

            設計基本諸元設計.Instance.TextBox4.Text = AnG
            設計基本諸元設計.Instance.TextBox5.Text = AsG

            設計基本諸元設計.Instance.TextBox47.Text = AthetaC
            設計基本諸元設計.Instance.TextBox6.Text = Ar1

            設計基本諸元設計.Instance.TextBox20.Text = AxG
            ' Forced to 0 whatever either layout read, so TextBox33 always shows 0 after a load.
            AthetaS = 0
            設計基本諸元設計.Instance.TextBox33.Text = AthetaS
            設計基本諸元設計.Instance.TextBox7.Text = Ab1

            設計基本諸元設計.Instance.TextBox32.Text = Ab2
            設計基本諸元設計.Instance.TextBox31.Text = Abs

            設計基本諸元設計.Instance.TextBox8.Text = As1

            設計基本諸元設計.Instance.TextBox11.Text = Az

            設計基本諸元設計.Instance.TextBox10.Text = An
            設計基本諸元設計.Instance.TextBox9.Text = Ap

            設計基本諸元設計.Instance.TextBox12.Text = At
            設計基本諸元設計.Instance.TextBox16.Text = Ac

            設計基本諸元設計.Instance.TextBox15.Text = Ah
            設計基本諸元設計.Instance.TextBox14.Text = Ag

            設計基本諸元設計.Instance.TextBox13.Text = Aw
            設計基本諸元設計.Instance.TextBox18.Text = Ar2

            設計基本諸元設計.Instance.TextBox17.Text = Ar3

            ' The reader is released here, after all values have been copied into the boxes, or when reading fails.
            Finally
                sr.Close()
            End Try

            各種コーション表示.Show()
            各種コーション表示.Label1.Visible = False
            各種コーション表示.Label2.Visible = False
            各種コーション表示.Button1.Visible = False
            各種コーション表示.Size = New Size(500, 50)
            各種コーション表示.Text = "少しお待ちください．"

            REM 表GP1用配列
            Dim Data1(30) As Double


            REM 初期（計算）2015年7月24日
            REM 基本諸元計算
            設計基本諸元設計.Instance.基本諸元設計コントロール()
            REM 主要諸元設計
            設計諸元設計.Instance.主要諸元コントロール()

            設計諸元設計.Instance.諸元コントロール()
            設計基本諸元設計.Instance.基本諸元表示()


            各種コーション表示.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes three lines of 50 comma-separated fields each: the 歯車データ３ header, a row starting with
    ''' 2 that is otherwise empty, and a row starting with 3 that holds 25 values. This is the shape
    ''' Open's newer branch expects.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim SaveFileDialog1 As SaveFileDialog
        SaveFileDialog1 = New SaveFileDialog

        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
        設計基本諸元設計.Instance.TabControl1.SelectedTab = 設計基本諸元設計.Instance.TabPage2

        Dim initialPath As String = GetExeAppPath() & "\User\基本諸元データ"
        SaveFileDialog1.InitialDirectory = initialPath

        SaveFileDialog1.Filter = "テキスト ファイル (*.txt)|*.txt|" & "すべてのファイル (*.*)|*.*"
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then


            Dim PrintFile As String = SaveFileDialog1.FileName
            Dim Data4 As New 設定表示設定
            Dim Data9 As New 設計諸元設計


            Dim StrLine() As String
            Dim StrPrint As String
            Dim Data() As String
            Dim StrCell As String
            Dim CellPrint As String

            Dim PrintData1 As String


            Dim Pi As Double = 3.14159265358979

            Dim AthetaG1 As Double
            Dim AthetaG2 As Double
            Dim AthetaG As Double
            Dim AthetaS As Double
            Dim AthetaA As Double
            Dim AthetaARad As Double
            Dim AthetaC As Double
            Dim AthetaZ As Double
            Dim AthetaZRad As Double

            Dim Ap12G As Double
            Dim An2G As Double
            Dim AnG As Double
            Dim AsG As Double
            Dim As1 As Double

            Dim Ab1 As Double
            Dim Ab2 As Double
            Dim Abs As Double

            Dim Ar1 As Double
            Dim Ar1Rad As Double
            Dim Ar2 As Double
            Dim Ar3 As Double
            Dim AxG As Double
            Dim AxGRad As Double

            Dim At As Double
            Dim Ac As Double
            Dim Ag As Double
            Dim Ah As Double
            Dim Ap As Double
            Dim An As Double
            Dim Aw As Double
            Dim Az As Double

            Dim enc As System.Text.Encoding
            Dim sw0, sw As System.IO.StreamWriter

            ' Each box's text is converted to Double on assignment. An empty or non-numeric box
            ' raises an error here, before the chosen file is opened, so an existing file is left
            ' as it was.
            AthetaG1 = 設計基本諸元設計.Instance.TextBox1.Text
            ' Degrees to radians: 90 in TextBox1 gives about 1.5708. The file receives the degree
            ' values.
            AthetaG = AthetaG1 * (Pi / 180)

            AthetaG2 = 設計基本諸元設計.Instance.TextBox2.Text '幾何学的軸角[度]
            AthetaS = AthetaG2 * (Pi / 180)

            Ap12G = 設計基本諸元設計.Instance.TextBox3.Text '指令歯数[枚]
            An2G = 設計基本諸元設計.Instance.TextBox19.Text '指令歯幅[mm]

            AnG = 設計基本諸元設計.Instance.TextBox4.Text '倣い用事後側径[mm]
            AsG = 設計基本諸元設計.Instance.TextBox5.Text '倣い用主軸径[mm]

            ' TextBox47, TextBox33, TextBox32 and TextBox31 are not read. AthetaC, AthetaA,
            ' AthetaZ, Ab2 and Abs are written as 0, so those four boxes reload as 0 whatever they
            ' showed.
            AthetaC = 0 '中心間距離[mm]

            Ar1 = 設計基本諸元設計.Instance.TextBox6.Text
            Ar1Rad = Ar1 * (Pi / 180)
            AxG = 設計基本諸元設計.Instance.TextBox20.Text
            AxGRad = AxG * (Pi / 180)

            AthetaA = 0
            AthetaARad = AthetaA * (Pi / 180)
            AthetaZ = 0
            AthetaZRad = AthetaZ * (Pi / 180)

            Ab1 = 設計基本諸元設計.Instance.TextBox7.Text

            Ab2 = 0
            Abs = 0

            As1 = 設計基本諸元設計.Instance.TextBox8.Text
            Az = 設計基本諸元設計.Instance.TextBox11.Text

            An = 設計基本諸元設計.Instance.TextBox10.Text
            Ap = 設計基本諸元設計.Instance.TextBox9.Text
            At = 設計基本諸元設計.Instance.TextBox12.Text

            Ac = 設計基本諸元設計.Instance.TextBox16.Text
            Ah = 設計基本諸元設計.Instance.TextBox15.Text

            Ag = 設計基本諸元設計.Instance.TextBox14.Text
            Aw = 設計基本諸元設計.Instance.TextBox13.Text

            Ar2 = 設計基本諸元設計.Instance.TextBox18.Text
            Ar3 = 設計基本諸元設計.Instance.TextBox17.Text

            enc = System.Text.Encoding.GetEncoding("Shift_JIS")    'Shift JISで書き込む
            ' Opened with append False, so an existing file is replaced, and only the header line
            ' is written before this writer closes.
            sw0 = New System.IO.StreamWriter(PrintFile, False, enc)

            ' PrintData1 is text. Each + 1 converts it to a number and back, which gives "2" and
            ' then "3" as the first fields of the two data rows.
            PrintData1 = 1
            ' The marker plus 49 empty strings makes 50 fields, joined by 49 commas.
            StrLine = New String() {"歯車データ３",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", ""}
            StrPrint = String.Join(",", StrLine)
            sw0.WriteLine(StrPrint)
            sw0.Close()

            ' Reopened with append True, so the two data rows follow the header instead of
            ' replacing it.
            sw = New System.IO.StreamWriter(PrintFile, True, enc)

            PrintData1 = PrintData1 + 1
            ' This row carries only its number. Open's newer branch reads it and skips it because
            ' its first field is not 3.
            Data = New String() {PrintData1,
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", "", "",
                "", "", "", "", "", "", "", "", ""}
            StrCell = String.Join(",", Data)
            sw.WriteLine(StrCell)

            PrintData1 = PrintData1 + 1
            ' Declaring CellA(49) gives indexes 0 to 49, 50 fields like the other rows, so Open
            ' can index up to 49 on every line.
            Dim CellA(49) As String
            CellA(0) = PrintData1
            CellA(1) = AthetaG1
            CellA(2) = AthetaG2 '幾何学的軸角[度]
            CellA(3) = Ap12G '指令歯数[枚]
            CellA(4) = An2G '指令歯幅[mm]
            CellA(5) = AnG '倣い用事後側径[mm]
            CellA(6) = AsG '倣い用主軸径[mm]
            CellA(7) = AthetaC
            CellA(8) = Ar1
            CellA(9) = AxG
            CellA(10) = AthetaA
            CellA(11) = AthetaZ
            CellA(12) = Ab1
            CellA(13) = Ab2
            CellA(14) = Abs
            CellA(15) = As1
            CellA(16) = Az
            CellA(17) = An
            CellA(18) = Ap
            CellA(19) = At
            CellA(20) = Ac
            CellA(21) = Ah
            CellA(22) = Ag
            CellA(23) = Aw
            CellA(24) = Ar2
            CellA(25) = Ar3

            ' Positions 26 to 49 stay empty strings so that the row keeps its 50-field width.
            CellA(26) = ""
            CellA(27) = ""
            CellA(28) = ""
            CellA(29) = ""
            CellA(30) = ""
            CellA(31) = ""
            CellA(32) = ""
            CellA(33) = ""
            CellA(34) = ""
            CellA(35) = ""
            CellA(36) = ""
            CellA(37) = ""
            CellA(38) = ""
            CellA(39) = ""
            CellA(40) = ""

            CellA(41) = ""
            CellA(42) = ""
            CellA(43) = ""
            CellA(44) = ""
            CellA(45) = ""
            CellA(46) = ""
            CellA(47) = ""
            CellA(48) = ""
            CellA(49) = ""

            CellPrint = String.Join(",", CellA)
            sw.WriteLine(CellPrint)

            ' Closing flushes the buffered rows; the file is complete only after this call.
            sw.Close()
        End If

    End Sub

    ''' <summary>
    ''' Closing the MDI parent also closes every child form it holds.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three layout commands only rearrange the child windows inside this window; the forms'
    ''' contents are unchanged.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub WindowsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsMenu.Click

    End Sub

End Class
