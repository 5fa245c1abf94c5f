''' <summary>
''' Home window of an MDI application: it checks a value from a settings file, blanks the drawing
''' boxes on several other forms, opens those forms, and runs the analysis or design step the user
''' selected. On load it reads a two-line Shift_JIS file beside the executable, masks the second
''' value and compares it with a fixed string, then paints the picture boxes on the analysis,
''' characteristic, animation and 3D forms white. 解析設定 turns the checked home radio button into a
''' numeric code ND and packs it, with choices from the detail settings forms, into an array.
''' Button2_Click reads that code, validates the magnification and detail fields, adjusts the
''' display-type radio buttons on 設定表示設定, and dispatches to the matching analysis routine. Other
''' forms are reached through their shared Instance properties, so their controls are state shared
''' between this form and the routines it calls.
''' </summary>
Public Class ホーム

#Region "宣言"


    ''' <summary>
    ''' Cached form returned by Instance; it is replaced whenever it is missing or has been
    ''' disposed, for example after the window was closed.
    ''' </summary>
    Private Shared _instance As ホーム

    ''' <summary>
    ''' Returns the single home window, creating it on first use or after disposal. A new one comes
    ''' from the My.Forms default instance, is placed inside MDIParent1, titled and shown; a live
    ''' one is returned as it is, without being shown again.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As ホーム
        Get
            If (_instance Is Nothing OrElse _instance.IsDisposed) Then
                ' My.Forms.ホーム hands back the project's default instance, so this field and direct
                ' uses of My.Forms.ホーム refer to the same form while it lives.
                _instance = My.Forms.ホーム
                ' MdiParent is set before Show so the form opens as a child window inside
                ' MDIParent1 rather than as a separate top-level window.
                _instance.MdiParent = My.Forms.MDIParent1
                Dim value As Single
                value = 1
                ' value is always 1 here, so concatenation turns the Single into "1" and the
                ' caption becomes "ホーム 1".
                _instance.Text = "ホーム " & (value)
                ' Show runs only when the form is created; callers that get an existing instance
                ' must Show or BringToFront it themselves.
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    'アプリケーションの実行しているパスを取得する
    Public Shared Function GetExeAppPath() As String

        ' The entry assembly is used rather than the executing one, so the folder is that of the
        ' program that started the process, not of whichever library holds this code.
        Dim MyAsm As System.Reflection.Assembly
        MyAsm = System.Reflection.Assembly.GetEntryAssembly()

        ' GetEntryAssembly returns Nothing when the process was started from unmanaged code; the
        ' function then returns an empty string instead of throwing on MyAsm.Location.
        If MyAsm Is Nothing Then Return ""

        ' Location is the full path of the assembly file; GetDirectoryName strips the file name
        ' and leaves the folder with no trailing separator, which is why the load handler prepends
        ' a backslash to the relative path.
        Return System.IO.Path.GetDirectoryName(MyAsm.Location)

    End Function

#End Region

#Region "起動"

    ''' <summary>
    ''' Runs once when the form loads. It reads the settings file, decides whether seven inputs on
    ''' 設計基本諸元設計 stay enabled, then gives each drawing box on the other forms a white bitmap of its
    ''' own size so every box starts with a blank image.
    ''' </summary>
    Private Sub ホーム_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim StrFilePass As String
        Dim StrHit1 As String
        Dim StrHit30 As String
        Dim StrHit31 As String
        Dim enc As System.Text.Encoding
        Dim objReader As System.IO.StreamReader
        Dim i As Integer


        ' The file must exist in a System folder next to the executable; if the file or folder is
        ' missing, the StreamReader constructor throws and none of the steps after it in this
        ' handler run.
        StrFilePass = GetExeAppPath() & "\System\System Data.txt"
        ' The text is decoded as Shift_JIS, so any non-ASCII characters in the file must be stored
        ' in that encoding for the comparison below to match.
        enc = System.Text.Encoding.GetEncoding("Shift_JIS")
        objReader = New System.IO.StreamReader(StrFilePass, enc)

        ' Exactly the first two lines are read and any further lines are ignored. For each line
        ' only the text before the first comma is kept: a line "ABC,123" yields "ABC", and a line
        ' with no comma is kept whole.
        For i = 1 To 2
            Dim HitValue As String
            Dim Hit As String = objReader.ReadLine
            Dim Kj() As String = Split(Hit, ",", -1)
            HitValue = Kj(0)

            If i = 1 Then
                ' The first line's field goes to StrHit1 and the second line's to StrHit30; only
                ' StrHit30 takes part in the comparison below.
                StrHit1 = HitValue
            End If
            If i = 2 Then
                StrHit30 = HitValue
            End If

        Next

        ' Closed right after the two reads; nothing later in the handler touches the file.
        objReader.Close()


        Dim stranser31 As String
        Dim A2 As String
        Dim n2 As String


        stranser31 = ""

        ' n2 holds the length of StrHit30 as text, and the comparisons with 24 convert it back to
        ' a number, so a 30-character value takes the first branch and a 10-character one the
        ' second.
        n2 = CStr(Len(StrHit30))
        ' For values of 24 characters or more, only the first 24 are kept and four of them are
        ' overwritten: with Mid's 1-based positions, characters 2, 5, 9 and 15 become "7", "h",
        ' "b" and "z". Characters from 25 onward are dropped, so two inputs that differ only after
        ' position 24, or only at those four positions, give the same result.
        If n2 >= 24 Then
            A2 = Microsoft.VisualBasic.Left(StrHit30, 24)
            Mid(A2, 2, 1) = "7"
            Mid(A2, 5, 1) = "h"
            Mid(A2, 9, 1) = "b"
            Mid(A2, 15, 1) = "z"
            stranser31 = A2
        End If
        ' Values shorter than 24 characters are compared exactly as read, with no masking.
        If n2 < 24 Then
            stranser31 = StrHit30
        End If


        StrHit31 = "<LICENSE_KEY_PLACEHOLDER>"

        ' Only an exact match with StrHit31 leaves the inputs as they are; any other value
        ' disables the two checkboxes and five text boxes listed below on 設計基本諸元設計.
        If stranser31 = StrHit31 Then
        Else
            設計基本諸元設計.Instance.CheckBox1.Enabled = False
            設計基本諸元設計.Instance.TextBox4.Enabled = False
            設計基本諸元設計.Instance.TextBox35.Enabled = False
            設計基本諸元設計.Instance.CheckBox2.Enabled = False
            設計基本諸元設計.Instance.TextBox5.Enabled = False
            設計基本諸元設計.Instance.TextBox19.Enabled = False
            設計基本諸元設計.Instance.TextBox3.Enabled = False
        End If

        If MDIParent1.RadioButton23.Checked = True Or MDIParent1.RadioButton22.Checked = True Then

        End If

        ' Each of the following blocks builds a bitmap with the box's Width and Height, fills it
        ' white through a Graphics that is disposed before the bitmap is assigned, and sets it as
        ' the box's Image. A box with zero width or height makes the Bitmap constructor throw an
        ' ArgumentException. Here the previous image is simply replaced; 画面クリア repeats the same
        ' work through 画像差替え, which also disposes the old one.
        Dim bmp0 As New Bitmap(図解析図.Instance.PictureBox1.Width, 図解析図.Instance.PictureBox1.Height)
        Dim g0 As Graphics = Graphics.FromImage(bmp0)
        ' VisibleClipBounds of a Graphics created from a bitmap covers the whole bitmap, so this
        ' fill paints every pixel white.
        g0.FillRectangle(Brushes.White, g0.VisibleClipBounds)
        g0.Dispose()
        図解析図.Instance.PictureBox1.Image = bmp0

        Dim bmp1 As New Bitmap(図解析図.Instance.PictureBox2.Width, 図解析図.Instance.PictureBox2.Height)
        Dim g1 As Graphics = Graphics.FromImage(bmp1)
        g1.FillRectangle(Brushes.White, g1.VisibleClipBounds)
        g1.Dispose()
        図解析図.Instance.PictureBox2.Image = bmp1

        Dim bmp2 As New Bitmap(図解析図.Instance.PictureBox3.Width, 図解析図.Instance.PictureBox3.Height)
        Dim g2 As Graphics = Graphics.FromImage(bmp2)
        g2.FillRectangle(Brushes.White, g2.VisibleClipBounds)
        g2.Dispose()
        図解析図.Instance.PictureBox3.Image = bmp2

        Dim bmp3 As New Bitmap(図解析図.Instance.PictureBox4.Width, 図解析図.Instance.PictureBox4.Height)
        Dim g3 As Graphics = Graphics.FromImage(bmp3)
        g3.FillRectangle(Brushes.White, g3.VisibleClipBounds)
        g3.Dispose()
        図解析図.Instance.PictureBox4.Image = bmp3

        Dim bmp4 As New Bitmap(図解析図.Instance.PictureBox5.Width, 図解析図.Instance.PictureBox5.Height)
        Dim g4 As Graphics = Graphics.FromImage(bmp4)
        g4.FillRectangle(Brushes.White, g4.VisibleClipBounds)
        g4.Dispose()
        図解析図.Instance.PictureBox5.Image = bmp4

        Dim bmp5 As New Bitmap(図解析図.Instance.PictureBox6.Width, 図解析図.Instance.PictureBox6.Height)
        Dim g5 As Graphics = Graphics.FromImage(bmp5)
        g5.FillRectangle(Brushes.White, g5.VisibleClipBounds)
        g5.Dispose()
        図解析図.Instance.PictureBox6.Image = bmp5

        Dim bmp6 As New Bitmap(図解析図.Instance.PictureBox7.Width, 図解析図.Instance.PictureBox7.Height)
        Dim g6 As Graphics = Graphics.FromImage(bmp6)
        g6.FillRectangle(Brushes.White, g6.VisibleClipBounds)
        g6.Dispose()
        図解析図.Instance.PictureBox7.Image = bmp6

        Dim bmp7 As New Bitmap(図解析図.Instance.PictureBox8.Width, 図解析図.Instance.PictureBox8.Height)
        Dim g7 As Graphics = Graphics.FromImage(bmp7)
        g7.FillRectangle(Brushes.White, g7.VisibleClipBounds)
        g7.Dispose()
        図解析図.Instance.PictureBox8.Image = bmp7

        Dim bmp8 As New Bitmap(図解析図.Instance.PictureBox9.Width, 図解析図.Instance.PictureBox9.Height)
        Dim g8 As Graphics = Graphics.FromImage(bmp8)
        g8.FillRectangle(Brushes.White, g8.VisibleClipBounds)
        g8.Dispose()
        図解析図.Instance.PictureBox9.Image = bmp8

        Dim bmp9 As New Bitmap(図解析図.Instance.PictureBox10.Width, 図解析図.Instance.PictureBox10.Height)
        Dim g9 As Graphics = Graphics.FromImage(bmp9)
        g9.FillRectangle(Brushes.White, g9.VisibleClipBounds)
        g9.Dispose()
        図解析図.Instance.PictureBox10.Image = bmp9

        Dim bmp10 As New Bitmap(図解析図.Instance.PictureBox11.Width, 図解析図.Instance.PictureBox11.Height)
        Dim g10 As Graphics = Graphics.FromImage(bmp10)
        g10.FillRectangle(Brushes.White, g10.VisibleClipBounds)
        g10.Dispose()
        図解析図.Instance.PictureBox11.Image = bmp10

        Dim bmp11 As New Bitmap(図解析図.Instance.PictureBox12.Width, 図解析図.Instance.PictureBox12.Height)
        Dim g11 As Graphics = Graphics.FromImage(bmp11)
        g11.FillRectangle(Brushes.White, g11.VisibleClipBounds)
        g11.Dispose()
        図解析図.Instance.PictureBox12.Image = bmp11

        Dim bmp12 As New Bitmap(図解析図.Instance.PictureBox13.Width, 図解析図.Instance.PictureBox13.Height)
        Dim g12 As Graphics = Graphics.FromImage(bmp12)
        g12.FillRectangle(Brushes.White, g12.VisibleClipBounds)
        g12.Dispose()
        図解析図.Instance.PictureBox13.Image = bmp12

        Dim bmp13 As New Bitmap(図解析図.Instance.PictureBox14.Width, 図解析図.Instance.PictureBox14.Height)
        Dim g13 As Graphics = Graphics.FromImage(bmp13)
        g13.FillRectangle(Brushes.White, g13.VisibleClipBounds)
        g13.Dispose()
        図解析図.Instance.PictureBox14.Image = bmp13

        Dim bmp14 As New Bitmap(図解析図.Instance.PictureBox15.Width, 図解析図.Instance.PictureBox15.Height)
        Dim g14 As Graphics = Graphics.FromImage(bmp14)
        g14.FillRectangle(Brushes.White, g14.VisibleClipBounds)
        g14.Dispose()
        図解析図.Instance.PictureBox15.Image = bmp14

        Dim bmp15 As New Bitmap(図解析図.Instance.PictureBox16.Width, 図解析図.Instance.PictureBox16.Height)
        Dim g15 As Graphics = Graphics.FromImage(bmp15)
        g15.FillRectangle(Brushes.White, g15.VisibleClipBounds)
        g15.Dispose()
        図解析図.Instance.PictureBox16.Image = bmp15

        Dim bmp16 As New Bitmap(図解析図.Instance.PictureBox17.Width, 図解析図.Instance.PictureBox17.Height)
        Dim g16 As Graphics = Graphics.FromImage(bmp16)
        g16.FillRectangle(Brushes.White, g16.VisibleClipBounds)
        g16.Dispose()
        図解析図.Instance.PictureBox17.Image = bmp16

        Dim bmp17 As New Bitmap(図解析図.Instance.PictureBox18.Width, 図解析図.Instance.PictureBox18.Height)
        Dim g17 As Graphics = Graphics.FromImage(bmp17)
        g17.FillRectangle(Brushes.White, g17.VisibleClipBounds)
        g17.Dispose()
        図解析図.Instance.PictureBox18.Image = bmp17

        Dim bmp18 As New Bitmap(図解析図.Instance.PictureBox19.Width, 図解析図.Instance.PictureBox19.Height)
        Dim g18 As Graphics = Graphics.FromImage(bmp18)
        g18.FillRectangle(Brushes.White, g18.VisibleClipBounds)
        g18.Dispose()
        図解析図.Instance.PictureBox19.Image = bmp18

        Dim bmp19 As New Bitmap(図解析図.Instance.PictureBox20.Width, 図解析図.Instance.PictureBox20.Height)
        Dim g19 As Graphics = Graphics.FromImage(bmp19)
        g19.FillRectangle(Brushes.White, g19.VisibleClipBounds)
        g19.Dispose()
        図解析図.Instance.PictureBox20.Image = bmp19


        ' The four boxes of 図特性図 get the same white fill as the twenty boxes of 図解析図 above.
        Dim bmp20 As New Bitmap(図特性図.Instance.PictureBox1.Width, 図特性図.Instance.PictureBox1.Height)
        Dim g20 As Graphics = Graphics.FromImage(bmp20)
        g20.FillRectangle(Brushes.White, g20.VisibleClipBounds)
        g20.Dispose()
        図特性図.Instance.PictureBox1.Image = bmp20

        Dim bmp21 As New Bitmap(図特性図.Instance.PictureBox2.Width, 図特性図.Instance.PictureBox2.Height)
        Dim g21 As Graphics = Graphics.FromImage(bmp21)
        g21.FillRectangle(Brushes.White, g21.VisibleClipBounds)
        g21.Dispose()
        図特性図.Instance.PictureBox2.Image = bmp21

        Dim bmp22 As New Bitmap(図特性図.Instance.PictureBox3.Width, 図特性図.Instance.PictureBox3.Height)
        Dim g22 As Graphics = Graphics.FromImage(bmp22)
        g22.FillRectangle(Brushes.White, g22.VisibleClipBounds)
        g22.Dispose()
        図特性図.Instance.PictureBox3.Image = bmp22

        Dim bmp23 As New Bitmap(図特性図.Instance.PictureBox4.Width, 図特性図.Instance.PictureBox4.Height)
        Dim g23 As Graphics = Graphics.FromImage(bmp23)
        g23.FillRectangle(Brushes.White, g23.VisibleClipBounds)
        g23.Dispose()
        図特性図.Instance.PictureBox4.Image = bmp23

        ' Only PictureBox4 of 解析動画 and PictureBox3 and PictureBox4 of 解析立体 are blanked; other
        ' boxes on those forms keep whatever image they already hold.
        Dim bmp111 As New Bitmap(解析動画.Instance.PictureBox4.Width, 解析動画.Instance.PictureBox4.Height)
        Dim g111 As Graphics = Graphics.FromImage(bmp111)
        g111.FillRectangle(Brushes.White, g111.VisibleClipBounds)
        g111.Dispose()
        解析動画.Instance.PictureBox4.Image = bmp111

        Dim bmp222 As New Bitmap(解析立体.Instance.PictureBox3.Width, 解析立体.Instance.PictureBox3.Height)
        Dim g222 As Graphics = Graphics.FromImage(bmp222)
        g222.FillRectangle(Brushes.White, g222.VisibleClipBounds)
        g222.Dispose()
        解析立体.Instance.PictureBox3.Image = bmp222

        Dim bmp333 As New Bitmap(解析立体.Instance.PictureBox4.Width, 解析立体.Instance.PictureBox4.Height)
        Dim g333 As Graphics = Graphics.FromImage(bmp333)
        g333.FillRectangle(Brushes.White, g333.VisibleClipBounds)
        g333.Dispose()
        解析立体.Instance.PictureBox4.Image = bmp333

    End Sub

#End Region

#Region "処理方法"

    ''' <summary>
    ''' Blanks every drawing box on demand; the array type returned by 画面クリア is not used here.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click

        画面クリア()

    End Sub


    ''' <summary>
    ''' Covers the same 27 boxes as the load handler: twenty on 図解析図, four on 図特性図, one on 解析動画 and
    ''' two on 解析立体. Each gets a fresh white bitmap of its current size, so boxes resized since load
    ''' get matching bitmaps. Nothing is assigned to the function result, so it returns Nothing;
    ''' both callers shown here discard it.
    ''' </summary>
    Public Function 画面クリア() As Double()


        ' Each bitmap is painted completely before it is handed to 画像差替え, so a box never shows a
        ' half-filled image.
        Dim bmp0 As New Bitmap(図解析図.Instance.PictureBox1.Width, 図解析図.Instance.PictureBox1.Height)
        Dim g0 As Graphics = Graphics.FromImage(bmp0)
        g0.FillRectangle(Brushes.White, g0.VisibleClipBounds)
        g0.Dispose()
        画像差替え(図解析図.Instance.PictureBox1, bmp0)
        Dim bmp1 As New Bitmap(図解析図.Instance.PictureBox2.Width, 図解析図.Instance.PictureBox2.Height)
        Dim g1 As Graphics = Graphics.FromImage(bmp1)
        g1.FillRectangle(Brushes.White, g1.VisibleClipBounds)
        g1.Dispose()
        画像差替え(図解析図.Instance.PictureBox2, bmp1)
        Dim bmp2 As New Bitmap(図解析図.Instance.PictureBox3.Width, 図解析図.Instance.PictureBox3.Height)
        Dim g2 As Graphics = Graphics.FromImage(bmp2)
        g2.FillRectangle(Brushes.White, g2.VisibleClipBounds)
        g2.Dispose()
        画像差替え(図解析図.Instance.PictureBox3, bmp2)
        Dim bmp3 As New Bitmap(図解析図.Instance.PictureBox4.Width, 図解析図.Instance.PictureBox4.Height)
        Dim g3 As Graphics = Graphics.FromImage(bmp3)
        g3.FillRectangle(Brushes.White, g3.VisibleClipBounds)
        g3.Dispose()
        画像差替え(図解析図.Instance.PictureBox4, bmp3)
        Dim bmp4 As New Bitmap(図解析図.Instance.PictureBox5.Width, 図解析図.Instance.PictureBox5.Height)
        Dim g4 As Graphics = Graphics.FromImage(bmp4)
        g4.FillRectangle(Brushes.White, g4.VisibleClipBounds)
        g4.Dispose()
        画像差替え(図解析図.Instance.PictureBox5, bmp4)
        Dim bmp5 As New Bitmap(図解析図.Instance.PictureBox6.Width, 図解析図.Instance.PictureBox6.Height)
        Dim g5 As Graphics = Graphics.FromImage(bmp5)
        g5.FillRectangle(Brushes.White, g5.VisibleClipBounds)
        g5.Dispose()
        画像差替え(図解析図.Instance.PictureBox6, bmp5)
        Dim bmp6 As New Bitmap(図解析図.Instance.PictureBox7.Width, 図解析図.Instance.PictureBox7.Height)
        Dim g6 As Graphics = Graphics.FromImage(bmp6)
        g6.FillRectangle(Brushes.White, g6.VisibleClipBounds)
        g6.Dispose()
        画像差替え(図解析図.Instance.PictureBox7, bmp6)
        Dim bmp7 As New Bitmap(図解析図.Instance.PictureBox8.Width, 図解析図.Instance.PictureBox8.Height)
        Dim g7 As Graphics = Graphics.FromImage(bmp7)
        g7.FillRectangle(Brushes.White, g7.VisibleClipBounds)
        g7.Dispose()
        画像差替え(図解析図.Instance.PictureBox8, bmp7)
        Dim bmp8 As New Bitmap(図解析図.Instance.PictureBox9.Width, 図解析図.Instance.PictureBox9.Height)
        Dim g8 As Graphics = Graphics.FromImage(bmp8)
        g8.FillRectangle(Brushes.White, g8.VisibleClipBounds)
        g8.Dispose()
        画像差替え(図解析図.Instance.PictureBox9, bmp8)
        Dim bmp9 As New Bitmap(図解析図.Instance.PictureBox10.Width, 図解析図.Instance.PictureBox10.Height)
        Dim g9 As Graphics = Graphics.FromImage(bmp9)
        g9.FillRectangle(Brushes.White, g9.VisibleClipBounds)
        g9.Dispose()
        画像差替え(図解析図.Instance.PictureBox10, bmp9)
        Dim bmp10 As New Bitmap(図解析図.Instance.PictureBox11.Width, 図解析図.Instance.PictureBox11.Height)
        Dim g10 As Graphics = Graphics.FromImage(bmp10)
        g10.FillRectangle(Brushes.White, g10.VisibleClipBounds)
        g10.Dispose()
        画像差替え(図解析図.Instance.PictureBox11, bmp10)
        Dim bmp11 As New Bitmap(図解析図.Instance.PictureBox12.Width, 図解析図.Instance.PictureBox12.Height)
        Dim g11 As Graphics = Graphics.FromImage(bmp11)
        g11.FillRectangle(Brushes.White, g11.VisibleClipBounds)
        g11.Dispose()
        画像差替え(図解析図.Instance.PictureBox12, bmp11)
        Dim bmp12 As New Bitmap(図解析図.Instance.PictureBox13.Width, 図解析図.Instance.PictureBox13.Height)
        Dim g12 As Graphics = Graphics.FromImage(bmp12)
        g12.FillRectangle(Brushes.White, g12.VisibleClipBounds)
        g12.Dispose()
        画像差替え(図解析図.Instance.PictureBox13, bmp12)
        Dim bmp13 As New Bitmap(図解析図.Instance.PictureBox14.Width, 図解析図.Instance.PictureBox14.Height)
        Dim g13 As Graphics = Graphics.FromImage(bmp13)
        g13.FillRectangle(Brushes.White, g13.VisibleClipBounds)
        g13.Dispose()
        画像差替え(図解析図.Instance.PictureBox14, bmp13)
        Dim bmp14 As New Bitmap(図解析図.Instance.PictureBox15.Width, 図解析図.Instance.PictureBox15.Height)
        Dim g14 As Graphics = Graphics.FromImage(bmp14)
        g14.FillRectangle(Brushes.White, g14.VisibleClipBounds)
        g14.Dispose()
        画像差替え(図解析図.Instance.PictureBox15, bmp14)
        Dim bmp15 As New Bitmap(図解析図.Instance.PictureBox16.Width, 図解析図.Instance.PictureBox16.Height)
        Dim g15 As Graphics = Graphics.FromImage(bmp15)
        g15.FillRectangle(Brushes.White, g15.VisibleClipBounds)
        g15.Dispose()
        画像差替え(図解析図.Instance.PictureBox16, bmp15)
        Dim bmp16 As New Bitmap(図解析図.Instance.PictureBox17.Width, 図解析図.Instance.PictureBox17.Height)
        Dim g16 As Graphics = Graphics.FromImage(bmp16)
        g16.FillRectangle(Brushes.White, g16.VisibleClipBounds)
        g16.Dispose()
        画像差替え(図解析図.Instance.PictureBox17, bmp16)
        Dim bmp17 As New Bitmap(図解析図.Instance.PictureBox18.Width, 図解析図.Instance.PictureBox18.Height)
        Dim g17 As Graphics = Graphics.FromImage(bmp17)
        g17.FillRectangle(Brushes.White, g17.VisibleClipBounds)
        g17.Dispose()
        画像差替え(図解析図.Instance.PictureBox18, bmp17)
        Dim bmp18 As New Bitmap(図解析図.Instance.PictureBox19.Width, 図解析図.Instance.PictureBox19.Height)
        Dim g18 As Graphics = Graphics.FromImage(bmp18)
        g18.FillRectangle(Brushes.White, g18.VisibleClipBounds)
        g18.Dispose()
        画像差替え(図解析図.Instance.PictureBox19, bmp18)
        Dim bmp19 As New Bitmap(図解析図.Instance.PictureBox20.Width, 図解析図.Instance.PictureBox20.Height)
        Dim g19 As Graphics = Graphics.FromImage(bmp19)
        g19.FillRectangle(Brushes.White, g19.VisibleClipBounds)
        g19.Dispose()
        画像差替え(図解析図.Instance.PictureBox20, bmp19)


        ' The characteristic boxes are cleared after the analysis boxes, in the same order as in
        ' the load handler.
        Dim bmp20 As New Bitmap(図特性図.Instance.PictureBox1.Width, 図特性図.Instance.PictureBox1.Height)
        Dim g20 As Graphics = Graphics.FromImage(bmp20)
        g20.FillRectangle(Brushes.White, g20.VisibleClipBounds)
        g20.Dispose()
        画像差替え(図特性図.Instance.PictureBox1, bmp20)
        Dim bmp21 As New Bitmap(図特性図.Instance.PictureBox2.Width, 図特性図.Instance.PictureBox2.Height)
        Dim g21 As Graphics = Graphics.FromImage(bmp21)
        g21.FillRectangle(Brushes.White, g21.VisibleClipBounds)
        g21.Dispose()
        画像差替え(図特性図.Instance.PictureBox2, bmp21)
        Dim bmp22 As New Bitmap(図特性図.Instance.PictureBox3.Width, 図特性図.Instance.PictureBox3.Height)
        Dim g22 As Graphics = Graphics.FromImage(bmp22)
        g22.FillRectangle(Brushes.White, g22.VisibleClipBounds)
        g22.Dispose()
        画像差替え(図特性図.Instance.PictureBox3, bmp22)
        Dim bmp23 As New Bitmap(図特性図.Instance.PictureBox4.Width, 図特性図.Instance.PictureBox4.Height)
        Dim g23 As Graphics = Graphics.FromImage(bmp23)
        g23.FillRectangle(Brushes.White, g23.VisibleClipBounds)
        g23.Dispose()
        画像差替え(図特性図.Instance.PictureBox4, bmp23)

        ' The animation box and the two 3D boxes are the last to be replaced, again matching the
        ' load handler.
        Dim bmp111 As New Bitmap(解析動画.Instance.PictureBox4.Width, 解析動画.Instance.PictureBox4.Height)
        Dim g111 As Graphics = Graphics.FromImage(bmp111)
        g111.FillRectangle(Brushes.White, g111.VisibleClipBounds)
        g111.Dispose()
        画像差替え(解析動画.Instance.PictureBox4, bmp111)

        Dim bmp222 As New Bitmap(解析立体.Instance.PictureBox3.Width, 解析立体.Instance.PictureBox3.Height)
        Dim g222 As Graphics = Graphics.FromImage(bmp222)
        g222.FillRectangle(Brushes.White, g222.VisibleClipBounds)
        g222.Dispose()
        画像差替え(解析立体.Instance.PictureBox3, bmp222)

        Dim bmp333 As New Bitmap(解析立体.Instance.PictureBox4.Width, 解析立体.Instance.PictureBox4.Height)
        Dim g333 As Graphics = Graphics.FromImage(bmp333)
        g333.FillRectangle(Brushes.White, g333.VisibleClipBounds)
        g333.Dispose()
        画像差替え(解析立体.Instance.PictureBox4, bmp333)

    End Function

    ''' <summary>
    ''' Sets a new image on the box and disposes the image it held before.
    ''' </summary>
    Private Sub 画像差替え(ByVal pb As PictureBox, ByVal bmp As Bitmap)
        ' The old image is captured before the swap and released only after the new one is set, so
        ' the box never refers to an already disposed image if it repaints in between.
        Dim old As Image = pb.Image
        pb.Image = bmp
        ' Skipped when the box had no image yet. The bitmap passed in is now held by the box, so
        ' the caller must not dispose it.
        If old IsNot Nothing Then old.Dispose()
    End Sub
    ''' <summary>
    ''' Application.Exit closes every form of the application, MDI children included, after raising
    ''' their closing events.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Application.Exit()

    End Sub

    ''' <summary>
    ''' This and the following buttons each open one form through its shared Instance and bring it
    ''' in front of the other MDI children; Show has no effect on a form that is already visible, so
    ''' BringToFront is what moves it forward.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        設計.Instance.Show()
        設計.Instance.BringToFront()

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        設計基本諸元設計.Instance.Show()
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        設定歯車設定.Instance.Show()
        設定歯車設定.Instance.BringToFront()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        設定表示設定.Instance.Show()
        設定表示設定.Instance.BringToFront()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ホーム解析手順.Instance.Show()
        ホーム解析手順.Instance.BringToFront()

    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click


        ホームソフト解説.Instance.Show()
        ホームソフト解説.Instance.BringToFront()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        設計取説.Instance.Show()
        設計取説.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Opening 図解析図 or 図特性図 from here draws nothing; their boxes keep whatever image was last
    ''' assigned.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click

        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()


    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

        設計諸元設計.Instance.Show()
        設計諸元設計.Instance.BringToFront()

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        設計各種.Instance.Show()
        設計各種.Instance.BringToFront()


    End Sub

    ''' <summary>
    ''' The handler name and the control use a full-width digit ８, which keeps them distinct from
    ''' Button8 and Button8_Click above.
    ''' </summary>
    Private Sub Button８_Click(sender As Object, e As EventArgs) Handles Button８.Click

        解析動画.Instance.Show()
        解析動画.Instance.BringToFront()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        解析立体.Instance.Show()
        解析立体.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Opens the home detail settings and turns to the tab for the analysis selected on the home
    ''' form: RadioButton3 to RadioButton7 select TabPage1 to TabPage5. If none of these five is
    ''' checked, the tab shown last stays selected; if several were checked, the last test that
    ''' matches wins.
    ''' </summary>
    Private Sub Button22_Click_1(sender As Object, e As EventArgs) Handles Button22.Click


        HomeDetailSettingsForm.Instance.Show()
        HomeDetailSettingsForm.Instance.BringToFront()


        ' The radio buttons are read through ホーム.Instance, which is this form whenever it was
        ' created through that property.
        If ホーム.Instance.RadioButton3.Checked = True Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage1
        End If
        If ホーム.Instance.RadioButton4.Checked = True Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage2
        End If
        If ホーム.Instance.RadioButton5.Checked = True Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage3
        End If
        If ホーム.Instance.RadioButton6.Checked = True Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage4
        End If
        If ホーム.Instance.RadioButton7.Checked = True Then
            HomeDetailSettingsForm.Instance.TabControl1.SelectedTab = HomeDetailSettingsForm.Instance.TabPage5
        End If


    End Sub


    ''' <summary>
    ''' Same pattern for the second detail form: RadioButton11, 10, 9 and 8, which 解析設定 maps to
    ''' codes 10, 21, 24 and 22, select TabPage1 to TabPage4.
    ''' </summary>
    Private Sub Button34_Click_1(sender As Object, e As EventArgs) Handles Button34.Click


        DetailSettingsFormII.Instance.Show()
        DetailSettingsFormII.Instance.BringToFront()


        If ホーム.Instance.RadioButton11.Checked = True Then
            DetailSettingsFormII.Instance.TabControl1.SelectedTab = DetailSettingsFormII.Instance.TabPage1

        End If
        If ホーム.Instance.RadioButton10.Checked = True Then
            DetailSettingsFormII.Instance.TabControl1.SelectedTab = DetailSettingsFormII.Instance.TabPage2

        End If
        If ホーム.Instance.RadioButton9.Checked = True Then
            DetailSettingsFormII.Instance.TabControl1.SelectedTab = DetailSettingsFormII.Instance.TabPage3

        End If
        If ホーム.Instance.RadioButton8.Checked = True Then
            DetailSettingsFormII.Instance.TabControl1.SelectedTab = DetailSettingsFormII.Instance.TabPage4

        End If

    End Sub


    ''' <summary>
    ''' RadioButton15 and RadioButton14 select TabPage1 and TabPage2, RadioButton29 selects
    ''' TabPage4, RadioButton19 and RadioButton13 both select TabPage3, and RadioButton1 and
    ''' RadioButton2 both select TabPage5; in 解析設定 these buttons stand for codes 34, 36, 44, 40, 41,
    ''' 42 and 43.
    ''' </summary>
    Private Sub Button40_Click_1(sender As Object, e As EventArgs) Handles Button40.Click

        DetailSettingsForm.Instance.Show()
        DetailSettingsForm.Instance.BringToFront()

        If ホーム.Instance.RadioButton15.Checked = True Then
            DetailSettingsForm.Instance.TabControl1.SelectedTab = DetailSettingsForm.Instance.TabPage1

        End If
        If ホーム.Instance.RadioButton14.Checked = True Then
            DetailSettingsForm.Instance.TabControl1.SelectedTab = DetailSettingsForm.Instance.TabPage2

        End If

        If ホーム.Instance.RadioButton29.Checked = True Then
            DetailSettingsForm.Instance.TabControl1.SelectedTab = DetailSettingsForm.Instance.TabPage4

        End If

        If ホーム.Instance.RadioButton19.Checked = True Then
            DetailSettingsForm.Instance.TabControl1.SelectedTab = DetailSettingsForm.Instance.TabPage3

        End If

        If ホーム.Instance.RadioButton13.Checked = True Then
            DetailSettingsForm.Instance.TabControl1.SelectedTab = DetailSettingsForm.Instance.TabPage3

        End If

        If ホーム.Instance.RadioButton1.Checked = True Then
            DetailSettingsForm.Instance.TabControl1.SelectedTab = DetailSettingsForm.Instance.TabPage5

        End If
        If ホーム.Instance.RadioButton2.Checked = True Then
            DetailSettingsForm.Instance.TabControl1.SelectedTab = DetailSettingsForm.Instance.TabPage5

        End If


    End Sub


    ''' <summary>
    ''' Manual counterpart of Button22_Click: the same five home radio buttons choose the same tab
    ''' numbers, here on HomeManualForm.
    ''' </summary>
    Private Sub Button10_Click_1(sender As Object, e As EventArgs) Handles Button10.Click

        HomeManualForm.Instance.Show()
        HomeManualForm.Instance.BringToFront()

        If ホーム.Instance.RadioButton3.Checked = True Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage1
        End If
        If ホーム.Instance.RadioButton4.Checked = True Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage2
        End If
        If ホーム.Instance.RadioButton5.Checked = True Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage3
        End If
        If ホーム.Instance.RadioButton6.Checked = True Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage4
        End If
        If ホーム.Instance.RadioButton7.Checked = True Then
            HomeManualForm.Instance.TabControl1.SelectedTab = HomeManualForm.Instance.TabPage5
        End If


    End Sub

    ''' <summary>
    ''' Manual counterpart of Button34_Click, choosing HelpManualForm's TabPage1 to TabPage4 from
    ''' RadioButton11, 10, 9 and 8.
    ''' </summary>
    Private Sub Button20_Click_1(sender As Object, e As EventArgs) Handles Button20.Click


        HelpManualForm.Instance.Show()
        HelpManualForm.Instance.BringToFront()

        If ホーム.Instance.RadioButton11.Checked = True Then
            HelpManualForm.Instance.TabControl1.SelectedTab = HelpManualForm.Instance.TabPage1

        End If
        If ホーム.Instance.RadioButton10.Checked = True Then
            HelpManualForm.Instance.TabControl1.SelectedTab = HelpManualForm.Instance.TabPage2

        End If
        If ホーム.Instance.RadioButton9.Checked = True Then
            HelpManualForm.Instance.TabControl1.SelectedTab = HelpManualForm.Instance.TabPage3

        End If
        If ホーム.Instance.RadioButton8.Checked = True Then
            HelpManualForm.Instance.TabControl1.SelectedTab = HelpManualForm.Instance.TabPage4

        End If


    End Sub

    ''' <summary>
    ''' Like Button40_Click, but each choice has its own tab: RadioButton19 goes to TabPage3,
    ''' RadioButton13 to TabPage4, RadioButton1 to TabPage5, RadioButton2 to TabPage6 and
    ''' RadioButton29 to TabPage8.
    ''' </summary>
    Private Sub Button35_Click_1(sender As Object, e As EventArgs) Handles Button35.Click


        HomeManualForm2.Instance.Show()
        HomeManualForm2.Instance.BringToFront()

        If ホーム.Instance.RadioButton15.Checked = True Then
            HomeManualForm2.Instance.TabControl1.SelectedTab = HomeManualForm2.Instance.TabPage1

        End If
        If ホーム.Instance.RadioButton14.Checked = True Then
            HomeManualForm2.Instance.TabControl1.SelectedTab = HomeManualForm2.Instance.TabPage2

        End If

        If ホーム.Instance.RadioButton29.Checked = True Then
            HomeManualForm2.Instance.TabControl1.SelectedTab = HomeManualForm2.Instance.TabPage8

        End If

        If ホーム.Instance.RadioButton19.Checked = True Then
            HomeManualForm2.Instance.TabControl1.SelectedTab = HomeManualForm2.Instance.TabPage3

        End If

        If ホーム.Instance.RadioButton13.Checked = True Then
            HomeManualForm2.Instance.TabControl1.SelectedTab = HomeManualForm2.Instance.TabPage4

        End If

        If ホーム.Instance.RadioButton1.Checked = True Then
            HomeManualForm2.Instance.TabControl1.SelectedTab = HomeManualForm2.Instance.TabPage5

        End If
        If ホーム.Instance.RadioButton2.Checked = True Then
            HomeManualForm2.Instance.TabControl1.SelectedTab = HomeManualForm2.Instance.TabPage6

        End If


    End Sub

    ''' <summary>
    ''' Runs the analysis chosen on the home form. Order matters: the selection code ND is read
    ''' first, then every input the chosen path needs is parsed and range-checked, and only then are
    ''' the display-type radio buttons changed and the analysis routine called. A field that fails
    ''' clears its text box, shows its form and a caution message in 各種コーション表示, and ends the run
    ''' before any display setting is changed.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        Dim ND As Integer
        Dim STF As Integer
        Dim NDD As Integer

        ' The Double locals below receive parsed text box values; each pair of bounds is set just
        ' before the checks that use it.
        Dim SJYSD As Double
        Dim STOD As Double
        Dim NCFD As Double
        Dim SSQD As Double
        Dim SRQD As Double
        Dim SKFD As Double
        Dim SKFBD As Double
        Dim SAQD As Double
        Dim SGQD As Double
        Dim SRQD1 As Double
        Dim SKANDND As Double

        Dim SOX As Double
        Dim SOY As Double
        Dim SOZTSX As Double
        Dim SOZTSY As Double
        Dim SOZTSZ1 As Double

        Dim A1 As Double
        Dim A2 As Double
        Dim B1 As Double
        Dim B2 As Double
        Dim C1 As Double
        Dim C2 As Double
        Dim D1 As Double
        Dim D2 As Double
        Dim E1 As Double
        Dim E2 As Double

        Dim SALDD As Double
        Dim SAKKD As Double
        Dim SANDNDD As Double
        Dim SAKKDD As Double
        Dim STFD As Double
        Dim STMFD As Double
        Dim SULFD As Double
        Dim SKLFD As Double
        Dim SQOUD As Double
        Dim SAQQFD As Double
        Dim SYQSHD As Double
        Dim SEQSHD As Double
        Dim SDFMIN As Double
        Dim SDFMAX As Double

        Dim ST1FBD As Double
        Dim SSUBD As Double
        Dim SKYOD As Double
        Dim SHOKD As Double
        Dim SBUND As Double
        Dim SKANDKD As Double
        Dim SDF As Double

        Dim SOZTSZ6 As Double
        Dim STMOZTSZ6 As Double
        Dim SOZTSZ7 As Double
        Dim STMOZTSZ7 As Double
        Dim NCFE As Double
        Dim SSJDOF As Double

        Dim STSYD As Double
        Dim SNKFBD As Double
        Dim STOA As Double

        Dim SKS1 As Double
        Dim SKS2 As Double
        Dim SKS3 As Double
        Dim SRB1 As Double
        Dim SRB2 As Double
        Dim SRB3 As Double
        Dim SRB6 As Double
        Dim SRB7 As Double
        Dim SRB8 As Double

        Dim SNTFD As Double
        Dim STSZD As Double
        Dim SRAD As Double

        Dim SSKSYD As Double
        Dim SDOSD As Double
        Dim SDOTSTD As Double

        Dim 外形設計 As 設計外形
        Dim 設計基準 As 解析設計基準
        Dim 歯面基準 As 解析歯面基準
        Dim 歯面１ As ToothFlankAnalysisForm
        Dim 歯面１Ｂ As ToothSurfaceAnalysisForm
        Dim 接触面等 As 解析接触面等
        Dim 切り下げ As 解析切り下げ
        Dim データ変換 As 解析データ変換
        Dim データ変換Ｂ As 解析データ変換

        Dim TextBoxStrg As String
        Dim TextBoxStrg1 As String


        Dim Data(60) As Double


        ' Only Data(5), the selection code, is used here. 解析設定 leaves 0 in that slot when no
        ' analysis button is checked; 0 matches none of the code tests below, so such a run only
        ' validates, draws coordinates on 図解析図 and AnalysisDrawingFormB, and calls 解析図説明コントロール.
        Data = Instance.解析設定()


        ' The code arrives as a Double and is stored in an Integer; all codes are whole numbers,
        ' so nothing is rounded.
        ND = Data(5)

        ' For the undercut analysis (22), the current display type and the RadioButton12 or
        ' RadioButton16 choice are saved before RadioButton20 is forced. RadioButton20 is forced
        ' only after every factor has passed, and the saved choice is restored at the end of the
        ' method.
        If ND = 22 Then
            ' STF records which display-type button is checked and NDD which of RadioButton12 or
            ' RadioButton16 is; a value left at 0 means no button in that group was checked.
            If 設定表示設定.Instance.RadioButton21.Checked = True Then
                STF = 1
            ElseIf 設定表示設定.Instance.RadioButton20.Checked = True Then
                STF = 2
            ElseIf 設定表示設定.Instance.RadioButton22.Checked = True Then
                STF = 3
            ElseIf 設定表示設定.Instance.RadioButton23.Checked = True Then
                STF = 4
            End If
            If 設定表示設定.Instance.RadioButton12.Checked = True Then
                NDD = 1
            ElseIf 設定表示設定.Instance.RadioButton16.Checked = True Then
                NDD = 2
            End If
        End If


        ' Lower bounds for the five magnifications on 図解析図; the matching upper bound is the
        ' literal 100 in the checks below.
        SOX = 0.1
        SOY = 0.1
        SOZTSX = 0.1
        SOZTSY = 0.1
        SOZTSZ1 = 0.1

        TextBoxStrg = 図解析図.Instance.TextBox1.Text
        ' TryParse follows the current culture's number format. On failure the box is emptied,
        ' 図解析図 is shown and the caution window asks for a numeric entry before the run stops.
        If Double.TryParse(TextBoxStrg, SJYSD) Then

        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg1 = 図解析図.Instance.TextBox3.Text
        If Double.TryParse(TextBoxStrg1, STOD) Then

        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg = 図解析図.Instance.TextBox5.Text
        If Double.TryParse(TextBoxStrg, NCFD) Then

        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg = 図解析図.Instance.TextBox7.Text
        If Double.TryParse(TextBoxStrg, SSQD) Then

        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg = 図解析図.Instance.TextBox9.Text
        If Double.TryParse(TextBoxStrg, SRQD) Then

        Else
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を半角の数値で入力してください．"
            Exit Sub
        End If


        ' Range checks start only after all five fields have parsed. Both ends are inclusive
        ' because the tests use strict comparisons: 0.1 and 100 pass, while 0.09 or 100.5 fail and
        ' clear the box.
        If SJYSD < SOX Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If

        If 100 < SJYSD Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If

        If STOD < SOY Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If
        If 100 < STOD Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｓ表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If

        If NCFD < SOZTSX Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If
        If 100 < NCFD Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図Ｂ表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If

        If SSQD < SOZTSY Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If
        If 100 < SSQD Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox7.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図１表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If

        If SRQD < SOZTSZ1 Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を有効範囲内で入力してください．"
            Exit Sub

        End If
        If 100 < SRQD Then
            図解析図.Instance.Show()
            図解析図.Instance.TextBox9.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "解析図２表示倍率を有効範囲内で入力してください．"
            Exit Sub
        End If


        ' Only the undercut path, code 22, uses the characteristic drawing, so its magnification
        ' in 図特性図's TextBox5 is checked only then, with the narrower inclusive range 1 to 10; a
        ' value of 12 clears the box and stops the run.
        If ND = 22 Then
            A1 = 1
            A2 = 10

            TextBoxStrg = 図特性図.Instance.TextBox5.Text
            If Double.TryParse(TextBoxStrg, SKFD) Then

            Else
                図特性図.Instance.Show()
                図特性図.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "特性図表示倍率を半角の数値で入力してください．"
                Exit Sub
            End If

            If SKFD < A1 Then
                図特性図.Instance.Show()
                図特性図.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "特性図表示倍率を有効範囲内で入力してください．"
                Exit Sub
            End If
            If A2 < SKFD Then
                図特性図.Instance.Show()
                図特性図.Instance.TextBox5.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "特性図表示倍率を有効範囲内で入力してください．"
                Exit Sub
            End If

        End If

        ' Bounds for the five magnifications on 設定表示設定; all share the range 0.1 to 100, and E1 and
        ' E2 serve both wheel fields.
        B1 = 0.1
        B2 = 100


        C1 = 0.1
        C2 = 100

        D1 = 0.1
        D2 = 100

        E1 = 0.1
        E2 = 100

        ' Parse failures on 設定表示設定 stop the run at once, like the checks above.
        TextBoxStrg = 設定表示設定.Instance.TextBox1.Text
        If Double.TryParse(TextBoxStrg, SRQD1) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定一括倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg = 設定表示設定.Instance.TextBox2.Text
        If Double.TryParse(TextBoxStrg, SKANDND) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox2.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第1変数倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg = 設定表示設定.Instance.TextBox3.Text
        If Double.TryParse(TextBoxStrg, SGQD) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第2変数倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg = 設定表示設定.Instance.TextBox5.Text
        If Double.TryParse(TextBoxStrg, SKFBD) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第1変数倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        TextBoxStrg = 設定表示設定.Instance.TextBox4.Text
        If Double.TryParse(TextBoxStrg, SAQD) Then
        Else
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox4.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第2変数倍率を半角の数値で入力してください．"
            Exit Sub
        End If

        ' The range checks for 設定表示設定 form one ElseIf chain, so only the first failing field is
        ' reported. All the analysis work sits in the final Else, so any failure ends the method
        ' without an Exit Sub. For example, with TextBox1 at 50 and TextBox3 at 0.05, the chain
        ' passes the first four tests and stops at SGQD < D1.
        If SRQD1 < B1 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定一括倍率を有効範囲内で入力してください．"
        ElseIf B2 < SRQD1 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox1.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定一括倍率を有効範囲内で入力してください．"
        ElseIf SKANDND < C1 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox2.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第1変数倍率を有効範囲内で入力してください．"
        ElseIf C2 < SKANDND Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox2.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第1変数倍率を有効範囲内で入力してください．"
        ElseIf SGQD < D1 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第2変数倍率を有効範囲内で入力してください．"
        ElseIf D2 < SGQD Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ウォーム第2変数倍率を有効範囲内で入力してください．"
        ElseIf SKFBD < E1 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第1変数倍率を有効範囲内で入力してください．"
        ElseIf E2 < SKFBD Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第1変数倍率を有効範囲内で入力してください．"
        ElseIf SAQD < E1 Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox4.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第2変数倍率を有効範囲内で入力してください．"
        ElseIf E2 < SAQD Then
            設定表示設定.Instance.Show()
            設定表示設定.Instance.TextBox4.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "表示設定ホィール第2変数倍率を有効範囲内で入力してください．"
        Else

            ' The sliding, curvature, contact-gap and undercut width fields on
            ' DetailSettingsFormII are checked only for codes 10, 21, 24 and 22.
            If ND = 10 Or ND = 21 Or ND = 24 Or ND = 22 Then

                ' Inclusive limits, in check order: TextBox3 0.1 to 100, TextBox1 0 to 100,
                ' TextBox2 1 to 10000, TextBox4 0 to 360, TextBox5 0.1 to 10, TextBox8 0.0001 to 1
                ' and TextBox6 0.01 to 100.
                SALDD = 0.1
                SAKKD = 100

                SANDNDD = 0
                SAKKDD = 100

                STFD = 1
                STMFD = 10000
                SULFD = 0
                SKLFD = 360
                SQOUD = 0.1
                SAQQFD = 10
                SYQSHD = 0.0001
                SEQSHD = 1
                SDFMIN = 0.01
                SDFMAX = 100

                ' All seven fields are parsed before any range is checked, so a non-numeric entry
                ' is reported ahead of an out-of-range one even when the out-of-range field comes
                ' earlier.
                TextBoxStrg = DetailSettingsFormII.Instance.TextBox3.Text
                If Double.TryParse(TextBoxStrg, ST1FBD) Then
                Else
                    ' DetailSettingsFormII is shown before the caution so the emptied box is
                    ' visible next to the message.
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox3.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり倍率係数を半角の数値で入力してください．"
                    Exit Sub
                End If


                TextBoxStrg = DetailSettingsFormII.Instance.TextBox1.Text
                If Double.TryParse(TextBoxStrg, SSUBD) Then
                Else
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox1.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり表示数を半角の数値で入力してください．"
                    Exit Sub
                End If

                TextBoxStrg = DetailSettingsFormII.Instance.TextBox2.Text
                If Double.TryParse(TextBoxStrg, SKYOD) Then
                Else
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox2.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                TextBoxStrg = DetailSettingsFormII.Instance.TextBox4.Text
                If Double.TryParse(TextBoxStrg, SHOKD) Then
                Else
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox4.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率方向を半角の数値で入力してください．"
                    Exit Sub
                End If

                TextBoxStrg = DetailSettingsFormII.Instance.TextBox5.Text
                If Double.TryParse(TextBoxStrg, SBUND) Then
                Else
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox5.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率分割倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                TextBoxStrg = DetailSettingsFormII.Instance.TextBox8.Text
                If Double.TryParse(TextBoxStrg, SKANDKD) Then
                Else
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox8.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯あたり隙間を半角の数値で入力してください．"
                    Exit Sub
                End If


                TextBoxStrg = DetailSettingsFormII.Instance.TextBox6.Text
                If Double.TryParse(TextBoxStrg, SDF) Then
                Else
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox6.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ切り下げ歯幅を半角の数値で入力してください．"
                    Exit Sub
                End If


                ' Each field fails only when strictly outside its range; for TextBox4, 360 passes
                ' and 360.5 is refused.
                If ST1FBD < SALDD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox3.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり倍率係数を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If SAKKD < ST1FBD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox3.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり倍率係数を有効範囲内で入力してください．"
                    Exit Sub
                End If


                If SSUBD < SANDNDD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox1.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり表示数を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If SAKKDD < SSUBD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox1.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱすべり表示数を有効範囲内で入力してください．"
                    Exit Sub
                End If


                If SKYOD < STFD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox2.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率倍率を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If STMFD < SKYOD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox2.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率倍率を有効範囲内で入力してください．"
                    Exit Sub
                End If

                If SHOKD < SULFD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox4.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率方向を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If SKLFD < SHOKD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox4.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率方向を有効範囲内で入力してください．"
                    Exit Sub
                End If


                If SBUND < SQOUD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox5.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率分割倍率を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If SAQQFD < SBUND Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox5.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ曲率分割倍率を有効範囲内で入力してください．"
                    Exit Sub
                End If


                If SKANDKD < SYQSHD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox8.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯あたり隙間を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If SEQSHD < SKANDKD Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox8.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ歯あたり隙間を有効範囲内で入力してください．"
                    Exit Sub
                End If


                If SDF < SDFMIN Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox6.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ切り下げ歯幅を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If SDFMAX < SDF Then
                    DetailSettingsFormII.Instance.Show()
                    DetailSettingsFormII.Instance.TextBox6.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅱ切り下げ歯幅を有効範囲内で入力してください．"
                    Exit Sub
                End If


            End If


            ' The two magnification fields on DetailSettingsForm are checked only for codes 34, 36
            ' and 40 to 43; code 44 skips them. Both accept 0.1 to 10 inclusive.
            If ND = 34 Or ND = 36 Or ND = 40 Or ND = 41 Or ND = 42 Or ND = 43 Then

                SOZTSZ6 = 0.1
                STMOZTSZ6 = 10
                SOZTSZ7 = 0.1
                STMOZTSZ7 = 10

                TextBoxStrg = DetailSettingsForm.Instance.TextBox11.Text
                If Double.TryParse(TextBoxStrg, NCFE) Then
                Else
                    DetailSettingsForm.Instance.Show()
                    DetailSettingsForm.Instance.TextBox11.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ動画倍率を半角の数値で入力してください．"
                    Exit Sub
                End If

                TextBoxStrg = DetailSettingsForm.Instance.TextBox12.Text
                If Double.TryParse(TextBoxStrg, SSJDOF) Then
                Else
                    DetailSettingsForm.Instance.Show()
                    DetailSettingsForm.Instance.TextBox12.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ立体倍率を半角の数値で入力してください．"
                    Exit Sub
                End If


                ' Range checks follow both parses; 10 passes, while 10.5 is refused and clears the
                ' box.
                If NCFE < SOZTSZ6 Then
                    DetailSettingsForm.Instance.Show()
                    DetailSettingsForm.Instance.TextBox11.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ動画倍率を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If STMOZTSZ6 < NCFE Then
                    DetailSettingsForm.Instance.Show()
                    DetailSettingsForm.Instance.TextBox11.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ動画倍率を有効範囲内で入力してください．"
                    Exit Sub
                End If

                If SSJDOF < SOZTSZ7 Then
                    DetailSettingsForm.Instance.Show()
                    DetailSettingsForm.Instance.TextBox12.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ立体倍率を有効範囲内で入力してください．"
                    Exit Sub
                End If
                If STMOZTSZ7 < SSJDOF Then
                    DetailSettingsForm.Instance.Show()
                    DetailSettingsForm.Instance.TextBox12.Text = ""
                    各種コーション表示.Show()
                    各種コーション表示.Label1.Text = "ホーム詳細設定Ⅲ立体倍率を有効範囲内で入力してください．"
                    Exit Sub


                End If

            End If

            ' With 20 forced, STSYD below becomes 1 for code 22, but none of the adjustment rules
            ' lists 22, so 20 stays in effect while 切り下げコントロール runs.
            If ND = 22 Then
                設定表示設定.Instance.RadioButton20.Checked = True
            End If

            ' Animation and 3D codes 40 to 43 skip the display-type adjustment and the coordinate
            ' drawing, and go straight to their routines further down.
            If ND = 40 Or ND = 41 Or ND = 42 Or ND = 43 Then

            Else

                ' The three flags capture the display type before any of the Select blocks below
                ' changes it, so each rule reads the user's choice rather than a value another
                ' rule has just set. ND has a single value, so at most one of these blocks acts.
                If 設定表示設定.Instance.RadioButton20.Checked = True Then
                    STSYD = 1
                End If
                If 設定表示設定.Instance.RadioButton22.Checked = True Then
                    SNKFBD = 1
                End If
                If 設定表示設定.Instance.RadioButton23.Checked = True Then
                    STOA = 1
                End If

                ' For code 32, display type 20 or 23 is replaced by 22; 21 and 22 are left as they
                ' are.
                Select Case ND
                    Case 32
                        If STSYD = 1 Then
                            設定表示設定.Instance.RadioButton22.Checked = True
                        End If
                        If STOA = 1 Then
                            設定表示設定.Instance.RadioButton22.Checked = True
                        End If
                End Select

                ' Codes 5, 7, 10, 21 and 24 move to 23 when 20 or 22 was chosen; for example, with
                ' RadioButton20 checked and code 10, RadioButton23 becomes checked before drawing.
                Select Case ND
                    Case 5, 7, 10, 21, 24
                        If STSYD = 1 Then
                            設定表示設定.Instance.RadioButton23.Checked = True
                        End If
                        If SNKFBD = 1 Then
                            設定表示設定.Instance.RadioButton23.Checked = True
                        End If
                End Select

                ' Code 6 replaces display type 23 with 22.
                Select Case ND
                    Case 6
                        If STOA = 1 Then
                            設定表示設定.Instance.RadioButton22.Checked = True
                        End If
                End Select

                ' Codes 34, 36 and 44 replace display type 22 or 23 with 20.
                Select Case ND
                    Case 34, 36, 44
                        If SNKFBD = 1 Then
                            設定表示設定.Instance.RadioButton20.Checked = True
                        End If
                        If STOA = 1 Then
                            設定表示設定.Instance.RadioButton20.Checked = True
                        End If
                End Select

                図解析図.Instance.Show()
                図解析図.Instance.BringToFront()
                図解析図.Instance.座標コントロール()
                図解析図.Instance.Refresh()
                ' The second coordinate routine is reached through My.Forms' default instance of
                ' AnalysisDrawingFormB rather than an Instance property. It runs after 図解析図's own
                ' coordinate routine, and a Refresh after each forces the box to repaint between
                ' them.
                My.Forms.AnalysisDrawingFormB.座標コントロールＢ()
                図解析図.Instance.Refresh()

            End If

            ' Dispatch for the design and basic analysis codes. Design codes 32, 33 and 31 open
            ' their form first; codes 4 and 6 build a new analysis object for each run, so these
            ' locals carry nothing over between clicks.
            Select Case ND

                Case 32
                    図解析図.Instance.Show()
                    図解析図.Instance.BringToFront()
                    外形設計 = New 設計外形
                    外形設計.外形コントロール()
                    図解析図.Instance.Refresh()

                ' Code 33 runs two routines on 設計諸元設計 in sequence: the main-specification control
                ' first, then the specification control.
                Case 33
                    設計諸元設計.Instance.Show()
                    設計諸元設計.Instance.BringToFront()
                    設計諸元設計.Instance.主要諸元コントロール()
                    設計諸元設計.Instance.諸元コントロール()

                ' Code 31 shows 設計各種 and runs its design routine.
                Case 31
                    設計各種.Instance.Show()
                    設計各種.Instance.BringToFront()
                    設計各種.Instance.各種設計コントロール()
                Case 4
                    設計基準 = New 解析設計基準
                    設計基準.設計基準コントロール()
                    図解析図.Instance.Refresh()
                Case 6
                    歯面基準 = New 解析歯面基準
                    歯面基準.歯面基準コントロール()
                    図解析図.Instance.Refresh()

                ' Tooth flank path. No adjustment rule above covers this code, so a user choice of
                ' RadioButton23 is still in place. It is refused here when combined with
                ' RadioButton2, RadioButton3 or CheckBox30 on HomeDetailSettingsForm: all drawing
                ' boxes are blanked, the home form is brought forward and the reason is shown.
                Case 1, 3

                    If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True And 設定表示設定.Instance.RadioButton23.Checked = True Then
                        ' 画面クリア runs first so nothing from this run's coordinate drawing or from
                        ' earlier runs stays on screen beside the caution.
                        Call 画面クリア()
                        Instance.BringToFront()
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "複歯面の場合，ホーム画面の表示タイプ選択でかみあい諸元以外を選択してください．"
                        各種コーション表示.Refresh()
                        Exit Sub
                    End If
                    If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True And 設定表示設定.Instance.RadioButton23.Checked = True Then
                        Call 画面クリア()
                        Instance.BringToFront()
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "全歯面の場合，ホーム画面の表示タイプ選択でかみあい諸元以外を選択してください．"
                        各種コーション表示.Refresh()
                        Exit Sub
                    End If
                    If HomeDetailSettingsForm.Instance.CheckBox30.Checked = True And 設定表示設定.Instance.RadioButton23.Checked = True Then
                        Call 画面クリア()
                        Instance.BringToFront()
                        各種コーション表示.Show()
                        各種コーション表示.Label1.Text = "ラック選択の場合，ホーム画面の表示タイプ選択でかみあい諸元以外を選択してください．"
                        各種コーション表示.Refresh()
                        Exit Sub
                    End If

                    図解析図.Instance.Show()
                    図解析図.Instance.Refresh()
                    図解析図.Instance.BringToFront()
                    ' The two analyses are separate tests. With CheckBox33 and CheckBox32 both
                    ' checked, ToothFlankAnalysisForm runs first and ToothSurfaceAnalysisForm
                    ' second; with neither pair checked, only the coordinate drawing done above
                    ' remains.
                    If HomeDetailSettingsForm.Instance.CheckBox33.Checked = True Or HomeDetailSettingsForm.Instance.CheckBox30.Checked = True Then
                        歯面１ = New ToothFlankAnalysisForm
                        歯面１.RunToothSurfaceAnalysis()
                    End If
                    If HomeDetailSettingsForm.Instance.CheckBox32.Checked = True Or HomeDetailSettingsForm.Instance.CheckBox24.Checked = True Then
                        歯面１Ｂ = New ToothSurfaceAnalysisForm
                        歯面１Ｂ.ControlToothSurface()
                    End If
                    図解析図.Instance.Refresh()
                ' Contact analysis is shared by codes 5, 7, 10, 21 and 24, and each run creates a
                ' new 解析接触面等.
                Case 5
                    接触面等 = New 解析接触面等
                    接触面等.接触面等コントロール()
                    図解析図.Instance.Refresh()
                Case 7
                    接触面等 = New 解析接触面等
                    接触面等.接触面等コントロール()
                    図解析図.Instance.Refresh()

            End Select

            ' A second dispatch for codes 10, 21, 24 and 22; a code handled here matches none of
            ' the cases in the block above.
            Select Case ND
                Case 10
                    接触面等 = New 解析接触面等
                    接触面等.接触面等コントロール()
                    図解析図.Instance.Refresh()
                Case 21
                    接触面等 = New 解析接触面等
                    接触面等.接触面等コントロール()
                    図解析図.Instance.Refresh()
                Case 24
                    接触面等 = New 解析接触面等
                    接触面等.接触面等コントロール()
                    図解析図.Instance.Refresh()

                Case 22
                    ' RadioButton24 is checked only while 切り下げコントロール runs, so code that reads it
                    ' during that call sees it set, and the form is left with it cleared
                    ' afterwards.
                    Instance.RadioButton24.Checked = True
                    図特性図.Instance.Show()
                    図特性図.Instance.Refresh()
                    図特性図.Instance.BringToFront()
                    切り下げ = New 解析切り下げ
                    切り下げ.切り下げコントロール()
                    Instance.RadioButton24.Checked = False

            End Select

            ' Follow-up routines for codes 34, 36, 44 and 40 to 43. For code 34, the flank choices
            ' on DetailSettingsForm are copied into HomeDetailSettingsForm's radio buttons so the
            ' analysis routines run with them, and the home detail choices saved in SRB1 to SRB8
            ' are written back afterwards. The display type is not restored for this code.
            Select Case ND
                Case 1, 34
                    If 設定表示設定.Instance.RadioButton20.Checked = True Then
                        SKS1 = 1
                    End If
                    If 設定表示設定.Instance.RadioButton22.Checked = True Then
                        SKS2 = 1
                    End If
                    If 設定表示設定.Instance.RadioButton23.Checked = True Then
                        SKS3 = 1
                    End If

                    ' HomeDetailSettingsForm's current choices are saved before they are
                    ' overwritten below; a flag left at 0 means that button was not checked.
                    If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                        SRB6 = 1
                    End If
                    If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                        SRB7 = 1
                    End If
                    If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                        SRB8 = 1
                    End If

                    If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                        SRB1 = 1
                    End If
                    If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                        SRB2 = 1
                    End If
                    If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                        SRB3 = 1
                    End If

                    ' For code 34 the adjustment block above has already switched 22 or 23 to 20,
                    ' so SKS2 and SKS3 stay 0 here for that code.
                    If SKS2 = 1 Then
                        設定表示設定.Instance.RadioButton20.Checked = True
                    End If
                    If SKS3 = 1 Then
                        設定表示設定.Instance.RadioButton20.Checked = True
                    End If

                    ' DetailSettingsForm RadioButton17, 12 and 11 map to HomeDetailSettingsForm
                    ' RadioButton6, 7 and 8, and RadioButton25 and 26 map to RadioButton1 and 2;
                    ' RadioButton3 has no source and keeps its state during the analysis.
                    If DetailSettingsForm.Instance.RadioButton17.Checked = True Then
                        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
                    End If
                    If DetailSettingsForm.Instance.RadioButton12.Checked = True Then
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    End If
                    If DetailSettingsForm.Instance.RadioButton11.Checked = True Then
                        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True
                    End If

                    If DetailSettingsForm.Instance.RadioButton25.Checked = True Then
                        HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
                    End If
                    If DetailSettingsForm.Instance.RadioButton26.Checked = True Then
                        HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                    End If
                    ' DetailSettingsForm RadioButton2 selects the flank analysis and RadioButton1
                    ' the surface analysis; 解析設定 reports these same buttons as SRITD 2 and 3.
                    If DetailSettingsForm.Instance.RadioButton2.Checked = True Then
                        歯面１ = New ToothFlankAnalysisForm
                        歯面１.RunToothSurfaceAnalysis()
                    End If
                    If DetailSettingsForm.Instance.RadioButton1.Checked = True Then
                        歯面１Ｂ = New ToothSurfaceAnalysisForm
                        歯面１Ｂ.ControlToothSurface()
                    End If
                    ' Re-checking each saved button puts the earlier choice back; for auto-check
                    ' radio buttons sharing one container, checking one clears its siblings, which
                    ' undoes the copied selection.
                    If SRB6 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton6.Checked = True
                    End If
                    If SRB7 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton7.Checked = True
                    End If
                    If SRB8 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton8.Checked = True

                    End If
                    If SRB1 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton1.Checked = True
                    End If
                    If SRB2 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton2.Checked = True
                    End If
                    If SRB3 = 1 Then
                        HomeDetailSettingsForm.Instance.RadioButton3.Checked = True
                    End If

                ' Code 36 gets the same display-type handling with its own flags, and picks the
                ' flank or surface analysis from DetailSettingsForm RadioButton4 or RadioButton3,
                ' the buttons 解析設定 reports as SDOGD 2 and 3. No home detail settings are swapped
                ' for this code.
                Case 36
                    If 設定表示設定.Instance.RadioButton20.Checked = True Then
                        SNTFD = 1
                    End If
                    If 設定表示設定.Instance.RadioButton22.Checked = True Then
                        STSZD = 1
                    End If
                    If 設定表示設定.Instance.RadioButton23.Checked = True Then
                        SRAD = 1
                    End If

                    ' As with code 34, the adjustment block above has already moved 22 or 23 to 20
                    ' for code 36, so these two flags stay 0.
                    If STSZD = 1 Then
                        設定表示設定.Instance.RadioButton20.Checked = True
                    End If
                    If SRAD = 1 Then
                        設定表示設定.Instance.RadioButton20.Checked = True
                    End If

                    If DetailSettingsForm.Instance.RadioButton4.Checked = True Then
                        歯面１ = New ToothFlankAnalysisForm
                        歯面１.RunToothSurfaceAnalysis()
                    End If
                    If DetailSettingsForm.Instance.RadioButton3.Checked = True Then
                        歯面１Ｂ = New ToothSurfaceAnalysisForm
                        歯面１Ｂ.ControlToothSurface()
                    End If

                ' Code 44 runs data conversion. DetailSettingsForm RadioButton21 selects
                ' データ変換コントロール and RadioButton18 selects ConvertToothFace2Control, each on a new
                ' 解析データ変換; the two tests are independent.
                Case 1, 44
                    If 設定表示設定.Instance.RadioButton20.Checked = True Then
                        SSKSYD = 1
                    End If
                    If 設定表示設定.Instance.RadioButton22.Checked = True Then
                        SDOSD = 1
                    End If
                    If 設定表示設定.Instance.RadioButton23.Checked = True Then
                        SDOTSTD = 1
                    End If

                    ' Display type 20 is again enforced, as the adjustment block did for code 44
                    ' before drawing.
                    If SDOSD = 1 Then
                        設定表示設定.Instance.RadioButton20.Checked = True
                    End If
                    If SDOTSTD = 1 Then
                        設定表示設定.Instance.RadioButton20.Checked = True
                    End If

                    If DetailSettingsForm.Instance.RadioButton21.Checked = True Then
                        データ変換 = New 解析データ変換
                        データ変換.データ変換コントロール()
                    End If
                    If DetailSettingsForm.Instance.RadioButton18.Checked = True Then
                        データ変換Ｂ = New 解析データ変換
                        データ変換Ｂ.ConvertToothFace2Control()
                    End If

                ' Codes 40 to 43 call the animation and 3D routines on their forms' shared
                ' instances; they skipped the coordinate drawing above.
                Case 40
                    解析動画.Instance.歯面１動画制作コントロール()

                Case 41
                    解析動画.Instance.歯面１動画コントロール()

                Case 42
                    解析立体.Instance.歯面１立体制作コントロール()

                Case 43
                    解析立体.Instance.歯面１立体コントロール()

                ' Codes 37, 38 and 39 run nothing at this step.
                Case 37, 38, 39


            End Select

            設計諸元設計.Instance.解析図説明コントロール()

            ' STF maps back 1 to RadioButton21, 2 to 20, 3 to 22 and 4 to 23, and NDD 1 to
            ' RadioButton12 and 2 to RadioButton16. When STF is 0 because no display button was
            ' checked at the start, RadioButton20 stays checked after the run.
            Select Case ND
                Case 22
                    If STF = 1 Then
                        設定表示設定.Instance.RadioButton21.Checked = True
                    ElseIf STF = 2 Then
                        設定表示設定.Instance.RadioButton20.Checked = True
                    ElseIf STF = 3 Then
                        設定表示設定.Instance.RadioButton22.Checked = True
                    ElseIf STF = 4 Then
                        設定表示設定.Instance.RadioButton23.Checked = True
                    End If
                    If NDD = 1 Then
                        設定表示設定.Instance.RadioButton12.Checked = True
                    ElseIf NDD = 2 Then
                        設定表示設定.Instance.RadioButton16.Checked = True
                    End If
            End Select

        End If

    End Sub


    ''' <summary>
    ''' Builds the settings array from radio buttons on this form and on the detail settings forms.
    ''' The home form's analysis buttons are tested in a fixed order and the first checked one sets
    ''' ND: RadioButton8 gives 22 and RadioButton19 gives 40, for example, and with none checked ND
    ''' stays 0. Each other group is coded by which button is checked, and a group with no checked
    ''' button stays 0.
    ''' </summary>
    Public Function 解析設定() As Double()

        Dim SAKKD As Integer
        Dim SZODD As Integer
        Dim STOSYD As Integer
        Dim SLK As Integer
        Dim SKMOLQ As Integer
        Dim SSYUD As Integer
        Dim SHYOD As Integer
        Dim SAQQRQ As Integer
        Dim SBUND As Integer
        Dim SOMEI As Integer
        Dim SAQB As Integer
        Dim SRITD As Integer
        Dim SDOGD As Integer
        ' ND is a Double because it goes straight into the Double array; Button2_Click narrows it
        ' back to Integer.
        Dim ND As Double


        If RadioButton25.Checked = True Then
            ND = 32
        ElseIf RadioButton35.Checked = True Then
            ND = 33
        ElseIf RadioButton36.Checked = True Then
            ND = 31
        ElseIf RadioButton3.Checked = True Then
            ND = 4
        ElseIf RadioButton4.Checked = True Then
            ND = 6
        ElseIf RadioButton5.Checked = True Then
            ND = 3
        ElseIf RadioButton6.Checked = True Then
            ND = 5
        ElseIf RadioButton7.Checked = True Then
            ND = 7
        ElseIf RadioButton11.Checked = True Then
            ND = 10
        ElseIf RadioButton10.Checked = True Then
            ND = 21
        ElseIf RadioButton9.Checked = True Then
            ND = 24
        ElseIf RadioButton8.Checked = True Then
            ND = 22
        ElseIf RadioButton15.Checked = True Then
            ND = 34
        ElseIf RadioButton14.Checked = True Then
            ND = 36
        ElseIf RadioButton29.Checked = True Then
            ND = 44
        ElseIf RadioButton19.Checked = True Then
            ND = 40
        ElseIf RadioButton13.Checked = True Then
            ND = 41
        ElseIf RadioButton1.Checked = True Then
            ND = 42
        ElseIf RadioButton2.Checked = True Then
            ND = 43

        End If

        ' HomeDetailSettingsForm RadioButton7, 6 and 8 give 1, 2 and 4; this group has no code 3.
        If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
            SAKKD = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
            SAKKD = 2
        ElseIf HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
            SAKKD = 4
        End If

        ' These codes do not follow button order: RadioButton1 gives 1, RadioButton2 gives 3 and
        ' RadioButton3 gives 2.
        If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
            SZODD = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
            SZODD = 3
        ElseIf HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
            SZODD = 2
        End If

        If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
            STOSYD = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
            STOSYD = 2
        End If

        If HomeDetailSettingsForm.Instance.RadioButton10.Checked = True Then
            SLK = 1
        ElseIf HomeDetailSettingsForm.Instance.RadioButton9.Checked = True Then
            SLK = 2
        End If
        If DetailSettingsFormII.Instance.RadioButton9.Checked = True Then
            SKMOLQ = 1
        ElseIf DetailSettingsFormII.Instance.RadioButton10.Checked = True Then
            SKMOLQ = 2
        ElseIf DetailSettingsFormII.Instance.RadioButton3.Checked = True Then
            SKMOLQ = 3
        End If
        If DetailSettingsFormII.Instance.RadioButton1.Checked = True Then
            SSYUD = 1
        ElseIf DetailSettingsFormII.Instance.RadioButton2.Checked = True Then
            SSYUD = 2
        End If

        If DetailSettingsFormII.Instance.RadioButton6.Checked = True Then
            SHYOD = 1
        ElseIf DetailSettingsFormII.Instance.RadioButton5.Checked = True Then
            SHYOD = 2
        ElseIf DetailSettingsFormII.Instance.RadioButton4.Checked = True Then
            SHYOD = 3
        End If
        If DetailSettingsFormII.Instance.RadioButton7.Checked = True Then
            SAQQRQ = 1
        ElseIf DetailSettingsFormII.Instance.RadioButton8.Checked = True Then
            SAQQRQ = 2
        End If
        ' This group starts at 4: RadioButton12 gives 4 and RadioButton11 gives 5.
        If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then
            SBUND = 4
        ElseIf DetailSettingsFormII.Instance.RadioButton11.Checked = True Then
            SBUND = 5
        End If
        If DetailSettingsFormII.Instance.RadioButton17.Checked = True Then
            SOMEI = 1
        ElseIf DetailSettingsFormII.Instance.RadioButton18.Checked = True Then
            SOMEI = 2
        End If
        If DetailSettingsFormII.Instance.RadioButton15.Checked = True Then
            SAQB = 1
        ElseIf DetailSettingsFormII.Instance.RadioButton16.Checked = True Then
            SAQB = 2

        End If
        ' SRITD and SDOGD use the values 2 and 3 and read the same DetailSettingsForm buttons that
        ' Button2_Click uses to pick the flank or surface analysis for codes 34 and 36.
        If DetailSettingsForm.Instance.RadioButton2.Checked = True Then
            SRITD = 2
        ElseIf DetailSettingsForm.Instance.RadioButton1.Checked = True Then
            SRITD = 3
        End If
        If DetailSettingsForm.Instance.RadioButton4.Checked = True Then
            SDOGD = 2
        ElseIf DetailSettingsForm.Instance.RadioButton3.Checked = True Then
            SDOGD = 3
        End If

        ' Data(60) has 61 slots, indices 0 to 60; only the fourteen slots assigned below get
        ' values and the rest stay 0.
        Dim Data(60) As Double


        ' Slot 5 holds the selection code that Button2_Click dispatches on; every other code has a
        ' fixed slot, so code reading the array must use these same indices.
        Data(5) = ND


        Data(30) = SAKKD

        Data(33) = SZODD
        Data(39) = STOSYD

        Data(36) = SLK

        Data(40) = SKMOLQ

        Data(41) = SSYUD
        Data(2) = SHYOD
        Data(10) = SAQQRQ
        Data(15) = SBUND
        Data(11) = SOMEI
        Data(12) = SAQB
        Data(37) = SRITD
        Data(25) = SDOGD
        解析設定 = Data


    End Function

#End Region


End Class
