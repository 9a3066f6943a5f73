<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.OkBtn = New System.Windows.Forms.Button
        Me.LicenseKeyLabel = New System.Windows.Forms.Label
        Me.LicenseKeyTxt = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'LicenseKeyLabel
        '
        Me.LicenseKeyLabel.AutoSize = True
        Me.LicenseKeyLabel.Location = New System.Drawing.Point(12, 15)
        Me.LicenseKeyLabel.Name = "LicenseKeyLabel"
        Me.LicenseKeyLabel.Text = "ライセンスキー："
        '
        'LicenseKeyTxt
        '
        Me.LicenseKeyTxt.Location = New System.Drawing.Point(100, 12)
        Me.LicenseKeyTxt.Name = "LicenseKeyTxt"
        Me.LicenseKeyTxt.Size = New System.Drawing.Size(220, 19)
        Me.LicenseKeyTxt.TabIndex = 0
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(80, 45)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(180, 45)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'ActivationForm
        '
        Me.AcceptButton = Me.OkBtn
        Me.CancelButton = Me.CancelBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 80)
        Me.Controls.Add(Me.LicenseKeyLabel)
        Me.Controls.Add(Me.LicenseKeyTxt)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.CancelBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActivationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ライセンス認証"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents LicenseKeyLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseKeyTxt As System.Windows.Forms.TextBox
End Class
