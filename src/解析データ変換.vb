''' <summary>
''' Converts a comma-separated profile text file into a DXF file of 3D line segments, and draws the
''' same segments on an analysis form, once for tooth face 1 and once for tooth face 2. Each
''' conversion loads the gear design result array, asks for an input text file and then an output
''' DXF file, writes the DXF header, and walks the input one line at a time. The third field of each
''' line sets the record kind: 0 restarts the polyline, 9 stops reading, 11 moves the pen without
''' drawing, and any other value emits a segment from the previous point to the current one. The
''' current point is fields 8 and 10 rotated by 回転角度, with field 12 as the third coordinate, and the
''' DXF trailer is appended only when reading stopped on a 9 record. The two control subs forward to
''' the two conversions.
''' </summary>
Public Class 解析データ変換

    ''' <summary>
    ''' Returns the folder holding the entry assembly, which both conversions use as the base for
    ''' their User subfolders; when there is no entry assembly it returns an empty string, so the
    ''' joined dialog paths then begin with a backslash.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly = _
        System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly can be Nothing when the process was not started from a managed
        ' executable, so Location must not be read in that case.
        If asm Is Nothing Then
            Return ""
        End If
        ' Location is the full path of the assembly file; GetDirectoryName drops the file name and
        ' keeps the folder.
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' Face 1 entry point; the whole job, including both file dialogs, runs synchronously inside
    ''' データ変換.
    ''' </summary>
    Sub データ変換コントロール()
        データ変換()
    End Sub

    ''' <summary>
    ''' Face 2 counterpart of データ変換コントロール.
    ''' </summary>
    Sub ConvertToothFace2Control()
        ConvertToothFace2()
    End Sub

    ''' <summary>
    ''' Converts a tooth face 1 profile file: it reads the design results, prompts for an input .txt
    ''' and an output .dxf under User\歯面１外形データ, writes an ENTITIES section of LINE entities, and
    ''' draws each segment through 図解析図.線画. Cancelling the open dialog touches no file, and
    ''' cancelling the save dialog creates no output.
    ''' </summary>
    Sub データ変換()

        Dim 設定表示設定 As New 設定表示設定
        Dim 設計諸元 As New 設計諸元設計

        ' Math.Cos and Math.Sin below take radians, so the string held here is converted to Double
        ' and read as an angle in radians.
        Dim 回転角度 As String
        Dim 設計データ(), ピッチ(), ピッチ角 As Double
        Dim モジュール, 歯幅, 歯数, ねじれ角, 上歯元幅, 歯丈, 下歯元幅, 歯元隙間 As Double
        Dim ＰＣＤ, 外径, 基礎円, 歯元Ｒ, 押し込みＲ, 移動量, 未使用, シャフト間角度, 捩り方向, 軸直角圧力角 As Double
        Dim データパス, 読み込み行数 As String
        Dim 歯幅データ, 外径データ, 上歯元データ, ピッチデータ, 下歯元データ, 移動量データ, 歯先Ｒデータ, Ｚデータ, 未使用Ｚデータ, ねじれ角データ, Ｘ(), Ｙ(), 捩り方向Ｘ, 捩り方向Ｙ As Double
        Dim PI As Double = 3.14159265358979
        Dim X軸 As Double
        Dim Z軸 As Double

        ' The array sized here is replaced by the one 諸元設計 returns, so the reads below depend on
        ' that array's length, not on this ReDim; it must have indices up to 52.
        ReDim 設計データ(300)

        設計データ = 設計諸元設計.Instance.諸元設計()

        歯幅 = 設計データ(11)
        歯数 = 設計データ(1)
        モジュール = 設計データ(3)
        歯丈 = 設計データ(4)
        上歯元幅 = 設計データ(12)
        ピッチ角 = 設計データ(13)
        下歯元幅 = 設計データ(14)
        歯元隙間 = 設計データ(15)
        歯元Ｒ = 設計データ(16)
        ＰＣＤ = 設計データ(17)
        外径 = 設計データ(18)
        基礎円 = 設計データ(19)
        押し込みＲ = 設計データ(20)
        シャフト間角度 = 設計データ(2)
        ピッチデータ = 設計データ(31)
        X軸 = 設計データ(32)
        捩り方向Ｘ = 設計データ(33)
        Z軸 = 設計データ(34)
        未使用Ｚデータ = 設計データ(35)
        捩り方向Ｙ = 設計データ(36)
        下歯元データ = 設計データ(37)
        上歯元データ = 設計データ(38)
        外径データ = 設計データ(41)
        歯先Ｒデータ = 設計データ(42)
        Ｚデータ = 設計データ(43)
        ねじれ角データ = 設計データ(44)
        歯幅データ = 設計データ(45)
        移動量データ = 設計データ(46)
        軸直角圧力角 = 設計データ(39)
        捩り方向 = 設計データ(40)
        ねじれ角 = 設計データ(52)

        Dim 開く As New OpenFileDialog()
        データパス = GetExeAppPath() & "\User\歯面１外形データ"
        開く.InitialDirectory = データパス
        開く.Filter =
            "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        If 開く.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FileName As String = 開く.FileName
            Dim strFilePath As String
            Dim strText As String
            Dim sr As System.IO.StreamReader
            Dim データ書込データパス As String

            '内容を読み込む
            strFilePath = FileName
            ' Shift_JIS is used to read the input and to write every DXF block, so the input must
            ' be in that encoding and the DXF is produced in it.
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            With 設定表示設定
                Dim 書込ファイル名 As String = .TextBox12.Text
            End With
            With 設定表示設定
                Dim 書出ファイル名 As String = .TextBox11.Text
            End With
            ' The reader is opened before the save dialog appears, which is why the Try starts
            ' right after it: a cancelled save dialog or a parse error still reaches the Finally
            ' and releases the input file.
            sr = New System.IO.StreamReader(strFilePath, enc)
            Try
            'SaveFileDialogクラスのインスタンスを作成
            Dim saveFileDialog1 As New SaveFileDialog()
            'デフォルトの検索フォルダを指定する
            データ書込データパス = GetExeAppPath() & "\User\歯面１外形データ"
            saveFileDialog1.InitialDirectory = データ書込データパス

            'ファイルの種類を指定する
            saveFileDialog1.Filter =
             "ＤＸＦ ファイル (*.dxf)|*.dxf|すべてのファイル (*.*)|*.*"

            'ダイアログを表示する
            If saveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' The chosen path is only written to; an existing file at this path is emptied by
                ' the header block below.
                Dim データ書込FileName As String = saveFileDialog1.FileName

                'ファイルからデータを読み込む
                Dim CSV As String
                Dim intNum1 As Double
                Dim strNum1 As String
                Dim intNum2 As Double
                Dim strNum3 As String
                Dim strNum4 As String
                Dim strNum5 As String
                Dim strNum6 As String
                Dim strFile As String
                Dim Num2 As String
                ' strFile is the output DXF path; every writer below reopens it by name, so the
                ' file is not held open between blocks.
                strFile = データ書込FileName
                ' intNum2 stays 0 for the whole run and is passed to the drawing routine in slot 7
                ' of 線画データ.
                intNum2 = 0
                読み込み行数 += 1
                ' 読み込み行数 is a fresh local, so after the increment it is 1 on every call and the
                ' header is always written. Opening with append False first creates or empties the
                ' file, and every later writer appends.
                If 読み込み行数 = 1 Then
                    Dim FsOut As New System.IO.StreamWriter(strFile, False, enc)
                    CSV = String.Join(",", {"0"})
                    FsOut.WriteLine(CSV)
                    FsOut.Close()
                    Dim FsOutA As New System.IO.StreamWriter(strFile, True, enc)
                    CSV = String.Join(",", {"SECTION"})
                    FsOutA.WriteLine(CSV)
                    CSV = String.Join(",", {"2"})
                    FsOutA.WriteLine(CSV)
                    CSV = String.Join(",", {"ENTITIES"})
                    FsOutA.WriteLine(CSV)
                    FsOutA.Close()
                End If


                ' Peek returns -1 at end of stream, so the loop runs until the input is used up or
                ' a 9 record exits it.
                While sr.Peek() > -1
                    'ファイルを1行ずつ読み込む
                    strText = sr.ReadLine()
                    ' Lines are split on commas with no quoting, and fields 0 to 49 are read
                    ' unconditionally below, so a line with fewer than 50 fields throws
                    ' IndexOutOfRangeException; the Finally still closes the reader, and the DXF
                    ' keeps whatever was appended so far.
                    Dim DelArr() As String = Split(strText, ",")
                    ' バック, 旧Ｘ, 旧Ｙ and 旧Ｚ are declared inside the loop without initializers, and VB
                    ' keeps such locals' values from one iteration to the next, so the segment
                    ' counter and the previous point carry over between lines.
                    Dim バック As Double
                    Dim 平均ピッチ角 As Double
                    Dim Num1 As Double
                    Dim Num4 As String
                    Dim Num5 As String
                    Dim Num6 As String
                    Dim 素材 As String
                    Dim MT As String
                    Dim nＸ As String
                    Dim nＹ As String
                    Dim 旧Ｘ As Double
                    Dim 旧Ｙ As Double
                    Dim 旧Ｚ As Double
                    Dim 終了行 As Double
                    Dim Num3 As String
                    Dim Num7 As String
                    Dim Num8 As String
                    Dim Num9 As String
                    Dim Num10 As String
                    Dim Num11 As String
                    Dim Num13 As String
                    Dim Num14 As String
                    Dim Num15 As String
                    Dim Num16 As String
                    Dim Num17 As String
                    Dim Num18 As String
                    Dim Num19 As String
                    Dim Num20 As String
                    Dim Num21 As String
                    Dim Num22 As String
                    Dim Num23 As String
                    Dim Num24 As String
                    Dim Num25 As String
                    Dim Num26 As String
                    Dim Num27 As String
                    Dim Num28 As String
                    Dim Num29 As String
                    Dim Num30 As String
                    Dim Num31 As String
                    Dim Num32 As String
                    Dim Num33 As String
                    Dim Num34 As String
                    Dim Num35 As String
                    Dim Num36 As String
                    Dim Num37 As String
                    Dim Num38 As String
                    Dim Num39 As String
                    Dim Num40 As String
                    Dim Num41 As String
                    Dim Num42 As String
                    Dim Num43 As String
                    Dim Num44 As String
                    Dim Num45 As String
                    Dim Num46 As String
                    Dim Num47 As String
                    Dim Num48 As String
                    Dim Num49 As String

                    Dim bba As String
                    Dim bbb As String
                    Dim bbc As String
                    Dim zzz As String

                    ' Num1 is Double, so field 0 must parse as a number or this assignment throws;
                    ' of the remaining fields, only 2, 8, 10 and 12 are used afterwards.
                    Num1 = DelArr(0)
                    素材 = DelArr(1)
                    ' Num2 is declared outside the loop, so once the loop ends it still holds the
                    ' kind of the last line read, and that decides whether the trailer is written.
                    Num2 = DelArr(2)
                    Num3 = DelArr(3)
                    Num4 = DelArr(4)
                    Num5 = DelArr(5)
                    Num6 = DelArr(6)
                    Num7 = DelArr(7)
                    bbb = DelArr(8)
                    bbc = DelArr(9)
                    Num10 = DelArr(10)
                    Num11 = DelArr(11)
                    zzz = DelArr(12)
                    Num13 = DelArr(13)
                    Num14 = DelArr(14)
                    Num15 = DelArr(15)
                    Num16 = DelArr(16)
                    Num17 = DelArr(17)
                    Num18 = DelArr(18)
                    Num19 = DelArr(19)
                    Num20 = DelArr(20)
                    Num21 = DelArr(21)
                    Num22 = DelArr(22)
                    Num23 = DelArr(23)
                    Num24 = DelArr(24)
                    Num25 = DelArr(25)
                    Num26 = DelArr(26)
                    Num27 = DelArr(27)
                    Num28 = DelArr(28)
                    Num29 = DelArr(29)
                    Num30 = DelArr(30)
                    Num31 = DelArr(31)
                    Num32 = DelArr(32)
                    Num33 = DelArr(33)
                    Num34 = DelArr(34)
                    Num35 = DelArr(35)
                    Num36 = DelArr(36)
                    Num37 = DelArr(37)
                    Num38 = DelArr(38)
                    Num39 = DelArr(39)
                    Num40 = DelArr(40)
                    Num41 = DelArr(41)
                    Num42 = DelArr(42)
                    Num43 = DelArr(43)
                    Num44 = DelArr(44)
                    Num45 = DelArr(45)
                    Num46 = DelArr(46)
                    Num47 = DelArr(47)
                    Num48 = DelArr(48)
                    Num49 = DelArr(49)

                    ' Num2 is text compared with numbers, so VB compares it numerically and a
                    ' non-numeric kind field throws here. Kind 0 resets バック, so the next drawn
                    ' record starts a new polyline.
                    If Num2 = 0 Then
                        バック = 0 '最初の行の数字番号を取得する
                    Else
                        ' Kind 9 ends the conversion at once, and any lines after it are never
                        ' read.
                        If Num2 = 9 Then
                            Exit While
                        Else
                            バック = バック + 1
                            Dim wｚ As String
                            Dim wｙ As String
                            Dim wx As String
                            ' Rotates the pair (field 8, field 10) by angle θ: y' = y·cosθ +
                            ' z·sinθ and z' = -y·sinθ + z·cosθ. For θ = 0.5, field 8 = 10 and
                            ' field 10 = 0, this gives y' = 8.776 and z' = -4.794. The results are
                            ' stored as strings and go into the DXF in that text form.
                            wｙ = bbb * Math.Cos(回転角度) + Num10 * Math.Sin(回転角度)
                            wｚ = -bbb * Math.Sin(回転角度) + Num10 * Math.Cos(回転角度)
                            ' Field 12 becomes the third coordinate unchanged, copied as text, so
                            ' it is written exactly as it appeared in the input.
                            wx = zzz
                            ' On the first record after a 0 line, the previous point is set to the
                            ' current one, so the first segment has zero length: records 0, then 1
                            ' at A, then 1 at B give A→A and then A→B.
                            If バック = 1 Then
                                旧Ｘ = wｙ
                                旧Ｙ = wｚ
                                旧Ｚ = wx
                            End If
                            ' Kind 11 neither draws nor writes, but the previous point is still
                            ' updated below, so the next segment starts from this point, like a
                            ' pen-up move.
                            If Num2 = 11 Then
                                '何もしない
                            Else
                                ' Slots 0 to 2 hold the current point and slots 3 to 5 the
                                ' previous one, in the same order (rotated y, rotated z, field 12)
                                ' as the DXF coordinates; slot 8 is set to 1 and the other slots
                                ' stay 0.
                                Dim 線画データ(45) As Double
                                線画データ(0) = wｙ
                                線画データ(1) = wｚ
                                線画データ(2) = wx
                                線画データ(3) = 旧Ｘ
                                線画データ(4) = 旧Ｙ
                                線画データ(5) = 旧Ｚ
                                線画データ(7) = intNum2
                                線画データ(8) = 1
                                ' Draws the segment on the 図解析図 singleton; its picture boxes are
                                ' refreshed only after the whole file has been read.
                                Call 図解析図.Instance.線画(線画データ)
                            End If

                            If Num2 = 11 Then
                            Else
                                ' Each segment gets its own appending writer, so the file is
                                ' closed between lines at the cost of one open and close per LINE
                                ' entity.
                                Dim FsOut4 As New System.IO.StreamWriter( _
                                         strFile, True, enc)

                                ' One LINE entity: group 8 gives the layer name "10", groups
                                ' 10/20/30 give the start point (the current point), groups
                                ' 11/21/31 give the end point (the previous point), and group 62
                                ' sets color number 7.
                                CSV = String.Join(",", {"0"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"LINE"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"8"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"10"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"10"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {wｙ})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"20"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {wｚ})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"30"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {wx})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"11"})
                                FsOut4.WriteLine(CSV)
                                ' The previous point is a Double formatted by ToString with the
                                ' current culture, so a culture that writes decimals with a comma
                                ' would put commas into these DXF values.
                                CSV = String.Join(",", {旧Ｘ.ToString()})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"21"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {旧Ｙ.ToString()})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"31"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {旧Ｚ.ToString()})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"62"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"7"})
                                FsOut4.WriteLine(CSV)
                                FsOut4.Close()

                            End If
                            旧Ｘ = wｙ
                            旧Ｙ = wｚ
                            旧Ｚ = wx
                        End If

                    End If
                End While
                ' Num2 still holds the last line's kind, so ENDSEC and EOF are appended only when
                ' reading stopped on a 9 record; if the input simply runs out, the section is left
                ' without its closing lines.
                If Num2 = 9 Then
                    Dim FsOut3 As New System.IO.StreamWriter( _
                       strFile, True, enc)

                    CSV = String.Join(",", {"0"})
                    FsOut3.WriteLine(CSV)
                    CSV = String.Join(",", {"ENDSEC"})
                    FsOut3.WriteLine(CSV)
                    CSV = String.Join(",", {"0"})
                    FsOut3.WriteLine(CSV)
                    CSV = String.Join(",", {"EOF"})
                    FsOut3.WriteLine(CSV)

                    ' Only after this close does the DXF file hold the complete trailer; the
                    ' on-screen drawing is refreshed next.
                    FsOut3.Close()
                End If

                'ファイルを閉じる
                sr.Close()
                図解析図.Instance.PictureBox1.Refresh()
                図解析図.Instance.PictureBox2.Refresh()
                図解析図.Instance.PictureBox3.Refresh()
                図解析図.Instance.PictureBox4.Refresh()

            End If
            Finally
                ' Runs on every path once the reader exists, including a cancelled save dialog and
                ' an exception while parsing; on the normal path the reader was already closed
                ' above, and closing a StreamReader again has no effect.
                sr.Close()
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Tooth face 2 version of データ変換, with the same parsing, rotation, record kinds and DXF layout.
    ''' It takes its design results from ComputeGearDesignResults, uses the User\歯面２外形データ folder,
    ''' and draws through AnalysisDrawingFormB.線画Ｂ.
    ''' </summary>
    Sub ConvertToothFace2()

        Dim 設定表示設定 As New 設定表示設定
        Dim 設計諸元 As New 設計諸元設計

        Dim 回転角度 As String
        Dim 設計データ(), ピッチ(), ピッチ角 As Double
        Dim モジュール, 歯幅, 歯数, ねじれ角, 上歯元幅, 歯丈, 下歯元幅, 歯元隙間 As Double
        Dim ＰＣＤ, 外径, 基礎円, 歯元Ｒ, 押し込みＲ, 移動量, 未使用, シャフト間角度, 捩り方向, 軸直角圧力角 As Double
        Dim データパス, 読み込み行数 As String
        Dim 歯幅データ, 外径データ, 上歯元データ, ピッチデータ, 下歯元データ, 移動量データ, 歯先Ｒデータ, Ｚデータ, 未使用Ｚデータ, ねじれ角データ, Ｘ(), Ｙ(), 捩り方向Ｘ, 捩り方向Ｙ As Double
        Dim PI As Double = 3.14159265358979
        Dim X軸 As Double
        Dim Z軸 As Double

        ' As in face 1, the ReDim'd array is replaced by the returned one, which must have indices
        ' up to 52.
        ReDim 設計データ(300)

        設計データ = 設計諸元設計.Instance.ComputeGearDesignResults()

        歯幅 = 設計データ(11)
        歯数 = 設計データ(1)
        モジュール = 設計データ(3)
        歯丈 = 設計データ(4)
        上歯元幅 = 設計データ(12)
        ピッチ角 = 設計データ(13)
        下歯元幅 = 設計データ(14)
        歯元隙間 = 設計データ(15)
        歯元Ｒ = 設計データ(16)
        ＰＣＤ = 設計データ(17)
        外径 = 設計データ(18)
        基礎円 = 設計データ(19)
        押し込みＲ = 設計データ(20)
        シャフト間角度 = 設計データ(2)
        ピッチデータ = 設計データ(31)
        X軸 = 設計データ(32)
        捩り方向Ｘ = 設計データ(33)
        Z軸 = 設計データ(34)
        未使用Ｚデータ = 設計データ(35)
        捩り方向Ｙ = 設計データ(36)
        下歯元データ = 設計データ(37)
        上歯元データ = 設計データ(38)
        外径データ = 設計データ(41)
        歯先Ｒデータ = 設計データ(42)
        Ｚデータ = 設計データ(43)
        ねじれ角データ = 設計データ(44)
        歯幅データ = 設計データ(45)
        移動量データ = 設計データ(46)
        軸直角圧力角 = 設計データ(39)
        捩り方向 = 設計データ(40)
        ねじれ角 = 設計データ(52)

        ' Face 2 files are browsed and saved in their own User\歯面２外形データ folder, apart from face 1
        ' output.
        Dim 開く As New OpenFileDialog()
        データパス = GetExeAppPath() & "\User\歯面２外形データ"
        開く.InitialDirectory = データパス
        開く.Filter =
            "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        ' Cancelling here ends the method without opening or creating any file.
        If 開く.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FileName As String = 開く.FileName
            Dim strFilePath As String
            Dim strText As String
            Dim sr As System.IO.StreamReader
            Dim データ書込データパス As String

            '内容を読み込む
            strFilePath = FileName
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
            With 設定表示設定
                Dim 書込ファイル名 As String = .TextBox12.Text
            End With
            With 設定表示設定
                Dim 書出ファイル名 As String = .TextBox11.Text
            End With
            ' Opened before the save dialog, so the Finally below also covers a cancelled save.
            sr = New System.IO.StreamReader(strFilePath, enc)
            Try
            'SaveFileDialogクラスのインスタンスを作成
            Dim saveFileDialog1 As New SaveFileDialog()
            'デフォルトの検索フォルダを指定する
            データ書込データパス = GetExeAppPath() & "\User\歯面２外形データ"
            saveFileDialog1.InitialDirectory = データ書込データパス

            'ファイルの種類を指定する
            saveFileDialog1.Filter =
             "ＤＸＦ ファイル (*.dxf)|*.dxf|すべてのファイル (*.*)|*.*"

            'ダイアログを表示する
            If saveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim データ書込FileName As String = saveFileDialog1.FileName

                'ファイルからデータを読み込む
                Dim CSV As String
                Dim intNum1 As Double
                Dim strNum1 As String
                Dim intNum2 As Double
                Dim strNum3 As String
                Dim strNum4 As String
                Dim strNum5 As String
                Dim strNum6 As String
                Dim strFile As String
                Dim Num2 As String
                strFile = データ書込FileName
                intNum2 = 0
                読み込み行数 += 1
                ' Same header as face 1: the file is created or emptied, then ENTITIES is opened
                ' for appending.
                If 読み込み行数 = 1 Then
                    Dim FsOut As New System.IO.StreamWriter(strFile, False, enc)
                    CSV = String.Join(",", {"0"})
                    FsOut.WriteLine(CSV)
                    FsOut.Close()
                    Dim FsOutA As New System.IO.StreamWriter(strFile, True, enc)
                    CSV = String.Join(",", {"SECTION"})
                    FsOutA.WriteLine(CSV)
                    CSV = String.Join(",", {"2"})
                    FsOutA.WriteLine(CSV)
                    CSV = String.Join(",", {"ENTITIES"})
                    FsOutA.WriteLine(CSV)
                    FsOutA.Close()
                End If


                ' Reads until end of stream or a 9 record, exactly as in the face 1 loop.
                While sr.Peek() > -1
                    'ファイルを1行ずつ読み込む
                    strText = sr.ReadLine()
                    ' Each line also needs at least 50 comma-separated fields here, or the
                    ' indexing below throws.
                    Dim DelArr() As String = Split(strText, ",")
                    ' These locals keep their values across iterations, as in face 1, which is
                    ' what joins consecutive points into segments.
                    Dim バック As Double
                    Dim 平均ピッチ角 As Double
                    Dim Num1 As Double
                    Dim Num4 As String
                    Dim Num5 As String
                    Dim Num6 As String
                    Dim 素材 As String
                    Dim MT As String
                    Dim nＸ As String
                    Dim nＹ As String
                    Dim 旧Ｘ As Double
                    Dim 旧Ｙ As Double
                    Dim 旧Ｚ As Double
                    Dim 終了行 As Double
                    Dim Num3 As String
                    Dim Num7 As String
                    Dim Num8 As String
                    Dim Num9 As String
                    Dim Num10 As String
                    Dim Num11 As String
                    Dim Num13 As String
                    Dim Num14 As String
                    Dim Num15 As String
                    Dim Num16 As String
                    Dim Num17 As String
                    Dim Num18 As String
                    Dim Num19 As String
                    Dim Num20 As String
                    Dim Num21 As String
                    Dim Num22 As String
                    Dim Num23 As String
                    Dim Num24 As String
                    Dim Num25 As String
                    Dim Num26 As String
                    Dim Num27 As String
                    Dim Num28 As String
                    Dim Num29 As String
                    Dim Num30 As String
                    Dim Num31 As String
                    Dim Num32 As String
                    Dim Num33 As String
                    Dim Num34 As String
                    Dim Num35 As String
                    Dim Num36 As String
                    Dim Num37 As String
                    Dim Num38 As String
                    Dim Num39 As String
                    Dim Num40 As String
                    Dim Num41 As String
                    Dim Num42 As String
                    Dim Num43 As String
                    Dim Num44 As String
                    Dim Num45 As String
                    Dim Num46 As String
                    Dim Num47 As String
                    Dim Num48 As String
                    Dim Num49 As String

                    Dim bba As String
                    Dim bbb As String
                    Dim bbc As String
                    Dim zzz As String

                    Num1 = DelArr(0)
                    素材 = DelArr(1)
                    ' Num2 lives outside the loop, so its last value controls the trailer after
                    ' the loop.
                    Num2 = DelArr(2)
                    Num3 = DelArr(3)
                    Num4 = DelArr(4)
                    Num5 = DelArr(5)
                    Num6 = DelArr(6)
                    Num7 = DelArr(7)
                    bbb = DelArr(8)
                    bbc = DelArr(9)
                    Num10 = DelArr(10)
                    Num11 = DelArr(11)
                    zzz = DelArr(12)
                    Num13 = DelArr(13)
                    Num14 = DelArr(14)
                    Num15 = DelArr(15)
                    Num16 = DelArr(16)
                    Num17 = DelArr(17)
                    Num18 = DelArr(18)
                    Num19 = DelArr(19)
                    Num20 = DelArr(20)
                    Num21 = DelArr(21)
                    Num22 = DelArr(22)
                    Num23 = DelArr(23)
                    Num24 = DelArr(24)
                    Num25 = DelArr(25)
                    Num26 = DelArr(26)
                    Num27 = DelArr(27)
                    Num28 = DelArr(28)
                    Num29 = DelArr(29)
                    Num30 = DelArr(30)
                    Num31 = DelArr(31)
                    Num32 = DelArr(32)
                    Num33 = DelArr(33)
                    Num34 = DelArr(34)
                    Num35 = DelArr(35)
                    Num36 = DelArr(36)
                    Num37 = DelArr(37)
                    Num38 = DelArr(38)
                    Num39 = DelArr(39)
                    Num40 = DelArr(40)
                    Num41 = DelArr(41)
                    Num42 = DelArr(42)
                    Num43 = DelArr(43)
                    Num44 = DelArr(44)
                    Num45 = DelArr(45)
                    Num46 = DelArr(46)
                    Num47 = DelArr(47)
                    Num48 = DelArr(48)
                    Num49 = DelArr(49)

                    ' Kind 0 starts a new polyline by resetting バック.
                    If Num2 = 0 Then
                        バック = 0 '最初の行の数字番号を取得する
                    Else
                        ' A 9 record stops reading and, through Num2, triggers the trailer.
                        If Num2 = 9 Then
                            Exit While
                        Else
                            バック = バック + 1
                            Dim wｚ As String
                            Dim wｙ As String
                            Dim wx As String
                            ' Same rotation of (field 8, field 10) by 回転角度 as face 1, so both
                            ' faces use the same frame when the angle matches.
                            wｙ = bbb * Math.Cos(回転角度) + Num10 * Math.Sin(回転角度)
                            wｚ = -bbb * Math.Sin(回転角度) + Num10 * Math.Cos(回転角度)
                            wx = zzz
                            ' The first point after a reset pairs with itself, giving a
                            ' zero-length first segment.
                            If バック = 1 Then
                                旧Ｘ = wｙ
                                旧Ｙ = wｚ
                                旧Ｚ = wx
                            End If
                            ' Kind 11 skips drawing and writing but still moves the previous
                            ' point.
                            If Num2 = 11 Then
                                '何もしない
                            Else
                                Dim 線画データ(45) As Double
                                線画データ(0) = wｙ
                                線画データ(1) = wｚ
                                線画データ(2) = wx
                                線画データ(3) = 旧Ｘ
                                線画データ(4) = 旧Ｙ
                                線画データ(5) = 旧Ｚ
                                線画データ(7) = intNum2
                                線画データ(8) = 1
                                ' Face 2 segments go to the default instance of
                                ' AnalysisDrawingFormB through My.Forms rather than to
                                ' 図解析図.Instance, yet the refresh after the loop targets 図解析図's
                                ' picture boxes.
                                Call My.Forms.AnalysisDrawingFormB.線画Ｂ(線画データ)
                            End If

                            If Num2 = 11 Then
                            Else
                                ' Same LINE layout as face 1: layer "10", start point from the
                                ' current point, end point from the previous point, color 7.
                                Dim FsOut4 As New System.IO.StreamWriter( _
                                         strFile, True, enc)

                                CSV = String.Join(",", {"0"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"LINE"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"8"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"10"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"10"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {wｙ})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"20"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {wｚ})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"30"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {wx})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"11"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {旧Ｘ.ToString()})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"21"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {旧Ｙ.ToString()})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"31"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {旧Ｚ.ToString()})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"62"})
                                FsOut4.WriteLine(CSV)
                                CSV = String.Join(",", {"7"})
                                FsOut4.WriteLine(CSV)
                                FsOut4.Close()

                            End If
                            旧Ｘ = wｙ
                            旧Ｙ = wｚ
                            旧Ｚ = wx
                        End If

                    End If
                End While
                ' The trailer is written only when the last kind read was 9.
                If Num2 = 9 Then
                    Dim FsOut3 As New System.IO.StreamWriter( _
                       strFile, True, enc)

                    CSV = String.Join(",", {"0"})
                    FsOut3.WriteLine(CSV)
                    CSV = String.Join(",", {"ENDSEC"})
                    FsOut3.WriteLine(CSV)
                    CSV = String.Join(",", {"0"})
                    FsOut3.WriteLine(CSV)
                    CSV = String.Join(",", {"EOF"})
                    FsOut3.WriteLine(CSV)

                    FsOut3.Close()
                End If

                'ファイルを閉じる
                sr.Close()
                図解析図.Instance.PictureBox1.Refresh()
                図解析図.Instance.PictureBox2.Refresh()
                図解析図.Instance.PictureBox3.Refresh()
                図解析図.Instance.PictureBox4.Refresh()

            End If
            Finally
                ' Releases the input on every path after it was opened; a second close on the
                ' normal path has no effect.
                sr.Close()
            End Try
        End If


    End Sub

End Class
