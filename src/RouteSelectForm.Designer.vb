<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RouteSelectForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RouteSelectForm))
        Me.OkBtn = New System.Windows.Forms.Button
        Me.RouteSelectField = New System.Windows.Forms.GroupBox
        Me.Route11 = New System.Windows.Forms.RadioButton
        Me.Route10 = New System.Windows.Forms.RadioButton
        Me.Route9 = New System.Windows.Forms.RadioButton
        Me.Route8 = New System.Windows.Forms.RadioButton
        Me.Route7 = New System.Windows.Forms.RadioButton
        Me.Route6 = New System.Windows.Forms.RadioButton
        Me.Route5 = New System.Windows.Forms.RadioButton
        Me.Route4 = New System.Windows.Forms.RadioButton
        Me.Route3 = New System.Windows.Forms.RadioButton
        Me.Route2 = New System.Windows.Forms.RadioButton
        Me.Route1 = New System.Windows.Forms.RadioButton
        Me.InfoLabel = New System.Windows.Forms.Label
        Me.RouteSelectField.SuspendLayout()
        Me.SuspendLayout()
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(90, 134)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'RouteSelectField
        '
        Me.RouteSelectField.Controls.Add(Me.Route11)
        Me.RouteSelectField.Controls.Add(Me.Route10)
        Me.RouteSelectField.Controls.Add(Me.Route9)
        Me.RouteSelectField.Controls.Add(Me.Route8)
        Me.RouteSelectField.Controls.Add(Me.Route7)
        Me.RouteSelectField.Controls.Add(Me.Route6)
        Me.RouteSelectField.Controls.Add(Me.Route5)
        Me.RouteSelectField.Controls.Add(Me.Route4)
        Me.RouteSelectField.Controls.Add(Me.Route3)
        Me.RouteSelectField.Controls.Add(Me.Route2)
        Me.RouteSelectField.Controls.Add(Me.Route1)
        Me.RouteSelectField.Controls.Add(Me.InfoLabel)
        Me.RouteSelectField.Location = New System.Drawing.Point(3, 3)
        Me.RouteSelectField.Name = "RouteSelectField"
        Me.RouteSelectField.Size = New System.Drawing.Size(242, 123)
        Me.RouteSelectField.TabIndex = 0
        Me.RouteSelectField.TabStop = False
        '
        'Route11
        '
        Me.Route11.AutoSize = True
        Me.Route11.Location = New System.Drawing.Point(194, 72)
        Me.Route11.Name = "Route11"
        Me.Route11.Size = New System.Drawing.Size(35, 16)
        Me.Route11.TabIndex = 11
        Me.Route11.TabStop = True
        Me.Route11.Tag = "10"
        Me.Route11.Text = "11"
        Me.Route11.UseVisualStyleBackColor = True
        '
        'Route10
        '
        Me.Route10.AutoSize = True
        Me.Route10.Location = New System.Drawing.Point(194, 50)
        Me.Route10.Name = "Route10"
        Me.Route10.Size = New System.Drawing.Size(35, 16)
        Me.Route10.TabIndex = 10
        Me.Route10.TabStop = True
        Me.Route10.Tag = "9"
        Me.Route10.Text = "10"
        Me.Route10.UseVisualStyleBackColor = True
        '
        'Route9
        '
        Me.Route9.AutoSize = True
        Me.Route9.Location = New System.Drawing.Point(137, 94)
        Me.Route9.Name = "Route9"
        Me.Route9.Size = New System.Drawing.Size(29, 16)
        Me.Route9.TabIndex = 9
        Me.Route9.TabStop = True
        Me.Route9.Tag = "8"
        Me.Route9.Text = "9"
        Me.Route9.UseVisualStyleBackColor = True
        '
        'Route8
        '
        Me.Route8.AutoSize = True
        Me.Route8.Location = New System.Drawing.Point(137, 72)
        Me.Route8.Name = "Route8"
        Me.Route8.Size = New System.Drawing.Size(29, 16)
        Me.Route8.TabIndex = 8
        Me.Route8.TabStop = True
        Me.Route8.Tag = "7"
        Me.Route8.Text = "8"
        Me.Route8.UseVisualStyleBackColor = True
        '
        'Route7
        '
        Me.Route7.AutoSize = True
        Me.Route7.Location = New System.Drawing.Point(137, 50)
        Me.Route7.Name = "Route7"
        Me.Route7.Size = New System.Drawing.Size(29, 16)
        Me.Route7.TabIndex = 7
        Me.Route7.TabStop = True
        Me.Route7.Tag = "6"
        Me.Route7.Text = "7"
        Me.Route7.UseVisualStyleBackColor = True
        '
        'Route6
        '
        Me.Route6.AutoSize = True
        Me.Route6.Location = New System.Drawing.Point(74, 94)
        Me.Route6.Name = "Route6"
        Me.Route6.Size = New System.Drawing.Size(29, 16)
        Me.Route6.TabIndex = 6
        Me.Route6.TabStop = True
        Me.Route6.Tag = "5"
        Me.Route6.Text = "6"
        Me.Route6.UseVisualStyleBackColor = True
        '
        'Route5
        '
        Me.Route5.AutoSize = True
        Me.Route5.Location = New System.Drawing.Point(74, 72)
        Me.Route5.Name = "Route5"
        Me.Route5.Size = New System.Drawing.Size(29, 16)
        Me.Route5.TabIndex = 5
        Me.Route5.TabStop = True
        Me.Route5.Tag = "4"
        Me.Route5.Text = "5"
        Me.Route5.UseVisualStyleBackColor = True
        '
        'Route4
        '
        Me.Route4.AutoSize = True
        Me.Route4.Location = New System.Drawing.Point(74, 50)
        Me.Route4.Name = "Route4"
        Me.Route4.Size = New System.Drawing.Size(29, 16)
        Me.Route4.TabIndex = 4
        Me.Route4.TabStop = True
        Me.Route4.Tag = "3"
        Me.Route4.Text = "4"
        Me.Route4.UseVisualStyleBackColor = True
        '
        'Route3
        '
        Me.Route3.AutoSize = True
        Me.Route3.Location = New System.Drawing.Point(11, 94)
        Me.Route3.Name = "Route3"
        Me.Route3.Size = New System.Drawing.Size(29, 16)
        Me.Route3.TabIndex = 3
        Me.Route3.TabStop = True
        Me.Route3.Tag = "2"
        Me.Route3.Text = "3"
        Me.Route3.UseVisualStyleBackColor = True
        '
        'Route2
        '
        Me.Route2.AutoSize = True
        Me.Route2.Location = New System.Drawing.Point(11, 72)
        Me.Route2.Name = "Route2"
        Me.Route2.Size = New System.Drawing.Size(29, 16)
        Me.Route2.TabIndex = 2
        Me.Route2.TabStop = True
        Me.Route2.Tag = "1"
        Me.Route2.Text = "2"
        Me.Route2.UseVisualStyleBackColor = True
        '
        'Route1
        '
        Me.Route1.AutoSize = True
        Me.Route1.Location = New System.Drawing.Point(11, 50)
        Me.Route1.Name = "Route1"
        Me.Route1.Size = New System.Drawing.Size(29, 16)
        Me.Route1.TabIndex = 1
        Me.Route1.TabStop = True
        Me.Route1.Tag = "0"
        Me.Route1.Text = "1"
        Me.Route1.UseVisualStyleBackColor = True
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Location = New System.Drawing.Point(9, 15)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(231, 12)
        Me.InfoLabel.TabIndex = 0
        Me.InfoLabel.Text = "プレビューするイベントのルートを選択して下さい。"
        '
        'RouteSelectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(249, 167)
        Me.Controls.Add(Me.RouteSelectField)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RouteSelectForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ルート選択"
        Me.RouteSelectField.ResumeLayout(False)
        Me.RouteSelectField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents RouteSelectField As System.Windows.Forms.GroupBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents Route10 As System.Windows.Forms.RadioButton
    Friend WithEvents Route9 As System.Windows.Forms.RadioButton
    Friend WithEvents Route8 As System.Windows.Forms.RadioButton
    Friend WithEvents Route7 As System.Windows.Forms.RadioButton
    Friend WithEvents Route6 As System.Windows.Forms.RadioButton
    Friend WithEvents Route5 As System.Windows.Forms.RadioButton
    Friend WithEvents Route4 As System.Windows.Forms.RadioButton
    Friend WithEvents Route3 As System.Windows.Forms.RadioButton
    Friend WithEvents Route2 As System.Windows.Forms.RadioButton
    Friend WithEvents Route1 As System.Windows.Forms.RadioButton
    Friend WithEvents Route11 As System.Windows.Forms.RadioButton
End Class
