<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageSetForm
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
        Me.ImageSetField = New System.Windows.Forms.GroupBox
        Me.StandPosField = New System.Windows.Forms.GroupBox
        Me.RightPos = New System.Windows.Forms.RadioButton
        Me.LeftPos = New System.Windows.Forms.RadioButton
        Me.CenterPos = New System.Windows.Forms.RadioButton
        Me.PrevPic = New System.Windows.Forms.PictureBox
        Me.TransparentChk = New System.Windows.Forms.CheckBox
        Me.FileRefBtn = New System.Windows.Forms.Button
        Me.FilePathTxt = New System.Windows.Forms.TextBox
        Me.FileLabel = New System.Windows.Forms.Label
        Me.ImgOpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.ImageSetField.SuspendLayout()
        Me.StandPosField.SuspendLayout()
        CType(Me.PrevPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(198, 195)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(98, 195)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'ImageSetField
        '
        Me.ImageSetField.Controls.Add(Me.StandPosField)
        Me.ImageSetField.Controls.Add(Me.PrevPic)
        Me.ImageSetField.Controls.Add(Me.TransparentChk)
        Me.ImageSetField.Controls.Add(Me.FileRefBtn)
        Me.ImageSetField.Controls.Add(Me.FilePathTxt)
        Me.ImageSetField.Controls.Add(Me.FileLabel)
        Me.ImageSetField.Location = New System.Drawing.Point(5, 3)
        Me.ImageSetField.Name = "ImageSetField"
        Me.ImageSetField.Size = New System.Drawing.Size(360, 184)
        Me.ImageSetField.TabIndex = 0
        Me.ImageSetField.TabStop = False
        '
        'StandPosField
        '
        Me.StandPosField.Controls.Add(Me.RightPos)
        Me.StandPosField.Controls.Add(Me.LeftPos)
        Me.StandPosField.Controls.Add(Me.CenterPos)
        Me.StandPosField.Location = New System.Drawing.Point(186, 62)
        Me.StandPosField.Name = "StandPosField"
        Me.StandPosField.Size = New System.Drawing.Size(164, 45)
        Me.StandPosField.TabIndex = 4
        Me.StandPosField.TabStop = False
        Me.StandPosField.Text = "立ち位置"
        '
        'RightPos
        '
        Me.RightPos.AutoSize = True
        Me.RightPos.Location = New System.Drawing.Point(116, 18)
        Me.RightPos.Name = "RightPos"
        Me.RightPos.Size = New System.Drawing.Size(35, 16)
        Me.RightPos.TabIndex = 2
        Me.RightPos.Text = "右"
        Me.RightPos.UseVisualStyleBackColor = True
        '
        'LeftPos
        '
        Me.LeftPos.AutoSize = True
        Me.LeftPos.Location = New System.Drawing.Point(68, 18)
        Me.LeftPos.Name = "LeftPos"
        Me.LeftPos.Size = New System.Drawing.Size(35, 16)
        Me.LeftPos.TabIndex = 1
        Me.LeftPos.Text = "左"
        Me.LeftPos.UseVisualStyleBackColor = True
        '
        'CenterPos
        '
        Me.CenterPos.AutoSize = True
        Me.CenterPos.Checked = True
        Me.CenterPos.Location = New System.Drawing.Point(10, 18)
        Me.CenterPos.Name = "CenterPos"
        Me.CenterPos.Size = New System.Drawing.Size(47, 16)
        Me.CenterPos.TabIndex = 0
        Me.CenterPos.TabStop = True
        Me.CenterPos.Text = "中央"
        Me.CenterPos.UseVisualStyleBackColor = True
        '
        'PrevPic
        '
        Me.PrevPic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrevPic.Location = New System.Drawing.Point(12, 67)
        Me.PrevPic.Name = "PrevPic"
        Me.PrevPic.Size = New System.Drawing.Size(160, 108)
        Me.PrevPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PrevPic.TabIndex = 3
        Me.PrevPic.TabStop = False
        '
        'TransparentChk
        '
        Me.TransparentChk.AutoSize = True
        Me.TransparentChk.Location = New System.Drawing.Point(12, 45)
        Me.TransparentChk.Name = "TransparentChk"
        Me.TransparentChk.Size = New System.Drawing.Size(173, 16)
        Me.TransparentChk.TabIndex = 2
        Me.TransparentChk.Text = "左上の色を透過色にする"
        Me.TransparentChk.UseVisualStyleBackColor = True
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
        Me.FileLabel.TabIndex = 5
        Me.FileLabel.Text = "ファイル："
        '
        'ImgOpenFileDialog
        '
        Me.ImgOpenFileDialog.RestoreDirectory = True
        Me.ImgOpenFileDialog.Title = "イメージファイルを開く"
        '
        'ImageSetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(371, 227)
        Me.Controls.Add(Me.ImageSetField)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImageSetForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "イメージ設定"
        Me.ImageSetField.ResumeLayout(False)
        Me.ImageSetField.PerformLayout()
        Me.StandPosField.ResumeLayout(False)
        Me.StandPosField.PerformLayout()
        CType(Me.PrevPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents ImageSetField As System.Windows.Forms.GroupBox
    Friend WithEvents StandPosField As System.Windows.Forms.GroupBox
    Friend WithEvents RightPos As System.Windows.Forms.RadioButton
    Friend WithEvents LeftPos As System.Windows.Forms.RadioButton
    Friend WithEvents CenterPos As System.Windows.Forms.RadioButton
    Friend WithEvents PrevPic As System.Windows.Forms.PictureBox
    Friend WithEvents TransparentChk As System.Windows.Forms.CheckBox
    Friend WithEvents FileRefBtn As System.Windows.Forms.Button
    Friend WithEvents FilePathTxt As System.Windows.Forms.TextBox
    Friend WithEvents FileLabel As System.Windows.Forms.Label
    Friend WithEvents ImgOpenFileDialog As System.Windows.Forms.OpenFileDialog
End Class
