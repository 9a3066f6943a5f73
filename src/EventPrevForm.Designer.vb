<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EventPrevForm
    Inherits Maketype_dt.GamePrevForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'EventPrevForm
        '
        Me.Name = "EventPrevForm"
        Me.Text = "イベントプレビュー"
        Me.ResumeLayout(False)

    End Sub
End Class
