Partial Class MainForm
    Inherits System.Windows.Forms.Form
    
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart20()
        Me.EC1_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC1_ScriptAddBtn.Name = "EC1_ScriptAddBtn"
        Me.EC1_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_ScriptAddBtn.TabIndex = 1
        Me.EC1_ScriptAddBtn.Tag = "0"
        Me.EC1_ScriptAddBtn.Text = "追加"
        Me.EC1_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC1_ScriptAddCmb
        '
        Me.EC1_ScriptAddCmb.FormattingEnabled = True
        Me.EC1_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "フェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "入力成功時グラフィック", "入力成功時メッセージ", "入力失敗時グラフィック", "入力失敗時メッセージ", "難易度設定"})
        Me.EC1_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC1_ScriptAddCmb.Name = "EC1_ScriptAddCmb"
        Me.EC1_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC1_ScriptAddCmb.TabIndex = 0
        Me.EC1_ScriptAddCmb.Tag = ""
        '
        'EC1_ScriptList
        '
        Me.EC1_ScriptList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC1_ScriptList.FormattingEnabled = True
        Me.EC1_ScriptList.HorizontalScrollbar = True
        Me.EC1_ScriptList.ItemHeight = 12
        Me.EC1_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC1_ScriptList.Name = "EC1_ScriptList"
        Me.EC1_ScriptList.Size = New System.Drawing.Size(328, 460)
        Me.EC1_ScriptList.TabIndex = 0
        Me.EC1_ScriptList.Tag = "0"
        '
        'EC1_EventField
        '
        Me.EC1_EventField.Controls.Add(Me.EC1_EventEditBtn)
        Me.EC1_EventField.Controls.Add(Me.EC1_EventMoveField)
        Me.EC1_EventField.Controls.Add(Me.EC1_EventDelBtn)
        Me.EC1_EventField.Controls.Add(Me.EC1_EventAddBtn)
        Me.EC1_EventField.Controls.Add(Me.EC1_RouteSetBtn)
        Me.EC1_EventField.Controls.Add(Me.EC1_EventList)
        Me.EC1_EventField.Location = New System.Drawing.Point(3, 6)
        Me.EC1_EventField.Name = "EC1_EventField"
        Me.EC1_EventField.Size = New System.Drawing.Size(207, 235)
        Me.EC1_EventField.TabIndex = 0
        Me.EC1_EventField.TabStop = False
        Me.EC1_EventField.Text = "イベント名"
        '
        'EC1_EventEditBtn
        '
        Me.EC1_EventEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC1_EventEditBtn.Name = "EC1_EventEditBtn"
        Me.EC1_EventEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_EventEditBtn.TabIndex = 2
        Me.EC1_EventEditBtn.Tag = "0"
        Me.EC1_EventEditBtn.Text = "編集"
        Me.EC1_EventEditBtn.UseVisualStyleBackColor = True
        '
        'EC1_EventMoveField
        '
        Me.EC1_EventMoveField.Controls.Add(Me.EC1_EventDownBtn)
        Me.EC1_EventMoveField.Controls.Add(Me.EC1_EventUpBtn)
        Me.EC1_EventMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC1_EventMoveField.Name = "EC1_EventMoveField"
        Me.EC1_EventMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC1_EventMoveField.TabIndex = 4
        Me.EC1_EventMoveField.TabStop = False
        Me.EC1_EventMoveField.Tag = ""
        Me.EC1_EventMoveField.Text = "移動"
        '
        'EC1_EventDownBtn
        '
        Me.EC1_EventDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC1_EventDownBtn.Name = "EC1_EventDownBtn"
        Me.EC1_EventDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_EventDownBtn.TabIndex = 1
        Me.EC1_EventDownBtn.Tag = "0"
        Me.EC1_EventDownBtn.Text = "▼"
        Me.EC1_EventDownBtn.UseVisualStyleBackColor = True
        '
        'EC1_EventUpBtn
        '
        Me.EC1_EventUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC1_EventUpBtn.Name = "EC1_EventUpBtn"
        Me.EC1_EventUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_EventUpBtn.TabIndex = 0
        Me.EC1_EventUpBtn.Tag = "0"
        Me.EC1_EventUpBtn.Text = "▲"
        Me.EC1_EventUpBtn.UseVisualStyleBackColor = True
        '
        'EC1_EventDelBtn
        '
        Me.EC1_EventDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC1_EventDelBtn.Name = "EC1_EventDelBtn"
        Me.EC1_EventDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_EventDelBtn.TabIndex = 3
        Me.EC1_EventDelBtn.Tag = "0"
        Me.EC1_EventDelBtn.Text = "削除"
        Me.EC1_EventDelBtn.UseVisualStyleBackColor = True
        '
        'EC1_EventAddBtn
        '
        Me.EC1_EventAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC1_EventAddBtn.Name = "EC1_EventAddBtn"
        Me.EC1_EventAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC1_EventAddBtn.TabIndex = 1
        Me.EC1_EventAddBtn.Tag = "0"
        Me.EC1_EventAddBtn.Text = "追加"
        Me.EC1_EventAddBtn.UseVisualStyleBackColor = True
        '
        'EC1_RouteSetBtn
        '
        Me.EC1_RouteSetBtn.Location = New System.Drawing.Point(132, 192)
        Me.EC1_RouteSetBtn.Name = "EC1_RouteSetBtn"
        Me.EC1_RouteSetBtn.Size = New System.Drawing.Size(66, 23)
        Me.EC1_RouteSetBtn.TabIndex = 5
        Me.EC1_RouteSetBtn.Tag = "0"
        Me.EC1_RouteSetBtn.Text = "ルート設定"
        Me.EC1_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC1_EventList
        '
        Me.EC1_EventList.FormattingEnabled = True
        Me.EC1_EventList.ItemHeight = 12
        Me.EC1_EventList.Items.AddRange(New Object() {"オープニング", "エンディング", "ゲームオーバー"})
        Me.EC1_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC1_EventList.Name = "EC1_EventList"
        Me.EC1_EventList.Size = New System.Drawing.Size(104, 196)
        Me.EC1_EventList.TabIndex = 0
        Me.EC1_EventList.Tag = "0"
        '
        'EE_Char2Page
        '
        Me.EE_Char2Page.Controls.Add(Me.EC2_LabelField)
        Me.EE_Char2Page.Controls.Add(Me.EC2_ScriptField)
        Me.EE_Char2Page.Controls.Add(Me.EC2_EventField)
        Me.EE_Char2Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char2Page.Name = "EE_Char2Page"
        Me.EE_Char2Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char2Page.TabIndex = 3
        Me.EE_Char2Page.Text = "キャラクター2"
        Me.EE_Char2Page.UseVisualStyleBackColor = True
        '
        'EC2_LabelField
        '
        Me.EC2_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelEditBtn)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelMoveField)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelDelBtn)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelAddBtn)
        Me.EC2_LabelField.Controls.Add(Me.EC2_LabelList)
        Me.EC2_LabelField.Location = New System.Drawing.Point(3, 247)
        Me.EC2_LabelField.Name = "EC2_LabelField"
        Me.EC2_LabelField.Size = New System.Drawing.Size(207, 260)
        Me.EC2_LabelField.TabIndex = 1
        Me.EC2_LabelField.TabStop = False
        Me.EC2_LabelField.Text = "ラベル名"
        '
        'EC2_LabelEditBtn
        '
        Me.EC2_LabelEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC2_LabelEditBtn.Name = "EC2_LabelEditBtn"
        Me.EC2_LabelEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_LabelEditBtn.TabIndex = 2
        Me.EC2_LabelEditBtn.Tag = "1"
        Me.EC2_LabelEditBtn.Text = "編集"
        Me.EC2_LabelEditBtn.UseVisualStyleBackColor = True
        '
        'EC2_LabelMoveField
        '
        Me.EC2_LabelMoveField.Controls.Add(Me.EC2_LabelDownBtn)
        Me.EC2_LabelMoveField.Controls.Add(Me.EC2_LabelUpBtn)
        Me.EC2_LabelMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC2_LabelMoveField.Name = "EC2_LabelMoveField"
        Me.EC2_LabelMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC2_LabelMoveField.TabIndex = 4
        Me.EC2_LabelMoveField.TabStop = False
        Me.EC2_LabelMoveField.Text = "移動"
        '
        'EC2_LabelDownBtn
        '
        Me.EC2_LabelDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC2_LabelDownBtn.Name = "EC2_LabelDownBtn"
        Me.EC2_LabelDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_LabelDownBtn.TabIndex = 1
        Me.EC2_LabelDownBtn.Tag = "1"
        Me.EC2_LabelDownBtn.Text = "▼"
        Me.EC2_LabelDownBtn.UseVisualStyleBackColor = True
        '
        'EC2_LabelUpBtn
        '
        Me.EC2_LabelUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC2_LabelUpBtn.Name = "EC2_LabelUpBtn"
        Me.EC2_LabelUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_LabelUpBtn.TabIndex = 0
        Me.EC2_LabelUpBtn.Tag = "1"
        Me.EC2_LabelUpBtn.Text = "▲"
        Me.EC2_LabelUpBtn.UseVisualStyleBackColor = True
        '
        'EC2_LabelDelBtn
        '
        Me.EC2_LabelDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC2_LabelDelBtn.Name = "EC2_LabelDelBtn"
        Me.EC2_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_LabelDelBtn.TabIndex = 3
        Me.EC2_LabelDelBtn.Tag = "1"
        Me.EC2_LabelDelBtn.Text = "削除"
        Me.EC2_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC2_LabelAddBtn
        '
        Me.EC2_LabelAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC2_LabelAddBtn.Name = "EC2_LabelAddBtn"
        Me.EC2_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_LabelAddBtn.TabIndex = 1
        Me.EC2_LabelAddBtn.Tag = "1"
        Me.EC2_LabelAddBtn.Text = "追加"
        Me.EC2_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC2_LabelList
        '
        Me.EC2_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC2_LabelList.FormattingEnabled = True
        Me.EC2_LabelList.ItemHeight = 12
        Me.EC2_LabelList.Items.AddRange(New Object() {"メイン"})
        Me.EC2_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC2_LabelList.Name = "EC2_LabelList"
        Me.EC2_LabelList.Size = New System.Drawing.Size(104, 220)
        Me.EC2_LabelList.TabIndex = 0
        Me.EC2_LabelList.Tag = "1"
        '
        'EC2_ScriptField
        '
        Me.EC2_ScriptField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptField.BackColor = System.Drawing.Color.Transparent
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptSubList)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_PrevBtn)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptEditField)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptAddField)
        Me.EC2_ScriptField.Controls.Add(Me.EC2_ScriptList)
        Me.EC2_ScriptField.Location = New System.Drawing.Point(216, 6)
        Me.EC2_ScriptField.Name = "EC2_ScriptField"
        Me.EC2_ScriptField.Size = New System.Drawing.Size(567, 501)
        Me.EC2_ScriptField.TabIndex = 2
        Me.EC2_ScriptField.TabStop = False
        Me.EC2_ScriptField.Text = "スクリプト"
        '
        'EC2_ScriptSubList
        '
        Me.EC2_ScriptSubList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptSubList.FormattingEnabled = True
        Me.EC2_ScriptSubList.ItemHeight = 12
        Me.EC2_ScriptSubList.Location = New System.Drawing.Point(174, 18)
        Me.EC2_ScriptSubList.Name = "EC2_ScriptSubList"
        Me.EC2_ScriptSubList.Size = New System.Drawing.Size(169, 460)
        Me.EC2_ScriptSubList.TabIndex = 1
        Me.EC2_ScriptSubList.Tag = ""
        Me.EC2_ScriptSubList.Visible = False
        '
        'EC2_PrevBtn
        '
        Me.EC2_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_PrevBtn.Location = New System.Drawing.Point(422, 192)
        Me.EC2_PrevBtn.Name = "EC2_PrevBtn"
        Me.EC2_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC2_PrevBtn.TabIndex = 4
        Me.EC2_PrevBtn.Tag = "1"
        Me.EC2_PrevBtn.Text = "プレビュー"
        Me.EC2_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptEditField
        '
        Me.EC2_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptAllDelBtn)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptMoveField)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptEditBtn)
        Me.EC2_ScriptEditField.Controls.Add(Me.EC2_ScriptDelBtn)
        Me.EC2_ScriptEditField.Location = New System.Drawing.Point(359, 71)
        Me.EC2_ScriptEditField.Name = "EC2_ScriptEditField"
        Me.EC2_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC2_ScriptEditField.TabIndex = 3
        Me.EC2_ScriptEditField.TabStop = False
        Me.EC2_ScriptEditField.Text = "スクリプト編集"
        '
        'EC2_ScriptAllDelBtn
        '
        Me.EC2_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC2_ScriptAllDelBtn.Name = "EC2_ScriptAllDelBtn"
        Me.EC2_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC2_ScriptAllDelBtn.TabIndex = 2
        Me.EC2_ScriptAllDelBtn.Tag = "1"
        Me.EC2_ScriptAllDelBtn.Text = "一括削除"
        Me.EC2_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptMoveField
        '
        Me.EC2_ScriptMoveField.Controls.Add(Me.EC2_ScriptDownBtn)
        Me.EC2_ScriptMoveField.Controls.Add(Me.EC2_ScriptUpBtn)
        Me.EC2_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC2_ScriptMoveField.Name = "EC2_ScriptMoveField"
        Me.EC2_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC2_ScriptMoveField.TabIndex = 3
        Me.EC2_ScriptMoveField.TabStop = False
        Me.EC2_ScriptMoveField.Text = "移動"
        '
        'EC2_ScriptDownBtn
        '
        Me.EC2_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC2_ScriptDownBtn.Name = "EC2_ScriptDownBtn"
        Me.EC2_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptDownBtn.TabIndex = 1
        Me.EC2_ScriptDownBtn.Tag = "1"
        Me.EC2_ScriptDownBtn.Text = "▼"
        Me.EC2_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptUpBtn
        '
        Me.EC2_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC2_ScriptUpBtn.Name = "EC2_ScriptUpBtn"
        Me.EC2_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptUpBtn.TabIndex = 0
        Me.EC2_ScriptUpBtn.Tag = "1"
        Me.EC2_ScriptUpBtn.Text = "▲"
        Me.EC2_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptEditBtn
        '
        Me.EC2_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC2_ScriptEditBtn.Name = "EC2_ScriptEditBtn"
        Me.EC2_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptEditBtn.TabIndex = 0
        Me.EC2_ScriptEditBtn.Tag = "1"
        Me.EC2_ScriptEditBtn.Text = "編集"
        Me.EC2_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptDelBtn
        '
        Me.EC2_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC2_ScriptDelBtn.Name = "EC2_ScriptDelBtn"
        Me.EC2_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptDelBtn.TabIndex = 1
        Me.EC2_ScriptDelBtn.Tag = "1"
        Me.EC2_ScriptDelBtn.Text = "削除"
        Me.EC2_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptAddField
        '
        Me.EC2_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptAddField.Controls.Add(Me.EC2_ScriptAddBtn)
        Me.EC2_ScriptAddField.Controls.Add(Me.EC2_ScriptAddCmb)
        Me.EC2_ScriptAddField.Location = New System.Drawing.Point(359, 18)
        Me.EC2_ScriptAddField.Name = "EC2_ScriptAddField"
        Me.EC2_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC2_ScriptAddField.TabIndex = 2
        Me.EC2_ScriptAddField.TabStop = False
        Me.EC2_ScriptAddField.Text = "スクリプト追加"
        '
        'EC2_ScriptAddBtn
        '
        Me.EC2_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC2_ScriptAddBtn.Name = "EC2_ScriptAddBtn"
        Me.EC2_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_ScriptAddBtn.TabIndex = 1
        Me.EC2_ScriptAddBtn.Tag = "1"
        Me.EC2_ScriptAddBtn.Text = "追加"
        Me.EC2_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC2_ScriptAddCmb
        '
        Me.EC2_ScriptAddCmb.FormattingEnabled = True
        Me.EC2_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "フェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "入力成功時グラフィック", "入力成功時メッセージ", "入力失敗時グラフィック", "入力失敗時メッセージ", "難易度設定"})
        Me.EC2_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC2_ScriptAddCmb.Name = "EC2_ScriptAddCmb"
        Me.EC2_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC2_ScriptAddCmb.TabIndex = 0
        Me.EC2_ScriptAddCmb.Tag = ""
        '
        'EC2_ScriptList
        '
        Me.EC2_ScriptList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC2_ScriptList.FormattingEnabled = True
        Me.EC2_ScriptList.HorizontalScrollbar = True
        Me.EC2_ScriptList.ItemHeight = 12
        Me.EC2_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC2_ScriptList.Name = "EC2_ScriptList"
        Me.EC2_ScriptList.Size = New System.Drawing.Size(328, 460)
        Me.EC2_ScriptList.TabIndex = 0
        Me.EC2_ScriptList.Tag = "1"
        '
        'EC2_EventField
        '
        Me.EC2_EventField.Controls.Add(Me.EC2_EventEditBtn)
        Me.EC2_EventField.Controls.Add(Me.EC2_EventMoveField)
        Me.EC2_EventField.Controls.Add(Me.EC2_EventDelBtn)
        Me.EC2_EventField.Controls.Add(Me.EC2_EventAddBtn)
        Me.EC2_EventField.Controls.Add(Me.EC2_RouteSetBtn)
        Me.EC2_EventField.Controls.Add(Me.EC2_EventList)
        Me.EC2_EventField.Location = New System.Drawing.Point(3, 6)
        Me.EC2_EventField.Name = "EC2_EventField"
        Me.EC2_EventField.Size = New System.Drawing.Size(207, 235)
        Me.EC2_EventField.TabIndex = 0
        Me.EC2_EventField.TabStop = False
        Me.EC2_EventField.Text = "イベント名"
        '
        'EC2_EventEditBtn
        '
        Me.EC2_EventEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC2_EventEditBtn.Name = "EC2_EventEditBtn"
        Me.EC2_EventEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_EventEditBtn.TabIndex = 2
        Me.EC2_EventEditBtn.Tag = "1"
        Me.EC2_EventEditBtn.Text = "編集"
        Me.EC2_EventEditBtn.UseVisualStyleBackColor = True
        '
        'EC2_EventMoveField
        '
        Me.EC2_EventMoveField.Controls.Add(Me.EC2_EventDownBtn)
        Me.EC2_EventMoveField.Controls.Add(Me.EC2_EventUpBtn)
        Me.EC2_EventMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC2_EventMoveField.Name = "EC2_EventMoveField"
        Me.EC2_EventMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC2_EventMoveField.TabIndex = 4
        Me.EC2_EventMoveField.TabStop = False
        Me.EC2_EventMoveField.Text = "移動"
        '
        'EC2_EventDownBtn
        '
        Me.EC2_EventDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC2_EventDownBtn.Name = "EC2_EventDownBtn"
        Me.EC2_EventDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_EventDownBtn.TabIndex = 1
        Me.EC2_EventDownBtn.Tag = "1"
        Me.EC2_EventDownBtn.Text = "▼"
        Me.EC2_EventDownBtn.UseVisualStyleBackColor = True
        '
        'EC2_EventUpBtn
        '
        Me.EC2_EventUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC2_EventUpBtn.Name = "EC2_EventUpBtn"
        Me.EC2_EventUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_EventUpBtn.TabIndex = 0
        Me.EC2_EventUpBtn.Tag = "1"
        Me.EC2_EventUpBtn.Text = "▲"
        Me.EC2_EventUpBtn.UseVisualStyleBackColor = True
        '
        'EC2_EventDelBtn
        '
        Me.EC2_EventDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC2_EventDelBtn.Name = "EC2_EventDelBtn"
        Me.EC2_EventDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_EventDelBtn.TabIndex = 3
        Me.EC2_EventDelBtn.Tag = "1"
        Me.EC2_EventDelBtn.Text = "削除"
        Me.EC2_EventDelBtn.UseVisualStyleBackColor = True
        '
        'EC2_EventAddBtn
        '
        Me.EC2_EventAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC2_EventAddBtn.Name = "EC2_EventAddBtn"
        Me.EC2_EventAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC2_EventAddBtn.TabIndex = 1
        Me.EC2_EventAddBtn.Tag = "1"
        Me.EC2_EventAddBtn.Text = "追加"
        Me.EC2_EventAddBtn.UseVisualStyleBackColor = True
        '
        'EC2_RouteSetBtn
        '
        Me.EC2_RouteSetBtn.Location = New System.Drawing.Point(132, 192)
        Me.EC2_RouteSetBtn.Name = "EC2_RouteSetBtn"
        Me.EC2_RouteSetBtn.Size = New System.Drawing.Size(66, 23)
        Me.EC2_RouteSetBtn.TabIndex = 5
        Me.EC2_RouteSetBtn.Tag = "1"
        Me.EC2_RouteSetBtn.Text = "ルート設定"
        Me.EC2_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC2_EventList
        '
        Me.EC2_EventList.FormattingEnabled = True
        Me.EC2_EventList.ItemHeight = 12
        Me.EC2_EventList.Items.AddRange(New Object() {"オープニング", "エンディング", "ゲームオーバー"})
        Me.EC2_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC2_EventList.Name = "EC2_EventList"
        Me.EC2_EventList.Size = New System.Drawing.Size(104, 196)
        Me.EC2_EventList.TabIndex = 0
        Me.EC2_EventList.Tag = "1"
        '
        'EE_Char3Page
        '
        Me.EE_Char3Page.Controls.Add(Me.EC3_LabelField)
        Me.EE_Char3Page.Controls.Add(Me.EC3_ScriptField)
        Me.EE_Char3Page.Controls.Add(Me.EC3_EventField)
        Me.EE_Char3Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char3Page.Name = "EE_Char3Page"
        Me.EE_Char3Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char3Page.TabIndex = 4
        Me.EE_Char3Page.Text = "キャラクター3"
        Me.EE_Char3Page.UseVisualStyleBackColor = True
        '
        'EC3_LabelField
        '
        Me.EC3_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelEditBtn)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelMoveField)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelDelBtn)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelAddBtn)
        Me.EC3_LabelField.Controls.Add(Me.EC3_LabelList)
        Me.EC3_LabelField.Location = New System.Drawing.Point(3, 247)
        Me.EC3_LabelField.Name = "EC3_LabelField"
        Me.EC3_LabelField.Size = New System.Drawing.Size(207, 260)
        Me.EC3_LabelField.TabIndex = 1
        Me.EC3_LabelField.TabStop = False
        Me.EC3_LabelField.Text = "ラベル名"
        '
        'EC3_LabelEditBtn
        '
        Me.EC3_LabelEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC3_LabelEditBtn.Name = "EC3_LabelEditBtn"
        Me.EC3_LabelEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_LabelEditBtn.TabIndex = 2
        Me.EC3_LabelEditBtn.Tag = "2"
        Me.EC3_LabelEditBtn.Text = "編集"
        Me.EC3_LabelEditBtn.UseVisualStyleBackColor = True
        '
        'EC3_LabelMoveField
        '
        Me.EC3_LabelMoveField.Controls.Add(Me.EC3_LabelDownBtn)
        Me.EC3_LabelMoveField.Controls.Add(Me.EC3_LabelUpBtn)
        Me.EC3_LabelMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC3_LabelMoveField.Name = "EC3_LabelMoveField"
        Me.EC3_LabelMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC3_LabelMoveField.TabIndex = 4
        Me.EC3_LabelMoveField.TabStop = False
        Me.EC3_LabelMoveField.Text = "移動"
        '
        'EC3_LabelDownBtn
        '
        Me.EC3_LabelDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC3_LabelDownBtn.Name = "EC3_LabelDownBtn"
        Me.EC3_LabelDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_LabelDownBtn.TabIndex = 1
        Me.EC3_LabelDownBtn.Tag = "2"
        Me.EC3_LabelDownBtn.Text = "▼"
        Me.EC3_LabelDownBtn.UseVisualStyleBackColor = True
        '
        'EC3_LabelUpBtn
        '
        Me.EC3_LabelUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC3_LabelUpBtn.Name = "EC3_LabelUpBtn"
        Me.EC3_LabelUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_LabelUpBtn.TabIndex = 0
        Me.EC3_LabelUpBtn.Tag = "2"
        Me.EC3_LabelUpBtn.Text = "▲"
        Me.EC3_LabelUpBtn.UseVisualStyleBackColor = True
        '
        'EC3_LabelDelBtn
        '
        Me.EC3_LabelDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC3_LabelDelBtn.Name = "EC3_LabelDelBtn"
        Me.EC3_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_LabelDelBtn.TabIndex = 3
        Me.EC3_LabelDelBtn.Tag = "2"
        Me.EC3_LabelDelBtn.Text = "削除"
        Me.EC3_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC3_LabelAddBtn
        '
        Me.EC3_LabelAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC3_LabelAddBtn.Name = "EC3_LabelAddBtn"
        Me.EC3_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_LabelAddBtn.TabIndex = 1
        Me.EC3_LabelAddBtn.Tag = "2"
        Me.EC3_LabelAddBtn.Text = "追加"
        Me.EC3_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC3_LabelList
        '
        Me.EC3_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC3_LabelList.FormattingEnabled = True
        Me.EC3_LabelList.ItemHeight = 12
        Me.EC3_LabelList.Items.AddRange(New Object() {"メイン"})
        Me.EC3_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC3_LabelList.Name = "EC3_LabelList"
        Me.EC3_LabelList.Size = New System.Drawing.Size(104, 220)
        Me.EC3_LabelList.TabIndex = 0
        Me.EC3_LabelList.Tag = "2"
        '
        'EC3_ScriptField
        '
        Me.EC3_ScriptField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptField.BackColor = System.Drawing.Color.Transparent
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptSubList)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_PrevBtn)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptEditField)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptAddField)
        Me.EC3_ScriptField.Controls.Add(Me.EC3_ScriptList)
        Me.EC3_ScriptField.Location = New System.Drawing.Point(216, 6)
        Me.EC3_ScriptField.Name = "EC3_ScriptField"
        Me.EC3_ScriptField.Size = New System.Drawing.Size(567, 501)
        Me.EC3_ScriptField.TabIndex = 2
        Me.EC3_ScriptField.TabStop = False
        Me.EC3_ScriptField.Text = "スクリプト"
        '
        'EC3_ScriptSubList
        '
        Me.EC3_ScriptSubList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptSubList.FormattingEnabled = True
        Me.EC3_ScriptSubList.ItemHeight = 12
        Me.EC3_ScriptSubList.Location = New System.Drawing.Point(174, 18)
        Me.EC3_ScriptSubList.Name = "EC3_ScriptSubList"
        Me.EC3_ScriptSubList.Size = New System.Drawing.Size(169, 460)
        Me.EC3_ScriptSubList.TabIndex = 1
        Me.EC3_ScriptSubList.Tag = ""
        Me.EC3_ScriptSubList.Visible = False
        '
        'EC3_PrevBtn
        '
        Me.EC3_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_PrevBtn.Location = New System.Drawing.Point(422, 192)
        Me.EC3_PrevBtn.Name = "EC3_PrevBtn"
        Me.EC3_PrevBtn.Size = New System.Drawing.Size(75, 23)
        Me.EC3_PrevBtn.TabIndex = 4
        Me.EC3_PrevBtn.Tag = "2"
        Me.EC3_PrevBtn.Text = "プレビュー"
        Me.EC3_PrevBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptEditField
        '
        Me.EC3_ScriptEditField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptAllDelBtn)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptMoveField)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptEditBtn)
        Me.EC3_ScriptEditField.Controls.Add(Me.EC3_ScriptDelBtn)
        Me.EC3_ScriptEditField.Location = New System.Drawing.Point(359, 71)
        Me.EC3_ScriptEditField.Name = "EC3_ScriptEditField"
        Me.EC3_ScriptEditField.Size = New System.Drawing.Size(200, 107)
        Me.EC3_ScriptEditField.TabIndex = 3
        Me.EC3_ScriptEditField.TabStop = False
        Me.EC3_ScriptEditField.Text = "スクリプト編集"
        '
        'EC3_ScriptAllDelBtn
        '
        Me.EC3_ScriptAllDelBtn.Location = New System.Drawing.Point(16, 76)
        Me.EC3_ScriptAllDelBtn.Name = "EC3_ScriptAllDelBtn"
        Me.EC3_ScriptAllDelBtn.Size = New System.Drawing.Size(70, 23)
        Me.EC3_ScriptAllDelBtn.TabIndex = 2
        Me.EC3_ScriptAllDelBtn.Tag = "2"
        Me.EC3_ScriptAllDelBtn.Text = "一括削除"
        Me.EC3_ScriptAllDelBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptMoveField
        '
        Me.EC3_ScriptMoveField.Controls.Add(Me.EC3_ScriptDownBtn)
        Me.EC3_ScriptMoveField.Controls.Add(Me.EC3_ScriptUpBtn)
        Me.EC3_ScriptMoveField.Location = New System.Drawing.Point(74, 18)
        Me.EC3_ScriptMoveField.Name = "EC3_ScriptMoveField"
        Me.EC3_ScriptMoveField.Size = New System.Drawing.Size(117, 52)
        Me.EC3_ScriptMoveField.TabIndex = 3
        Me.EC3_ScriptMoveField.TabStop = False
        Me.EC3_ScriptMoveField.Text = "移動"
        '
        'EC3_ScriptDownBtn
        '
        Me.EC3_ScriptDownBtn.Location = New System.Drawing.Point(62, 18)
        Me.EC3_ScriptDownBtn.Name = "EC3_ScriptDownBtn"
        Me.EC3_ScriptDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptDownBtn.TabIndex = 1
        Me.EC3_ScriptDownBtn.Tag = "2"
        Me.EC3_ScriptDownBtn.Text = "▼"
        Me.EC3_ScriptDownBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptUpBtn
        '
        Me.EC3_ScriptUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC3_ScriptUpBtn.Name = "EC3_ScriptUpBtn"
        Me.EC3_ScriptUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptUpBtn.TabIndex = 0
        Me.EC3_ScriptUpBtn.Tag = "2"
        Me.EC3_ScriptUpBtn.Text = "▲"
        Me.EC3_ScriptUpBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptEditBtn
        '
        Me.EC3_ScriptEditBtn.Location = New System.Drawing.Point(16, 18)
        Me.EC3_ScriptEditBtn.Name = "EC3_ScriptEditBtn"
        Me.EC3_ScriptEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptEditBtn.TabIndex = 0
        Me.EC3_ScriptEditBtn.Tag = "2"
        Me.EC3_ScriptEditBtn.Text = "編集"
        Me.EC3_ScriptEditBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptDelBtn
        '
        Me.EC3_ScriptDelBtn.Location = New System.Drawing.Point(16, 47)
        Me.EC3_ScriptDelBtn.Name = "EC3_ScriptDelBtn"
        Me.EC3_ScriptDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptDelBtn.TabIndex = 1
        Me.EC3_ScriptDelBtn.Tag = "2"
        Me.EC3_ScriptDelBtn.Text = "削除"
        Me.EC3_ScriptDelBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptAddField
        '
        Me.EC3_ScriptAddField.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptAddField.Controls.Add(Me.EC3_ScriptAddBtn)
        Me.EC3_ScriptAddField.Controls.Add(Me.EC3_ScriptAddCmb)
        Me.EC3_ScriptAddField.Location = New System.Drawing.Point(359, 18)
        Me.EC3_ScriptAddField.Name = "EC3_ScriptAddField"
        Me.EC3_ScriptAddField.Size = New System.Drawing.Size(200, 47)
        Me.EC3_ScriptAddField.TabIndex = 2
        Me.EC3_ScriptAddField.TabStop = False
        Me.EC3_ScriptAddField.Text = "スクリプト追加"
        '
        'EC3_ScriptAddBtn
        '
        Me.EC3_ScriptAddBtn.Location = New System.Drawing.Point(146, 16)
        Me.EC3_ScriptAddBtn.Name = "EC3_ScriptAddBtn"
        Me.EC3_ScriptAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_ScriptAddBtn.TabIndex = 1
        Me.EC3_ScriptAddBtn.Tag = "2"
        Me.EC3_ScriptAddBtn.Text = "追加"
        Me.EC3_ScriptAddBtn.UseVisualStyleBackColor = True
        '
        'EC3_ScriptAddCmb
        '
        Me.EC3_ScriptAddCmb.FormattingEnabled = True
        Me.EC3_ScriptAddCmb.Items.AddRange(New Object() {"----イベント処理----", "グラフィック表示", "フェイス表示", "テキスト表示", "BGM再生", "音声再生", "クリック待ち", "立ち絵表示", "立ち絵削除", "選択肢表示", "", "---ゲーム設定変更---", "標準グラフィック", "入力成功時グラフィック", "入力成功時メッセージ", "入力失敗時グラフィック", "入力失敗時メッセージ", "難易度設定"})
        Me.EC3_ScriptAddCmb.Location = New System.Drawing.Point(11, 18)
        Me.EC3_ScriptAddCmb.Name = "EC3_ScriptAddCmb"
        Me.EC3_ScriptAddCmb.Size = New System.Drawing.Size(129, 20)
        Me.EC3_ScriptAddCmb.TabIndex = 0
        Me.EC3_ScriptAddCmb.Tag = ""
        '
        'EC3_ScriptList
        '
        Me.EC3_ScriptList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC3_ScriptList.FormattingEnabled = True
        Me.EC3_ScriptList.HorizontalScrollbar = True
        Me.EC3_ScriptList.ItemHeight = 12
        Me.EC3_ScriptList.Location = New System.Drawing.Point(15, 18)
        Me.EC3_ScriptList.Name = "EC3_ScriptList"
        Me.EC3_ScriptList.Size = New System.Drawing.Size(328, 460)
        Me.EC3_ScriptList.TabIndex = 0
        Me.EC3_ScriptList.Tag = "2"
        '
        'EC3_EventField
        '
        Me.EC3_EventField.Controls.Add(Me.EC3_EventEditBtn)
        Me.EC3_EventField.Controls.Add(Me.EC3_EventMoveField)
        Me.EC3_EventField.Controls.Add(Me.EC3_EventDelBtn)
        Me.EC3_EventField.Controls.Add(Me.EC3_EventAddBtn)
        Me.EC3_EventField.Controls.Add(Me.EC3_RouteSetBtn)
        Me.EC3_EventField.Controls.Add(Me.EC3_EventList)
        Me.EC3_EventField.Location = New System.Drawing.Point(3, 6)
        Me.EC3_EventField.Name = "EC3_EventField"
        Me.EC3_EventField.Size = New System.Drawing.Size(207, 235)
        Me.EC3_EventField.TabIndex = 0
        Me.EC3_EventField.TabStop = False
        Me.EC3_EventField.Text = "イベント名"
        '
        'EC3_EventEditBtn
        '
        Me.EC3_EventEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC3_EventEditBtn.Name = "EC3_EventEditBtn"
        Me.EC3_EventEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_EventEditBtn.TabIndex = 2
        Me.EC3_EventEditBtn.Tag = "2"
        Me.EC3_EventEditBtn.Text = "編集"
        Me.EC3_EventEditBtn.UseVisualStyleBackColor = True
        '
        'EC3_EventMoveField
        '
        Me.EC3_EventMoveField.Controls.Add(Me.EC3_EventDownBtn)
        Me.EC3_EventMoveField.Controls.Add(Me.EC3_EventUpBtn)
        Me.EC3_EventMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC3_EventMoveField.Name = "EC3_EventMoveField"
        Me.EC3_EventMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC3_EventMoveField.TabIndex = 4
        Me.EC3_EventMoveField.TabStop = False
        Me.EC3_EventMoveField.Text = "移動"
        '
        'EC3_EventDownBtn
        '
        Me.EC3_EventDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC3_EventDownBtn.Name = "EC3_EventDownBtn"
        Me.EC3_EventDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_EventDownBtn.TabIndex = 1
        Me.EC3_EventDownBtn.Tag = "2"
        Me.EC3_EventDownBtn.Text = "▼"
        Me.EC3_EventDownBtn.UseVisualStyleBackColor = True
        '
        'EC3_EventUpBtn
        '
        Me.EC3_EventUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC3_EventUpBtn.Name = "EC3_EventUpBtn"
        Me.EC3_EventUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_EventUpBtn.TabIndex = 0
        Me.EC3_EventUpBtn.Tag = "2"
        Me.EC3_EventUpBtn.Text = "▲"
        Me.EC3_EventUpBtn.UseVisualStyleBackColor = True
        '
        'EC3_EventDelBtn
        '
        Me.EC3_EventDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC3_EventDelBtn.Name = "EC3_EventDelBtn"
        Me.EC3_EventDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_EventDelBtn.TabIndex = 3
        Me.EC3_EventDelBtn.Tag = "2"
        Me.EC3_EventDelBtn.Text = "削除"
        Me.EC3_EventDelBtn.UseVisualStyleBackColor = True
        '
        'EC3_EventAddBtn
        '
        Me.EC3_EventAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC3_EventAddBtn.Name = "EC3_EventAddBtn"
        Me.EC3_EventAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC3_EventAddBtn.TabIndex = 1
        Me.EC3_EventAddBtn.Tag = "2"
        Me.EC3_EventAddBtn.Text = "追加"
        Me.EC3_EventAddBtn.UseVisualStyleBackColor = True
        '
        'EC3_RouteSetBtn
        '
        Me.EC3_RouteSetBtn.Location = New System.Drawing.Point(132, 192)
        Me.EC3_RouteSetBtn.Name = "EC3_RouteSetBtn"
        Me.EC3_RouteSetBtn.Size = New System.Drawing.Size(66, 23)
        Me.EC3_RouteSetBtn.TabIndex = 5
        Me.EC3_RouteSetBtn.Tag = "2"
        Me.EC3_RouteSetBtn.Text = "ルート設定"
        Me.EC3_RouteSetBtn.UseVisualStyleBackColor = True
        '
        'EC3_EventList
        '
        Me.EC3_EventList.FormattingEnabled = True
        Me.EC3_EventList.ItemHeight = 12
        Me.EC3_EventList.Items.AddRange(New Object() {"オープニング", "エンディング", "ゲームオーバー"})
        Me.EC3_EventList.Location = New System.Drawing.Point(15, 18)
        Me.EC3_EventList.Name = "EC3_EventList"
        Me.EC3_EventList.Size = New System.Drawing.Size(104, 196)
        Me.EC3_EventList.TabIndex = 0
        Me.EC3_EventList.Tag = "2"
        '
        'EE_Char4Page
        '
        Me.EE_Char4Page.Controls.Add(Me.EC4_LabelField)
        Me.EE_Char4Page.Controls.Add(Me.EC4_ScriptField)
        Me.EE_Char4Page.Controls.Add(Me.EC4_EventField)
        Me.EE_Char4Page.Location = New System.Drawing.Point(4, 22)
        Me.EE_Char4Page.Name = "EE_Char4Page"
        Me.EE_Char4Page.Size = New System.Drawing.Size(788, 510)
        Me.EE_Char4Page.TabIndex = 5
        Me.EE_Char4Page.Text = "キャラクター4"
        Me.EE_Char4Page.UseVisualStyleBackColor = True
        '
        'EC4_LabelField
        '
        Me.EC4_LabelField.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC4_LabelField.Controls.Add(Me.EC4_LabelEditBtn)
        Me.EC4_LabelField.Controls.Add(Me.EC4_LabelMoveField)
        Me.EC4_LabelField.Controls.Add(Me.EC4_LabelDelBtn)
        Me.EC4_LabelField.Controls.Add(Me.EC4_LabelAddBtn)
        Me.EC4_LabelField.Controls.Add(Me.EC4_LabelList)
        Me.EC4_LabelField.Location = New System.Drawing.Point(3, 247)
        Me.EC4_LabelField.Name = "EC4_LabelField"
        Me.EC4_LabelField.Size = New System.Drawing.Size(207, 260)
        Me.EC4_LabelField.TabIndex = 1
        Me.EC4_LabelField.TabStop = False
        Me.EC4_LabelField.Text = "ラベル名"
        '
        'EC4_LabelEditBtn
        '
        Me.EC4_LabelEditBtn.Location = New System.Drawing.Point(143, 47)
        Me.EC4_LabelEditBtn.Name = "EC4_LabelEditBtn"
        Me.EC4_LabelEditBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_LabelEditBtn.TabIndex = 2
        Me.EC4_LabelEditBtn.Tag = "3"
        Me.EC4_LabelEditBtn.Text = "編集"
        Me.EC4_LabelEditBtn.UseVisualStyleBackColor = True
        '
        'EC4_LabelMoveField
        '
        Me.EC4_LabelMoveField.Controls.Add(Me.EC4_LabelDownBtn)
        Me.EC4_LabelMoveField.Controls.Add(Me.EC4_LabelUpBtn)
        Me.EC4_LabelMoveField.Location = New System.Drawing.Point(132, 105)
        Me.EC4_LabelMoveField.Name = "EC4_LabelMoveField"
        Me.EC4_LabelMoveField.Size = New System.Drawing.Size(66, 81)
        Me.EC4_LabelMoveField.TabIndex = 4
        Me.EC4_LabelMoveField.TabStop = False
        Me.EC4_LabelMoveField.Text = "移動"
        '
        'EC4_LabelDownBtn
        '
        Me.EC4_LabelDownBtn.Location = New System.Drawing.Point(11, 47)
        Me.EC4_LabelDownBtn.Name = "EC4_LabelDownBtn"
        Me.EC4_LabelDownBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_LabelDownBtn.TabIndex = 1
        Me.EC4_LabelDownBtn.Tag = "3"
        Me.EC4_LabelDownBtn.Text = "▼"
        Me.EC4_LabelDownBtn.UseVisualStyleBackColor = True
        '
        'EC4_LabelUpBtn
        '
        Me.EC4_LabelUpBtn.Location = New System.Drawing.Point(11, 18)
        Me.EC4_LabelUpBtn.Name = "EC4_LabelUpBtn"
        Me.EC4_LabelUpBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_LabelUpBtn.TabIndex = 0
        Me.EC4_LabelUpBtn.Tag = "3"
        Me.EC4_LabelUpBtn.Text = "▲"
        Me.EC4_LabelUpBtn.UseVisualStyleBackColor = True
        '
        'EC4_LabelDelBtn
        '
        Me.EC4_LabelDelBtn.Location = New System.Drawing.Point(143, 76)
        Me.EC4_LabelDelBtn.Name = "EC4_LabelDelBtn"
        Me.EC4_LabelDelBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_LabelDelBtn.TabIndex = 3
        Me.EC4_LabelDelBtn.Tag = "3"
        Me.EC4_LabelDelBtn.Text = "削除"
        Me.EC4_LabelDelBtn.UseVisualStyleBackColor = True
        '
        'EC4_LabelAddBtn
        '
        Me.EC4_LabelAddBtn.Location = New System.Drawing.Point(143, 18)
        Me.EC4_LabelAddBtn.Name = "EC4_LabelAddBtn"
        Me.EC4_LabelAddBtn.Size = New System.Drawing.Size(45, 23)
        Me.EC4_LabelAddBtn.TabIndex = 1
        Me.EC4_LabelAddBtn.Tag = "3"
        Me.EC4_LabelAddBtn.Text = "追加"
        Me.EC4_LabelAddBtn.UseVisualStyleBackColor = True
        '
        'EC4_LabelList
        '
        Me.EC4_LabelList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EC4_LabelList.FormattingEnabled = True
        Me.EC4_LabelList.ItemHeight = 12
        Me.EC4_LabelList.Items.AddRange(New Object() {"メイン"})
        Me.EC4_LabelList.Location = New System.Drawing.Point(15, 18)
        Me.EC4_LabelList.Name = "EC4_LabelList"
        Me.EC4_LabelList.Size = New System.Drawing.Size(104, 220)
        Me.EC4_LabelList.TabIndex = 0
        Me.EC4_LabelList.Tag = "3"
        '
        'EC4_ScriptField
        '
        Me.EC4_ScriptField.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC4_ScriptField.BackColor = System.Drawing.Color.Transparent
        Me.EC4_ScriptField.Controls.Add(Me.EC4_ScriptSubList)
        Me.EC4_ScriptField.Controls.Add(Me.EC4_PrevBtn)
        Me.EC4_ScriptField.Controls.Add(Me.EC4_ScriptEditField)
        Me.EC4_ScriptField.Controls.Add(Me.EC4_ScriptAddField)
        Me.EC4_ScriptField.Controls.Add(Me.EC4_ScriptList)
        Me.EC4_ScriptField.Location = New System.Drawing.Point(216, 6)
        Me.EC4_ScriptField.Name = "EC4_ScriptField"
        Me.EC4_ScriptField.Size = New System.Drawing.Size(567, 501)
        Me.EC4_ScriptField.TabIndex = 2
        Me.EC4_ScriptField.TabStop = False
        Me.EC4_ScriptField.Text = "スクリプト"
        '
        'EC4_ScriptSubList
        '
        Me.EC4_ScriptSubList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC4_ScriptSubList.FormattingEnabled = True
        Me.EC4_ScriptSubList.ItemHeight = 12
        Me.EC4_ScriptSubList.Location = New System.Drawing.Point(174, 18)
        Me.EC4_ScriptSubList.Name = "EC4_ScriptSubList"
        Me.EC4_ScriptSubList.Size = New System.Drawing.Size(169, 460)
        Me.EC4_ScriptSubList.TabIndex = 1
        Me.EC4_ScriptSubList.Tag = ""
        Me.EC4_ScriptSubList.Visible = False
        '
        'EC4_PrevBtn
        '
        Me.EC4_PrevBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EC4_PrevBtn.Location = New System.Drawing.Point(422, 192)
    End Sub
    
End Class
