<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeManualForm
    Inherits System.Windows.Forms.Form

    Private Shared _instance As HomeManualForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDH As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonAH As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents ButtonBH As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCH As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents ButtonEH As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButtonA18 As System.Windows.Forms.Button
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonA17 As System.Windows.Forms.Button
    Friend WithEvents ButtonA16 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ButtonA15 As System.Windows.Forms.Button
    Friend WithEvents ButtonA13 As System.Windows.Forms.Button
    Friend WithEvents ButtonA12 As System.Windows.Forms.Button
    Friend WithEvents ButtonA11 As System.Windows.Forms.Button
    Friend WithEvents ButtonA14 As System.Windows.Forms.Button
    Friend WithEvents ButtonA10 As System.Windows.Forms.Button
    Friend WithEvents ButtonA8 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonA7 As System.Windows.Forms.Button
    Friend WithEvents ButtonA6 As System.Windows.Forms.Button
    Friend WithEvents ButtonA9 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButtonA5 As System.Windows.Forms.Button
    Friend WithEvents ButtonA4 As System.Windows.Forms.Button
    Friend WithEvents ButtonA1 As System.Windows.Forms.Button
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonA3 As System.Windows.Forms.Button
    Friend WithEvents ButtonA2 As System.Windows.Forms.Button
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonB12 As System.Windows.Forms.Button
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents ButtonB9 As System.Windows.Forms.Button
    Friend WithEvents ButtonB7 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ButtonB6 As System.Windows.Forms.Button
    Friend WithEvents ButtonB5 As System.Windows.Forms.Button
    Friend WithEvents ButtonB8 As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ButtonB4 As System.Windows.Forms.Button
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ButtonB11 As System.Windows.Forms.Button
    Friend WithEvents ButtonB10 As System.Windows.Forms.Button
    Friend WithEvents ButtonB1 As System.Windows.Forms.Button
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ButtonB3 As System.Windows.Forms.Button
    Friend WithEvents ButtonB2 As System.Windows.Forms.Button
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents SectionCButton16 As System.Windows.Forms.Button
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents SectionCButton13 As System.Windows.Forms.Button
    Friend WithEvents SectionCButton11 As System.Windows.Forms.Button
    Friend WithEvents SectionCButton15 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SectionCButton14 As System.Windows.Forms.Button
    Friend WithEvents SectionCButton10 As System.Windows.Forms.Button
    Friend WithEvents ButtonC9 As System.Windows.Forms.Button
    Friend WithEvents SectionCButton12 As System.Windows.Forms.Button
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ButtonC8 As System.Windows.Forms.Button
    Friend WithEvents ButtonC7 As System.Windows.Forms.Button
    Friend WithEvents ButtonC6 As System.Windows.Forms.Button
    Friend WithEvents ButtonC1 As System.Windows.Forms.Button
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents ButtonC4 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonC3 As System.Windows.Forms.Button
    Friend WithEvents ButtonC2 As System.Windows.Forms.Button
    Friend WithEvents ButtonC5 As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SectionCButton17 As System.Windows.Forms.Button
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ButtonD11 As System.Windows.Forms.Button
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents ButtonD9 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ButtonD7 As System.Windows.Forms.Button
    Friend WithEvents ButtonD6 As System.Windows.Forms.Button
    Friend WithEvents ButtonD10 As System.Windows.Forms.Button
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ButtonD5 As System.Windows.Forms.Button
    Friend WithEvents ButtonD4 As System.Windows.Forms.Button
    Friend WithEvents ButtonD3 As System.Windows.Forms.Button
    Friend WithEvents ButtonD1 As System.Windows.Forms.Button
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ButtonD2 As System.Windows.Forms.Button
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents ButtonD14 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonD13 As System.Windows.Forms.Button
    Friend WithEvents ButtonD12 As System.Windows.Forms.Button
    Friend WithEvents ButtonD15 As System.Windows.Forms.Button
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ButtonE10 As System.Windows.Forms.Button
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ButtonE9 As System.Windows.Forms.Button
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents ButtonE7 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ButtonE6 As System.Windows.Forms.Button
    Friend WithEvents ButtonE5 As System.Windows.Forms.Button
    Friend WithEvents ButtonE8 As System.Windows.Forms.Button
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ButtonE4 As System.Windows.Forms.Button
    Friend WithEvents ButtonE3 As System.Windows.Forms.Button
    Friend WithEvents ButtonE1 As System.Windows.Forms.Button
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ButtonE2 As System.Windows.Forms.Button
    Friend WithEvents ButtonD8 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ButtonE4b As System.Windows.Forms.Button
    Friend WithEvents ButtonE3b As System.Windows.Forms.Button
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ButtonE9b As System.Windows.Forms.Button
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ButtonE6b As System.Windows.Forms.Button
    Friend WithEvents ButtonE5b As System.Windows.Forms.Button
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ButtonE8b As System.Windows.Forms.Button
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ButtonE2b As System.Windows.Forms.Button
    Friend WithEvents ButtonE1b As System.Windows.Forms.Button
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents ButtonESb As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4b As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4b As System.Windows.Forms.TextBox
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents Button14b As System.Windows.Forms.Button
    Friend WithEvents Button17b As System.Windows.Forms.Button
    Friend WithEvents Button18b As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button19b As System.Windows.Forms.Button
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents ButtonFSb As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5b As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox5b As System.Windows.Forms.TextBox
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDS2 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
