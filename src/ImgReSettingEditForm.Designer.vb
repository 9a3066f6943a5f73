<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImgReSettingEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImgReSettingEditForm))
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.GraphicsEditField = New System.Windows.Forms.GroupBox
        Me.FaceImgSetBtn = New System.Windows.Forms.Button
        Me.FaceImgTxt = New System.Windows.Forms.TextBox
        Me.FaceImgLabel = New System.Windows.Forms.Label
        Me.MainImgSetBtn = New System.Windows.Forms.Button
        Me.MainImgTxt = New System.Windows.Forms.TextBox
        Me.MainImgLabel = New System.Windows.Forms.Label
        Me.GraphicsEditField.SuspendLayout()
        Me.SuspendLayout()
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(136, 96)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(32, 96)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'GraphicsEditField
        '
        Me.GraphicsEditField.Controls.Add(Me.FaceImgSetBtn)
        Me.GraphicsEditField.Controls.Add(Me.FaceImgTxt)
        Me.GraphicsEditField.Controls.Add(Me.FaceImgLabel)
        Me.GraphicsEditField.Controls.Add(Me.MainImgSetBtn)
        Me.GraphicsEditField.Controls.Add(Me.MainImgTxt)
        Me.GraphicsEditField.Controls.Add(Me.MainImgLabel)
        Me.GraphicsEditField.Location = New System.Drawing.Point(5, 3)
        Me.GraphicsEditField.Name = "GraphicsEditField"
        Me.GraphicsEditField.Size = New System.Drawing.Size(229, 80)
        Me.GraphicsEditField.TabIndex = 0
        Me.GraphicsEditField.TabStop = False
        '
        'FaceImgSetBtn
        '
        Me.FaceImgSetBtn.Location = New System.Drawing.Point(171, 45)
        Me.FaceImgSetBtn.Name = "FaceImgSetBtn"
        Me.FaceImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.FaceImgSetBtn.TabIndex = 5
        Me.FaceImgSetBtn.Tag = "0"
        Me.FaceImgSetBtn.Text = "設定..."
        Me.FaceImgSetBtn.UseVisualStyleBackColor = True
        '
        'FaceImgTxt
        '
        Me.FaceImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.FaceImgTxt.Location = New System.Drawing.Point(61, 47)
        Me.FaceImgTxt.Name = "FaceImgTxt"
        Me.FaceImgTxt.ReadOnly = True
        Me.FaceImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.FaceImgTxt.TabIndex = 4
        Me.FaceImgTxt.Tag = "0"
        '
        'FaceImgLabel
        '
        Me.FaceImgLabel.AutoSize = True
        Me.FaceImgLabel.Location = New System.Drawing.Point(13, 50)
        Me.FaceImgLabel.Name = "FaceImgLabel"
        Me.FaceImgLabel.Size = New System.Drawing.Size(44, 12)
        Me.FaceImgLabel.TabIndex = 3
        Me.FaceImgLabel.Text = "フェイス："
        '
        'MainImgSetBtn
        '
        Me.MainImgSetBtn.Location = New System.Drawing.Point(171, 18)
        Me.MainImgSetBtn.Name = "MainImgSetBtn"
        Me.MainImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.MainImgSetBtn.TabIndex = 2
        Me.MainImgSetBtn.Tag = "0"
        Me.MainImgSetBtn.Text = "設定..."
        Me.MainImgSetBtn.UseVisualStyleBackColor = True
        '
        'MainImgTxt
        '
        Me.MainImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.MainImgTxt.Location = New System.Drawing.Point(61, 20)
        Me.MainImgTxt.Name = "MainImgTxt"
        Me.MainImgTxt.ReadOnly = True
        Me.MainImgTxt.Size = New System.Drawing.Size(104, 19)
        Me.MainImgTxt.TabIndex = 1
        Me.MainImgTxt.Tag = "0"
        '
        'MainImgLabel
        '
        Me.MainImgLabel.AutoSize = True
        Me.MainImgLabel.Location = New System.Drawing.Point(13, 23)
        Me.MainImgLabel.Name = "MainImgLabel"
        Me.MainImgLabel.Size = New System.Drawing.Size(37, 12)
        Me.MainImgLabel.TabIndex = 0
        Me.MainImgLabel.Text = "メイン："
        '
        'ImgReSettingEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 132)
        Me.Controls.Add(Me.GraphicsEditField)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImgReSettingEditForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "グラフィック設定"
        Me.GraphicsEditField.ResumeLayout(False)
        Me.GraphicsEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents GraphicsEditField As System.Windows.Forms.GroupBox
    Friend WithEvents FaceImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents FaceImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents FaceImgLabel As System.Windows.Forms.Label
    Friend WithEvents MainImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents MainImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents MainImgLabel As System.Windows.Forms.Label

End Class
