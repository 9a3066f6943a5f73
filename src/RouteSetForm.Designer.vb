<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RouteSetForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RouteSetForm))
        Me.RouteSetField = New System.Windows.Forms.GroupBox
        Me.Route10DelBtn = New System.Windows.Forms.Button
        Me.Route10SetBtn = New System.Windows.Forms.Button
        Me.Route9DelBtn = New System.Windows.Forms.Button
        Me.Route9SetBtn = New System.Windows.Forms.Button
        Me.Route8DelBtn = New System.Windows.Forms.Button
        Me.Route8SetBtn = New System.Windows.Forms.Button
        Me.Route7DelBtn = New System.Windows.Forms.Button
        Me.Route7SetBtn = New System.Windows.Forms.Button
        Me.Route6DelBtn = New System.Windows.Forms.Button
        Me.Route6SetBtn = New System.Windows.Forms.Button
        Me.Route5DelBtn = New System.Windows.Forms.Button
        Me.Route5SetBtn = New System.Windows.Forms.Button
        Me.Route4DelBtn = New System.Windows.Forms.Button
        Me.Route4SetBtn = New System.Windows.Forms.Button
        Me.Route3DelBtn = New System.Windows.Forms.Button
        Me.Route3SetBtn = New System.Windows.Forms.Button
        Me.Route2DelBtn = New System.Windows.Forms.Button
        Me.Route2SetBtn = New System.Windows.Forms.Button
        Me.Requirement11Txt = New System.Windows.Forms.TextBox
        Me.Route1DelBtn = New System.Windows.Forms.Button
        Me.Route1SetBtn = New System.Windows.Forms.Button
        Me.Requirement10Txt = New System.Windows.Forms.TextBox
        Me.Requirement9Txt = New System.Windows.Forms.TextBox
        Me.Requirement8Txt = New System.Windows.Forms.TextBox
        Me.Requirement7Txt = New System.Windows.Forms.TextBox
        Me.Requirement6Txt = New System.Windows.Forms.TextBox
        Me.Requirement5Txt = New System.Windows.Forms.TextBox
        Me.Requirement4Txt = New System.Windows.Forms.TextBox
        Me.Requirement3Txt = New System.Windows.Forms.TextBox
        Me.Requirement2Txt = New System.Windows.Forms.TextBox
        Me.Requirement1Txt = New System.Windows.Forms.TextBox
        Me.DestLabelNameLabel = New System.Windows.Forms.Label
        Me.RequirementLabel = New System.Windows.Forms.Label
        Me.Route11 = New System.Windows.Forms.Label
        Me.Route10 = New System.Windows.Forms.Label
        Me.Route9 = New System.Windows.Forms.Label
        Me.Route8 = New System.Windows.Forms.Label
        Me.Route7 = New System.Windows.Forms.Label
        Me.Route6 = New System.Windows.Forms.Label
        Me.Route5 = New System.Windows.Forms.Label
        Me.Route4 = New System.Windows.Forms.Label
        Me.Route3 = New System.Windows.Forms.Label
        Me.Route2 = New System.Windows.Forms.Label
        Me.Route1 = New System.Windows.Forms.Label
        Me.DestLabelName11Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName10Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName9Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName8Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName7Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName6Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName5Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName4Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName3Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName2Txt = New System.Windows.Forms.TextBox
        Me.DestLabelName1Txt = New System.Windows.Forms.TextBox
        Me.OkBtn = New System.Windows.Forms.Button
        Me.CancelBtn = New System.Windows.Forms.Button
        Me.RouteSetField.SuspendLayout()
        Me.SuspendLayout()
        '
        'RouteSetField
        '
        Me.RouteSetField.Controls.Add(Me.Route10DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route10SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route9DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route9SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route8DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route8SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route7DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route7SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route6DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route6SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route5DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route5SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route4DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route4SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route3DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route3SetBtn)
        Me.RouteSetField.Controls.Add(Me.Route2DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route2SetBtn)
        Me.RouteSetField.Controls.Add(Me.Requirement11Txt)
        Me.RouteSetField.Controls.Add(Me.Route1DelBtn)
        Me.RouteSetField.Controls.Add(Me.Route1SetBtn)
        Me.RouteSetField.Controls.Add(Me.Requirement10Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement9Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement8Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement7Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement6Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement5Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement4Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement3Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement2Txt)
        Me.RouteSetField.Controls.Add(Me.Requirement1Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelNameLabel)
        Me.RouteSetField.Controls.Add(Me.RequirementLabel)
        Me.RouteSetField.Controls.Add(Me.Route11)
        Me.RouteSetField.Controls.Add(Me.Route10)
        Me.RouteSetField.Controls.Add(Me.Route9)
        Me.RouteSetField.Controls.Add(Me.Route8)
        Me.RouteSetField.Controls.Add(Me.Route7)
        Me.RouteSetField.Controls.Add(Me.Route6)
        Me.RouteSetField.Controls.Add(Me.Route5)
        Me.RouteSetField.Controls.Add(Me.Route4)
        Me.RouteSetField.Controls.Add(Me.Route3)
        Me.RouteSetField.Controls.Add(Me.Route2)
        Me.RouteSetField.Controls.Add(Me.Route1)
        Me.RouteSetField.Controls.Add(Me.DestLabelName11Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName10Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName9Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName8Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName7Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName6Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName5Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName4Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName3Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName2Txt)
        Me.RouteSetField.Controls.Add(Me.DestLabelName1Txt)
        Me.RouteSetField.Location = New System.Drawing.Point(5, 3)
        Me.RouteSetField.Name = "RouteSetField"
        Me.RouteSetField.Size = New System.Drawing.Size(512, 318)
        Me.RouteSetField.TabIndex = 0
        Me.RouteSetField.TabStop = False
        '
        'Route10DelBtn
        '
        Me.Route10DelBtn.Location = New System.Drawing.Point(457, 263)
        Me.Route10DelBtn.Name = "Route10DelBtn"
        Me.Route10DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route10DelBtn.TabIndex = 51
        Me.Route10DelBtn.Tag = "9"
        Me.Route10DelBtn.Text = "削除"
        Me.Route10DelBtn.UseVisualStyleBackColor = True
        '
        'Route10SetBtn
        '
        Me.Route10SetBtn.Location = New System.Drawing.Point(404, 263)
        Me.Route10SetBtn.Name = "Route10SetBtn"
        Me.Route10SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route10SetBtn.TabIndex = 50
        Me.Route10SetBtn.Tag = "9"
        Me.Route10SetBtn.Text = "設定..."
        Me.Route10SetBtn.UseVisualStyleBackColor = True
        '
        'Route9DelBtn
        '
        Me.Route9DelBtn.Location = New System.Drawing.Point(457, 237)
        Me.Route9DelBtn.Name = "Route9DelBtn"
        Me.Route9DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route9DelBtn.TabIndex = 46
        Me.Route9DelBtn.Tag = "8"
        Me.Route9DelBtn.Text = "削除"
        Me.Route9DelBtn.UseVisualStyleBackColor = True
        '
        'Route9SetBtn
        '
        Me.Route9SetBtn.Location = New System.Drawing.Point(404, 237)
        Me.Route9SetBtn.Name = "Route9SetBtn"
        Me.Route9SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route9SetBtn.TabIndex = 45
        Me.Route9SetBtn.Tag = "8"
        Me.Route9SetBtn.Text = "設定..."
        Me.Route9SetBtn.UseVisualStyleBackColor = True
        '
        'Route8DelBtn
        '
        Me.Route8DelBtn.Location = New System.Drawing.Point(457, 211)
        Me.Route8DelBtn.Name = "Route8DelBtn"
        Me.Route8DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route8DelBtn.TabIndex = 41
        Me.Route8DelBtn.Tag = "7"
        Me.Route8DelBtn.Text = "削除"
        Me.Route8DelBtn.UseVisualStyleBackColor = True
        '
        'Route8SetBtn
        '
        Me.Route8SetBtn.Location = New System.Drawing.Point(404, 211)
        Me.Route8SetBtn.Name = "Route8SetBtn"
        Me.Route8SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route8SetBtn.TabIndex = 40
        Me.Route8SetBtn.Tag = "7"
        Me.Route8SetBtn.Text = "設定..."
        Me.Route8SetBtn.UseVisualStyleBackColor = True
        '
        'Route7DelBtn
        '
        Me.Route7DelBtn.Location = New System.Drawing.Point(457, 185)
        Me.Route7DelBtn.Name = "Route7DelBtn"
        Me.Route7DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route7DelBtn.TabIndex = 36
        Me.Route7DelBtn.Tag = "6"
        Me.Route7DelBtn.Text = "削除"
        Me.Route7DelBtn.UseVisualStyleBackColor = True
        '
        'Route7SetBtn
        '
        Me.Route7SetBtn.Location = New System.Drawing.Point(404, 185)
        Me.Route7SetBtn.Name = "Route7SetBtn"
        Me.Route7SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route7SetBtn.TabIndex = 35
        Me.Route7SetBtn.Tag = "6"
        Me.Route7SetBtn.Text = "設定..."
        Me.Route7SetBtn.UseVisualStyleBackColor = True
        '
        'Route6DelBtn
        '
        Me.Route6DelBtn.Location = New System.Drawing.Point(457, 159)
        Me.Route6DelBtn.Name = "Route6DelBtn"
        Me.Route6DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route6DelBtn.TabIndex = 31
        Me.Route6DelBtn.Tag = "5"
        Me.Route6DelBtn.Text = "削除"
        Me.Route6DelBtn.UseVisualStyleBackColor = True
        '
        'Route6SetBtn
        '
        Me.Route6SetBtn.Location = New System.Drawing.Point(404, 159)
        Me.Route6SetBtn.Name = "Route6SetBtn"
        Me.Route6SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route6SetBtn.TabIndex = 30
        Me.Route6SetBtn.Tag = "5"
        Me.Route6SetBtn.Text = "設定..."
        Me.Route6SetBtn.UseVisualStyleBackColor = True
        '
        'Route5DelBtn
        '
        Me.Route5DelBtn.Location = New System.Drawing.Point(457, 133)
        Me.Route5DelBtn.Name = "Route5DelBtn"
        Me.Route5DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route5DelBtn.TabIndex = 26
        Me.Route5DelBtn.Tag = "4"
        Me.Route5DelBtn.Text = "削除"
        Me.Route5DelBtn.UseVisualStyleBackColor = True
        '
        'Route5SetBtn
        '
        Me.Route5SetBtn.Location = New System.Drawing.Point(404, 133)
        Me.Route5SetBtn.Name = "Route5SetBtn"
        Me.Route5SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route5SetBtn.TabIndex = 25
        Me.Route5SetBtn.Tag = "4"
        Me.Route5SetBtn.Text = "設定..."
        Me.Route5SetBtn.UseVisualStyleBackColor = True
        '
        'Route4DelBtn
        '
        Me.Route4DelBtn.Location = New System.Drawing.Point(457, 107)
        Me.Route4DelBtn.Name = "Route4DelBtn"
        Me.Route4DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route4DelBtn.TabIndex = 21
        Me.Route4DelBtn.Tag = "3"
        Me.Route4DelBtn.Text = "削除"
        Me.Route4DelBtn.UseVisualStyleBackColor = True
        '
        'Route4SetBtn
        '
        Me.Route4SetBtn.Location = New System.Drawing.Point(404, 107)
        Me.Route4SetBtn.Name = "Route4SetBtn"
        Me.Route4SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route4SetBtn.TabIndex = 20
        Me.Route4SetBtn.Tag = "3"
        Me.Route4SetBtn.Text = "設定..."
        Me.Route4SetBtn.UseVisualStyleBackColor = True
        '
        'Route3DelBtn
        '
        Me.Route3DelBtn.Location = New System.Drawing.Point(457, 81)
        Me.Route3DelBtn.Name = "Route3DelBtn"
        Me.Route3DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route3DelBtn.TabIndex = 16
        Me.Route3DelBtn.Tag = "2"
        Me.Route3DelBtn.Text = "削除"
        Me.Route3DelBtn.UseVisualStyleBackColor = True
        '
        'Route3SetBtn
        '
        Me.Route3SetBtn.Location = New System.Drawing.Point(404, 81)
        Me.Route3SetBtn.Name = "Route3SetBtn"
        Me.Route3SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route3SetBtn.TabIndex = 15
        Me.Route3SetBtn.Tag = "2"
        Me.Route3SetBtn.Text = "設定..."
        Me.Route3SetBtn.UseVisualStyleBackColor = True
        '
        'Route2DelBtn
        '
        Me.Route2DelBtn.Location = New System.Drawing.Point(457, 55)
        Me.Route2DelBtn.Name = "Route2DelBtn"
        Me.Route2DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route2DelBtn.TabIndex = 11
        Me.Route2DelBtn.Tag = "1"
        Me.Route2DelBtn.Text = "削除"
        Me.Route2DelBtn.UseVisualStyleBackColor = True
        '
        'Route2SetBtn
        '
        Me.Route2SetBtn.Location = New System.Drawing.Point(404, 55)
        Me.Route2SetBtn.Name = "Route2SetBtn"
        Me.Route2SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route2SetBtn.TabIndex = 10
        Me.Route2SetBtn.Tag = "1"
        Me.Route2SetBtn.Text = "設定..."
        Me.Route2SetBtn.UseVisualStyleBackColor = True
        '
        'Requirement11Txt
        '
        Me.Requirement11Txt.Location = New System.Drawing.Point(28, 291)
        Me.Requirement11Txt.Name = "Requirement11Txt"
        Me.Requirement11Txt.ReadOnly = True
        Me.Requirement11Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement11Txt.TabIndex = 53
        Me.Requirement11Txt.Text = "未設定、または分岐条件を満たさない"
        '
        'Route1DelBtn
        '
        Me.Route1DelBtn.Location = New System.Drawing.Point(457, 29)
        Me.Route1DelBtn.Name = "Route1DelBtn"
        Me.Route1DelBtn.Size = New System.Drawing.Size(45, 23)
        Me.Route1DelBtn.TabIndex = 6
        Me.Route1DelBtn.Tag = "0"
        Me.Route1DelBtn.Text = "削除"
        Me.Route1DelBtn.UseVisualStyleBackColor = True
        '
        'Route1SetBtn
        '
        Me.Route1SetBtn.Location = New System.Drawing.Point(404, 29)
        Me.Route1SetBtn.Name = "Route1SetBtn"
        Me.Route1SetBtn.Size = New System.Drawing.Size(47, 23)
        Me.Route1SetBtn.TabIndex = 5
        Me.Route1SetBtn.Tag = "0"
        Me.Route1SetBtn.Text = "設定..."
        Me.Route1SetBtn.UseVisualStyleBackColor = True
        '
        'Requirement10Txt
        '
        Me.Requirement10Txt.Location = New System.Drawing.Point(28, 265)
        Me.Requirement10Txt.Name = "Requirement10Txt"
        Me.Requirement10Txt.ReadOnly = True
        Me.Requirement10Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement10Txt.TabIndex = 48
        Me.Requirement10Txt.Tag = ""
        '
        'Requirement9Txt
        '
        Me.Requirement9Txt.Location = New System.Drawing.Point(28, 239)
        Me.Requirement9Txt.Name = "Requirement9Txt"
        Me.Requirement9Txt.ReadOnly = True
        Me.Requirement9Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement9Txt.TabIndex = 43
        Me.Requirement9Txt.Tag = ""
        '
        'Requirement8Txt
        '
        Me.Requirement8Txt.Location = New System.Drawing.Point(28, 213)
        Me.Requirement8Txt.Name = "Requirement8Txt"
        Me.Requirement8Txt.ReadOnly = True
        Me.Requirement8Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement8Txt.TabIndex = 38
        Me.Requirement8Txt.Tag = ""
        '
        'Requirement7Txt
        '
        Me.Requirement7Txt.Location = New System.Drawing.Point(28, 187)
        Me.Requirement7Txt.Name = "Requirement7Txt"
        Me.Requirement7Txt.ReadOnly = True
        Me.Requirement7Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement7Txt.TabIndex = 33
        Me.Requirement7Txt.Tag = ""
        '
        'Requirement6Txt
        '
        Me.Requirement6Txt.Location = New System.Drawing.Point(28, 161)
        Me.Requirement6Txt.Name = "Requirement6Txt"
        Me.Requirement6Txt.ReadOnly = True
        Me.Requirement6Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement6Txt.TabIndex = 28
        Me.Requirement6Txt.Tag = ""
        '
        'Requirement5Txt
        '
        Me.Requirement5Txt.Location = New System.Drawing.Point(28, 135)
        Me.Requirement5Txt.Name = "Requirement5Txt"
        Me.Requirement5Txt.ReadOnly = True
        Me.Requirement5Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement5Txt.TabIndex = 23
        Me.Requirement5Txt.Tag = ""
        '
        'Requirement4Txt
        '
        Me.Requirement4Txt.Location = New System.Drawing.Point(28, 109)
        Me.Requirement4Txt.Name = "Requirement4Txt"
        Me.Requirement4Txt.ReadOnly = True
        Me.Requirement4Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement4Txt.TabIndex = 18
        Me.Requirement4Txt.Tag = ""
        '
        'Requirement3Txt
        '
        Me.Requirement3Txt.Location = New System.Drawing.Point(28, 83)
        Me.Requirement3Txt.Name = "Requirement3Txt"
        Me.Requirement3Txt.ReadOnly = True
        Me.Requirement3Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement3Txt.TabIndex = 13
        Me.Requirement3Txt.Tag = ""
        '
        'Requirement2Txt
        '
        Me.Requirement2Txt.Location = New System.Drawing.Point(28, 57)
        Me.Requirement2Txt.Name = "Requirement2Txt"
        Me.Requirement2Txt.ReadOnly = True
        Me.Requirement2Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement2Txt.TabIndex = 8
        Me.Requirement2Txt.Tag = ""
        '
        'Requirement1Txt
        '
        Me.Requirement1Txt.Location = New System.Drawing.Point(28, 31)
        Me.Requirement1Txt.Name = "Requirement1Txt"
        Me.Requirement1Txt.ReadOnly = True
        Me.Requirement1Txt.Size = New System.Drawing.Size(230, 19)
        Me.Requirement1Txt.TabIndex = 3
        Me.Requirement1Txt.Tag = ""
        '
        'DestLabelNameLabel
        '
        Me.DestLabelNameLabel.AutoSize = True
        Me.DestLabelNameLabel.Location = New System.Drawing.Point(273, 15)
        Me.DestLabelNameLabel.Name = "DestLabelNameLabel"
        Me.DestLabelNameLabel.Size = New System.Drawing.Size(41, 12)
        Me.DestLabelNameLabel.TabIndex = 1
        Me.DestLabelNameLabel.Text = "分岐先"
        '
        'RequirementLabel
        '
        Me.RequirementLabel.AutoSize = True
        Me.RequirementLabel.Location = New System.Drawing.Point(36, 15)
        Me.RequirementLabel.Name = "RequirementLabel"
        Me.RequirementLabel.Size = New System.Drawing.Size(53, 12)
        Me.RequirementLabel.TabIndex = 0
        Me.RequirementLabel.Text = "分岐条件"
        '
        'Route11
        '
        Me.Route11.AutoSize = True
        Me.Route11.Location = New System.Drawing.Point(7, 294)
        Me.Route11.Name = "Route11"
        Me.Route11.Size = New System.Drawing.Size(17, 12)
        Me.Route11.TabIndex = 52
        Me.Route11.Text = "11"
        '
        'Route10
        '
        Me.Route10.AutoSize = True
        Me.Route10.Location = New System.Drawing.Point(7, 268)
        Me.Route10.Name = "Route10"
        Me.Route10.Size = New System.Drawing.Size(17, 12)
        Me.Route10.TabIndex = 47
        Me.Route10.Text = "10"
        '
        'Route9
        '
        Me.Route9.AutoSize = True
        Me.Route9.Location = New System.Drawing.Point(7, 241)
        Me.Route9.Name = "Route9"
        Me.Route9.Size = New System.Drawing.Size(15, 12)
        Me.Route9.TabIndex = 42
        Me.Route9.Text = " 9"
        '
        'Route8
        '
        Me.Route8.AutoSize = True
        Me.Route8.Location = New System.Drawing.Point(7, 215)
        Me.Route8.Name = "Route8"
        Me.Route8.Size = New System.Drawing.Size(15, 12)
        Me.Route8.TabIndex = 37
        Me.Route8.Text = " 8"
        '
        'Route7
        '
        Me.Route7.AutoSize = True
        Me.Route7.Location = New System.Drawing.Point(7, 189)
        Me.Route7.Name = "Route7"
        Me.Route7.Size = New System.Drawing.Size(15, 12)
        Me.Route7.TabIndex = 32
        Me.Route7.Text = " 7"
        '
        'Route6
        '
        Me.Route6.AutoSize = True
        Me.Route6.Location = New System.Drawing.Point(7, 163)
        Me.Route6.Name = "Route6"
        Me.Route6.Size = New System.Drawing.Size(15, 12)
        Me.Route6.TabIndex = 27
        Me.Route6.Text = " 6"
        '
        'Route5
        '
        Me.Route5.AutoSize = True
        Me.Route5.Location = New System.Drawing.Point(7, 137)
        Me.Route5.Name = "Route5"
        Me.Route5.Size = New System.Drawing.Size(15, 12)
        Me.Route5.TabIndex = 22
        Me.Route5.Text = " 5"
        '
        'Route4
        '
        Me.Route4.AutoSize = True
        Me.Route4.Location = New System.Drawing.Point(7, 111)
        Me.Route4.Name = "Route4"
        Me.Route4.Size = New System.Drawing.Size(15, 12)
        Me.Route4.TabIndex = 17
        Me.Route4.Text = " 4"
        '
        'Route3
        '
        Me.Route3.AutoSize = True
        Me.Route3.Location = New System.Drawing.Point(7, 85)
        Me.Route3.Name = "Route3"
        Me.Route3.Size = New System.Drawing.Size(15, 12)
        Me.Route3.TabIndex = 12
        Me.Route3.Text = " 3"
        '
        'Route2
        '
        Me.Route2.AutoSize = True
        Me.Route2.Location = New System.Drawing.Point(7, 59)
        Me.Route2.Name = "Route2"
        Me.Route2.Size = New System.Drawing.Size(15, 12)
        Me.Route2.TabIndex = 7
        Me.Route2.Text = " 2"
        '
        'Route1
        '
        Me.Route1.AutoSize = True
        Me.Route1.Location = New System.Drawing.Point(7, 33)
        Me.Route1.Name = "Route1"
        Me.Route1.Size = New System.Drawing.Size(15, 12)
        Me.Route1.TabIndex = 2
        Me.Route1.Text = " 1"
        '
        'DestLabelName11Txt
        '
        Me.DestLabelName11Txt.Location = New System.Drawing.Point(268, 291)
        Me.DestLabelName11Txt.Name = "DestLabelName11Txt"
        Me.DestLabelName11Txt.ReadOnly = True
        Me.DestLabelName11Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName11Txt.TabIndex = 54
        Me.DestLabelName11Txt.Text = "メイン"
        '
        'DestLabelName10Txt
        '
        Me.DestLabelName10Txt.Location = New System.Drawing.Point(268, 265)
        Me.DestLabelName10Txt.Name = "DestLabelName10Txt"
        Me.DestLabelName10Txt.ReadOnly = True
        Me.DestLabelName10Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName10Txt.TabIndex = 49
        '
        'DestLabelName9Txt
        '
        Me.DestLabelName9Txt.Location = New System.Drawing.Point(268, 239)
        Me.DestLabelName9Txt.Name = "DestLabelName9Txt"
        Me.DestLabelName9Txt.ReadOnly = True
        Me.DestLabelName9Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName9Txt.TabIndex = 44
        '
        'DestLabelName8Txt
        '
        Me.DestLabelName8Txt.Location = New System.Drawing.Point(268, 213)
        Me.DestLabelName8Txt.Name = "DestLabelName8Txt"
        Me.DestLabelName8Txt.ReadOnly = True
        Me.DestLabelName8Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName8Txt.TabIndex = 39
        '
        'DestLabelName7Txt
        '
        Me.DestLabelName7Txt.Location = New System.Drawing.Point(268, 187)
        Me.DestLabelName7Txt.Name = "DestLabelName7Txt"
        Me.DestLabelName7Txt.ReadOnly = True
        Me.DestLabelName7Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName7Txt.TabIndex = 34
        '
        'DestLabelName6Txt
        '
        Me.DestLabelName6Txt.Location = New System.Drawing.Point(268, 161)
        Me.DestLabelName6Txt.Name = "DestLabelName6Txt"
        Me.DestLabelName6Txt.ReadOnly = True
        Me.DestLabelName6Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName6Txt.TabIndex = 29
        '
        'DestLabelName5Txt
        '
        Me.DestLabelName5Txt.Location = New System.Drawing.Point(268, 135)
        Me.DestLabelName5Txt.Name = "DestLabelName5Txt"
        Me.DestLabelName5Txt.ReadOnly = True
        Me.DestLabelName5Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName5Txt.TabIndex = 24
        '
        'DestLabelName4Txt
        '
        Me.DestLabelName4Txt.Location = New System.Drawing.Point(268, 109)
        Me.DestLabelName4Txt.Name = "DestLabelName4Txt"
        Me.DestLabelName4Txt.ReadOnly = True
        Me.DestLabelName4Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName4Txt.TabIndex = 19
        '
        'DestLabelName3Txt
        '
        Me.DestLabelName3Txt.Location = New System.Drawing.Point(268, 83)
        Me.DestLabelName3Txt.Name = "DestLabelName3Txt"
        Me.DestLabelName3Txt.ReadOnly = True
        Me.DestLabelName3Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName3Txt.TabIndex = 14
        '
        'DestLabelName2Txt
        '
        Me.DestLabelName2Txt.Location = New System.Drawing.Point(268, 57)
        Me.DestLabelName2Txt.Name = "DestLabelName2Txt"
        Me.DestLabelName2Txt.ReadOnly = True
        Me.DestLabelName2Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName2Txt.TabIndex = 9
        '
        'DestLabelName1Txt
        '
        Me.DestLabelName1Txt.Location = New System.Drawing.Point(268, 31)
        Me.DestLabelName1Txt.Name = "DestLabelName1Txt"
        Me.DestLabelName1Txt.ReadOnly = True
        Me.DestLabelName1Txt.Size = New System.Drawing.Size(130, 19)
        Me.DestLabelName1Txt.TabIndex = 4
        Me.DestLabelName1Txt.Tag = ""
        '
        'OkBtn
        '
        Me.OkBtn.Location = New System.Drawing.Point(142, 331)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(75, 23)
        Me.OkBtn.TabIndex = 1
        Me.OkBtn.Text = "OK"
        Me.OkBtn.UseVisualStyleBackColor = True
        '
        'CancelBtn
        '
        Me.CancelBtn.Location = New System.Drawing.Point(310, 331)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.CancelBtn.TabIndex = 2
        Me.CancelBtn.Text = "キャンセル"
        Me.CancelBtn.UseVisualStyleBackColor = True
        '
        'RouteSetForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 365)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.RouteSetField)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RouteSetForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ルート設定"
        Me.RouteSetField.ResumeLayout(False)
        Me.RouteSetField.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RouteSetField As System.Windows.Forms.GroupBox
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents CancelBtn As System.Windows.Forms.Button
    Friend WithEvents DestLabelName11Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName10Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName9Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName8Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName7Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName6Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName5Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName4Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName3Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName2Txt As System.Windows.Forms.TextBox
    Friend WithEvents DestLabelName1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Route11 As System.Windows.Forms.Label
    Friend WithEvents Route10 As System.Windows.Forms.Label
    Friend WithEvents Route9 As System.Windows.Forms.Label
    Friend WithEvents Route8 As System.Windows.Forms.Label
    Friend WithEvents Route7 As System.Windows.Forms.Label
    Friend WithEvents Route6 As System.Windows.Forms.Label
    Friend WithEvents Route5 As System.Windows.Forms.Label
    Friend WithEvents Route4 As System.Windows.Forms.Label
    Friend WithEvents Route3 As System.Windows.Forms.Label
    Friend WithEvents Route2 As System.Windows.Forms.Label
    Friend WithEvents Route1 As System.Windows.Forms.Label
    Friend WithEvents RequirementLabel As System.Windows.Forms.Label
    Friend WithEvents DestLabelNameLabel As System.Windows.Forms.Label
    Friend WithEvents Requirement10Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement9Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement8Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement7Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement6Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement5Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement4Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement3Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement2Txt As System.Windows.Forms.TextBox
    Friend WithEvents Requirement1Txt As System.Windows.Forms.TextBox
    Friend WithEvents Route1SetBtn As System.Windows.Forms.Button
    Friend WithEvents Requirement11Txt As System.Windows.Forms.TextBox
    Friend WithEvents Route1DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route5DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route5SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route4DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route4SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route3DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route3SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route2DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route2SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route10DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route10SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route9DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route9SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route8DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route8SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route7DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route7SetBtn As System.Windows.Forms.Button
    Friend WithEvents Route6DelBtn As System.Windows.Forms.Button
    Friend WithEvents Route6SetBtn As System.Windows.Forms.Button
End Class
