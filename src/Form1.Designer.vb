Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ:  以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.Panel_Bar1 = New System.Windows.Forms.Panel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.Panel_bar2 = New System.Windows.Forms.Panel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel8 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.Label66 = New System.Windows.Forms.Label
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.Label67 = New System.Windows.Forms.Label
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.Label68 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.Button7 = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Link_smpl = New System.Windows.Forms.LinkLabel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Link_OpenSE = New System.Windows.Forms.LinkLabel
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.FlowLayoutPanel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(113, 14)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(459, 19)
        Me.TextBox1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(578, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "参照"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "対象WAVEファイル"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "wav"
        Me.OpenFileDialog1.Filter = "WAVEファイル(*.wav)|*.wav|すべて(*.*)|*.*"
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = "処理するWAVEファイルを選択してください。"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(14, 39)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel7)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel5)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(639, 396)
        Me.SplitContainer1.SplitterDistance = 233
        Me.SplitContainer1.TabIndex = 3
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel_Bar1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.LinkLabel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.LavenderBlush
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel_bar2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.LinkLabel2)
        Me.SplitContainer2.Size = New System.Drawing.Size(229, 392)
        Me.SplitContainer2.SplitterDistance = 208
        Me.SplitContainer2.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel5, 0, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(32, 45)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 31.97278!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.01361!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.0136!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(192, 158)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(3, 0)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Tag = "1"
        Me.LinkLabel3.Text = "操作方法"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(3, 50)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(147, 12)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Tag = "2"
        Me.LinkLabel4.Text = "System4.0のALDリンクの仕方"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(3, 103)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(185, 24)
        Me.LinkLabel5.TabIndex = 4
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Tag = "3"
        Me.LinkLabel5.Text = "ループ秒数のSoundEngineを用いた取得"
        '
        'Panel_Bar1
        '
        Me.Panel_Bar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel_Bar1.BackColor = System.Drawing.Color.Black
        Me.Panel_Bar1.Location = New System.Drawing.Point(26, 33)
        Me.Panel_Bar1.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel_Bar1.Name = "Panel_Bar1"
        Me.Panel_Bar1.Size = New System.Drawing.Size(2, 176)
        Me.Panel_Bar1.TabIndex = 1
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(14, 11)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(34, 12)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Tag = "0"
        Me.LinkLabel1.Text = "ヘルプ"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel10, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel9, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LinkLabel13, 0, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(32, 39)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(188, 136)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Location = New System.Drawing.Point(3, 0)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(92, 12)
        Me.LinkLabel10.TabIndex = 0
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Tag = "5"
        Me.LinkLabel10.Text = "ループ情報の設定"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Location = New System.Drawing.Point(3, 45)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(104, 12)
        Me.LinkLabel9.TabIndex = 1
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Tag = "6"
        Me.LinkLabel9.Text = "SoundEngineの起動"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Location = New System.Drawing.Point(3, 90)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(31, 12)
        Me.LinkLabel13.TabIndex = 2
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Tag = "7"
        Me.LinkLabel13.Text = "テスト"
        '
        'Panel_bar2
        '
        Me.Panel_bar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel_bar2.BackColor = System.Drawing.Color.Black
        Me.Panel_bar2.Location = New System.Drawing.Point(26, 32)
        Me.Panel_bar2.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel_bar2.Name = "Panel_bar2"
        Me.Panel_bar2.Size = New System.Drawing.Size(2, 198)
        Me.Panel_bar2.TabIndex = 2
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(14, 9)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(95, 12)
        Me.LinkLabel2.TabIndex = 0
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Tag = "4"
        Me.LinkLabel2.Text = "WAVE操作の開始"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.FlowLayoutPanel8)
        Me.Panel8.Location = New System.Drawing.Point(295, 356)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(96, 32)
        Me.Panel8.TabIndex = 7
        '
        'FlowLayoutPanel8
        '
        Me.FlowLayoutPanel8.Controls.Add(Me.Label58)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label60)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label62)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label64)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label65)
        Me.FlowLayoutPanel8.Controls.Add(Me.LinkLabel12)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label66)
        Me.FlowLayoutPanel8.Controls.Add(Me.LinkLabel14)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label67)
        Me.FlowLayoutPanel8.Controls.Add(Me.LinkLabel15)
        Me.FlowLayoutPanel8.Controls.Add(Me.Label68)
        Me.FlowLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel8.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel8.Name = "FlowLayoutPanel8"
        Me.FlowLayoutPanel8.Size = New System.Drawing.Size(96, 32)
        Me.FlowLayoutPanel8.TabIndex = 0
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(60, 21)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "テスト"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(69, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 24)
        Me.Label60.TabIndex = 1
        Me.Label60.Text = "..........."
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(98, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(668, 12)
        Me.Label62.TabIndex = 2
        Me.Label62.Text = " sys40以下に、WavLinkerとSystem4.0が設置してある場合のみ使用できます。設置方法については、sy" & _
            "s40以下の!～.txtを参照してください。"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(98, 12)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(0, 12)
        Me.Label64.TabIndex = 6
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(772, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(162, 12)
        Me.Label65.TabIndex = 3
        Me.Label65.Text = "　リンクを順番に実行してください。"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Location = New System.Drawing.Point(772, 12)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(178, 12)
        Me.LinkLabel12.TabIndex = 5
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "WavLinkerフォルダ内にWAVEを出力"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(956, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(0, 12)
        Me.Label66.TabIndex = 7
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Location = New System.Drawing.Point(956, 12)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel14.TabIndex = 9
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "WavLinkerを実行"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(1052, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(13, 12)
        Me.Label67.TabIndex = 4
        Me.Label67.Text = "　"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Location = New System.Drawing.Point(1052, 12)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(90, 12)
        Me.LinkLabel15.TabIndex = 10
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "System4.0を実行"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(1148, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(0, 12)
        Me.Label68.TabIndex = 8
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.FlowLayoutPanel7)
        Me.Panel7.Location = New System.Drawing.Point(180, 352)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(107, 37)
        Me.Panel7.TabIndex = 6
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.Controls.Add(Me.Label56)
        Me.FlowLayoutPanel7.Controls.Add(Me.Label57)
        Me.FlowLayoutPanel7.Controls.Add(Me.Label59)
        Me.FlowLayoutPanel7.Controls.Add(Me.Label61)
        Me.FlowLayoutPanel7.Controls.Add(Me.Label63)
        Me.FlowLayoutPanel7.Controls.Add(Me.TableLayoutPanel6)
        Me.FlowLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel7.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(107, 37)
        Me.FlowLayoutPanel7.TabIndex = 0
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(3, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(96, 63)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "SoundEngineの起動"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(105, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(27, 12)
        Me.Label57.TabIndex = 1
        Me.Label57.Text = "..........."
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(105, 12)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(0, 12)
        Me.Label59.TabIndex = 6
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(105, 24)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(0, 12)
        Me.Label61.TabIndex = 7
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(138, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 12)
        Me.Label63.TabIndex = 8
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LinkLabel11, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Button7, 1, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(144, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(0, 33)
        Me.TableLayoutPanel6.TabIndex = 9
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Location = New System.Drawing.Point(3, 0)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(1, 12)
        Me.LinkLabel11.TabIndex = 6
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "SoundEngineの起動"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(-83, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(81, 23)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "リンク修正"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.FlowLayoutPanel6)
        Me.Panel6.Location = New System.Drawing.Point(51, 359)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(109, 30)
        Me.Panel6.TabIndex = 5
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.Controls.Add(Me.Label42)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label43)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label45)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label44)
        Me.FlowLayoutPanel6.Controls.Add(Me.TableLayoutPanel2)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label47)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label46)
        Me.FlowLayoutPanel6.Controls.Add(Me.TableLayoutPanel4)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label48)
        Me.FlowLayoutPanel6.Controls.Add(Me.TableLayoutPanel5)
        Me.FlowLayoutPanel6.Controls.Add(Me.Label49)
        Me.FlowLayoutPanel6.Controls.Add(Me.Button6)
        Me.FlowLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel6.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(109, 30)
        Me.FlowLayoutPanel6.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(3, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(94, 42)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "ループ情報の設定"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(103, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(7, 132)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "..........."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(116, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 12)
        Me.Label45.TabIndex = 6
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(116, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(277, 12)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "　ループバックポイント（エンドポイントからここへ戻ります）    "
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.70423!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.29577!))
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button3, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label50, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label51, 2, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(399, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(0, 44)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(3, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(1, 19)
        Me.TextBox2.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Location = New System.Drawing.Point(24, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(1, 19)
        Me.TextBox3.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(-16, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(34, 16)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "→"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(-16, 25)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 16)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "←"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(3, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(1, 12)
        Me.Label50.TabIndex = 4
        Me.Label50.Text = "秒"
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(24, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(1, 12)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "サンプル"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(405, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(0, 12)
        Me.Label47.TabIndex = 7
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(405, 12)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(237, 12)
        Me.Label46.TabIndex = 3
        Me.Label46.Text = "　ループエンドポイント（この位置に来ると戻します）"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.70423!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.29577!))
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox4, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TextBox5, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button4, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Button5, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label52, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label53, 2, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(648, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(0, 44)
        Me.TableLayoutPanel4.TabIndex = 10
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Location = New System.Drawing.Point(3, 3)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(1, 19)
        Me.TextBox4.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.Location = New System.Drawing.Point(24, 3)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(1, 19)
        Me.TextBox5.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(-16, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 16)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "→"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(-16, 25)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 16)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "←"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(3, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(1, 12)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "秒"
        '
        'Label53
        '
        Me.Label53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(24, 22)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(1, 12)
        Me.Label53.TabIndex = 5
        Me.Label53.Text = "サンプル"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(654, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(198, 12)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "　ちなみに、ファイルの末端のサンプル数は"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TextBox6, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label54, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label55, 2, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(858, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(277, 26)
        Me.TableLayoutPanel5.TabIndex = 12
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.Location = New System.Drawing.Point(43, 3)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(181, 19)
        Me.TextBox6.TabIndex = 14
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(3, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(0, 12)
        Me.Label54.TabIndex = 0
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(230, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(33, 12)
        Me.Label55.TabIndex = 15
        Me.Label55.Text = "です。"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(1141, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(0, 12)
        Me.Label49.TabIndex = 8
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1147, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(147, 23)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "かきこみを行う"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.FlowLayoutPanel5)
        Me.Panel5.Location = New System.Drawing.Point(309, 314)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(78, 25)
        Me.Panel5.TabIndex = 4
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.Label34)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label35)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label36)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label37)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label38)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label39)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label40)
        Me.FlowLayoutPanel5.Controls.Add(Me.Label41)
        Me.FlowLayoutPanel5.Controls.Add(Me.Link_smpl)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(78, 25)
        Me.FlowLayoutPanel5.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(3, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 84)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "WAVE操作を開始します"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(80, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(27, 12)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "..........."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(80, 12)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 12)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "　open_check"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(157, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(0, 12)
        Me.Label37.TabIndex = 6
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(157, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 12)
        Me.Label38.TabIndex = 3
        Me.Label38.Text = "　break"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(204, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(0, 12)
        Me.Label39.TabIndex = 7
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(204, 12)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 12)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "　break"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(251, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(0, 12)
        Me.Label41.TabIndex = 8
        '
        'Link_smpl
        '
        Me.Link_smpl.AutoSize = True
        Me.Link_smpl.Location = New System.Drawing.Point(251, 12)
        Me.Link_smpl.Name = "Link_smpl"
        Me.Link_smpl.Size = New System.Drawing.Size(119, 12)
        Me.Link_smpl.TabIndex = 5
        Me.Link_smpl.TabStop = True
        Me.Link_smpl.Text = " smplチャンクを付与する"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.FlowLayoutPanel4)
        Me.Panel4.Location = New System.Drawing.Point(15, 83)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(168, 44)
        Me.Panel4.TabIndex = 3
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.Label26)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label27)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label28)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label29)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label30)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label31)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label32)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label33)
        Me.FlowLayoutPanel4.Controls.Add(Me.LinkLabel8)
        Me.FlowLayoutPanel4.Controls.Add(Me.LinkLabel6)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(168, 44)
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(3, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(142, 21)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "秒数取得方法"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(3, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 12)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "..........."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(151, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 996)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "　SoundEngineで秒数、あるいはサンプル数を取得してください。その際に選択範囲を作成し、停" & _
            "止ボタンの隣の円を描いた矢印を押すと、選択範囲内のループ再生で確認できます。"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(174, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 12)
        Me.Label29.TabIndex = 6
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(174, 12)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(664, 12)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "　両端で細かな選択範囲の移動を行う場合には、マークを利用すると便利です。マークの使い方は、S" & _
            "oundEngineのヘルプを参照してください。"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(174, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(0, 12)
        Me.Label31.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(844, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(693, 12)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "　MP3ファイルをWAVEファイルに変換するのにSoundEngineを使用することも出来ます。Soun" & _
            "dEngineと同じフォルダにVBMP3.dllをコピーしてください。"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(844, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(0, 12)
        Me.Label33.TabIndex = 8
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(844, 24)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(151, 12)
        Me.LinkLabel8.TabIndex = 5
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = " SoundEngine / Cycle of 5th"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.FlowLayoutPanel3)
        Me.Panel3.Location = New System.Drawing.Point(15, 46)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(313, 34)
        Me.Panel3.TabIndex = 2
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.Label18)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label20)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label21)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label22)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label23)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label24)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label25)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label72)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label73)
        Me.FlowLayoutPanel3.Controls.Add(Me.Label74)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(313, 34)
        Me.FlowLayoutPanel3.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(159, 21)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "ALDリンクの仕方"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(27, 12)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "..........."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(168, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(134, 24)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "　WavLinkerを用いたALDリンクの仕方。"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(308, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 12)
        Me.Label21.TabIndex = 6
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(314, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(1374, 12)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "　WavLinkerをある任意の場所にコピーし、BGM(あるいはWAVE)フォルダを作成します。リンクする" & _
            "WAVEファイルをこのフォルダに入れます。BGMリンクに関しては、WavLinkerは、smplチャンクが存在しな" & _
            "い場合は、リンクをしてくれません。そのため、このソフトでsmplチャンクを作成する必要がありま" & _
            "す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(314, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 12)
        Me.Label23.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(1694, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(651, 12)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "　BGM.HED(あるいはWAVE.HED)を、WavLinkerにD＆Dします。BGM.HEDは" & _
            "BGMを、WAVE.HEDは効果音を作成することに対応します。"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(1694, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 12)
        Me.Label25.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel2.Location = New System.Drawing.Point(252, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(123, 24)
        Me.Panel2.TabIndex = 1
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Label10)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label11)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label12)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label13)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label14)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label15)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label16)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label17)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label69)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label70)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label71)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(123, 24)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 21)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "操作方法"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(107, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 36)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "..........."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(126, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(1164, 12)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "　まずは、上のテキストボックスに、対象となるWAVEファイルを指定してください。WAVE以外の音楽" & _
            "形式は指定できません。また、標準WAVE形式（PCM）でないWAVEファイルも指定できません。（指定でき" & _
            "ない例：RIFF MP3、ADPCM、内部MP3など）"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(126, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 12)
        Me.Label13.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1296, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(1430, 12)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "　次に、左メニューの下にある「WAVE操作の開始」をクリックします。これにより、ファイルが読み" & _
            "込まれ、このソフトで操作することが可能になります。smplチャンク（ループ情報）を含む場合は、メ" & _
            "ニューが拡張されます。含んでいない場合は、smplチャンクを追加するために、表示されているリンク" & _
            "をクリックしてください。"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1296, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(0, 12)
        Me.Label15.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(2732, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(1311, 24)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "　拡張メニュー「ループ情報の設定」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ループ情報の設定では、ル" & _
            "ープでくるくるとまわすための、開始位置と終了位置を指定します。秒数とサンプル数で指定できます" & _
            "。この情報は、サンプル数で入力する方が精度が高くなります。また、時の桁は存在しないので、１時" & _
            "間１０分の場所であれば、70:00.000と入力してください。"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4049, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 12)
        Me.Label17.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel1.Location = New System.Drawing.Point(15, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(76, 21)
        Me.Panel1.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Link_OpenSE)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(76, 21)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 63)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "このソフトについて"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(71, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(7, 132)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "..........."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(84, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(854, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "　このソフトは、System4.0で再生するループ付きのWAVEファイルを作成・編集するソフトです。" & _
            "System4.0での使用に最適化されていますが、System4.0以外の目的にも使用できます。"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(944, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 12)
        Me.Label7.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(950, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(559, 12)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "　WAVEファイルにsmplチャンク（ループ情報）が存在しない場合は、付け加え、存在する場合は変" & _
            "更することができます。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(1515, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 12)
        Me.Label8.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1521, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(701, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "　このソフトでは、ループさせるための秒数を知らなければ、付与できません。そのため、Sou" & _
            "ndEngineのようなWAVEファイル編集ソフトが必要になります。"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(2228, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 12)
        Me.Label9.TabIndex = 8
        '
        'Link_OpenSE
        '
        Me.Link_OpenSE.AutoSize = True
        Me.Link_OpenSE.Location = New System.Drawing.Point(2234, 0)
        Me.Link_OpenSE.Name = "Link_OpenSE"
        Me.Link_OpenSE.Size = New System.Drawing.Size(151, 12)
        Me.Link_OpenSE.TabIndex = 5
        Me.Link_OpenSE.TabStop = True
        Me.Link_OpenSE.Text = " SoundEngine / Cycle of 5th"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "SoundEngine.exe"
        Me.OpenFileDialog2.Filter = "SoundEngine.exe|SoundEngine.exe|すべて|*.*"
        Me.OpenFileDialog2.RestoreDirectory = True
        Me.OpenFileDialog2.Title = "SoundEngineを指定してください"
        '
        'tip
        '
        Me.tip.AutoPopDelay = 10000
        Me.tip.InitialDelay = 500
        Me.tip.ReshowDelay = 100
        '
        'Label69
        '
        Me.Label69.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(4055, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(490, 24)
        Me.Label69.TabIndex = 9
        Me.Label69.Text = " 拡張メニュー「SoundEngineの起動」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SoundEngineへのリンクを" & _
            "設定しておくことで、クリックで対象ファイルをSoundEngineに渡すことができます。"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(4551, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(0, 12)
        Me.Label70.TabIndex = 10
        '
        'Label71
        '
        Me.Label71.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(4557, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(1024, 24)
        Me.Label71.TabIndex = 11
        Me.Label71.Text = " 拡張メニュー「テスト」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実際にSystem4.0ではど" & _
            "う再生できるのか、テストを行うことが出来ます。この操作には、sys40フォルダの中の[!設置方法.t" & _
            "xt]の通り環境を構築する必要があります。テストは、３つのリンクを順番にクリックすることで行い" & _
            "ます。"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(2351, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(638, 12)
        Me.Label72.TabIndex = 9
        Me.Label72.Text = "　ヘッダの先頭のA（あるいはB）は、リンクした際のファイルの分割になります。あまり気にせず一つ" & _
            "のファイルにまとめても差し支えありません。"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(2351, 12)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(0, 12)
        Me.Label73.TabIndex = 10
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(2995, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(1418, 12)
        Me.Label74.TabIndex = 11
        Me.Label74.Text = " WavLinkerの説明書の新機能のところは、気にしてはいけません。そんな事しなくても、上の方に" & _
            "あるとおり、圧縮にoggを指定し、圧縮比率を指定すれば、BGMも効果音もoggで圧縮可能です。og" & _
            "g再生では、System4.0 ver1.24ではバグがあります。そのため、スペアナ表示などで落ちる可能性" & _
            "があります。"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(1543, 0)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(69, 12)
        Me.LinkLabel6.TabIndex = 9
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = " VBMP3.DLL"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 447)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form1"
        Me.Text = "System4.0 BGM Loop File Maker"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.FlowLayoutPanel8.ResumeLayout(False)
        Me.FlowLayoutPanel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.FlowLayoutPanel7.ResumeLayout(False)
        Me.FlowLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.FlowLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
