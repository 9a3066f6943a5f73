<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SoundSetForm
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.SoundSetField = New System.Windows.Forms.GroupBox
        Me.FileRefBtn = New System.Windows.Forms.Button
        Me.FilePathTxt = New System.Windows.Forms.TextBox
        Me.FileLabel = New System.Windows.Forms.Label
        Me.SoundOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.SoundSetField.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(198, 64)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(98, 64)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'SoundSetField
        '
        Me.SoundSetField.Controls.Add(Me.FileRefBtn)
        Me.SoundSetField.Controls.Add(Me.FilePathTxt)
        Me.SoundSetField.Controls.Add(Me.FileLabel)
        Me.SoundSetField.Location = New System.Drawing.Point(5, 3)
        Me.SoundSetField.Name = "SoundSetField"
        Me.SoundSetField.Size = New System.Drawing.Size(360, 51)
        Me.SoundSetField.TabIndex = 0
        Me.SoundSetField.TabStop = False
        '
        'FileRefBtn
        '
        Me.FileRefBtn.Location = New System.Drawing.Point(303, 16)
        Me.FileRefBtn.Name = "FileRefBtn"
        Me.FileRefBtn.Size = New System.Drawing.Size(47, 23)
        Me.FileRefBtn.TabIndex = 1
        Me.FileRefBtn.Text = "参照..."
        Me.FileRefBtn.UseVisualStyleBackColor = True
        '
        'FilePathTxt
        '
        Me.FilePathTxt.Location = New System.Drawing.Point(75, 18)
        Me.FilePathTxt.Name = "FilePathTxt"
        Me.FilePathTxt.Size = New System.Drawing.Size(222, 19)
        Me.FilePathTxt.TabIndex = 0
        '
        'FileLabel
        '
        Me.FileLabel.AutoSize = True
        Me.FileLabel.Location = New System.Drawing.Point(10, 21)
        Me.FileLabel.Name = "FileLabel"
        Me.FileLabel.Size = New System.Drawing.Size(59, 12)
        Me.FileLabel.TabIndex = 2
        Me.FileLabel.Text = "ファイル："
        '
        'SoundOpenFileDialog
        '
        Me.SoundOpenFileDialog.RestoreDirectory = True
        Me.SoundOpenFileDialog.Title = "サウンドファイルを開く"
        '
        'SoundSetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(371, 99)
        Me.Controls.Add(Me.SoundSetField)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SoundSetForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "サウンド設定"
        Me.SoundSetField.ResumeLayout(False)
        Me.SoundSetField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents SoundSetField As System.Windows.Forms.GroupBox
    Friend WithEvents FileRefBtn As System.Windows.Forms.Button
    Friend WithEvents FilePathTxt As System.Windows.Forms.TextBox
    Friend WithEvents FileLabel As System.Windows.Forms.Label
    Friend WithEvents SoundOpenFileDialog As System.Windows.Forms.OpenFileDialog
End Class
