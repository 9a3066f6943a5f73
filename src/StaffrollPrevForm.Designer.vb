<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StaffrollPrevForm
    Inherits System.Windows.Forms.Form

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.StaffrollPic = New System.Windows.Forms.PictureBox()
        Me.PageTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.StaffrollPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StaffrollPic
        '
        Me.StaffrollPic.BackColor = System.Drawing.Color.Black
        Me.StaffrollPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StaffrollPic.Location = New System.Drawing.Point(0, 0)
        Me.StaffrollPic.Name = "StaffrollPic"
        Me.StaffrollPic.Size = New System.Drawing.Size(479, 480)
        Me.StaffrollPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StaffrollPic.TabIndex = 0
        Me.StaffrollPic.TabStop = False
        '
        'PageTimer
        '
        Me.PageTimer.Interval = 3000
        '
        'StaffrollPrevForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(479, 480)
        Me.Controls.Add(Me.StaffrollPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StaffrollPrevForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "スタッフロール プレビュー"
        CType(Me.StaffrollPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StaffrollPic As System.Windows.Forms.PictureBox
    Friend WithEvents PageTimer As System.Windows.Forms.Timer
End Class
