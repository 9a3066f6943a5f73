<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrMessageForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ErrMessageForm))
        Me.OkBtn = New System.Windows.Forms.Button
        Me.ErrMessageLabel = New System.Windows.Forms.Label
        Me.IconPic = New System.Windows.Forms.PictureBox
        Me.ErrMsgLabel1 = New System.Windows.Forms.Label
        Me.ErrMsgLabel2 = New System.Windows.Forms.Label
        Me.ErrMsgLabel3 = New System.Windows.Forms.Label
        Me.ErrMsgLabel4 = New System.Windows.Forms.Label
        Me.ErrMsgLabel5 = New System.Windows.Forms.Label
        Me.ErrMsgLabel6 = New System.Windows.Forms.Label
        Me.ErrMsgLabel7 = New System.Windows.Forms.Label
        Me.ErrMsgLabel8 = New System.Windows.Forms.Label
        Me.ErrMsgLabel9 = New System.Windows.Forms.Label
        Me.ErrMsgLabel10 = New System.Windows.Forms.Label
        Me.ErrMsgLabel11 = New System.Windows.Forms.Label
        CType(Me.IconPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OkBtn
        '
        Me.OkBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OkBtn.Location = New System.Drawing.Point(42, 109)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(88, 32)
        Me.OkBtn.TabIndex = 12
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'ErrMessageLabel
        '
        Me.ErrMessageLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ErrMessageLabel.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMessageLabel.Location = New System.Drawing.Point(0, 0)
        Me.ErrMessageLabel.Name = "ErrMessageLabel"
        Me.ErrMessageLabel.Size = New System.Drawing.Size(139, 96)
        Me.ErrMessageLabel.TabIndex = 0
        '
        'IconPic
        '
        Me.IconPic.BackColor = System.Drawing.SystemColors.Window
        Me.IconPic.Location = New System.Drawing.Point(23, 32)
        Me.IconPic.Name = "IconPic"
        Me.IconPic.Size = New System.Drawing.Size(32, 32)
        Me.IconPic.TabIndex = 3
        Me.IconPic.TabStop = False
        '
        'ErrMsgLabel1
        '
        Me.ErrMsgLabel1.AutoSize = True
        Me.ErrMsgLabel1.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel1.Location = New System.Drawing.Point(61, 35)
        Me.ErrMsgLabel1.Name = "ErrMsgLabel1"
        Me.ErrMsgLabel1.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel1.TabIndex = 1
        Me.ErrMsgLabel1.Text = "ErrMsgLabel"
        Me.ErrMsgLabel1.Visible = False
        '
        'ErrMsgLabel2
        '
        Me.ErrMsgLabel2.AutoSize = True
        Me.ErrMsgLabel2.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel2.Location = New System.Drawing.Point(12, 9)
        Me.ErrMsgLabel2.Name = "ErrMsgLabel2"
        Me.ErrMsgLabel2.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel2.TabIndex = 2
        Me.ErrMsgLabel2.Text = "ErrMsgLabel"
        Me.ErrMsgLabel2.Visible = False
        '
        'ErrMsgLabel3
        '
        Me.ErrMsgLabel3.AutoSize = True
        Me.ErrMsgLabel3.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel3.Location = New System.Drawing.Point(12, 9)
        Me.ErrMsgLabel3.Name = "ErrMsgLabel3"
        Me.ErrMsgLabel3.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel3.TabIndex = 3
        Me.ErrMsgLabel3.Text = "ErrMsgLabel"
        Me.ErrMsgLabel3.Visible = False
        '
        'ErrMsgLabel4
        '
        Me.ErrMsgLabel4.AutoSize = True
        Me.ErrMsgLabel4.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel4.Location = New System.Drawing.Point(12, 9)
        Me.ErrMsgLabel4.Name = "ErrMsgLabel4"
        Me.ErrMsgLabel4.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel4.TabIndex = 4
        Me.ErrMsgLabel4.Text = "ErrMsgLabel"
        Me.ErrMsgLabel4.Visible = False
        '
        'ErrMsgLabel5
        '
        Me.ErrMsgLabel5.AutoSize = True
        Me.ErrMsgLabel5.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel5.Location = New System.Drawing.Point(12, 9)
        Me.ErrMsgLabel5.Name = "ErrMsgLabel5"
        Me.ErrMsgLabel5.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel5.TabIndex = 5
        Me.ErrMsgLabel5.Text = "ErrMsgLabel"
        Me.ErrMsgLabel5.Visible = False
        '
        'ErrMsgLabel6
        '
        Me.ErrMsgLabel6.AutoSize = True
        Me.ErrMsgLabel6.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel6.Location = New System.Drawing.Point(12, 9)
        Me.ErrMsgLabel6.Name = "ErrMsgLabel6"
        Me.ErrMsgLabel6.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel6.TabIndex = 6
        Me.ErrMsgLabel6.Text = "ErrMsgLabel"
        Me.ErrMsgLabel6.Visible = False
        '
        'ErrMsgLabel7
        '
        Me.ErrMsgLabel7.AutoSize = True
        Me.ErrMsgLabel7.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel7.Location = New System.Drawing.Point(12, 9)
        Me.ErrMsgLabel7.Name = "ErrMsgLabel7"
        Me.ErrMsgLabel7.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel7.TabIndex = 7
        Me.ErrMsgLabel7.Text = "ErrMsgLabel"
        Me.ErrMsgLabel7.Visible = False
        '
        'ErrMsgLabel8
        '
        Me.ErrMsgLabel8.AutoSize = True
        Me.ErrMsgLabel8.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel8.Location = New System.Drawing.Point(10, 9)
        Me.ErrMsgLabel8.Name = "ErrMsgLabel8"
        Me.ErrMsgLabel8.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel8.TabIndex = 8
        Me.ErrMsgLabel8.Text = "ErrMsgLabel"
        Me.ErrMsgLabel8.Visible = False
        '
        'ErrMsgLabel9
        '
        Me.ErrMsgLabel9.AutoSize = True
        Me.ErrMsgLabel9.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel9.Location = New System.Drawing.Point(10, 9)
        Me.ErrMsgLabel9.Name = "ErrMsgLabel9"
        Me.ErrMsgLabel9.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel9.TabIndex = 9
        Me.ErrMsgLabel9.Text = "ErrMsgLabel"
        Me.ErrMsgLabel9.Visible = False
        '
        'ErrMsgLabel10
        '
        Me.ErrMsgLabel10.AutoSize = True
        Me.ErrMsgLabel10.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel10.Location = New System.Drawing.Point(10, 9)
        Me.ErrMsgLabel10.Name = "ErrMsgLabel10"
        Me.ErrMsgLabel10.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel10.TabIndex = 10
        Me.ErrMsgLabel10.Text = "ErrMsgLabel"
        Me.ErrMsgLabel10.Visible = False
        '
        'ErrMsgLabel11
        '
        Me.ErrMsgLabel11.AutoSize = True
        Me.ErrMsgLabel11.BackColor = System.Drawing.SystemColors.Window
        Me.ErrMsgLabel11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ErrMsgLabel11.Location = New System.Drawing.Point(10, 9)
        Me.ErrMsgLabel11.Name = "ErrMsgLabel11"
        Me.ErrMsgLabel11.Size = New System.Drawing.Size(68, 12)
        Me.ErrMsgLabel11.TabIndex = 11
        Me.ErrMsgLabel11.Text = "ErrMsgLabel"
        Me.ErrMsgLabel11.Visible = False
        '
        'ErrMessageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(138, 153)
        Me.Controls.Add(Me.ErrMsgLabel11)
        Me.Controls.Add(Me.ErrMsgLabel10)
        Me.Controls.Add(Me.ErrMsgLabel9)
        Me.Controls.Add(Me.ErrMsgLabel8)
        Me.Controls.Add(Me.ErrMsgLabel7)
        Me.Controls.Add(Me.ErrMsgLabel6)
        Me.Controls.Add(Me.ErrMsgLabel5)
        Me.Controls.Add(Me.ErrMsgLabel4)
        Me.Controls.Add(Me.ErrMsgLabel3)
        Me.Controls.Add(Me.ErrMsgLabel2)
        Me.Controls.Add(Me.ErrMsgLabel1)
        Me.Controls.Add(Me.IconPic)
        Me.Controls.Add(Me.ErrMessageLabel)
        Me.Controls.Add(Me.OkBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ErrMessageForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "警告"
        CType(Me.IconPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents ErrMessageLabel As System.Windows.Forms.Label
    Friend WithEvents IconPic As System.Windows.Forms.PictureBox
    Friend WithEvents ErrMsgLabel1 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel2 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel3 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel4 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel5 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel6 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel7 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel8 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel9 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel10 As System.Windows.Forms.Label
    Friend WithEvents ErrMsgLabel11 As System.Windows.Forms.Label
End Class
