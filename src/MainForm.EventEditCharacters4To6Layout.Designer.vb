Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'EC4_PrevBtn
        '
        Me.EC4_PrevBtn.Name = "EC4_PrevBtn"
        Me.EC4_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC4_PrevBtn.TabIndex = 4
        Me.EC4_PrevBtn.Tag = "3"
        Me.EC4_PrevBtn.Text = "プレビュー"
        Me.EC4_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC4_ScriptEditField
        '
        Me.EC4_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC4_ScriptEditField.Controls.Add(Me.EC4_ScriptAllDelBtn)
        Me.EC4_ScriptEditField.Controls.Add(Me.EC4_ScriptMoveField)
        Me.EC4_ScriptEditField.Controls.Add(Me.EC4_ScriptEditBtn)
        Me.EC4_ScriptEditField.Controls.Add(Me.EC4_ScriptDelBtn)
        Me.EC4_ScriptEditField.Location = New System.Drawing.Point(359, 71)
        Me.EC4_ScriptEditField.Name = "EC4_ScriptEditField"
        Me.EC4_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC4_ScriptEditField.TabIndex = 3
        Me.EC4_ScriptEditField.TabStop = False
        Me.EC4_ScriptEditField.Text = "スクリプト編集"
        '
        'EC4_ScriptAllDelBtn
        '
        Me.EC4_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC4_ScriptAllDelBtn.Name = "EC4_ScriptAllDelBtn"
        Me.EC4_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC4_ScriptAllDelBtn.TabIndex = 2
        Me.EC4_ScriptAllDelBtn.Tag = "3"
        Me.EC4_ScriptAllDelBtn.Text = "一括削除"
        Me.EC4_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC4_ScriptMoveField
        '
        Me.EC4_ScriptMoveField.Controls.Add(Me.EC4_ScriptDownBtn)
        Me.EC4_ScriptMoveField.Controls.Add(Me.EC4_ScriptUpBtn)
        Me.EC4_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC4_ScriptMoveField.Name = "EC4_ScriptMoveField"
        Me.EC4_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC4_ScriptMoveField.TabIndex = 3
        Me.EC4_ScriptMoveField.TabStop = False
        Me.EC4_ScriptMoveField.Text = "移動"
        '
        'EC4_ScriptDownBtn
        '
        Me.EC4_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC4_ScriptDownBtn.Name = "EC4_ScriptDownBtn"
        Me.EC4_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_ScriptDownBtn.TabIndex = 1
        Me.EC4_ScriptDownBtn.Tag = "3"
        Me.EC4_ScriptDownBtn.Text = "▼"
        Me.EC4_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC4_ScriptUpBtn
        '
        Me.EC4_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC4_ScriptUpBtn.Name = "EC4_ScriptUpBtn"
        Me.EC4_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_ScriptUpBtn.TabIndex = 0
        Me.EC4_ScriptUpBtn.Tag = "3"
        Me.EC4_ScriptUpBtn.Text = "▲"
        Me.EC4_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC4_ScriptEditBtn
        '
        Me.EC4_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC4_ScriptEditBtn.Name = "EC4_ScriptEditBtn"
        Me.EC4_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_ScriptEditBtn.TabIndex = 0
        Me.EC4_ScriptEditBtn.Tag = "3"
        Me.EC4_ScriptEditBtn.Text = "編集"
        Me.EC4_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC4_ScriptDelBtn
        '
        Me.EC4_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC4_ScriptDelBtn.Name = "EC4_ScriptDelBtn"
        Me.EC4_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_ScriptDelBtn.TabIndex = 1
        Me.EC4_ScriptDelBtn.Tag = "3"
        Me.EC4_ScriptDelBtn.Text = "削除"
        Me.EC4_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC4_ScriptAddField
        '
        Me.EC4_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC4_ScriptAddField.Controls.Add(Me.EC4_ScriptAddBtn)
        Me.EC4_ScriptAddField.Controls.Add(Me.EC4_ScriptAddCmb)
        Me.EC4_ScriptAddField.Location = New System.Drawing.Point(359, 18)
        Me.EC4_ScriptAddField.Name = "EC4_ScriptAddField"
        Me.EC4_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC4_ScriptAddField.TabIndex = 2
        Me.EC4_ScriptAddField.TabStop = False
        Me.EC4_ScriptAddField.Text = "スクリプト追加"
        '
        'EC4_ScriptAddBtn
        '
        Me.EC4_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC4_ScriptAddBtn.Name = "EC4_ScriptAddBtn"
        Me.EC4_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_ScriptAddBtn.TabIndex = 1
        Me.EC4_ScriptAddBtn.Tag = "3"
        Me.EC4_ScriptAddBtn.Text = "追加"
        Me.EC4_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC4_ScriptAddCmb
        '
        Me.EC4_ScriptAddCmb.FormattingEnabled = True
        Me.EC4_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "フェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "入力成功時グラフィック", "入力成功時メッセージ", "入力失敗時グラフィック", "入力失敗時メッセージ", "難易度設定"})
        Me.EC4_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC4_ScriptAddCmb.Name = "EC4_ScriptAddCmb"
        Me.EC4_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC4_ScriptAddCmb.TabIndex = 0
        Me.EC4_ScriptAddCmb.Tag = ""
        '
        'EC4_ScriptList
        '
        Me.EC4_ScriptList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC4_ScriptList.FormattingEnabled = True
        Me.EC4_ScriptList.HorizontalScrollbar = True
        Me.EC4_ScriptList.ItemHeight = 12
        Me.EC4_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC4_ScriptList.Name = "EC4_ScriptList"
        Me.EC4_ScriptList.Size = New System.Drawing.Size(328, 460)
        Me.EC4_ScriptList.TabIndex = 0
        Me.EC4_ScriptList.Tag = "3"
        '
        'EC4_EventField
        '
        Me.EC4_EventField.Controls.Add(Me.EC4_EventEditBtn)
        Me.EC4_EventField.Controls.Add(Me.EC4_EventMoveField)
        Me.EC4_EventField.Controls.Add(Me.EC4_EventDelBtn)
        Me.EC4_EventField.Controls.Add(Me.EC4_EventAddBtn)
        Me.EC4_EventField.Controls.Add(Me.EC4_RouteSetBtn)
        Me.EC4_EventField.Controls.Add(Me.EC4_EventList)
        Me.EC4_EventField.Location = New System.Drawing.Point(3, 6)
        Me.EC4_EventField.Name = "EC4_EventField"
        Me.EC4_EventField.Size = New System.Drawing.Size(207, 235)
        Me.EC4_EventField.TabIndex = 0
        Me.EC4_EventField.TabStop = False
        Me.EC4_EventField.Text = "イベント名"
        '
        'EC4_EventEditBtn
        '
        Me.EC4_EventEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC4_EventEditBtn.Name = "EC4_EventEditBtn"
        Me.EC4_EventEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_EventEditBtn.TabIndex = 2
        Me.EC4_EventEditBtn.Tag = "3"
        Me.EC4_EventEditBtn.Text = "編集"
        Me.EC4_EventEditBtn.UseVisualStyleBackColor = True
        '
        'EC4_EventMoveField
        '
        Me.EC4_EventMoveField.Controls.Add(Me.EC4_EventDownBtn)
        Me.EC4_EventMoveField.Controls.Add(Me.EC4_EventUpBtn)
        Me.EC4_EventMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC4_EventMoveField.Name = "EC4_EventMoveField"
        Me.EC4_EventMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC4_EventMoveField.TabIndex = 4
        Me.EC4_EventMoveField.TabStop = False
        Me.EC4_EventMoveField.Text = "移動"
        '
        'EC4_EventDownBtn
        '
        Me.EC4_EventDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC4_EventDownBtn.Name = "EC4_EventDownBtn"
        Me.EC4_EventDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_EventDownBtn.TabIndex = 1
        Me.EC4_EventDownBtn.Tag = "3"
        Me.EC4_EventDownBtn.Text = "▼"
        Me.EC4_EventDownBtn.UseVisualStyleBackColor = True
        '
        'EC4_EventUpBtn
        '
        Me.EC4_EventUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC4_EventUpBtn.Name = "EC4_EventUpBtn"
        Me.EC4_EventUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_EventUpBtn.TabIndex = 0
        Me.EC4_EventUpBtn.Tag = "3"
        Me.EC4_EventUpBtn.Text = "▲"
        Me.EC4_EventUpBtn.UseVisualStyleBackColor = True
        '
        'EC4_EventDelBtn
        '
        Me.EC4_EventDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC4_EventDelBtn.Name = "EC4_EventDelBtn"
        Me.EC4_EventDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_EventDelBtn.TabIndex = 3
        Me.EC4_EventDelBtn.Tag = "3"
        Me.EC4_EventDelBtn.Text = "削除"
        Me.EC4_EventDelBtn.UseVisualStyleBackColor = True
        '
        'EC4_EventAddBtn
        '
        Me.EC4_EventAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC4_EventAddBtn.Name = "EC4_EventAddBtn"
        Me.EC4_EventAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_EventAddBtn.TabIndex = 1
        Me.EC4_EventAddBtn.Tag = "3"
        Me.EC4_EventAddBtn.Text = "追加"
        Me.EC4_EventAddBtn.UseVisualStyleBackColor = True
        '
        'EC4_RouteSetBtn
        '
        Me.EC4_RouteSetBtn.Location = New System.Drawing.Point(132, 192)
        Me.EC4_RouteSetBtn.Name = "EC4_RouteSetBtn"
        Me.EC4_RouteSetBtn.Size = New System.Drawing.Size(66, 23)
        Me.EC4_RouteSetBtn.TabIndex = 5
        Me.EC4_RouteSetBtn.Tag = "3"
        Me.EC4_RouteSetBtn.Text = "ルート設定"
        Me.EC4_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC4_EventList
        '
        Me.EC4_EventList.FormattingEnabled = True
        Me.EC4_EventList.ItemHeight = 12
        Me.EC4_EventList.Items.AddRange(New Object() {"オープニング", "エンディング", "ゲームオーバー"})
        Me.EC4_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC4_EventList.Name = "EC4_EventList"
        Me.EC4_EventList.Size = New System.Drawing.Size(104, 196)
        Me.EC4_EventList.TabIndex = 0
        Me.EC4_EventList.Tag = "3"
        '
        'EE_Char5Page
        '
        Me.EE_Char5Page.Controls.Add(Me.EC5_LabelField)
        Me.EE_Char5Page.Controls.Add(Me.EC5_ScriptField)
        Me.EE_Char5Page.Controls.Add(Me.EC5_EventField)
        Me.EE_Char5Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char5Page.Name = "EE_Char5Page"
        Me.EE_Char5Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char5Page.TabIndex = 6
        Me.EE_Char5Page.Text = "キャラクター5"
        Me.EE_Char5Page.UseVisualStyleBackColor = True
        '
        'EC5_LabelField
        '
        Me.EC5_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC5_LabelField.Controls.Add(Me.EC5_LabelEditBtn)
        Me.EC5_LabelField.Controls.Add(Me.EC5_LabelMoveField)
        Me.EC5_LabelField.Controls.Add(Me.EC5_LabelDelBtn)
        Me.EC5_LabelField.Controls.Add(Me.EC5_LabelAddBtn)
        Me.EC5_LabelField.Controls.Add(Me.EC5_LabelList)
        Me.EC5_LabelField.Location = New System.Drawing.Point(3, 247)
        Me.EC5_LabelField.Name = "EC5_LabelField"
        Me.EC5_LabelField.Size = New System.Drawing.Size(207, 260)
        Me.EC5_LabelField.TabIndex = 1
        Me.EC5_LabelField.TabStop = False
        Me.EC5_LabelField.Text = "ラベル名"
        '
        'EC5_LabelEditBtn
        '
        Me.EC5_LabelEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC5_LabelEditBtn.Name = "EC5_LabelEditBtn"
        Me.EC5_LabelEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_LabelEditBtn.TabIndex = 2
        Me.EC5_LabelEditBtn.Tag = "4"
        Me.EC5_LabelEditBtn.Text = "編集"
        Me.EC5_LabelEditBtn.UseVisualStyleBackColor = True
        '
        'EC5_LabelMoveField
        '
        Me.EC5_LabelMoveField.Controls.Add(Me.EC5_LabelDownBtn)
        Me.EC5_LabelMoveField.Controls.Add(Me.EC5_LabelUpBtn)
        Me.EC5_LabelMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC5_LabelMoveField.Name = "EC5_LabelMoveField"
        Me.EC5_LabelMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC5_LabelMoveField.TabIndex = 4
        Me.EC5_LabelMoveField.TabStop = False
        Me.EC5_LabelMoveField.Text = "移動"
        '
        'EC5_LabelDownBtn
        '
        Me.EC5_LabelDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC5_LabelDownBtn.Name = "EC5_LabelDownBtn"
        Me.EC5_LabelDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_LabelDownBtn.TabIndex = 1
        Me.EC5_LabelDownBtn.Tag = "4"
        Me.EC5_LabelDownBtn.Text = "▼"
        Me.EC5_LabelDownBtn.UseVisualStyleBackColor = True
        '
        'EC5_LabelUpBtn
        '
        Me.EC5_LabelUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC5_LabelUpBtn.Name = "EC5_LabelUpBtn"
        Me.EC5_LabelUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_LabelUpBtn.TabIndex = 0
        Me.EC5_LabelUpBtn.Tag = "4"
        Me.EC5_LabelUpBtn.Text = "▲"
        Me.EC5_LabelUpBtn.UseVisualStyleBackColor = True
        '
        'EC5_LabelDelBtn
        '
        Me.EC5_LabelDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC5_LabelDelBtn.Name = "EC5_LabelDelBtn"
        Me.EC5_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_LabelDelBtn.TabIndex = 3
        Me.EC5_LabelDelBtn.Tag = "4"
        Me.EC5_LabelDelBtn.Text = "削除"
        Me.EC5_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC5_LabelAddBtn
        '
        Me.EC5_LabelAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC5_LabelAddBtn.Name = "EC5_LabelAddBtn"
        Me.EC5_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_LabelAddBtn.TabIndex = 1
        Me.EC5_LabelAddBtn.Tag = "4"
        Me.EC5_LabelAddBtn.Text = "追加"
        Me.EC5_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC5_LabelList
        '
        Me.EC5_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC5_LabelList.FormattingEnabled = True
        Me.EC5_LabelList.ItemHeight = 12
        Me.EC5_LabelList.Items.AddRange(New Object() {"メイン"})
        Me.EC5_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC5_LabelList.Name = "EC5_LabelList"
        Me.EC5_LabelList.Size = New System.Drawing.Size(104, 220)
        Me.EC5_LabelList.TabIndex = 0
        Me.EC5_LabelList.Tag = "4"
        '
        'EC5_ScriptField
        '
        Me.EC5_ScriptField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC5_ScriptField.BackColor = System.Drawing.Color.Transparent
        Me.EC5_ScriptField.Controls.Add(Me.EC5_ScriptSubList)
        Me.EC5_ScriptField.Controls.Add(Me.EC5_PrevBtn)
        Me.EC5_ScriptField.Controls.Add(Me.EC5_ScriptEditField)
        Me.EC5_ScriptField.Controls.Add(Me.EC5_ScriptAddField)
        Me.EC5_ScriptField.Controls.Add(Me.EC5_ScriptList)
        Me.EC5_ScriptField.Location = New System.Drawing.Point(216, 6)
        Me.EC5_ScriptField.Name = "EC5_ScriptField"
        Me.EC5_ScriptField.Size = New System.Drawing.Size(567, 501)
        Me.EC5_ScriptField.TabIndex = 2
        Me.EC5_ScriptField.TabStop = False
        Me.EC5_ScriptField.Text = "スクリプト"
        '
        'EC5_ScriptSubList
        '
        Me.EC5_ScriptSubList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC5_ScriptSubList.FormattingEnabled = True
        Me.EC5_ScriptSubList.ItemHeight = 12
        Me.EC5_ScriptSubList.Location = New System.Drawing.Point(174, 18)
        Me.EC5_ScriptSubList.Name = "EC5_ScriptSubList"
        Me.EC5_ScriptSubList.Size = New System.Drawing.Size(169, 460)
        Me.EC5_ScriptSubList.TabIndex = 1
        Me.EC5_ScriptSubList.Tag = ""
        Me.EC5_ScriptSubList.Visible = False
        '
        'EC5_PrevBtn
        '
        Me.EC5_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC5_PrevBtn.Location = New System.Drawing.Point(422, 192)
        Me.EC5_PrevBtn.Name = "EC5_PrevBtn"
        Me.EC5_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC5_PrevBtn.TabIndex = 4
        Me.EC5_PrevBtn.Tag = "4"
        Me.EC5_PrevBtn.Text = "プレビュー"
        Me.EC5_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC5_ScriptEditField
        '
        Me.EC5_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC5_ScriptEditField.Controls.Add(Me.EC5_ScriptAllDelBtn)
        Me.EC5_ScriptEditField.Controls.Add(Me.EC5_ScriptMoveField)
        Me.EC5_ScriptEditField.Controls.Add(Me.EC5_ScriptEditBtn)
        Me.EC5_ScriptEditField.Controls.Add(Me.EC5_ScriptDelBtn)
        Me.EC5_ScriptEditField.Location = New System.Drawing.Point(359, 71)
        Me.EC5_ScriptEditField.Name = "EC5_ScriptEditField"
        Me.EC5_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC5_ScriptEditField.TabIndex = 3
        Me.EC5_ScriptEditField.TabStop = False
        Me.EC5_ScriptEditField.Text = "スクリプト編集"
        '
        'EC5_ScriptAllDelBtn
        '
        Me.EC5_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC5_ScriptAllDelBtn.Name = "EC5_ScriptAllDelBtn"
        Me.EC5_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC5_ScriptAllDelBtn.TabIndex = 2
        Me.EC5_ScriptAllDelBtn.Tag = "4"
        Me.EC5_ScriptAllDelBtn.Text = "一括削除"
        Me.EC5_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC5_ScriptMoveField
        '
        Me.EC5_ScriptMoveField.Controls.Add(Me.EC5_ScriptDownBtn)
        Me.EC5_ScriptMoveField.Controls.Add(Me.EC5_ScriptUpBtn)
        Me.EC5_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC5_ScriptMoveField.Name = "EC5_ScriptMoveField"
        Me.EC5_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC5_ScriptMoveField.TabIndex = 3
        Me.EC5_ScriptMoveField.TabStop = False
        Me.EC5_ScriptMoveField.Text = "移動"
        '
        'EC5_ScriptDownBtn
        '
        Me.EC5_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC5_ScriptDownBtn.Name = "EC5_ScriptDownBtn"
        Me.EC5_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_ScriptDownBtn.TabIndex = 1
        Me.EC5_ScriptDownBtn.Tag = "4"
        Me.EC5_ScriptDownBtn.Text = "▼"
        Me.EC5_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC5_ScriptUpBtn
        '
        Me.EC5_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC5_ScriptUpBtn.Name = "EC5_ScriptUpBtn"
        Me.EC5_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_ScriptUpBtn.TabIndex = 0
        Me.EC5_ScriptUpBtn.Tag = "4"
        Me.EC5_ScriptUpBtn.Text = "▲"
        Me.EC5_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC5_ScriptEditBtn
        '
        Me.EC5_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC5_ScriptEditBtn.Name = "EC5_ScriptEditBtn"
        Me.EC5_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_ScriptEditBtn.TabIndex = 0
        Me.EC5_ScriptEditBtn.Tag = "4"
        Me.EC5_ScriptEditBtn.Text = "編集"
        Me.EC5_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC5_ScriptDelBtn
        '
        Me.EC5_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC5_ScriptDelBtn.Name = "EC5_ScriptDelBtn"
        Me.EC5_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_ScriptDelBtn.TabIndex = 1
        Me.EC5_ScriptDelBtn.Tag = "4"
        Me.EC5_ScriptDelBtn.Text = "削除"
        Me.EC5_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC5_ScriptAddField
        '
        Me.EC5_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC5_ScriptAddField.Controls.Add(Me.EC5_ScriptAddBtn)
        Me.EC5_ScriptAddField.Controls.Add(Me.EC5_ScriptAddCmb)
        Me.EC5_ScriptAddField.Location = New System.Drawing.Point(359, 18)
        Me.EC5_ScriptAddField.Name = "EC5_ScriptAddField"
        Me.EC5_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC5_ScriptAddField.TabIndex = 2
        Me.EC5_ScriptAddField.TabStop = False
        Me.EC5_ScriptAddField.Text = "スクリプト追加"
        '
        'EC5_ScriptAddBtn
        '
        Me.EC5_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC5_ScriptAddBtn.Name = "EC5_ScriptAddBtn"
        Me.EC5_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_ScriptAddBtn.TabIndex = 1
        Me.EC5_ScriptAddBtn.Tag = "4"
        Me.EC5_ScriptAddBtn.Text = "追加"
        Me.EC5_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC5_ScriptAddCmb
        '
        Me.EC5_ScriptAddCmb.FormattingEnabled = True
        Me.EC5_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "フェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "入力成功時グラフィック", "入力成功時メッセージ", "入力失敗時グラフィック", "入力失敗時メッセージ", "難易度設定"})
        Me.EC5_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC5_ScriptAddCmb.Name = "EC5_ScriptAddCmb"
        Me.EC5_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC5_ScriptAddCmb.TabIndex = 0
        Me.EC5_ScriptAddCmb.Tag = ""
        '
        'EC5_ScriptList
        '
        Me.EC5_ScriptList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC5_ScriptList.FormattingEnabled = True
        Me.EC5_ScriptList.HorizontalScrollbar = True
        Me.EC5_ScriptList.ItemHeight = 12
        Me.EC5_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC5_ScriptList.Name = "EC5_ScriptList"
        Me.EC5_ScriptList.Size = New System.Drawing.Size(328, 460)
        Me.EC5_ScriptList.TabIndex = 0
        Me.EC5_ScriptList.Tag = "4"
        '
        'EC5_EventField
        '
        Me.EC5_EventField.Controls.Add(Me.EC5_EventEditBtn)
        Me.EC5_EventField.Controls.Add(Me.EC5_EventMoveField)
        Me.EC5_EventField.Controls.Add(Me.EC5_EventDelBtn)
        Me.EC5_EventField.Controls.Add(Me.EC5_EventAddBtn)
        Me.EC5_EventField.Controls.Add(Me.EC5_RouteSetBtn)
        Me.EC5_EventField.Controls.Add(Me.EC5_EventList)
        Me.EC5_EventField.Location = New System.Drawing.Point(3, 6)
        Me.EC5_EventField.Name = "EC5_EventField"
        Me.EC5_EventField.Size = New System.Drawing.Size(207, 235)
        Me.EC5_EventField.TabIndex = 0
        Me.EC5_EventField.TabStop = False
        Me.EC5_EventField.Text = "イベント名"
        '
        'EC5_EventEditBtn
        '
        Me.EC5_EventEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC5_EventEditBtn.Name = "EC5_EventEditBtn"
        Me.EC5_EventEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_EventEditBtn.TabIndex = 2
        Me.EC5_EventEditBtn.Tag = "4"
        Me.EC5_EventEditBtn.Text = "編集"
        Me.EC5_EventEditBtn.UseVisualStyleBackColor = True
        '
        'EC5_EventMoveField
        '
        Me.EC5_EventMoveField.Controls.Add(Me.EC5_EventDownBtn)
        Me.EC5_EventMoveField.Controls.Add(Me.EC5_EventUpBtn)
        Me.EC5_EventMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC5_EventMoveField.Name = "EC5_EventMoveField"
        Me.EC5_EventMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC5_EventMoveField.TabIndex = 4
        Me.EC5_EventMoveField.TabStop = False
        Me.EC5_EventMoveField.Text = "移動"
        '
        'EC5_EventDownBtn
        '
        Me.EC5_EventDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC5_EventDownBtn.Name = "EC5_EventDownBtn"
        Me.EC5_EventDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_EventDownBtn.TabIndex = 1
        Me.EC5_EventDownBtn.Tag = "4"
        Me.EC5_EventDownBtn.Text = "▼"
        Me.EC5_EventDownBtn.UseVisualStyleBackColor = True
        '
        'EC5_EventUpBtn
        '
        Me.EC5_EventUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC5_EventUpBtn.Name = "EC5_EventUpBtn"
        Me.EC5_EventUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_EventUpBtn.TabIndex = 0
        Me.EC5_EventUpBtn.Tag = "4"
        Me.EC5_EventUpBtn.Text = "▲"
        Me.EC5_EventUpBtn.UseVisualStyleBackColor = True
        '
        'EC5_EventDelBtn
        '
        Me.EC5_EventDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC5_EventDelBtn.Name = "EC5_EventDelBtn"
        Me.EC5_EventDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_EventDelBtn.TabIndex = 3
        Me.EC5_EventDelBtn.Tag = "4"
        Me.EC5_EventDelBtn.Text = "削除"
        Me.EC5_EventDelBtn.UseVisualStyleBackColor = True
        '
        'EC5_EventAddBtn
        '
        Me.EC5_EventAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC5_EventAddBtn.Name = "EC5_EventAddBtn"
        Me.EC5_EventAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC5_EventAddBtn.TabIndex = 1
        Me.EC5_EventAddBtn.Tag = "4"
        Me.EC5_EventAddBtn.Text = "追加"
        Me.EC5_EventAddBtn.UseVisualStyleBackColor = True
        '
        'EC5_RouteSetBtn
        '
        Me.EC5_RouteSetBtn.Location = New System.Drawing.Point(132, 192)
        Me.EC5_RouteSetBtn.Name = "EC5_RouteSetBtn"
        Me.EC5_RouteSetBtn.Size = New System.Drawing.Size(66, 23)
        Me.EC5_RouteSetBtn.TabIndex = 5
        Me.EC5_RouteSetBtn.Tag = "4"
        Me.EC5_RouteSetBtn.Text = "ルート設定"
        Me.EC5_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC5_EventList
        '
        Me.EC5_EventList.FormattingEnabled = True
        Me.EC5_EventList.ItemHeight = 12
        Me.EC5_EventList.Items.AddRange(New Object() {"オープニング", "エンディング", "ゲームオーバー"})
        Me.EC5_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC5_EventList.Name = "EC5_EventList"
        Me.EC5_EventList.Size = New System.Drawing.Size(104, 196)
        Me.EC5_EventList.TabIndex = 0
        Me.EC5_EventList.Tag = "4"
        '
        'EE_Char6Page
        '
        Me.EE_Char6Page.Controls.Add(Me.EC6_LabelField)
        Me.EE_Char6Page.Controls.Add(Me.EC6_ScriptField)
        Me.EE_Char6Page.Controls.Add(Me.EC6_EventField)
        Me.EE_Char6Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char6Page.Name = "EE_Char6Page"
        Me.EE_Char6Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char6Page.TabIndex = 7
        Me.EE_Char6Page.Text = "キャラクター6"
        Me.EE_Char6Page.UseVisualStyleBackColor = True
        '
        'EC6_LabelField
        '
        Me.EC6_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC6_LabelField.Controls.Add(Me.EC6_LabelEditBtn)
        Me.EC6_LabelField.Controls.Add(Me.EC6_LabelMoveField)
        Me.EC6_LabelField.Controls.Add(Me.EC6_LabelDelBtn)
        Me.EC6_LabelField.Controls.Add(Me.EC6_LabelAddBtn)
        Me.EC6_LabelField.Controls.Add(Me.EC6_LabelList)
        Me.EC6_LabelField.Location = New System.Drawing.Point(3, 247)
        Me.EC6_LabelField.Name = "EC6_LabelField"
        Me.EC6_LabelField.Size = New System.Drawing.Size(207, 260)
        Me.EC6_LabelField.TabIndex = 1
        Me.EC6_LabelField.TabStop = False
        Me.EC6_LabelField.Text = "ラベル名"
        '
        'EC6_LabelEditBtn
        '
        Me.EC6_LabelEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC6_LabelEditBtn.Name = "EC6_LabelEditBtn"
        Me.EC6_LabelEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_LabelEditBtn.TabIndex = 2
        Me.EC6_LabelEditBtn.Tag = "5"
        Me.EC6_LabelEditBtn.Text = "編集"
        Me.EC6_LabelEditBtn.UseVisualStyleBackColor = True
        '
        'EC6_LabelMoveField
        '
        Me.EC6_LabelMoveField.Controls.Add(Me.EC6_LabelDownBtn)
        Me.EC6_LabelMoveField.Controls.Add(Me.EC6_LabelUpBtn)
        Me.EC6_LabelMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC6_LabelMoveField.Name = "EC6_LabelMoveField"
        Me.EC6_LabelMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC6_LabelMoveField.TabIndex = 4
        Me.EC6_LabelMoveField.TabStop = False
        Me.EC6_LabelMoveField.Text = "移動"
        '
        'EC6_LabelDownBtn
        '
        Me.EC6_LabelDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC6_LabelDownBtn.Name = "EC6_LabelDownBtn"
        Me.EC6_LabelDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_LabelDownBtn.TabIndex = 1
        Me.EC6_LabelDownBtn.Tag = "5"
        Me.EC6_LabelDownBtn.Text = "▼"
        Me.EC6_LabelDownBtn.UseVisualStyleBackColor = True
        '
        'EC6_LabelUpBtn
        '
        Me.EC6_LabelUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC6_LabelUpBtn.Name = "EC6_LabelUpBtn"
        Me.EC6_LabelUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_LabelUpBtn.TabIndex = 0
        Me.EC6_LabelUpBtn.Tag = "5"
        Me.EC6_LabelUpBtn.Text = "▲"
        Me.EC6_LabelUpBtn.UseVisualStyleBackColor = True
        '
        'EC6_LabelDelBtn
        '
        Me.EC6_LabelDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC6_LabelDelBtn.Name = "EC6_LabelDelBtn"
        Me.EC6_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_LabelDelBtn.TabIndex = 3
        Me.EC6_LabelDelBtn.Tag = "5"
        Me.EC6_LabelDelBtn.Text = "削除"
        Me.EC6_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC6_LabelAddBtn
        '
        Me.EC6_LabelAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC6_LabelAddBtn.Name = "EC6_LabelAddBtn"
        Me.EC6_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_LabelAddBtn.TabIndex = 1
        Me.EC6_LabelAddBtn.Tag = "5"
        Me.EC6_LabelAddBtn.Text = "追加"
        Me.EC6_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC6_LabelList
        '
        Me.EC6_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC6_LabelList.FormattingEnabled = True
        Me.EC6_LabelList.ItemHeight = 12
        Me.EC6_LabelList.Items.AddRange(New Object() {"メイン"})
        Me.EC6_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC6_LabelList.Name = "EC6_LabelList"
        Me.EC6_LabelList.Size = New System.Drawing.Size(104, 220)
        Me.EC6_LabelList.TabIndex = 0
        Me.EC6_LabelList.Tag = "5"
        '
        'EC6_ScriptField
        '
        Me.EC6_ScriptField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC6_ScriptField.BackColor = System.Drawing.Color.Transparent
        Me.EC6_ScriptField.Controls.Add(Me.EC6_ScriptSubList)
        Me.EC6_ScriptField.Controls.Add(Me.EC6_PrevBtn)
        Me.EC6_ScriptField.Controls.Add(Me.EC6_ScriptEditField)
        Me.EC6_ScriptField.Controls.Add(Me.EC6_ScriptAddField)
        Me.EC6_ScriptField.Controls.Add(Me.EC6_ScriptList)
        Me.EC6_ScriptField.Location = New System.Drawing.Point(216, 6)
        Me.EC6_ScriptField.Name = "EC6_ScriptField"
        Me.EC6_ScriptField.Size = New System.Drawing.Size(567, 501)
        Me.EC6_ScriptField.TabIndex = 2
        Me.EC6_ScriptField.TabStop = False
        Me.EC6_ScriptField.Text = "スクリプト"
        '
        'EC6_ScriptSubList
        '
        Me.EC6_ScriptSubList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC6_ScriptSubList.FormattingEnabled = True
        Me.EC6_ScriptSubList.ItemHeight = 12
        Me.EC6_ScriptSubList.Location = New System.Drawing.Point(174, 19)
        Me.EC6_ScriptSubList.Name = "EC6_ScriptSubList"
        Me.EC6_ScriptSubList.Size = New System.Drawing.Size(169, 460)
        Me.EC6_ScriptSubList.TabIndex = 1
        Me.EC6_ScriptSubList.Tag = ""
        Me.EC6_ScriptSubList.Visible = False
        '
        'EC6_PrevBtn
        '
        Me.EC6_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC6_PrevBtn.Location = New System.Drawing.Point(422, 192)
        Me.EC6_PrevBtn.Name = "EC6_PrevBtn"
        Me.EC6_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC6_PrevBtn.TabIndex = 4
        Me.EC6_PrevBtn.Tag = "5"
        Me.EC6_PrevBtn.Text = "プレビュー"
        Me.EC6_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC6_ScriptEditField
        '
        Me.EC6_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC6_ScriptEditField.Controls.Add(Me.EC6_ScriptAllDelBtn)
        Me.EC6_ScriptEditField.Controls.Add(Me.EC6_ScriptMoveField)
        Me.EC6_ScriptEditField.Controls.Add(Me.EC6_ScriptEditBtn)
        Me.EC6_ScriptEditField.Controls.Add(Me.EC6_ScriptDelBtn)
        Me.EC6_ScriptEditField.Location = New System.Drawing.Point(359, 71)
        Me.EC6_ScriptEditField.Name = "EC6_ScriptEditField"
        Me.EC6_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC6_ScriptEditField.TabIndex = 3
        Me.EC6_ScriptEditField.TabStop = False
        Me.EC6_ScriptEditField.Text = "スクリプト編集"
        '
        'EC6_ScriptAllDelBtn
        '
        Me.EC6_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC6_ScriptAllDelBtn.Name = "EC6_ScriptAllDelBtn"
        Me.EC6_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC6_ScriptAllDelBtn.TabIndex = 2
        Me.EC6_ScriptAllDelBtn.Tag = "5"
        Me.EC6_ScriptAllDelBtn.Text = "一括削除"
        Me.EC6_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC6_ScriptMoveField
        '
        Me.EC6_ScriptMoveField.Controls.Add(Me.EC6_ScriptDownBtn)
        Me.EC6_ScriptMoveField.Controls.Add(Me.EC6_ScriptUpBtn)
        Me.EC6_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC6_ScriptMoveField.Name = "EC6_ScriptMoveField"
        Me.EC6_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC6_ScriptMoveField.TabIndex = 3
        Me.EC6_ScriptMoveField.TabStop = False
        Me.EC6_ScriptMoveField.Text = "移動"
        '
        'EC6_ScriptDownBtn
        '
        Me.EC6_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC6_ScriptDownBtn.Name = "EC6_ScriptDownBtn"
        Me.EC6_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_ScriptDownBtn.TabIndex = 1
        Me.EC6_ScriptDownBtn.Tag = "5"
        Me.EC6_ScriptDownBtn.Text = "▼"
        Me.EC6_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC6_ScriptUpBtn
        '
        Me.EC6_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC6_ScriptUpBtn.Name = "EC6_ScriptUpBtn"
        Me.EC6_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_ScriptUpBtn.TabIndex = 0
        Me.EC6_ScriptUpBtn.Tag = "5"
        Me.EC6_ScriptUpBtn.Text = "▲"
        Me.EC6_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC6_ScriptEditBtn
        '
        Me.EC6_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC6_ScriptEditBtn.Name = "EC6_ScriptEditBtn"
        Me.EC6_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_ScriptEditBtn.TabIndex = 0
        Me.EC6_ScriptEditBtn.Tag = "5"
        Me.EC6_ScriptEditBtn.Text = "編集"
        Me.EC6_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC6_ScriptDelBtn
        '
        Me.EC6_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC6_ScriptDelBtn.Name = "EC6_ScriptDelBtn"
        Me.EC6_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_ScriptDelBtn.TabIndex = 1
        Me.EC6_ScriptDelBtn.Tag = "5"
        Me.EC6_ScriptDelBtn.Text = "削除"
        Me.EC6_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC6_ScriptAddField
        '
        Me.EC6_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC6_ScriptAddField.Controls.Add(Me.EC6_ScriptAddBtn)
        Me.EC6_ScriptAddField.Controls.Add(Me.EC6_ScriptAddCmb)
        Me.EC6_ScriptAddField.Location = New System.Drawing.Point(359, 18)
        Me.EC6_ScriptAddField.Name = "EC6_ScriptAddField"
        Me.EC6_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC6_ScriptAddField.TabIndex = 2
        Me.EC6_ScriptAddField.TabStop = False
        Me.EC6_ScriptAddField.Text = "スクリプト追加"
        '
        'EC6_ScriptAddBtn
        '
        Me.EC6_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC6_ScriptAddBtn.Name = "EC6_ScriptAddBtn"
        Me.EC6_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_ScriptAddBtn.TabIndex = 1
        Me.EC6_ScriptAddBtn.Tag = "5"
        Me.EC6_ScriptAddBtn.Text = "追加"
        Me.EC6_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC6_ScriptAddCmb
        '
        Me.EC6_ScriptAddCmb.FormattingEnabled = True
        Me.EC6_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "フェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "入力成功時グラフィック", "入力成功時メッセージ", "入力失敗時グラフィック", "入力失敗時メッセージ", "難易度設定"})
        Me.EC6_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC6_ScriptAddCmb.Name = "EC6_ScriptAddCmb"
        Me.EC6_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC6_ScriptAddCmb.TabIndex = 0
        Me.EC6_ScriptAddCmb.Tag = ""
        '
        'EC6_ScriptList
        '
        Me.EC6_ScriptList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.EC6_ScriptList.FormattingEnabled = True
        Me.EC6_ScriptList.HorizontalScrollbar = True
        Me.EC6_ScriptList.ItemHeight = 12
        Me.EC6_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC6_ScriptList.Name = "EC6_ScriptList"
        Me.EC6_ScriptList.Size = New System.Drawing.Size(328, 460)
        Me.EC6_ScriptList.TabIndex = 0
        Me.EC6_ScriptList.Tag = "5"
        '
        'EC6_EventField
        '
        Me.EC6_EventField.Controls.Add(Me.EC6_EventEditBtn)
        Me.EC6_EventField.Controls.Add(Me.EC6_EventMoveField)
        Me.EC6_EventField.Controls.Add(Me.EC6_EventDelBtn)
        Me.EC6_EventField.Controls.Add(Me.EC6_EventAddBtn)
        Me.EC6_EventField.Controls.Add(Me.EC6_RouteSetBtn)
        Me.EC6_EventField.Controls.Add(Me.EC6_EventList)
        Me.EC6_EventField.Location = New System.Drawing.Point(3, 6)
        Me.EC6_EventField.Name = "EC6_EventField"
        Me.EC6_EventField.Size = New System.Drawing.Size(207, 235)
        Me.EC6_EventField.TabIndex = 0
        Me.EC6_EventField.TabStop = False
        Me.EC6_EventField.Text = "イベント名"
        '
        'EC6_EventEditBtn
        '
        Me.EC6_EventEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC6_EventEditBtn.Name = "EC6_EventEditBtn"
        Me.EC6_EventEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_EventEditBtn.TabIndex = 2
        Me.EC6_EventEditBtn.Tag = "5"
        Me.EC6_EventEditBtn.Text = "編集"
        Me.EC6_EventEditBtn.UseVisualStyleBackColor = True
        '
        'EC6_EventMoveField
        '
        Me.EC6_EventMoveField.Controls.Add(Me.EC6_EventDownBtn)
        Me.EC6_EventMoveField.Controls.Add(Me.EC6_EventUpBtn)
        Me.EC6_EventMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC6_EventMoveField.Name = "EC6_EventMoveField"
        Me.EC6_EventMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC6_EventMoveField.TabIndex = 4
        Me.EC6_EventMoveField.TabStop = False
        Me.EC6_EventMoveField.Text = "移動"
        '
        'EC6_EventDownBtn
        '
        Me.EC6_EventDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC6_EventDownBtn.Name = "EC6_EventDownBtn"
        Me.EC6_EventDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_EventDownBtn.TabIndex = 1
        Me.EC6_EventDownBtn.Tag = "5"
        Me.EC6_EventDownBtn.Text = "▼"
        Me.EC6_EventDownBtn.UseVisualStyleBackColor = True
        '
        'EC6_EventUpBtn
        '
        Me.EC6_EventUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC6_EventUpBtn.Name = "EC6_EventUpBtn"
        Me.EC6_EventUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_EventUpBtn.TabIndex = 0
        Me.EC6_EventUpBtn.Tag = "5"
        Me.EC6_EventUpBtn.Text = "▲"
        Me.EC6_EventUpBtn.UseVisualStyleBackColor = True
        '
        'EC6_EventDelBtn
        '
        Me.EC6_EventDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC6_EventDelBtn.Name = "EC6_EventDelBtn"
        Me.EC6_EventDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_EventDelBtn.TabIndex = 3
        Me.EC6_EventDelBtn.Tag = "5"
        Me.EC6_EventDelBtn.Text = "削除"
        Me.EC6_EventDelBtn.UseVisualStyleBackColor = True
        '
        'EC6_EventAddBtn
        '
        Me.EC6_EventAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC6_EventAddBtn.Name = "EC6_EventAddBtn"
        Me.EC6_EventAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC6_EventAddBtn.TabIndex = 1
        Me.EC6_EventAddBtn.Tag = "5"
        Me.EC6_EventAddBtn.Text = "追加"
        Me.EC6_EventAddBtn.UseVisualStyleBackColor = True
        '
        'EC6_RouteSetBtn
        '
        Me.EC6_RouteSetBtn.Location = New System.Drawing.Point(132, 192)
        Me.EC6_RouteSetBtn.Name = "EC6_RouteSetBtn"
        Me.EC6_RouteSetBtn.Size = New System.Drawing.Size(66, 23)
        Me.EC6_RouteSetBtn.TabIndex = 5
        Me.EC6_RouteSetBtn.Tag = "5"
        Me.EC6_RouteSetBtn.Text = "ルート設定"
        Me.EC6_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC6_EventList
        '
        Me.EC6_EventList.FormattingEnabled = True
        Me.EC6_EventList.ItemHeight = 12
        Me.EC6_EventList.Items.AddRange(New Object() {"オープニング", "エンディング", "ゲームオーバー"})
        Me.EC6_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC6_EventList.Name = "EC6_EventList"
        Me.EC6_EventList.Size = New System.Drawing.Size(104, 196)
        Me.EC6_EventList.TabIndex = 0
        Me.EC6_EventList.Tag = "5"
        '
        'GameOverFormPage
        '
        Me.GameOverFormPage.Controls.Add(Me.GO_SplitContainer)
        Me.GameOverFormPage.Location = New System.Drawing.Point(4, 22)
        Me.GameOverFormPage.Name = "GameOverFormPage"
        Me.GameOverFormPage.Size = New System.Drawing.Size(796, 536)
        Me.GameOverFormPage.TabIndex = 7
        Me.GameOverFormPage.Text = "ゲームオーバー画面"
        Me.GameOverFormPage.UseVisualStyleBackColor = True
        '
        'GO_SplitContainer
        '
        Me.GO_SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_SplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.GO_SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.GO_SplitContainer.Name = "GO_SplitContainer"
        '
        'GO_SplitContainer.Panel1
        '
        Me.GO_SplitContainer.Panel1.Controls.Add(Me.GO_ImageField)
        '
        'GO_SplitContainer.Panel2
        '
        Me.GO_SplitContainer.Panel2.Controls.Add(Me.GO_PropertyField)
        Me.GO_SplitContainer.Size = New System.Drawing.Size(796, 536)
        Me.GO_SplitContainer.SplitterDistance = 506
        Me.GO_SplitContainer.TabIndex = 0
        '
        'GO_ImageField
        '
        Me.GO_ImageField.Controls.Add(Me.GO_ImgFieldPanel)
        Me.GO_ImageField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_ImageField.Location = New System.Drawing.Point(0, 0)
        Me.GO_ImageField.Name = "GO_ImageField"
        Me.GO_ImageField.Size = New System.Drawing.Size(506, 536)
        Me.GO_ImageField.TabIndex = 0
        Me.GO_ImageField.TabStop = False
        Me.GO_ImageField.Text = "イメージ"
        '
        'GO_ImgFieldPanel
        '
        Me.GO_ImgFieldPanel.AutoScroll = True
        Me.GO_ImgFieldPanel.Controls.Add(Me.GO_ImagePanel)
        Me.GO_ImgFieldPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GO_ImgFieldPanel.Location = New System.Drawing.Point(3, 15)
        Me.GO_ImgFieldPanel.Name = "GO_ImgFieldPanel"
        Me.GO_ImgFieldPanel.Size = New System.Drawing.Size(500, 518)
        Me.GO_ImgFieldPanel.TabIndex = 0
        '
        'GO_ImagePanel
        '
        Me.GO_ImagePanel.AutoScroll = True

    End Sub

End Class
