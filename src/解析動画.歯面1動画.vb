Partial Public Class 解析動画
    Inherits Form

    ''' <summary>
    ''' Plays the 60-frame tooth surface animation of the selected data set in PictureBox4.
    ''' The repeat count comes from TextBox3 and must be 1 to 5. The speed factor comes from
    ''' TextBox4 and must be 0.2 to 5. The count is checked before the speed, and playback
    ''' runs only if both pass. The method returns only after all passes, because every frame is
    ''' loaded and waited for on the calling thread.
    ''' </summary>
    Sub 歯面1動画()

        ' One path per frame. filepath holds frame 1, and filepathN holds frame N for N from 2 to
        ' 60. All of them stay Nothing unless one of the radio buttons below is checked.
        Dim filepath As String
        ' The declarations start at filepath2 because frame 1 uses the unnumbered filepath. The
        ' names therefore run filepath, filepath2 up to filepath60, with no filepath1, and any
        ' code that builds a variable name from a frame number must treat frame 1 separately.
        Dim filepath2 As String
        Dim filepath3 As String
        Dim filepath4 As String
        Dim filepath5 As String
        Dim filepath6 As String
        Dim filepath7 As String
        Dim filepath8 As String
        Dim filepath9 As String

        ' All sixty are locals of this Sub, so each call builds its paths again from the radio
        ' buttons checked at that moment. The paths are fixed before the loop starts, so a
        ' data-set change made while playback is running only takes effect on the next call.
        Dim filepath10 As String
        Dim filepath11 As String
        Dim filepath12 As String
        Dim filepath13 As String
        Dim filepath14 As String
        Dim filepath15 As String
        Dim filepath16 As String
        Dim filepath17 As String
        Dim filepath18 As String
        Dim filepath19 As String

        ' The grouping in tens is only for reading. The frame blocks below use each variable
        ' exactly once, in ascending order, so the grouping has no effect on playback.
        Dim filepath20 As String
        Dim filepath21 As String
        Dim filepath22 As String
        Dim filepath23 As String
        Dim filepath24 As String
        Dim filepath25 As String
        Dim filepath26 As String
        Dim filepath27 As String
        Dim filepath28 As String
        Dim filepath29 As String

        Dim filepath30 As String
        Dim filepath31 As String
        Dim filepath32 As String
        Dim filepath33 As String
        Dim filepath34 As String
        Dim filepath35 As String
        Dim filepath36 As String
        Dim filepath37 As String
        Dim filepath38 As String
        Dim filepath39 As String

        Dim filepath40 As String
        Dim filepath41 As String
        Dim filepath42 As String
        Dim filepath43 As String
        Dim filepath44 As String
        Dim filepath45 As String
        Dim filepath46 As String
        Dim filepath47 As String
        Dim filepath48 As String
        Dim filepath49 As String

        Dim filepath50 As String
        Dim filepath51 As String
        Dim filepath52 As String
        Dim filepath53 As String
        Dim filepath54 As String
        Dim filepath55 As String
        Dim filepath56 As String
        Dim filepath57 As String
        Dim filepath58 As String

        Dim filepath59 As String
        ' filepath60 is the last path and pairs with the last frame block. Lengthening the
        ' animation to 61 frames needs a new variable here, one more assignment in each of the
        ' five data-set blocks and one more frame block after frame 60. The For loop itself needs
        ' no change.
        Dim filepath60 As String

        ' Each data set has its own If rather than an ElseIf, so every block is tested. If more
        ' than one of these buttons were checked, the last matching block decides the paths, and
        ' RadioButton15 comes last. The folder names use the full-width digits １ to ５ while the
        ' file names use the half-width numbers 1 to 60, so both forms must match the names on
        ' disk.
        If DetailSettingsForm.RadioButton6.Checked = True Then

            ' RadioButton6 selects データ１.
            filepath = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ1.bmp"
            ' Every path is the folder from GetExeAppPath plus a fixed relative part.
            ' GetDirectoryName gives a folder with backslashes and no trailing separator, and the
            ' leading forward slash supplies the separator. Windows file APIs accept the mixed
            ' separators, so with the program in C:\App this is
            ' C:\App/User/歯面動画データ/データ１/動画データ2.bmp.
            filepath2 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ2.bmp"
            ' GetExeAppPath is called again for each of the sixty assignments in a block and
            ' returns the same folder each time. When there is no entry assembly it returns an
            ' empty string, and the path becomes /User/…, which Windows resolves from the root of
            ' the current drive.
            filepath3 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ3.bmp"
            filepath4 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ4.bmp"
            filepath5 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ5.bmp"
            filepath6 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ6.bmp"
            filepath7 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ7.bmp"
            filepath8 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ8.bmp"
            ' File names are not zero-padded, so frame 9 is 動画データ9.bmp and frame 10 is
            ' 動画データ10.bmp. The play order comes from the order of the variables and blocks, not
            ' from sorting names, so a sorted directory listing (1, 10, 11 …) would not match it.
            filepath9 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ9.bmp"

            filepath10 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ10.bmp"
            filepath11 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ11.bmp"
            filepath12 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ12.bmp"
            filepath13 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ13.bmp"
            filepath14 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ14.bmp"
            filepath15 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ15.bmp"
            filepath16 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ16.bmp"
            filepath17 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ17.bmp"
            filepath18 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ18.bmp"
            filepath19 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ19.bmp"

            filepath20 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ20.bmp"
            filepath21 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ21.bmp"
            filepath22 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ22.bmp"
            filepath23 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ23.bmp"
            filepath24 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ24.bmp"
            filepath25 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ25.bmp"
            filepath26 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ26.bmp"
            filepath27 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ27.bmp"
            filepath28 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ28.bmp"
            filepath29 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ29.bmp"

            ' Nothing here checks whether a file exists. Building a path for a missing frame
            ' always succeeds, and the absence only shows up when the loop reads that frame.
            filepath30 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ30.bmp"
            filepath31 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ31.bmp"
            filepath32 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ32.bmp"
            filepath33 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ33.bmp"
            filepath34 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ34.bmp"
            filepath35 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ35.bmp"
            filepath36 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ36.bmp"
            filepath37 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ37.bmp"
            filepath38 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ38.bmp"
            filepath39 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ39.bmp"

            filepath40 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ40.bmp"
            filepath41 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ41.bmp"
            filepath42 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ42.bmp"
            filepath43 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ43.bmp"
            filepath44 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ44.bmp"
            filepath45 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ45.bmp"
            filepath46 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ46.bmp"
            filepath47 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ47.bmp"
            filepath48 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ48.bmp"
            filepath49 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ49.bmp"

            filepath50 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ50.bmp"
            filepath51 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ51.bmp"
            filepath52 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ52.bmp"
            filepath53 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ53.bmp"
            filepath54 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ54.bmp"
            filepath55 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ55.bmp"
            filepath56 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ56.bmp"
            filepath57 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ57.bmp"
            filepath58 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ58.bmp"

            filepath59 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ59.bmp"
            ' After the データ１ block the other four Ifs are still tested, so these paths are used
            ' only if none of RadioButton5, 13, 14 or 15 is checked.
            filepath60 = GetExeAppPath() & "/User/歯面動画データ/データ１/動画データ60.bmp"


        End If

        ' RadioButton5 selects データ２. The button numbers do not follow the data set order.
        If DetailSettingsForm.RadioButton5.Checked = True Then

            ' Each data-set block assigns all sixty variables, so a later matching block replaces
            ' every path set by an earlier one. Playback therefore never mixes frames from two
            ' folders.
            filepath = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ1.bmp"
            ' Only the folder digit differs from the データ１ block. The file names 動画データ1 to 動画データ60
            ' are the same in every data set, so each folder must hold its own full set of sixty
            ' files.
            filepath2 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ2.bmp"
            filepath3 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ3.bmp"
            filepath4 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ4.bmp"
            filepath5 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ5.bmp"
            filepath6 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ6.bmp"
            filepath7 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ7.bmp"
            filepath8 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ8.bmp"
            filepath9 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ9.bmp"

            filepath10 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ10.bmp"
            filepath11 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ11.bmp"
            filepath12 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ12.bmp"
            filepath13 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ13.bmp"
            filepath14 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ14.bmp"
            filepath15 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ15.bmp"
            filepath16 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ16.bmp"
            filepath17 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ17.bmp"
            filepath18 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ18.bmp"
            filepath19 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ19.bmp"

            filepath20 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ20.bmp"
            filepath21 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ21.bmp"
            filepath22 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ22.bmp"
            filepath23 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ23.bmp"
            filepath24 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ24.bmp"
            filepath25 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ25.bmp"
            filepath26 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ26.bmp"
            filepath27 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ27.bmp"
            filepath28 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ28.bmp"
            filepath29 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ29.bmp"

            filepath30 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ30.bmp"
            filepath31 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ31.bmp"
            filepath32 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ32.bmp"
            filepath33 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ33.bmp"
            filepath34 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ34.bmp"
            filepath35 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ35.bmp"
            filepath36 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ36.bmp"
            filepath37 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ37.bmp"
            filepath38 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ38.bmp"
            filepath39 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ39.bmp"

            filepath40 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ40.bmp"
            filepath41 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ41.bmp"
            filepath42 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ42.bmp"
            filepath43 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ43.bmp"
            filepath44 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ44.bmp"
            filepath45 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ45.bmp"
            filepath46 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ46.bmp"
            filepath47 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ47.bmp"
            filepath48 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ48.bmp"
            filepath49 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ49.bmp"

            filepath50 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ50.bmp"
            filepath51 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ51.bmp"
            filepath52 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ52.bmp"
            filepath53 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ53.bmp"
            filepath54 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ54.bmp"
            filepath55 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ55.bmp"
            filepath56 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ56.bmp"
            filepath57 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ57.bmp"
            filepath58 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ58.bmp"

            filepath59 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ59.bmp"
            filepath60 = GetExeAppPath() & "/User/歯面動画データ/データ２/動画データ60.bmp"
        End If

        ' RadioButton13 selects データ３.
        If DetailSettingsForm.RadioButton13.Checked = True Then

            ' RadioButton13 is tested after RadioButton5, so when both are checked データ３ replaces
            ' データ２.
            filepath = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ1.bmp"
            filepath2 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ2.bmp"
            filepath3 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ3.bmp"
            filepath4 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ4.bmp"
            filepath5 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ5.bmp"
            filepath6 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ6.bmp"
            filepath7 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ7.bmp"
            filepath8 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ8.bmp"
            filepath9 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ9.bmp"

            filepath10 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ10.bmp"
            filepath11 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ11.bmp"
            filepath12 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ12.bmp"
            filepath13 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ13.bmp"
            filepath14 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ14.bmp"
            filepath15 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ15.bmp"
            filepath16 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ16.bmp"
            filepath17 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ17.bmp"
            filepath18 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ18.bmp"
            filepath19 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ19.bmp"

            filepath20 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ20.bmp"
            filepath21 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ21.bmp"
            filepath22 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ22.bmp"
            filepath23 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ23.bmp"
            filepath24 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ24.bmp"
            filepath25 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ25.bmp"
            filepath26 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ26.bmp"
            filepath27 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ27.bmp"
            filepath28 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ28.bmp"
            filepath29 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ29.bmp"

            filepath30 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ30.bmp"
            filepath31 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ31.bmp"
            filepath32 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ32.bmp"
            filepath33 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ33.bmp"
            filepath34 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ34.bmp"
            filepath35 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ35.bmp"
            filepath36 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ36.bmp"
            filepath37 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ37.bmp"
            filepath38 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ38.bmp"
            filepath39 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ39.bmp"

            filepath40 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ40.bmp"
            filepath41 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ41.bmp"
            filepath42 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ42.bmp"
            filepath43 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ43.bmp"
            filepath44 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ44.bmp"
            filepath45 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ45.bmp"
            filepath46 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ46.bmp"
            filepath47 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ47.bmp"
            filepath48 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ48.bmp"
            filepath49 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ49.bmp"

            filepath50 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ50.bmp"
            filepath51 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ51.bmp"
            filepath52 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ52.bmp"
            filepath53 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ53.bmp"
            filepath54 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ54.bmp"
            filepath55 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ55.bmp"
            filepath56 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ56.bmp"
            filepath57 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ57.bmp"
            filepath58 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ58.bmp"

            filepath59 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ59.bmp"
            filepath60 = GetExeAppPath() & "/User/歯面動画データ/データ３/動画データ60.bmp"

        End If

        ' RadioButton14 selects データ４.
        If DetailSettingsForm.RadioButton14.Checked = True Then

            ' データ４ has the same layout. A checked RadioButton14 overrides データ１ to データ３, but
            ' RadioButton15 in turn overrides it.
            filepath = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ1.bmp"
            filepath2 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ2.bmp"
            filepath3 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ3.bmp"
            filepath4 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ4.bmp"
            filepath5 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ5.bmp"
            filepath6 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ6.bmp"
            filepath7 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ7.bmp"
            filepath8 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ8.bmp"
            filepath9 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ9.bmp"

            filepath10 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ10.bmp"
            filepath11 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ11.bmp"
            filepath12 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ12.bmp"
            filepath13 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ13.bmp"
            filepath14 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ14.bmp"
            filepath15 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ15.bmp"
            filepath16 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ16.bmp"
            filepath17 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ17.bmp"
            filepath18 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ18.bmp"
            filepath19 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ19.bmp"

            filepath20 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ20.bmp"
            filepath21 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ21.bmp"
            filepath22 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ22.bmp"
            filepath23 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ23.bmp"
            filepath24 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ24.bmp"
            filepath25 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ25.bmp"
            filepath26 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ26.bmp"
            filepath27 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ27.bmp"
            filepath28 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ28.bmp"
            filepath29 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ29.bmp"

            filepath30 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ30.bmp"
            filepath31 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ31.bmp"
            filepath32 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ32.bmp"
            filepath33 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ33.bmp"
            filepath34 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ34.bmp"
            filepath35 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ35.bmp"
            filepath36 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ36.bmp"
            filepath37 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ37.bmp"
            filepath38 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ38.bmp"
            filepath39 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ39.bmp"

            filepath40 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ40.bmp"
            filepath41 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ41.bmp"
            filepath42 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ42.bmp"
            filepath43 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ43.bmp"
            filepath44 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ44.bmp"
            filepath45 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ45.bmp"
            filepath46 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ46.bmp"
            filepath47 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ47.bmp"
            filepath48 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ48.bmp"
            filepath49 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ49.bmp"

            filepath50 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ50.bmp"
            filepath51 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ51.bmp"
            filepath52 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ52.bmp"
            filepath53 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ53.bmp"
            filepath54 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ54.bmp"
            filepath55 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ55.bmp"
            filepath56 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ56.bmp"
            filepath57 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ57.bmp"
            filepath58 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ58.bmp"

            filepath59 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ59.bmp"
            filepath60 = GetExeAppPath() & "/User/歯面動画データ/データ４/動画データ60.bmp"

        End If

        ' RadioButton15 selects データ５. This block runs last, so it wins over any earlier match.
        If DetailSettingsForm.RadioButton15.Checked = True Then

            ' The radio buttons only choose paths. The count and speed checks that follow run
            ' whether or not any data-set block matched.
            filepath = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ1.bmp"
            filepath2 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ2.bmp"
            filepath3 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ3.bmp"
            filepath4 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ4.bmp"
            filepath5 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ5.bmp"
            filepath6 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ6.bmp"
            filepath7 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ7.bmp"
            filepath8 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ8.bmp"
            filepath9 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ9.bmp"

            filepath10 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ10.bmp"
            filepath11 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ11.bmp"
            filepath12 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ12.bmp"
            filepath13 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ13.bmp"
            filepath14 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ14.bmp"
            filepath15 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ15.bmp"
            filepath16 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ16.bmp"
            filepath17 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ17.bmp"
            filepath18 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ18.bmp"
            filepath19 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ19.bmp"

            filepath20 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ20.bmp"
            filepath21 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ21.bmp"
            filepath22 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ22.bmp"
            filepath23 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ23.bmp"
            filepath24 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ24.bmp"
            filepath25 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ25.bmp"
            filepath26 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ26.bmp"
            filepath27 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ27.bmp"
            filepath28 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ28.bmp"
            filepath29 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ29.bmp"

            filepath30 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ30.bmp"
            filepath31 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ31.bmp"
            filepath32 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ32.bmp"
            filepath33 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ33.bmp"
            filepath34 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ34.bmp"
            filepath35 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ35.bmp"
            filepath36 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ36.bmp"
            filepath37 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ37.bmp"
            filepath38 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ38.bmp"
            filepath39 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ39.bmp"

            filepath40 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ40.bmp"
            filepath41 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ41.bmp"
            filepath42 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ42.bmp"
            filepath43 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ43.bmp"
            filepath44 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ44.bmp"
            filepath45 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ45.bmp"
            filepath46 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ46.bmp"
            filepath47 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ47.bmp"
            filepath48 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ48.bmp"
            filepath49 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ49.bmp"

            filepath50 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ50.bmp"
            filepath51 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ51.bmp"
            filepath52 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ52.bmp"
            filepath53 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ53.bmp"
            filepath54 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ54.bmp"
            filepath55 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ55.bmp"
            filepath56 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ56.bmp"
            filepath57 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ57.bmp"
            filepath58 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ58.bmp"

            filepath59 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ59.bmp"
            ' This is the last path assignment. From here until the frames are loaded, the method
            ' reads only TextBox3 and TextBox4.
            filepath60 = GetExeAppPath() & "/User/歯面動画データ/データ５/動画データ60.bmp"

        End If

        '再生回数のエラートラップ
        Dim エラーチェック回数

        ' Receives the parsed repeat count for the range check and later serves as the loop
        ' counter.
        Dim 下限エラー住回数 As Double

        ' Set only just before the loop, from a second conversion of the TextBox3 text.
        Dim 上限エラー住回数 As Double

        ' Both limits are inclusive because the checks below use strict less-than. 1 and 5 pass;
        ' 0.99 and 5.01 fail.
        Dim 下限エラー値回数 As Double = 1

        ' The upper limit caps how long one call blocks. Five passes at the slowest accepted
        ' speed, 0.2, sleep 5 × 60 × 250 ms = 75 s, all on the UI thread, before the method
        ' returns.
        Dim 上限エラー値回数 As Double = 5

        エラーチェック回数 = Instance.TextBox3.Text

        '再生回数（表示回数)のエラートラップ
        If System.Double.TryParse(エラーチェック回数, 下限エラー住回数) = False Then

            ' Text that does not parse as a number in the current culture clears TextBox3 and
            ' shows the caution. The speed is not checked in this case, so TextBox4 keeps whatever
            ' it holds.
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "再生回数を半角の数値で入力してください．"

        Else

            ' A count below 1, for example 0 or 0.5, is rejected here. A fractional count inside
            ' the range, such as 2.5, is accepted.
            If 下限エラー住回数 < 下限エラー値回数 Then

                ' Show on the error path makes the shared form visible. If that form had been
                ' disposed, the Instance getter first rebuilds it, attaches it to MDIParent1 and
                ' shows it before this call.
                Instance.Show()
                ' Clearing TextBox3 leaves empty text, which Double.TryParse rejects. Until a new
                ' count is typed, the next attempt stops at the half-width-number caution rather
                ' than the range caution.
                Instance.TextBox3.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "再生回数を有効範囲内で入力してください．"

            ElseIf 上限エラー値回数 < 下限エラー住回数 Then

                ' This branch is reached for counts above 5, such as 6 or 5.5. It does the same as
                ' the below-1 branch, so both range errors share one message.
                Instance.Show()
                Instance.TextBox3.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "再生回数を有効範囲内で入力してください．"

            Else

                ' Declared without a type, so it holds the text as Object, and TryParse converts
                ' it to a string. This point is reached only when the repeat count is valid, so an
                ' invalid count hides any speed error.
                Dim エラーチェック再生回数

                ' Holds the parsed speed for the range check only. Playback reads TextBox4 again
                ' when it computes the delay.
                Dim 下限エラー再生回数 As Double

                ' As with the count, both limits are inclusive: 0.2 and 5 pass, and 0.19 fails.
                ' With these limits the frame delay stays between 10 ms and 250 ms.
                Dim 下限エラー値再生回数 As Double = 0.2

                ' The limits are compared with the parsed Double, not the text, so entries such as
                ' 5.0 or 5.00 parse to 5 and pass.
                Dim 上限エラー値再生回数 As Double = 5

                エラーチェック再生回数 = Instance.TextBox4.Text

                '再生スピードのエラートラップ
                If System.Double.TryParse(エラーチェック再生回数, 下限エラー再生回数) = False Then

                    ' A non-numeric speed clears only TextBox4. The valid count in TextBox3 is
                    ' kept.
                    Instance.TextBox4.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "再生スピードを半角の数値で入力してください．"

                Else

                    ' A speed of 0 or below is stopped here, which keeps 20 × speed above zero for
                    ' the division in the frame delay.
                    If 下限エラー再生回数 < 下限エラー値再生回数 Then

                        ' This rejects speeds like 0.1, which would otherwise give 1000 / (20 ×
                        ' 0.1) = 500 ms per frame. It also rejects negative values, which TryParse
                        ' accepts as numbers.
                        Instance.Show()
                        ' Only TextBox4 is cleared, so the user needs to re-enter just the speed
                        ' while the valid count stays in TextBox3.
                        Instance.TextBox4.Text = ""
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "再生スピードを有効範囲内で入力してください．"

                    ElseIf 上限エラー値再生回数 < 下限エラー再生回数 Then

                        ' This rejects speeds above 5. For example, 6 would have given 1000 / 120
                        ' ≈ 8.33, passed to Sleep as 8 ms.
                        Instance.Show()
                        Instance.TextBox4.Text = ""
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "再生スピードを有効範囲内で入力してください．"

                    Else
                        上限エラー住回数 = CDbl(Instance.TextBox3.Text)
                        ' The start value equals the lower limit of the count check, so a count of
                        ' 1 plays exactly one pass.
                        Dim 開始回数 As Double = 1
                        ' The counter and its bound are Doubles, so the loop runs once per whole
                        ' step from 1 while the counter stays at or below the bound. "3" gives
                        ' three passes. "2.5" passes the range check, runs at 1 and 2, then stops
                        ' at 3, so it gives two passes. The counter reuses 下限エラー住回数, so the parsed
                        ' count held there is overwritten from here on.
                        For 下限エラー住回数 = 開始回数 To 上限エラー住回数

                            ' 20 × the TextBox4 value is the frame rate in frames per second, so
                            ' speed 1 means 20 frames per second. The text is converted to a
                            ' number for the multiply, the product is kept as a string, and it is
                            ' converted back to a number in each Sleep below. It is read again on
                            ' every pass, so the text in TextBox4 at the start of a pass sets that
                            ' pass's delay.
                            Dim 再生速度 = CStr(20 * Instance.TextBox4.Text)


                            ' Frame 1. Each frame is made from a copy of its file read into
                            ' memory, so no frame file stays open and a new 動画制作 can save over
                            ' it. Reading throws if the file is absent or is not a readable image,
                            ' and nothing in this method catches it, so playback stops at the first
                            ' such frame. If none of the five radio buttons was checked, the paths
                            ' are still Nothing at this point.
                            Dim myPicture As Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath)))

                            ' Each new frame replaces the previous one in PictureBox4. After the
                            ' last pass, frame 60 stays on screen.
                            Instance.PictureBox4.Image = myPicture
                            ' The whole animation runs on the UI thread. DoEvents lets queued
                            ' messages, such as input and paints for other windows, run between
                            ' frames so the forms keep responding.
                            My.Application.DoEvents()
                            ' Assigning Image only marks the box for repainting. Refresh paints it
                            ' at once, so the new frame is on screen before the Sleep, and the UI
                            ' thread paints nothing while it sleeps.
                            Instance.PictureBox4.Refresh()
                            ' Each frame waits 1000 / (20 × speed) milliseconds. Speed 1 gives 50
                            ' ms, so one pass of 60 frames sleeps 3 s, and a count of 3 sleeps 9 s
                            ' in all. Speed 0.2 gives 250 ms (15 s a pass) and speed 5 gives 10 ms
                            ' (0.6 s a pass). The Double result is rounded to whole milliseconds
                            ' on its way to Sleep, so speed 0.3 gives 166.67, which becomes 167,
                            ' and speed 0.8 gives 62.5, which becomes 62. Loading and painting
                            ' take time on top of this, so real playback is slower than these
                            ' figures.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            ' Frames 2 to 60 repeat the same load, assign, DoEvents, Refresh and
                            ' Sleep steps in file-number order. These blocks fix the frame count
                            ' at 60, whatever other files are in the folder.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath2)))

                            ' The file is loaded before the assignment, so the previous frame
                            ' stays on screen while this one is read and decoded. A slow read
                            ' therefore widens the gap between frames beyond the Sleep.
                            Instance.PictureBox4.Image = myPicture
                            ' DoEvents can run a Button1 click queued during playback. That click
                            ' calls 歯面１動画コントロール and so this method again. The inner call checks
                            ' the inputs and plays its whole run inside this DoEvents, before
                            ' frame 3 of the outer run is shown.
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' The For bound was evaluated once, when the loop began. Changing
                            ' TextBox3 during playback therefore does not change the number of
                            ' passes in this call.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            ' At speed 1, frame 3 appears after two sleeps, 100 ms into the pass,
                            ' not counting load and paint time.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath3)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 2 the stored string is "40", so each Sleep gets 1000 / 40 =
                            ' 25 ms, and frames 1 to 3 take 75 ms of sleep.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath4)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 1.5, 20 × 1.5 = 30 and 1000 / 30 = 33.33, which Sleep
                            ' receives as 33 ms. One pass then sleeps 60 × 33 = 1980 ms rather
                            ' than exactly 2 s.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath5)))

                            Instance.PictureBox4.Image = myPicture
                            ' Frame 5 at speed 5 is painted 40 ms into the pass, after four 10 ms
                            ' sleeps. At speed 0.2 the same frame comes at 1 s.
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            ' Instance is the shared form from the Instance property, not
                            ' necessarily Me, so every frame goes to the shared window's
                            ' PictureBox4 whichever object the method was called on.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath6)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 3 the product is 60 and 1000 / 60 = 16.67, passed as 17 ms,
                            ' so a pass sleeps 60 × 17 = 1020 ms.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath7)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            ' If the window is closed during a DoEvents, the shared form is
                            ' disposed. The next Instance access then builds and shows a fresh
                            ' 解析動画, and playback continues in that new window.
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath8)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 4 the delay is 1000 / 80 = 12.5. The conversion to the
                            ' Integer that Sleep takes rounds halves to the even number, which
                            ' gives 12 ms.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath9)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' The sixty frame blocks are identical apart from their path variable.
                            ' Any change to the per-frame steps, such as the wait, must be made in
                            ' all sixty blocks to keep the frames evenly timed.
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath10)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 1, frame 10 is painted 450 ms into a pass, after nine 50 ms
                            ' sleeps.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath11)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 0.5 the stored string is "10", so each frame waits 100 ms.
                            ' One pass then sleeps 6 s, and the maximum count of 5 sleeps 30 s.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath12)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 0.25 the frame rate is 5 per second and the wait is 200 ms,
                            ' so a pass sleeps 12 s.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath13)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' The TryParse check and the implicit conversion in the multiply both
                            ' read TextBox4 with the current culture's number format. The value
                            ' that passed the range check is therefore the one used for the delay.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath14)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath15)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 1, frame 15 appears 700 ms into the pass, a little under a
                            ' quarter of the 3 s of sleep the whole pass takes.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath16)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath17)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' Every frame sleeps the same amount, so the total sleep per call is
                            ' count × 60 × delay. For example, count 2 at speed 1 gives 2 × 60 ×
                            ' 50 ms = 6 s.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath18)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath19)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath20)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' Frame 20 comes after 19 sleeps: 950 ms into the pass at speed 1, or
                            ' 475 ms at speed 2.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath21)))

                            Instance.PictureBox4.Image = myPicture
                            ' DoEvents also lets a click on Button6 or Button3 open ホーム or 図取説
                            ' during playback. The frames keep going to PictureBox4 behind those
                            ' windows.
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath22)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' Nothing in the loop checks a stop flag, whatever input DoEvents lets
                            ' through. Once started, a pass runs to frame 60 unless a frame read
                            ' throws.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath23)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath24)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 0.7 the rate is 14 frames per second and the wait 71.43 ms,
                            ' passed as 71, so a pass sleeps 4.26 s.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath25)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' Frame 25 at speed 0.5 appears after 24 sleeps of 100 ms, which is
                            ' 2.4 s into the pass.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath26)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath27)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath28)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath29)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            ' Frame 30 is the midpoint. At speed 1 it is painted after 29 sleeps,
                            ' 1.45 s into the pass.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath30)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath31)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath32)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath33)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 4 each Sleep gets 12 ms, so frame 33 comes after 32 sleeps,
                            ' 384 ms into the pass, and a full pass sleeps 720 ms.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath34)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' At speed 1.2, 20 × 1.2 = 24 and 1000 / 24 = 41.67, passed as 42 ms,
                            ' so a pass sleeps 2.52 s.
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath35)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath36)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath37)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath38)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)


                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath39)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            ' Frame 40 is two thirds of the way through, after 39 sleeps, which is
                            ' 1.95 s at speed 1.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath40)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath41)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath42)))

                            ' Each frame file is read from disk again on every pass, and nothing
                            ' is cached between passes. A file replaced during playback is shown
                            ' in its new form the next time that frame is read.
                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath43)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath44)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath45)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath46)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath47)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath48)))

                            ' At speed 2.5 the rate is 20 × 2.5 = 50 frames per second and each
                            ' Sleep gets exactly 20 ms, so a pass sleeps 1.2 s.
                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath49)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            ' At speed 1, frame 50 is painted 2.45 s in. Only ten frames, 500 ms
                            ' of sleep, remain in the pass.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath50)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath51)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath52)))

                            ' Frame 52 at speed 0.2 appears after 51 × 250 ms = 12.75 s of the
                            ' pass.
                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath53)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath54)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath55)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath56)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' Frame 56 at speed 3 comes after 55 sleeps of 17 ms, which is 935 ms
                            ' into the pass.
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath57)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath58)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            ' At speed 1, frame 59 appears 2.9 s into a pass. With count 3, the
                            ' third pass's frame 59 appears after 2 × 3 s + 2.9 s = 8.9 s of
                            ' sleep.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath59)))

                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                            ' Last frame of a pass. The next pass starts again at frame 1 with no
                            ' pause beyond this frame's Sleep.
                            myPicture = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(filepath60)))

                            ' Frame 60 of the final pass is the image left in PictureBox4 when the
                            ' method returns. Code that runs afterwards and needs a blank box must
                            ' replace it.
                            Instance.PictureBox4.Image = myPicture
                            My.Application.DoEvents()
                            Instance.PictureBox4.Refresh()
                            ' This Sleep also runs after the final frame of the last pass. The
                            ' method therefore returns one frame delay after frame 60 is painted
                            ' (50 ms at speed 1), and control goes back to its caller.
                            System.Threading.Thread.Sleep(1000 / 再生速度)

                        Next

                    End If

                End If

            End If

        End If


    End Sub

End Class
