<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtraPrevForm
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
        Me.ExtraBgPic = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic1 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic2 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic3 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic4 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic5 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic6 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic7 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic8 = New System.Windows.Forms.PictureBox()
        Me.ThumbnailPic9 = New System.Windows.Forms.PictureBox()
        Me.SelectPageLabel = New System.Windows.Forms.Label()
        Me.PrevPageLinkLabel = New System.Windows.Forms.Label()
        Me.NextPageLinkLabel = New System.Windows.Forms.Label()
        CType(Me.ExtraBgPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThumbnailPic9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExtraBgPic
        '
        Me.ExtraBgPic.BackColor = System.Drawing.Color.Transparent
        Me.ExtraBgPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtraBgPic.Location = New System.Drawing.Point(0, 0)
        Me.ExtraBgPic.Name = "ExtraBgPic"
        Me.ExtraBgPic.Size = New System.Drawing.Size(480, 480)
        Me.ExtraBgPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtraBgPic.TabIndex = 0
        Me.ExtraBgPic.TabStop = False
        '
        'ThumbnailPic1
        '
        Me.ThumbnailPic1.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic1.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic1.Name = "ThumbnailPic1"
        Me.ThumbnailPic1.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic1.TabIndex = 4
        Me.ThumbnailPic1.TabStop = False
        '
        'ThumbnailPic2
        '
        Me.ThumbnailPic2.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic2.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic2.Name = "ThumbnailPic2"
        Me.ThumbnailPic2.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic2.TabIndex = 5
        Me.ThumbnailPic2.TabStop = False
        '
        'ThumbnailPic3
        '
        Me.ThumbnailPic3.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic3.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic3.Name = "ThumbnailPic3"
        Me.ThumbnailPic3.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic3.TabIndex = 6
        Me.ThumbnailPic3.TabStop = False
        '
        'ThumbnailPic4
        '
        Me.ThumbnailPic4.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic4.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic4.Name = "ThumbnailPic4"
        Me.ThumbnailPic4.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic4.TabIndex = 7
        Me.ThumbnailPic4.TabStop = False
        '
        'ThumbnailPic5
        '
        Me.ThumbnailPic5.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic5.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic5.Name = "ThumbnailPic5"
        Me.ThumbnailPic5.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic5.TabIndex = 8
        Me.ThumbnailPic5.TabStop = False
        '
        'ThumbnailPic6
        '
        Me.ThumbnailPic6.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic6.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic6.Name = "ThumbnailPic6"
        Me.ThumbnailPic6.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic6.TabIndex = 9
        Me.ThumbnailPic6.TabStop = False
        '
        'ThumbnailPic7
        '
        Me.ThumbnailPic7.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic7.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic7.Name = "ThumbnailPic7"
        Me.ThumbnailPic7.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic7.TabIndex = 10
        Me.ThumbnailPic7.TabStop = False
        '
        'ThumbnailPic8
        '
        Me.ThumbnailPic8.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic8.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic8.Name = "ThumbnailPic8"
        Me.ThumbnailPic8.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic8.TabIndex = 11
        Me.ThumbnailPic8.TabStop = False
        '
        'ThumbnailPic9
        '
        Me.ThumbnailPic9.BackColor = System.Drawing.Color.Transparent
        Me.ThumbnailPic9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ThumbnailPic9.Location = New System.Drawing.Point(60, 60)
        Me.ThumbnailPic9.Name = "ThumbnailPic9"
        Me.ThumbnailPic9.Size = New System.Drawing.Size(105, 105)
        Me.ThumbnailPic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ThumbnailPic9.TabIndex = 12
        Me.ThumbnailPic9.TabStop = False
        '
        'SelectPageLabel
        '
        Me.SelectPageLabel.AutoSize = True
        Me.SelectPageLabel.BackColor = System.Drawing.Color.Transparent
        Me.SelectPageLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SelectPageLabel.Location = New System.Drawing.Point(222, 439)
        Me.SelectPageLabel.Name = "SelectPageLabel"
        Me.SelectPageLabel.Size = New System.Drawing.Size(36, 12)
        Me.SelectPageLabel.TabIndex = 2
        Me.SelectPageLabel.Text = "1 / 1"
        '
        'PrevPageLinkLabel
        '
        Me.PrevPageLinkLabel.AutoSize = True
        Me.PrevPageLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.PrevPageLinkLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrevPageLinkLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PrevPageLinkLabel.Location = New System.Drawing.Point(148, 439)
        Me.PrevPageLinkLabel.Name = "PrevPageLinkLabel"
        Me.PrevPageLinkLabel.Size = New System.Drawing.Size(47, 12)
        Me.PrevPageLinkLabel.TabIndex = 1
        Me.PrevPageLinkLabel.Text = "<<PREV"
        '
        'NextPageLinkLabel
        '
        Me.NextPageLinkLabel.AutoSize = True
        Me.NextPageLinkLabel.BackColor = System.Drawing.Color.Transparent
        Me.NextPageLinkLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextPageLinkLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NextPageLinkLabel.Location = New System.Drawing.Point(286, 439)
        Me.NextPageLinkLabel.Name = "NextPageLinkLabel"
        Me.NextPageLinkLabel.Size = New System.Drawing.Size(46, 12)
        Me.NextPageLinkLabel.TabIndex = 3
        Me.NextPageLinkLabel.Text = "NEXT>>"
        '
        'ExtraPrevForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 480)
        Me.Controls.Add(Me.ThumbnailPic1)
        Me.Controls.Add(Me.ThumbnailPic2)
        Me.Controls.Add(Me.ThumbnailPic3)
        Me.Controls.Add(Me.ThumbnailPic4)
        Me.Controls.Add(Me.ThumbnailPic5)
        Me.Controls.Add(Me.ThumbnailPic6)
        Me.Controls.Add(Me.ThumbnailPic7)
        Me.Controls.Add(Me.ThumbnailPic8)
        Me.Controls.Add(Me.ThumbnailPic9)
        Me.Controls.Add(Me.SelectPageLabel)
        Me.Controls.Add(Me.PrevPageLinkLabel)
        Me.Controls.Add(Me.NextPageLinkLabel)
        Me.Controls.Add(Me.ExtraBgPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExtraPrevForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "おまけ（アルバム）画面 プレビュー"
        CType(Me.ExtraBgPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThumbnailPic9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExtraBgPic As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic5 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic6 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic7 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic8 As System.Windows.Forms.PictureBox
    Friend WithEvents ThumbnailPic9 As System.Windows.Forms.PictureBox
    Friend WithEvents SelectPageLabel As System.Windows.Forms.Label
    Friend WithEvents PrevPageLinkLabel As System.Windows.Forms.Label
    Friend WithEvents NextPageLinkLabel As System.Windows.Forms.Label
End Class
