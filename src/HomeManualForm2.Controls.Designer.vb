<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Code added to this constructor should go after InitializeComponent. Until that call runs,
    ''' every control field below is Nothing, and touching one throws NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class still frees the window handle and child
        ' controls even if disposing the component container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects may already be finalized, so the container is skipped. It can also be
            ' Nothing if the form has no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonB5 As Button
    Friend WithEvents Panel16 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents ButtonB2 As Button
    Friend WithEvents ButtonB1 As Button
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents ButtonB3 As Button
    Friend WithEvents ButtonB4 As Button
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Panel36 As Panel
    Friend WithEvents Label24 As Label
    Friend WithEvents Panel37 As Panel
    Friend WithEvents Label25 As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Panel38 As Panel
    Friend WithEvents Label26 As Label
    Friend WithEvents Button16 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents Panel35 As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents Panel39 As Panel
    Friend WithEvents Panel40 As Panel
    Friend WithEvents Label23 As Label
    Friend WithEvents Button15 As Button
    Friend WithEvents Panel41 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents Button18 As Button
    Friend WithEvents Button19 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents Button17 As Button
    Friend WithEvents Button25 As Button
    Friend WithEvents Button22 As Button
    Friend WithEvents Button23 As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button26 As Button
    Friend WithEvents Button24 As Button
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Panel42 As Panel
    Friend WithEvents Panel43 As Panel
    Friend WithEvents Button29 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Button30 As Button
    Friend WithEvents Button31 As Button
    Friend WithEvents Panel44 As Panel
    Friend WithEvents Button32 As Button
    Friend WithEvents Label28 As Label
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents TextBox7 As TextBox
End Class
