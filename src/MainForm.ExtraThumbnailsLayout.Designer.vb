Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	'''<summary>
	''' デザイナサポートに必要なメソッドです。
	''' このメソッドの内容をコード エディタを使用して変更しないでください。
	'''</summary>
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart19()
		'
		'Char1ThumbnailList_LabelName
		'
		Char1ThumbnailList_LabelName.HeaderText = "呼出ラベル"
		Char1ThumbnailList_LabelName.Name = "Char1ThumbnailList_LabelName"
		Char1ThumbnailList_LabelName.ReadOnly = True
		Char1ThumbnailList_LabelName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char2ThumbnailPage
		'
		Char2ThumbnailPage.Controls.Add(Char2ThumbnailMoveField)
		Char2ThumbnailPage.Controls.Add(Char2ThumbnailDelBtn)
		Char2ThumbnailPage.Controls.Add(Char2ThumbnailEditBtn)
		Char2ThumbnailPage.Controls.Add(Char2ThumbnailAddBtn)
		Char2ThumbnailPage.Controls.Add(Char2ThumbnailList)
		Char2ThumbnailPage.Location = New System.Drawing.Point(4, 40)
		Char2ThumbnailPage.Name = "Char2ThumbnailPage"
		Char2ThumbnailPage.Padding = New System.Windows.Forms.Padding(3)
		Char2ThumbnailPage.Size = New System.Drawing.Size(226, 302)
		Char2ThumbnailPage.TabIndex = 1
		Char2ThumbnailPage.Text = "キャラクター2"
		Char2ThumbnailPage.UseVisualStyleBackColor = True
		'
		'Char2ThumbnailMoveField
		'
		Char2ThumbnailMoveField.Controls.Add(Char2ThumbnailDownBtn)
		Char2ThumbnailMoveField.Controls.Add(Char2ThumbnailUpBtn)
		Char2ThumbnailMoveField.Location = New System.Drawing.Point(156, 219)
		Char2ThumbnailMoveField.Name = "Char2ThumbnailMoveField"
		Char2ThumbnailMoveField.Size = New System.Drawing.Size(65, 81)
		Char2ThumbnailMoveField.TabIndex = 4
		Char2ThumbnailMoveField.TabStop = False
		Char2ThumbnailMoveField.Tag = ""
		Char2ThumbnailMoveField.Text = "移動"
		'
		'Char2ThumbnailDownBtn
		'
		Char2ThumbnailDownBtn.Location = New System.Drawing.Point(10, 47)
		Char2ThumbnailDownBtn.Name = "Char2ThumbnailDownBtn"
		Char2ThumbnailDownBtn.Size = New System.Drawing.Size(45, 23)
		Char2ThumbnailDownBtn.TabIndex = 1
		Char2ThumbnailDownBtn.Tag = "1"
		Char2ThumbnailDownBtn.Text = "▼"
		Char2ThumbnailDownBtn.UseVisualStyleBackColor = True
		'
		'Char2ThumbnailUpBtn
		'
		Char2ThumbnailUpBtn.Location = New System.Drawing.Point(10, 18)
		Char2ThumbnailUpBtn.Name = "Char2ThumbnailUpBtn"
		Char2ThumbnailUpBtn.Size = New System.Drawing.Size(45, 23)
		Char2ThumbnailUpBtn.TabIndex = 0
		Char2ThumbnailUpBtn.Tag = "1"
		Char2ThumbnailUpBtn.Text = "▲"
		Char2ThumbnailUpBtn.UseVisualStyleBackColor = True
		'
		'Char2ThumbnailDelBtn
		'
		Char2ThumbnailDelBtn.Location = New System.Drawing.Point(105, 237)
		Char2ThumbnailDelBtn.Name = "Char2ThumbnailDelBtn"
		Char2ThumbnailDelBtn.Size = New System.Drawing.Size(45, 23)
		Char2ThumbnailDelBtn.TabIndex = 3
		Char2ThumbnailDelBtn.Tag = "1"
		Char2ThumbnailDelBtn.Text = "削除"
		Char2ThumbnailDelBtn.UseVisualStyleBackColor = True
		'
		'Char2ThumbnailEditBtn
		'
		Char2ThumbnailEditBtn.Location = New System.Drawing.Point(54, 237)
		Char2ThumbnailEditBtn.Name = "Char2ThumbnailEditBtn"
		Char2ThumbnailEditBtn.Size = New System.Drawing.Size(45, 23)
		Char2ThumbnailEditBtn.TabIndex = 2
		Char2ThumbnailEditBtn.Tag = "1"
		Char2ThumbnailEditBtn.Text = "編集"
		Char2ThumbnailEditBtn.UseVisualStyleBackColor = True
		'
		'Char2ThumbnailAddBtn
		'
		Char2ThumbnailAddBtn.Location = New System.Drawing.Point(3, 237)
		Char2ThumbnailAddBtn.Name = "Char2ThumbnailAddBtn"
		Char2ThumbnailAddBtn.Size = New System.Drawing.Size(45, 23)
		Char2ThumbnailAddBtn.TabIndex = 1
		Char2ThumbnailAddBtn.Tag = "1"
		Char2ThumbnailAddBtn.Text = "追加"
		Char2ThumbnailAddBtn.UseVisualStyleBackColor = True
		'
		'Char2ThumbnailList
		'
		Char2ThumbnailList.AllowUserToAddRows = False
		Char2ThumbnailList.AllowUserToDeleteRows = False
		Char2ThumbnailList.AllowUserToResizeColumns = False
		Char2ThumbnailList.AllowUserToResizeRows = False
		Char2ThumbnailList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Char2ThumbnailList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Char2ThumbnailList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Char2ThumbnailList_Img, Char2ThumbnailList_Img_FileName, Char2ThumbnailList_LabelName})
		Char2ThumbnailList.Location = New System.Drawing.Point(0, 4)
		Char2ThumbnailList.MultiSelect = False
		Char2ThumbnailList.Name = "Char2ThumbnailList"
		Char2ThumbnailList.ReadOnly = True
		Char2ThumbnailList.RowHeadersVisible = False
		Char2ThumbnailList.RowTemplate.Height = 21
		Char2ThumbnailList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Char2ThumbnailList.Size = New System.Drawing.Size(224, 210)
		Char2ThumbnailList.StandardTab = True
		Char2ThumbnailList.TabIndex = 0
		Char2ThumbnailList.Tag = "1"
		'
		'Char2ThumbnailList_Img
		'
		Char2ThumbnailList_Img.HeaderText = "イメージ（ファイルパス）"
		Char2ThumbnailList_Img.Name = "Char2ThumbnailList_Img"
		Char2ThumbnailList_Img.ReadOnly = True
		Char2ThumbnailList_Img.Visible = False
		'
		'Char2ThumbnailList_Img_FileName
		'
		Char2ThumbnailList_Img_FileName.FillWeight = 71.06599!
		Char2ThumbnailList_Img_FileName.HeaderText = "イメージ"
		Char2ThumbnailList_Img_FileName.Name = "Char2ThumbnailList_Img_FileName"
		Char2ThumbnailList_Img_FileName.ReadOnly = True
		Char2ThumbnailList_Img_FileName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char2ThumbnailList_LabelName
		'
		Char2ThumbnailList_LabelName.FillWeight = 128.934!
		Char2ThumbnailList_LabelName.HeaderText = "呼出ラベル"
		Char2ThumbnailList_LabelName.Name = "Char2ThumbnailList_LabelName"
		Char2ThumbnailList_LabelName.ReadOnly = True
		Char2ThumbnailList_LabelName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char3ThumbnailPage
		'
		Char3ThumbnailPage.Controls.Add(Char3ThumbnailMoveField)
		Char3ThumbnailPage.Controls.Add(Char3ThumbnailDelBtn)
		Char3ThumbnailPage.Controls.Add(Char3ThumbnailEditBtn)
		Char3ThumbnailPage.Controls.Add(Char3ThumbnailAddBtn)
		Char3ThumbnailPage.Controls.Add(Char3ThumbnailList)
		Char3ThumbnailPage.Location = New System.Drawing.Point(4, 40)
		Char3ThumbnailPage.Name = "Char3ThumbnailPage"
		Char3ThumbnailPage.Size = New System.Drawing.Size(226, 302)
		Char3ThumbnailPage.TabIndex = 2
		Char3ThumbnailPage.Text = "キャラクター3"
		Char3ThumbnailPage.UseVisualStyleBackColor = True
		'
		'Char3ThumbnailMoveField
		'
		Char3ThumbnailMoveField.Controls.Add(Char3ThumbnailDownBtn)
		Char3ThumbnailMoveField.Controls.Add(Char3ThumbnailUpBtn)
		Char3ThumbnailMoveField.Location = New System.Drawing.Point(156, 219)
		Char3ThumbnailMoveField.Name = "Char3ThumbnailMoveField"
		Char3ThumbnailMoveField.Size = New System.Drawing.Size(65, 81)
		Char3ThumbnailMoveField.TabIndex = 4
		Char3ThumbnailMoveField.TabStop = False
		Char3ThumbnailMoveField.Tag = ""
		Char3ThumbnailMoveField.Text = "移動"
		'
		'Char3ThumbnailDownBtn
		'
		Char3ThumbnailDownBtn.Location = New System.Drawing.Point(10, 47)
		Char3ThumbnailDownBtn.Name = "Char3ThumbnailDownBtn"
		Char3ThumbnailDownBtn.Size = New System.Drawing.Size(45, 23)
		Char3ThumbnailDownBtn.TabIndex = 1
		Char3ThumbnailDownBtn.Tag = "2"
		Char3ThumbnailDownBtn.Text = "▼"
		Char3ThumbnailDownBtn.UseVisualStyleBackColor = True
		'
		'Char3ThumbnailUpBtn
		'
		Char3ThumbnailUpBtn.Location = New System.Drawing.Point(10, 18)
		Char3ThumbnailUpBtn.Name = "Char3ThumbnailUpBtn"
		Char3ThumbnailUpBtn.Size = New System.Drawing.Size(45, 23)
		Char3ThumbnailUpBtn.TabIndex = 0
		Char3ThumbnailUpBtn.Tag = "2"
		Char3ThumbnailUpBtn.Text = "▲"
		Char3ThumbnailUpBtn.UseVisualStyleBackColor = True
		'
		'Char3ThumbnailDelBtn
		'
		Char3ThumbnailDelBtn.Location = New System.Drawing.Point(105, 237)
		Char3ThumbnailDelBtn.Name = "Char3ThumbnailDelBtn"
		Char3ThumbnailDelBtn.Size = New System.Drawing.Size(45, 23)
		Char3ThumbnailDelBtn.TabIndex = 3
		Char3ThumbnailDelBtn.Tag = "2"
		Char3ThumbnailDelBtn.Text = "削除"
		Char3ThumbnailDelBtn.UseVisualStyleBackColor = True
		'
		'Char3ThumbnailEditBtn
		'
		Char3ThumbnailEditBtn.Location = New System.Drawing.Point(54, 237)
		Char3ThumbnailEditBtn.Name = "Char3ThumbnailEditBtn"
		Char3ThumbnailEditBtn.Size = New System.Drawing.Size(45, 23)
		Char3ThumbnailEditBtn.TabIndex = 2
		Char3ThumbnailEditBtn.Tag = "2"
		Char3ThumbnailEditBtn.Text = "編集"
		Char3ThumbnailEditBtn.UseVisualStyleBackColor = True
		'
		'Char3ThumbnailAddBtn
		'
		Char3ThumbnailAddBtn.Location = New System.Drawing.Point(3, 237)
		Char3ThumbnailAddBtn.Name = "Char3ThumbnailAddBtn"
		Char3ThumbnailAddBtn.Size = New System.Drawing.Size(45, 23)
		Char3ThumbnailAddBtn.TabIndex = 1
		Char3ThumbnailAddBtn.Tag = "2"
		Char3ThumbnailAddBtn.Text = "追加"
		Char3ThumbnailAddBtn.UseVisualStyleBackColor = True
		'
		'Char3ThumbnailList
		'
		Char3ThumbnailList.AllowUserToAddRows = False
		Char3ThumbnailList.AllowUserToDeleteRows = False
		Char3ThumbnailList.AllowUserToResizeColumns = False
		Char3ThumbnailList.AllowUserToResizeRows = False
		Char3ThumbnailList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Char3ThumbnailList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Char3ThumbnailList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Char3ThumbnailList_Img, Char3ThumbnailList_Img_FileName, Char3ThumbnailList_LabelName})
		Char3ThumbnailList.Location = New System.Drawing.Point(0, 4)
		Char3ThumbnailList.MultiSelect = False
		Char3ThumbnailList.Name = "Char3ThumbnailList"
		Char3ThumbnailList.ReadOnly = True
		Char3ThumbnailList.RowHeadersVisible = False
		Char3ThumbnailList.RowTemplate.Height = 21
		Char3ThumbnailList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Char3ThumbnailList.Size = New System.Drawing.Size(224, 210)
		Char3ThumbnailList.StandardTab = True
		Char3ThumbnailList.TabIndex = 0
		Char3ThumbnailList.Tag = "2"
		'
		'Char3ThumbnailList_Img
		'
		Char3ThumbnailList_Img.HeaderText = "イメージ（ファイルパス）"
		Char3ThumbnailList_Img.Name = "Char3ThumbnailList_Img"
		Char3ThumbnailList_Img.ReadOnly = True
		Char3ThumbnailList_Img.Visible = False
		'
		'Char3ThumbnailList_Img_FileName
		'
		Char3ThumbnailList_Img_FileName.FillWeight = 71.06599!
		Char3ThumbnailList_Img_FileName.HeaderText = "イメージ"
		Char3ThumbnailList_Img_FileName.Name = "Char3ThumbnailList_Img_FileName"
		Char3ThumbnailList_Img_FileName.ReadOnly = True
		Char3ThumbnailList_Img_FileName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char3ThumbnailList_LabelName
		'
		Char3ThumbnailList_LabelName.FillWeight = 128.934!
		Char3ThumbnailList_LabelName.HeaderText = "呼出ラベル"
		Char3ThumbnailList_LabelName.Name = "Char3ThumbnailList_LabelName"
		Char3ThumbnailList_LabelName.ReadOnly = True
		Char3ThumbnailList_LabelName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char4ThumbnailPage
		'
		Char4ThumbnailPage.Controls.Add(Char4ThumbnailMoveField)
		Char4ThumbnailPage.Controls.Add(Char4ThumbnailDelBtn)
		Char4ThumbnailPage.Controls.Add(Char4ThumbnailEditBtn)
		Char4ThumbnailPage.Controls.Add(Char4ThumbnailAddBtn)
		Char4ThumbnailPage.Controls.Add(Char4ThumbnailList)
		Char4ThumbnailPage.Location = New System.Drawing.Point(4, 40)
		Char4ThumbnailPage.Name = "Char4ThumbnailPage"
		Char4ThumbnailPage.Size = New System.Drawing.Size(226, 302)
		Char4ThumbnailPage.TabIndex = 3
		Char4ThumbnailPage.Text = "キャラクター4"
		Char4ThumbnailPage.UseVisualStyleBackColor = True
		'
		'Char4ThumbnailMoveField
		'
		Char4ThumbnailMoveField.Controls.Add(Char4ThumbnailDownBtn)
		Char4ThumbnailMoveField.Controls.Add(Char4ThumbnailUpBtn)
		Char4ThumbnailMoveField.Location = New System.Drawing.Point(156, 219)
		Char4ThumbnailMoveField.Name = "Char4ThumbnailMoveField"
		Char4ThumbnailMoveField.Size = New System.Drawing.Size(65, 81)
		Char4ThumbnailMoveField.TabIndex = 4
		Char4ThumbnailMoveField.TabStop = False
		Char4ThumbnailMoveField.Tag = ""
		Char4ThumbnailMoveField.Text = "移動"
		'
		'Char4ThumbnailDownBtn
		'
		Char4ThumbnailDownBtn.Location = New System.Drawing.Point(10, 47)
		Char4ThumbnailDownBtn.Name = "Char4ThumbnailDownBtn"
		Char4ThumbnailDownBtn.Size = New System.Drawing.Size(45, 23)
		Char4ThumbnailDownBtn.TabIndex = 1
		Char4ThumbnailDownBtn.Tag = "3"
		Char4ThumbnailDownBtn.Text = "▼"
		Char4ThumbnailDownBtn.UseVisualStyleBackColor = True
		'
		'Char4ThumbnailUpBtn
		'
		Char4ThumbnailUpBtn.Location = New System.Drawing.Point(10, 18)
		Char4ThumbnailUpBtn.Name = "Char4ThumbnailUpBtn"
		Char4ThumbnailUpBtn.Size = New System.Drawing.Size(45, 23)
		Char4ThumbnailUpBtn.TabIndex = 0
		Char4ThumbnailUpBtn.Tag = "3"
		Char4ThumbnailUpBtn.Text = "▲"
		Char4ThumbnailUpBtn.UseVisualStyleBackColor = True
		'
		'Char4ThumbnailDelBtn
		'
		Char4ThumbnailDelBtn.Location = New System.Drawing.Point(105, 237)
		Char4ThumbnailDelBtn.Name = "Char4ThumbnailDelBtn"
		Char4ThumbnailDelBtn.Size = New System.Drawing.Size(45, 23)
		Char4ThumbnailDelBtn.TabIndex = 3
		Char4ThumbnailDelBtn.Tag = "3"
		Char4ThumbnailDelBtn.Text = "削除"
		Char4ThumbnailDelBtn.UseVisualStyleBackColor = True
		'
		'Char4ThumbnailEditBtn
		'
		Char4ThumbnailEditBtn.Location = New System.Drawing.Point(54, 237)
		Char4ThumbnailEditBtn.Name = "Char4ThumbnailEditBtn"
		Char4ThumbnailEditBtn.Size = New System.Drawing.Size(45, 23)
		Char4ThumbnailEditBtn.TabIndex = 2
		Char4ThumbnailEditBtn.Tag = "3"
		Char4ThumbnailEditBtn.Text = "編集"
		Char4ThumbnailEditBtn.UseVisualStyleBackColor = True
		'
		'Char4ThumbnailAddBtn
		'
		Char4ThumbnailAddBtn.Location = New System.Drawing.Point(3, 237)
		Char4ThumbnailAddBtn.Name = "Char4ThumbnailAddBtn"
		Char4ThumbnailAddBtn.Size = New System.Drawing.Size(45, 23)
		Char4ThumbnailAddBtn.TabIndex = 1
		Char4ThumbnailAddBtn.Tag = "3"
		Char4ThumbnailAddBtn.Text = "追加"
		Char4ThumbnailAddBtn.UseVisualStyleBackColor = True
		'
		'Char4ThumbnailList
		'
		Char4ThumbnailList.AllowUserToAddRows = False
		Char4ThumbnailList.AllowUserToDeleteRows = False
		Char4ThumbnailList.AllowUserToResizeColumns = False
		Char4ThumbnailList.AllowUserToResizeRows = False
		Char4ThumbnailList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Char4ThumbnailList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Char4ThumbnailList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Char4ThumbnailList_Img, Char4ThumbnailList_Img_FileName, Char4ThumbnailList_LabelName})
		Char4ThumbnailList.Location = New System.Drawing.Point(0, 4)
		Char4ThumbnailList.MultiSelect = False
		Char4ThumbnailList.Name = "Char4ThumbnailList"
		Char4ThumbnailList.ReadOnly = True
		Char4ThumbnailList.RowHeadersVisible = False
		Char4ThumbnailList.RowTemplate.Height = 21
		Char4ThumbnailList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Char4ThumbnailList.Size = New System.Drawing.Size(224, 210)
		Char4ThumbnailList.StandardTab = True
		Char4ThumbnailList.TabIndex = 0
		Char4ThumbnailList.Tag = "3"
		'
		'Char4ThumbnailList_Img
		'
		Char4ThumbnailList_Img.HeaderText = "イメージ（ファイルパス）"
		Char4ThumbnailList_Img.Name = "Char4ThumbnailList_Img"
		Char4ThumbnailList_Img.ReadOnly = True
		Char4ThumbnailList_Img.Visible = False
		'
		'Char4ThumbnailList_Img_FileName
		'
		Char4ThumbnailList_Img_FileName.FillWeight = 71.06599!
		Char4ThumbnailList_Img_FileName.HeaderText = "イメージ"
		Char4ThumbnailList_Img_FileName.Name = "Char4ThumbnailList_Img_FileName"
		Char4ThumbnailList_Img_FileName.ReadOnly = True
		Char4ThumbnailList_Img_FileName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char4ThumbnailList_LabelName
		'
		Char4ThumbnailList_LabelName.FillWeight = 128.934!
		Char4ThumbnailList_LabelName.HeaderText = "呼出ラベル"
		Char4ThumbnailList_LabelName.Name = "Char4ThumbnailList_LabelName"
		Char4ThumbnailList_LabelName.ReadOnly = True
		Char4ThumbnailList_LabelName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char5ThumbnailPage
		'
		Char5ThumbnailPage.Controls.Add(Char5ThumbnailMoveField)
		Char5ThumbnailPage.Controls.Add(Char5ThumbnailDelBtn)
		Char5ThumbnailPage.Controls.Add(Char5ThumbnailEditBtn)
		Char5ThumbnailPage.Controls.Add(Char5ThumbnailAddBtn)
		Char5ThumbnailPage.Controls.Add(Char5ThumbnailList)
		Char5ThumbnailPage.Location = New System.Drawing.Point(4, 40)
		Char5ThumbnailPage.Name = "Char5ThumbnailPage"
		Char5ThumbnailPage.Size = New System.Drawing.Size(226, 302)
		Char5ThumbnailPage.TabIndex = 4
		Char5ThumbnailPage.Text = "キャラクター5"
		Char5ThumbnailPage.UseVisualStyleBackColor = True
		'
		'Char5ThumbnailMoveField
		'
		Char5ThumbnailMoveField.Controls.Add(Char5ThumbnailDownBtn)
		Char5ThumbnailMoveField.Controls.Add(Char5ThumbnailUpBtn)
		Char5ThumbnailMoveField.Location = New System.Drawing.Point(156, 219)
		Char5ThumbnailMoveField.Name = "Char5ThumbnailMoveField"
		Char5ThumbnailMoveField.Size = New System.Drawing.Size(65, 81)
		Char5ThumbnailMoveField.TabIndex = 4
		Char5ThumbnailMoveField.TabStop = False
		Char5ThumbnailMoveField.Tag = ""
		Char5ThumbnailMoveField.Text = "移動"
		'
		'Char5ThumbnailDownBtn
		'
		Char5ThumbnailDownBtn.Location = New System.Drawing.Point(10, 47)
		Char5ThumbnailDownBtn.Name = "Char5ThumbnailDownBtn"
		Char5ThumbnailDownBtn.Size = New System.Drawing.Size(45, 23)
		Char5ThumbnailDownBtn.TabIndex = 1
		Char5ThumbnailDownBtn.Tag = "4"
		Char5ThumbnailDownBtn.Text = "▼"
		Char5ThumbnailDownBtn.UseVisualStyleBackColor = True
		'
		'Char5ThumbnailUpBtn
		'
		Char5ThumbnailUpBtn.Location = New System.Drawing.Point(10, 18)
		Char5ThumbnailUpBtn.Name = "Char5ThumbnailUpBtn"
		Char5ThumbnailUpBtn.Size = New System.Drawing.Size(45, 23)
		Char5ThumbnailUpBtn.TabIndex = 0
		Char5ThumbnailUpBtn.Tag = "4"
		Char5ThumbnailUpBtn.Text = "▲"
		Char5ThumbnailUpBtn.UseVisualStyleBackColor = True
		'
		'Char5ThumbnailDelBtn
		'
		Char5ThumbnailDelBtn.Location = New System.Drawing.Point(105, 237)
		Char5ThumbnailDelBtn.Name = "Char5ThumbnailDelBtn"
		Char5ThumbnailDelBtn.Size = New System.Drawing.Size(45, 23)
		Char5ThumbnailDelBtn.TabIndex = 3
		Char5ThumbnailDelBtn.Tag = "4"
		Char5ThumbnailDelBtn.Text = "削除"
		Char5ThumbnailDelBtn.UseVisualStyleBackColor = True
		'
		'Char5ThumbnailEditBtn
		'
		Char5ThumbnailEditBtn.Location = New System.Drawing.Point(54, 237)
		Char5ThumbnailEditBtn.Name = "Char5ThumbnailEditBtn"
		Char5ThumbnailEditBtn.Size = New System.Drawing.Size(45, 23)
		Char5ThumbnailEditBtn.TabIndex = 2
		Char5ThumbnailEditBtn.Tag = "4"
		Char5ThumbnailEditBtn.Text = "編集"
		Char5ThumbnailEditBtn.UseVisualStyleBackColor = True
		'
		'Char5ThumbnailAddBtn
		'
		Char5ThumbnailAddBtn.Location = New System.Drawing.Point(3, 237)
		Char5ThumbnailAddBtn.Name = "Char5ThumbnailAddBtn"
		Char5ThumbnailAddBtn.Size = New System.Drawing.Size(45, 23)
		Char5ThumbnailAddBtn.TabIndex = 1
		Char5ThumbnailAddBtn.Tag = "4"
		Char5ThumbnailAddBtn.Text = "追加"
		Char5ThumbnailAddBtn.UseVisualStyleBackColor = True
		'
		'Char5ThumbnailList
		'
		Char5ThumbnailList.AllowUserToAddRows = False
		Char5ThumbnailList.AllowUserToDeleteRows = False
		Char5ThumbnailList.AllowUserToResizeColumns = False
		Char5ThumbnailList.AllowUserToResizeRows = False
		Char5ThumbnailList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Char5ThumbnailList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Char5ThumbnailList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Char5ThumbnailList_Img, Char5ThumbnailList_Img_FileName, Char5ThumbnailList_LabelName})
		Char5ThumbnailList.Location = New System.Drawing.Point(0, 4)
		Char5ThumbnailList.MultiSelect = False
		Char5ThumbnailList.Name = "Char5ThumbnailList"
		Char5ThumbnailList.ReadOnly = True
		Char5ThumbnailList.RowHeadersVisible = False
		Char5ThumbnailList.RowTemplate.Height = 21
		Char5ThumbnailList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Char5ThumbnailList.Size = New System.Drawing.Size(224, 210)
		Char5ThumbnailList.StandardTab = True
		Char5ThumbnailList.TabIndex = 0
		Char5ThumbnailList.Tag = "4"
		'
		'Char5ThumbnailList_Img
		'
		Char5ThumbnailList_Img.HeaderText = "イメージ（ファイルパス）"
		Char5ThumbnailList_Img.Name = "Char5ThumbnailList_Img"
		Char5ThumbnailList_Img.ReadOnly = True
		Char5ThumbnailList_Img.Visible = False
		'
		'Char5ThumbnailList_Img_FileName
		'
		Char5ThumbnailList_Img_FileName.FillWeight = 71.06599!
		Char5ThumbnailList_Img_FileName.HeaderText = "イメージ"
		Char5ThumbnailList_Img_FileName.Name = "Char5ThumbnailList_Img_FileName"
		Char5ThumbnailList_Img_FileName.ReadOnly = True
		Char5ThumbnailList_Img_FileName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char5ThumbnailList_LabelName
		'
		Char5ThumbnailList_LabelName.FillWeight = 128.934!
		Char5ThumbnailList_LabelName.HeaderText = "呼出ラベル"
		Char5ThumbnailList_LabelName.Name = "Char5ThumbnailList_LabelName"
		Char5ThumbnailList_LabelName.ReadOnly = True
		Char5ThumbnailList_LabelName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char6ThumbnailPage
		'
		Char6ThumbnailPage.Controls.Add(Char6ThumbnailMoveField)
		Char6ThumbnailPage.Controls.Add(Char6ThumbnailDelBtn)
		Char6ThumbnailPage.Controls.Add(Char6ThumbnailEditBtn)
		Char6ThumbnailPage.Controls.Add(Char6ThumbnailAddBtn)
		Char6ThumbnailPage.Controls.Add(Char6ThumbnailList)
		Char6ThumbnailPage.Location = New System.Drawing.Point(4, 40)
		Char6ThumbnailPage.Name = "Char6ThumbnailPage"
		Char6ThumbnailPage.Size = New System.Drawing.Size(226, 302)
		Char6ThumbnailPage.TabIndex = 5
		Char6ThumbnailPage.Text = "キャラクター6"
		Char6ThumbnailPage.UseVisualStyleBackColor = True
		'
		'Char6ThumbnailMoveField
		'
		Char6ThumbnailMoveField.Controls.Add(Char6ThumbnailDownBtn)
		Char6ThumbnailMoveField.Controls.Add(Char6ThumbnailUpBtn)
		Char6ThumbnailMoveField.Location = New System.Drawing.Point(156, 219)
		Char6ThumbnailMoveField.Name = "Char6ThumbnailMoveField"
		Char6ThumbnailMoveField.Size = New System.Drawing.Size(65, 81)
		Char6ThumbnailMoveField.TabIndex = 4
		Char6ThumbnailMoveField.TabStop = False
		Char6ThumbnailMoveField.Tag = ""
		Char6ThumbnailMoveField.Text = "移動"
		'
		'Char6ThumbnailDownBtn
		'
		Char6ThumbnailDownBtn.Location = New System.Drawing.Point(10, 47)
		Char6ThumbnailDownBtn.Name = "Char6ThumbnailDownBtn"
		Char6ThumbnailDownBtn.Size = New System.Drawing.Size(45, 23)
		Char6ThumbnailDownBtn.TabIndex = 1
		Char6ThumbnailDownBtn.Tag = "5"
		Char6ThumbnailDownBtn.Text = "▼"
		Char6ThumbnailDownBtn.UseVisualStyleBackColor = True
		'
		'Char6ThumbnailUpBtn
		'
		Char6ThumbnailUpBtn.Location = New System.Drawing.Point(10, 18)
		Char6ThumbnailUpBtn.Name = "Char6ThumbnailUpBtn"
		Char6ThumbnailUpBtn.Size = New System.Drawing.Size(45, 23)
		Char6ThumbnailUpBtn.TabIndex = 0
		Char6ThumbnailUpBtn.Tag = "5"
		Char6ThumbnailUpBtn.Text = "▲"
		Char6ThumbnailUpBtn.UseVisualStyleBackColor = True
		'
		'Char6ThumbnailDelBtn
		'
		Char6ThumbnailDelBtn.Location = New System.Drawing.Point(105, 237)
		Char6ThumbnailDelBtn.Name = "Char6ThumbnailDelBtn"
		Char6ThumbnailDelBtn.Size = New System.Drawing.Size(45, 23)
		Char6ThumbnailDelBtn.TabIndex = 3
		Char6ThumbnailDelBtn.Tag = "5"
		Char6ThumbnailDelBtn.Text = "削除"
		Char6ThumbnailDelBtn.UseVisualStyleBackColor = True
		'
		'Char6ThumbnailEditBtn
		'
		Char6ThumbnailEditBtn.Location = New System.Drawing.Point(54, 237)
		Char6ThumbnailEditBtn.Name = "Char6ThumbnailEditBtn"
		Char6ThumbnailEditBtn.Size = New System.Drawing.Size(45, 23)
		Char6ThumbnailEditBtn.TabIndex = 2
		Char6ThumbnailEditBtn.Tag = "5"
		Char6ThumbnailEditBtn.Text = "編集"
		Char6ThumbnailEditBtn.UseVisualStyleBackColor = True
		'
		'Char6ThumbnailAddBtn
		'
		Char6ThumbnailAddBtn.Location = New System.Drawing.Point(3, 237)
		Char6ThumbnailAddBtn.Name = "Char6ThumbnailAddBtn"
		Char6ThumbnailAddBtn.Size = New System.Drawing.Size(45, 23)
		Char6ThumbnailAddBtn.TabIndex = 1
		Char6ThumbnailAddBtn.Tag = "5"
		Char6ThumbnailAddBtn.Text = "追加"
		Char6ThumbnailAddBtn.UseVisualStyleBackColor = True
		'
		'Char6ThumbnailList
		'
		Char6ThumbnailList.AllowUserToAddRows = False
		Char6ThumbnailList.AllowUserToDeleteRows = False
		Char6ThumbnailList.AllowUserToResizeColumns = False
		Char6ThumbnailList.AllowUserToResizeRows = False
		Char6ThumbnailList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Char6ThumbnailList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Char6ThumbnailList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Char6ThumbnailList_Img, Char6ThumbnailList_Img_FileName, Char6ThumbnailList_LabelName})
		Char6ThumbnailList.Location = New System.Drawing.Point(0, 4)
		Char6ThumbnailList.MultiSelect = False
		Char6ThumbnailList.Name = "Char6ThumbnailList"
		Char6ThumbnailList.ReadOnly = True
		Char6ThumbnailList.RowHeadersVisible = False
		Char6ThumbnailList.RowTemplate.Height = 21
		Char6ThumbnailList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Char6ThumbnailList.Size = New System.Drawing.Size(224, 210)
		Char6ThumbnailList.StandardTab = True
		Char6ThumbnailList.TabIndex = 0
		Char6ThumbnailList.Tag = "5"
		'
		'Char6ThumbnailList_Img
		'
		Char6ThumbnailList_Img.HeaderText = "イメージ（ファイルパス）"
		Char6ThumbnailList_Img.Name = "Char6ThumbnailList_Img"
		Char6ThumbnailList_Img.ReadOnly = True
		Char6ThumbnailList_Img.Visible = False
		'
		'Char6ThumbnailList_Img_FileName
		'
		Char6ThumbnailList_Img_FileName.FillWeight = 71.06599!
		Char6ThumbnailList_Img_FileName.HeaderText = "イメージ"
		Char6ThumbnailList_Img_FileName.Name = "Char6ThumbnailList_Img_FileName"
		Char6ThumbnailList_Img_FileName.ReadOnly = True
		Char6ThumbnailList_Img_FileName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'Char6ThumbnailList_LabelName
		'
		Char6ThumbnailList_LabelName.FillWeight = 128.934!
		Char6ThumbnailList_LabelName.HeaderText = "呼出ラベル"
		Char6ThumbnailList_LabelName.Name = "Char6ThumbnailList_LabelName"
		Char6ThumbnailList_LabelName.ReadOnly = True
		Char6ThumbnailList_LabelName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		'
		'BlindImgSetBtn
		'
		BlindImgSetBtn.Location = New System.Drawing.Point(189, 19)
		BlindImgSetBtn.Name = "BlindImgSetBtn"
		BlindImgSetBtn.Size = New System.Drawing.Size(47, 23)
		BlindImgSetBtn.TabIndex = 2
		BlindImgSetBtn.Text = "設定..."
		BlindImgSetBtn.UseVisualStyleBackColor = True
		'
		'BlindImgTxt
		'
		BlindImgTxt.BackColor = System.Drawing.SystemColors.Window
		BlindImgTxt.Location = New System.Drawing.Point(97, 21)
		BlindImgTxt.Name = "BlindImgTxt"
		BlindImgTxt.ReadOnly = True
		BlindImgTxt.Size = New System.Drawing.Size(86, 19)
		BlindImgTxt.TabIndex = 1
		'
		'BlindImgLabel
		'
		BlindImgLabel.AutoSize = True
		BlindImgLabel.Location = New System.Drawing.Point(10, 23)
		BlindImgLabel.Name = "BlindImgLabel"
		BlindImgLabel.Size = New System.Drawing.Size(81, 12)
		BlindImgLabel.TabIndex = 0
		BlindImgLabel.Text = "目隠しイメージ："
		'
		'ExtraBackGroundField
		'
		ExtraBackGroundField.Controls.Add(EX_DummyField1)
		ExtraBackGroundField.Controls.Add(ExtraBgImgSetBtn)
		ExtraBackGroundField.Controls.Add(ExtraBgImgTxt)
		ExtraBackGroundField.Controls.Add(ExtraBgImgLabel)
		ExtraBackGroundField.Controls.Add(ExtraBgColorField)
		ExtraBackGroundField.Location = New System.Drawing.Point(9, 59)
		ExtraBackGroundField.Name = "ExtraBackGroundField"
		ExtraBackGroundField.Size = New System.Drawing.Size(244, 92)
		ExtraBackGroundField.TabIndex = 1
		ExtraBackGroundField.TabStop = False
		ExtraBackGroundField.Text = "背景"
		'
		'EX_DummyField1
		'
		EX_DummyField1.Location = New System.Drawing.Point(184, 39)
		EX_DummyField1.Name = "EX_DummyField1"
		EX_DummyField1.Size = New System.Drawing.Size(53, 46)
		EX_DummyField1.TabIndex = 4
		EX_DummyField1.TabStop = False
		'
		'ExtraBgImgSetBtn
		'
		ExtraBgImgSetBtn.Location = New System.Drawing.Point(189, 14)
		ExtraBgImgSetBtn.Name = "ExtraBgImgSetBtn"
		ExtraBgImgSetBtn.Size = New System.Drawing.Size(47, 23)
		ExtraBgImgSetBtn.TabIndex = 2
		ExtraBgImgSetBtn.Text = "設定..."
		ExtraBgImgSetBtn.UseVisualStyleBackColor = True
		'
		'ExtraBgImgTxt
		'
		ExtraBgImgTxt.BackColor = System.Drawing.SystemColors.Window
		ExtraBgImgTxt.Location = New System.Drawing.Point(88, 16)
		ExtraBgImgTxt.Name = "ExtraBgImgTxt"
		ExtraBgImgTxt.ReadOnly = True
		ExtraBgImgTxt.Size = New System.Drawing.Size(95, 19)
		ExtraBgImgTxt.TabIndex = 1
		'
		'ExtraBgImgLabel
		'
		ExtraBgImgLabel.AutoSize = True
		ExtraBgImgLabel.Location = New System.Drawing.Point(10, 19)
		ExtraBgImgLabel.Name = "ExtraBgImgLabel"
		ExtraBgImgLabel.Size = New System.Drawing.Size(72, 12)
		ExtraBgImgLabel.TabIndex = 0
		ExtraBgImgLabel.Text = "背景イメージ："
		'
		'ExtraBgColorField
		'
		ExtraBgColorField.Controls.Add(ExtraBgColorSetBtn)
		ExtraBgColorField.Controls.Add(ExtraBgColorTransparentSetBtn)
		ExtraBgColorField.Controls.Add(ExtraBgColorLabel)
		ExtraBgColorField.Location = New System.Drawing.Point(7, 39)
		ExtraBgColorField.Name = "ExtraBgColorField"
		ExtraBgColorField.Size = New System.Drawing.Size(171, 47)
		ExtraBgColorField.TabIndex = 3
		ExtraBgColorField.TabStop = False
		ExtraBgColorField.Text = "背景色"
		'
		'ExtraBgColorSetBtn
		'
		ExtraBgColorSetBtn.Location = New System.Drawing.Point(63, 16)
		ExtraBgColorSetBtn.Name = "ExtraBgColorSetBtn"
		ExtraBgColorSetBtn.Size = New System.Drawing.Size(47, 23)
		ExtraBgColorSetBtn.TabIndex = 1
		ExtraBgColorSetBtn.Text = "変更..."
		ExtraBgColorSetBtn.UseVisualStyleBackColor = True
		'
		'ExtraBgColorTransparentSetBtn
		'
		ExtraBgColorTransparentSetBtn.Location = New System.Drawing.Point(113, 16)
		ExtraBgColorTransparentSetBtn.Name = "ExtraBgColorTransparentSetBtn"
		ExtraBgColorTransparentSetBtn.Size = New System.Drawing.Size(50, 23)
		ExtraBgColorTransparentSetBtn.TabIndex = 2
		ExtraBgColorTransparentSetBtn.Text = "透過色"
		ExtraBgColorTransparentSetBtn.UseVisualStyleBackColor = True
		'
		'ExtraBgColorLabel
		'
		ExtraBgColorLabel.BackColor = System.Drawing.Color.Transparent
		ExtraBgColorLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		ExtraBgColorLabel.Location = New System.Drawing.Point(8, 20)
		ExtraBgColorLabel.Name = "ExtraBgColorLabel"
		ExtraBgColorLabel.Size = New System.Drawing.Size(50, 16)
		ExtraBgColorLabel.TabIndex = 0
		'
		'ExtraOptionField
		'
		ExtraOptionField.Controls.Add(Thumbnail_MonoEffectCheck)
		ExtraOptionField.Location = New System.Drawing.Point(9, 3)
		ExtraOptionField.Name = "ExtraOptionField"
		ExtraOptionField.Size = New System.Drawing.Size(244, 50)
		ExtraOptionField.TabIndex = 0
		ExtraOptionField.TabStop = False
		ExtraOptionField.Text = "オプション"
		'
		'Thumbnail_MonoEffectCheck
		'
		Thumbnail_MonoEffectCheck.AutoSize = True
		Thumbnail_MonoEffectCheck.Location = New System.Drawing.Point(10, 21)
		Thumbnail_MonoEffectCheck.Name = "Thumbnail_MonoEffectCheck"
		Thumbnail_MonoEffectCheck.Size = New System.Drawing.Size(215, 16)
		Thumbnail_MonoEffectCheck.TabIndex = 0
		Thumbnail_MonoEffectCheck.Text = "未選択のサムネイルをモノトーン表示する"
		Thumbnail_MonoEffectCheck.UseVisualStyleBackColor = True
		'
		'EventEditPage
		'
		EventEditPage.Controls.Add(EventEditTab)
		EventEditPage.Location = New System.Drawing.Point(4, 22)
		EventEditPage.Name = "EventEditPage"
		EventEditPage.Size = New System.Drawing.Size(796, 536)
		EventEditPage.TabIndex = 4
		EventEditPage.Text = "イベント作成"
		EventEditPage.UseVisualStyleBackColor = True
		'
		'EventEditTab
		'
		EventEditTab.Controls.Add(EE_Char1Page)
		EventEditTab.Controls.Add(EE_Char2Page)
		EventEditTab.Controls.Add(EE_Char3Page)
		EventEditTab.Controls.Add(EE_Char4Page)
		EventEditTab.Controls.Add(EE_Char5Page)
		EventEditTab.Controls.Add(EE_Char6Page)
		EventEditTab.Dock = System.Windows.Forms.DockStyle.Fill
		EventEditTab.Location = New System.Drawing.Point(0, 0)
		EventEditTab.Name = "EventEditTab"
		EventEditTab.SelectedIndex = 0
		EventEditTab.Size = New System.Drawing.Size(796, 536)
		EventEditTab.TabIndex = 0
		'
		'EE_Char1Page
		'
		EE_Char1Page.Controls.Add(EC1_LabelField)
		EE_Char1Page.Controls.Add(EC1_ScriptField)
		EE_Char1Page.Controls.Add(EC1_EventField)
		EE_Char1Page.Location = New System.Drawing.Point(4, 22)
		EE_Char1Page.Name = "EE_Char1Page"
		EE_Char1Page.Size = New System.Drawing.Size(788, 510)
		EE_Char1Page.TabIndex = 2
		EE_Char1Page.Text = "キャラクター1"
		EE_Char1Page.UseVisualStyleBackColor = True
		'
		'EC1_LabelField
		'
		EC1_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		EC1_LabelField.Controls.Add(EC1_LabelEditBtn)
		EC1_LabelField.Controls.Add(EC1_LabelMoveField)
		EC1_LabelField.Controls.Add(EC1_LabelDelBtn)
		EC1_LabelField.Controls.Add(EC1_LabelAddBtn)
		EC1_LabelField.Controls.Add(EC1_LabelList)
		EC1_LabelField.Location = New System.Drawing.Point(3, 247)
		EC1_LabelField.Name = "EC1_LabelField"
		EC1_LabelField.Size = New System.Drawing.Size(207, 260)
		EC1_LabelField.TabIndex = 1
		EC1_LabelField.TabStop = False
		EC1_LabelField.Text = "ラベル名"
		'
		'EC1_LabelEditBtn
		'
		EC1_LabelEditBtn.Location = New System.Drawing.Point(143, 47)
		EC1_LabelEditBtn.Name = "EC1_LabelEditBtn"
		EC1_LabelEditBtn.Size = New System.Drawing.Size(45, 23)
		EC1_LabelEditBtn.TabIndex = 2
		EC1_LabelEditBtn.Tag = "0"
		EC1_LabelEditBtn.Text = "編集"
		EC1_LabelEditBtn.UseVisualStyleBackColor = True
		'
		'EC1_LabelMoveField
		'
		EC1_LabelMoveField.Controls.Add(EC1_LabelDownBtn)
		EC1_LabelMoveField.Controls.Add(EC1_LabelUpBtn)
		EC1_LabelMoveField.Location = New System.Drawing.Point(132, 105)
		EC1_LabelMoveField.Name = "EC1_LabelMoveField"
		EC1_LabelMoveField.Size = New System.Drawing.Size(66, 81)
		EC1_LabelMoveField.TabIndex = 4
		EC1_LabelMoveField.TabStop = False
		EC1_LabelMoveField.Text = "移動"
		'
		'EC1_LabelDownBtn
		'
		EC1_LabelDownBtn.Location = New System.Drawing.Point(11, 47)
		EC1_LabelDownBtn.Name = "EC1_LabelDownBtn"
		EC1_LabelDownBtn.Size = New System.Drawing.Size(45, 23)
		EC1_LabelDownBtn.TabIndex = 1
		EC1_LabelDownBtn.Tag = "0"
		EC1_LabelDownBtn.Text = "▼"
		EC1_LabelDownBtn.UseVisualStyleBackColor = True
		'
		'EC1_LabelUpBtn
		'
		EC1_LabelUpBtn.Location = New System.Drawing.Point(11, 18)
		EC1_LabelUpBtn.Name = "EC1_LabelUpBtn"
		EC1_LabelUpBtn.Size = New System.Drawing.Size(45, 23)
		EC1_LabelUpBtn.TabIndex = 0
		EC1_LabelUpBtn.Tag = "0"
		EC1_LabelUpBtn.Text = "▲"
		EC1_LabelUpBtn.UseVisualStyleBackColor = True
		'
		'EC1_LabelDelBtn
		'
		EC1_LabelDelBtn.Location = New System.Drawing.Point(143, 76)
		EC1_LabelDelBtn.Name = "EC1_LabelDelBtn"
		EC1_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
		EC1_LabelDelBtn.TabIndex = 3
		EC1_LabelDelBtn.Tag = "0"
		EC1_LabelDelBtn.Text = "削除"
		EC1_LabelDelBtn.UseVisualStyleBackColor = True
		'
		'EC1_LabelAddBtn
		'
		EC1_LabelAddBtn.Location = New System.Drawing.Point(143, 18)
		EC1_LabelAddBtn.Name = "EC1_LabelAddBtn"
		EC1_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
		EC1_LabelAddBtn.TabIndex = 1
		EC1_LabelAddBtn.Tag = "0"
		EC1_LabelAddBtn.Text = "追加"
		EC1_LabelAddBtn.UseVisualStyleBackColor = True
		'
		'EC1_LabelList
		'
		EC1_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		EC1_LabelList.FormattingEnabled = True
		EC1_LabelList.ItemHeight = 12
		EC1_LabelList.Items.AddRange(New Object() {"メイン"})
		EC1_LabelList.Location = New System.Drawing.Point(15, 18)
		EC1_LabelList.Name = "EC1_LabelList"
		EC1_LabelList.Size = New System.Drawing.Size(104, 220)
		EC1_LabelList.TabIndex = 0
		EC1_LabelList.Tag = "0"
		'
		'EC1_ScriptField
		'
		EC1_ScriptField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		EC1_ScriptField.BackColor = System.Drawing.Color.Transparent
		EC1_ScriptField.Controls.Add(EC1_ScriptSubList)
		EC1_ScriptField.Controls.Add(EC1_PrevBtn)
		EC1_ScriptField.Controls.Add(EC1_ScriptEditField)
		EC1_ScriptField.Controls.Add(EC1_ScriptAddField)
		EC1_ScriptField.Controls.Add(EC1_ScriptList)
		EC1_ScriptField.Location = New System.Drawing.Point(216, 6)
		EC1_ScriptField.Name = "EC1_ScriptField"
		EC1_ScriptField.Size = New System.Drawing.Size(567, 501)
		EC1_ScriptField.TabIndex = 2
		EC1_ScriptField.TabStop = False
		EC1_ScriptField.Text = "スクリプト"
		'
		'EC1_ScriptSubList
		'
		EC1_ScriptSubList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
			Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		EC1_ScriptSubList.FormattingEnabled = True
		EC1_ScriptSubList.ItemHeight = 12
		EC1_ScriptSubList.Location = New System.Drawing.Point(174, 18)
		EC1_ScriptSubList.Name = "EC1_ScriptSubList"
		EC1_ScriptSubList.Size = New System.Drawing.Size(169, 460)
		EC1_ScriptSubList.TabIndex = 1
		EC1_ScriptSubList.Tag = ""
		EC1_ScriptSubList.Visible = False
		'
		'EC1_PrevBtn
		'
		EC1_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		EC1_PrevBtn.Location = New System.Drawing.Point(422, 192)
		EC1_PrevBtn.Name = "EC1_PrevBtn"
		EC1_PrevBtn.Size = New System.Drawing.Size(75, 23)
		EC1_PrevBtn.TabIndex = 4
		EC1_PrevBtn.Tag = "0"
		EC1_PrevBtn.Text = "プレビュー"
		EC1_PrevBtn.UseVisualStyleBackColor = True
		'
		'EC1_ScriptEditField
		'
		EC1_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		EC1_ScriptEditField.Controls.Add(EC1_ScriptAllDelBtn)
		EC1_ScriptEditField.Controls.Add(EC1_ScriptMoveField)
		EC1_ScriptEditField.Controls.Add(EC1_ScriptEditBtn)
		EC1_ScriptEditField.Controls.Add(EC1_ScriptDelBtn)
		EC1_ScriptEditField.Location = New System.Drawing.Point(359, 71)
		EC1_ScriptEditField.Name = "EC1_ScriptEditField"
		EC1_ScriptEditField.Size = New System.Drawing.Size(200, 107)
		EC1_ScriptEditField.TabIndex = 3
		EC1_ScriptEditField.TabStop = False
		EC1_ScriptEditField.Text = "スクリプト編集"
		'
		'EC1_ScriptAllDelBtn
		'
		EC1_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
		EC1_ScriptAllDelBtn.Name = "EC1_ScriptAllDelBtn"
		EC1_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
		EC1_ScriptAllDelBtn.TabIndex = 2
		EC1_ScriptAllDelBtn.Tag = "0"
		EC1_ScriptAllDelBtn.Text = "一括削除"
		EC1_ScriptAllDelBtn.UseVisualStyleBackColor = True
		'
		'EC1_ScriptMoveField
		'
		EC1_ScriptMoveField.Controls.Add(EC1_ScriptDownBtn)
		EC1_ScriptMoveField.Controls.Add(EC1_ScriptUpBtn)
		EC1_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
		EC1_ScriptMoveField.Name = "EC1_ScriptMoveField"
		EC1_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
		EC1_ScriptMoveField.TabIndex = 3
		EC1_ScriptMoveField.TabStop = False
		EC1_ScriptMoveField.Text = "移動"
		'
		'EC1_ScriptDownBtn
		'
		EC1_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
		EC1_ScriptDownBtn.Name = "EC1_ScriptDownBtn"
		EC1_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
		EC1_ScriptDownBtn.TabIndex = 1
		EC1_ScriptDownBtn.Tag = "0"
		EC1_ScriptDownBtn.Text = "▼"
		EC1_ScriptDownBtn.UseVisualStyleBackColor = True
		'
		'EC1_ScriptUpBtn
		'
		EC1_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
		EC1_ScriptUpBtn.Name = "EC1_ScriptUpBtn"
		EC1_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
		EC1_ScriptUpBtn.TabIndex = 0
		EC1_ScriptUpBtn.Tag = "0"
		EC1_ScriptUpBtn.Text = "▲"
		EC1_ScriptUpBtn.UseVisualStyleBackColor = True
		'
		'EC1_ScriptEditBtn
		'
		EC1_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
		EC1_ScriptEditBtn.Name = "EC1_ScriptEditBtn"
		EC1_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
		EC1_ScriptEditBtn.TabIndex = 0
		EC1_ScriptEditBtn.Tag = "0"
		EC1_ScriptEditBtn.Text = "編集"
		EC1_ScriptEditBtn.UseVisualStyleBackColor = True
		'
		'EC1_ScriptDelBtn
		'
		EC1_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
		EC1_ScriptDelBtn.Name = "EC1_ScriptDelBtn"
		EC1_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
		EC1_ScriptDelBtn.TabIndex = 1
		EC1_ScriptDelBtn.Tag = "0"
		EC1_ScriptDelBtn.Text = "削除"
		EC1_ScriptDelBtn.UseVisualStyleBackColor = True
		'
		'EC1_ScriptAddField
		'
		EC1_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		EC1_ScriptAddField.Controls.Add(EC1_ScriptAddBtn)
		EC1_ScriptAddField.Controls.Add(EC1_ScriptAddCmb)
		EC1_ScriptAddField.Location = New System.Drawing.Point(359, 18)
		EC1_ScriptAddField.Name = "EC1_ScriptAddField"
		EC1_ScriptAddField.Size = New System.Drawing.Size(200, 47)
		EC1_ScriptAddField.TabIndex = 2
		EC1_ScriptAddField.TabStop = False
		EC1_ScriptAddField.Text = "スクリプト追加"
	End Sub
End Class
