<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThumbnailSetForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ThumbnailSetForm))
        Me.ThumbnailEditField = New System.Windows.Forms.GroupBox
        Me.Thumbnail_LabelNameEditField = New System.Windows.Forms.GroupBox
        Me.Thumbnail_LabelNameTxt = New System.Windows.Forms.TextBox
        Me.Thumbnail_LabelListField = New System.Windows.Forms.GroupBox
        Me.Thumbnail_LabelList = New System.Windows.Forms.ListBox
        Me.Thumbnail_EventList = New System.Windows.Forms.ListBox
        Me.Thumbnail_ImgEditField = New System.Windows.Forms.GroupBox
        Me.Thumbnail_ImgSetBtn = New System.Windows.Forms.Button
        Me.Thumbnail_ImgTxt = New System.Windows.Forms.TextBox
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.ThumbnailEditField.SuspendLayout()
        Me.Thumbnail_LabelNameEditField.SuspendLayout()
        Me.Thumbnail_LabelListField.SuspendLayout()
        Me.Thumbnail_ImgEditField.SuspendLayout()
        Me.SuspendLayout()
        '
        'ThumbnailEditField
        '
        Me.ThumbnailEditField.Controls.Add(Me.Thumbnail_LabelNameEditField)
        Me.ThumbnailEditField.Controls.Add(Me.Thumbnail_LabelListField)
        Me.ThumbnailEditField.Controls.Add(Me.Thumbnail_ImgEditField)
        Me.ThumbnailEditField.Location = New System.Drawing.Point(5, 3)
        Me.ThumbnailEditField.Name = "ThumbnailEditField"
        Me.ThumbnailEditField.Size = New System.Drawing.Size(451, 127)
        Me.ThumbnailEditField.TabIndex = 0
        Me.ThumbnailEditField.TabStop = False
        '
        'Thumbnail_LabelNameEditField
        '
        Me.Thumbnail_LabelNameEditField.Controls.Add(Me.Thumbnail_LabelNameTxt)
        Me.Thumbnail_LabelNameEditField.Location = New System.Drawing.Point(7, 70)
        Me.Thumbnail_LabelNameEditField.Name = "Thumbnail_LabelNameEditField"
        Me.Thumbnail_LabelNameEditField.Size = New System.Drawing.Size(168, 51)
        Me.Thumbnail_LabelNameEditField.TabIndex = 1
        Me.Thumbnail_LabelNameEditField.TabStop = False
        Me.Thumbnail_LabelNameEditField.Text = "指定ラベル"
        '
        'Thumbnail_LabelNameTxt
        '
        Me.Thumbnail_LabelNameTxt.Location = New System.Drawing.Point(16, 18)
        Me.Thumbnail_LabelNameTxt.Name = "Thumbnail_LabelNameTxt"
        Me.Thumbnail_LabelNameTxt.Size = New System.Drawing.Size(142, 19)
        Me.Thumbnail_LabelNameTxt.TabIndex = 0
        '
        'Thumbnail_LabelListField
        '
        Me.Thumbnail_LabelListField.Controls.Add(Me.Thumbnail_LabelList)
        Me.Thumbnail_LabelListField.Controls.Add(Me.Thumbnail_EventList)
        Me.Thumbnail_LabelListField.Location = New System.Drawing.Point(181, 16)
        Me.Thumbnail_LabelListField.Name = "Thumbnail_LabelListField"
        Me.Thumbnail_LabelListField.Size = New System.Drawing.Size(263, 105)
        Me.Thumbnail_LabelListField.TabIndex = 2
        Me.Thumbnail_LabelListField.TabStop = False
        Me.Thumbnail_LabelListField.Text = "指定可能なイベント＆ラベル一覧"
        '
        'Thumbnail_LabelList
        '
        Me.Thumbnail_LabelList.FormattingEnabled = True
        Me.Thumbnail_LabelList.ItemHeight = 12
        Me.Thumbnail_LabelList.Location = New System.Drawing.Point(135, 20)
        Me.Thumbnail_LabelList.Name = "Thumbnail_LabelList"
        Me.Thumbnail_LabelList.Size = New System.Drawing.Size(120, 76)
        Me.Thumbnail_LabelList.TabIndex = 1
        '
        'Thumbnail_EventList
        '
        Me.Thumbnail_EventList.FormattingEnabled = True
        Me.Thumbnail_EventList.ItemHeight = 12
        Me.Thumbnail_EventList.Location = New System.Drawing.Point(9, 20)
        Me.Thumbnail_EventList.Name = "Thumbnail_EventList"
        Me.Thumbnail_EventList.Size = New System.Drawing.Size(120, 76)
        Me.Thumbnail_EventList.TabIndex = 0
        '
        'Thumbnail_ImgEditField
        '
        Me.Thumbnail_ImgEditField.Controls.Add(Me.Thumbnail_ImgSetBtn)
        Me.Thumbnail_ImgEditField.Controls.Add(Me.Thumbnail_ImgTxt)
        Me.Thumbnail_ImgEditField.Location = New System.Drawing.Point(7, 16)
        Me.Thumbnail_ImgEditField.Name = "Thumbnail_ImgEditField"
        Me.Thumbnail_ImgEditField.Size = New System.Drawing.Size(168, 48)
        Me.Thumbnail_ImgEditField.TabIndex = 0
        Me.Thumbnail_ImgEditField.TabStop = False
        Me.Thumbnail_ImgEditField.Text = "イメージ"
        '
        'Thumbnail_ImgSetBtn
        '
        Me.Thumbnail_ImgSetBtn.Location = New System.Drawing.Point(111, 16)
        Me.Thumbnail_ImgSetBtn.Name = "Thumbnail_ImgSetBtn"
        Me.Thumbnail_ImgSetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Thumbnail_ImgSetBtn.TabIndex = 1
        Me.Thumbnail_ImgSetBtn.Tag = ""
        Me.Thumbnail_ImgSetBtn.Text = "設定..."
        Me.Thumbnail_ImgSetBtn.UseVisualStyleBackColor = True
        '
        'Thumbnail_ImgTxt
        '
        Me.Thumbnail_ImgTxt.BackColor = System.Drawing.SystemColors.Window
        Me.Thumbnail_ImgTxt.Location = New System.Drawing.Point(16, 18)
        Me.Thumbnail_ImgTxt.Name = "Thumbnail_ImgTxt"
        Me.Thumbnail_ImgTxt.ReadOnly = True
        Me.Thumbnail_ImgTxt.Size = New System.Drawing.Size(89, 19)
        Me.Thumbnail_ImgTxt.TabIndex = 0
        Me.Thumbnail_ImgTxt.Tag = ""
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(279, 140)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'OkBtn
        '
        Me.OkBtn.Enabled = False
        Me.OkBtn.Location = New System.Drawing.Point(111, 140)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'ThumbnailSetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 178)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.ThumbnailEditField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ThumbnailSetForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "サムネイル設定"
        Me.ThumbnailEditField.ResumeLayout(False)
        Me.Thumbnail_LabelNameEditField.ResumeLayout(False)
        Me.Thumbnail_LabelNameEditField.PerformLayout()
        Me.Thumbnail_LabelListField.ResumeLayout(False)
        Me.Thumbnail_ImgEditField.ResumeLayout(False)
        Me.Thumbnail_ImgEditField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ThumbnailEditField As System.Windows.Forms.GroupBox
    Friend WithEvents Thumbnail_ImgEditField As System.Windows.Forms.GroupBox
    Friend WithEvents Thumbnail_ImgSetBtn As System.Windows.Forms.Button
    Friend WithEvents Thumbnail_ImgTxt As System.Windows.Forms.TextBox
    Friend WithEvents Thumbnail_LabelNameEditField As System.Windows.Forms.GroupBox
    Friend WithEvents Thumbnail_LabelNameTxt As System.Windows.Forms.TextBox
    Friend WithEvents Thumbnail_LabelListField As System.Windows.Forms.GroupBox
    Friend WithEvents Thumbnail_LabelList As System.Windows.Forms.ListBox
    Friend WithEvents Thumbnail_EventList As System.Windows.Forms.ListBox
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
End Class
