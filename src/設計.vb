''' <summary>
''' Defines an empty MDI child window, 284 by 261 client pixels and titled 設計. Its shared Instance
''' property builds the form, attaches it to MDIParent1 and shows it when none exists or the
''' previous one was disposed.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class 設計
    Inherits System.Windows.Forms.Form

    ' インスタンス作成
    Private Shared _instance As 設計
    Public Shared ReadOnly Property Instance() As 設計
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.設計
                _instance.MdiParent = My.Forms.MDIParent1
                _instance.Text = "設計"
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' InitializeComponent never assigns components, so it stays Nothing and only the base
            ' class disposal does any work.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        '設計
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Name = "設計"
        Me.Text = "設計"
        Me.ResumeLayout(False)

    End Sub

End Class
