Option Strict Off
Option Explicit On
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BanTextBox = New System.Windows.Forms.TextBox
        Me.KumiTextBox = New System.Windows.Forms.TextBox
        Me.topToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ComboSelector = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.RichNotes = New System.Windows.Forms.RichTextBox
        Me.TempTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.RaTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.OneTextBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TwoTextBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TrTextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.FoTextBox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.FivTextBox = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.FourthPrizeNumberB = New System.Windows.Forms.TextBox
        Me.FourthPrizeNumberC = New System.Windows.Forms.TextBox
        Me.FourthPrizeNumberA = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.ThirdPrizeNumberA = New System.Windows.Forms.TextBox
        Me.ThirdPrizeNumberB = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.SecondPrizeNumber = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.FirstPrizeNumberB = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.FirstPrizeNumberA = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.topToolStripPanel.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.MyResources.Postcard
        Me.PictureBox1.Location = New System.Drawing.Point(17, 118)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(278, 416)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'BanTextBox
        '
        Me.BanTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BanTextBox.Location = New System.Drawing.Point(200, 497)
        Me.BanTextBox.MaxLength = 6
        Me.BanTextBox.Name = "BanTextBox"
        Me.BanTextBox.Size = New System.Drawing.Size(79, 20)
        Me.BanTextBox.TabIndex = 1
        Me.BanTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KumiTextBox
        '
        Me.KumiTextBox.Location = New System.Drawing.Point(64, 497)
        Me.KumiTextBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.KumiTextBox.MaxLength = 4
        Me.KumiTextBox.Name = "KumiTextBox"
        Me.KumiTextBox.Size = New System.Drawing.Size(39, 19)
        Me.KumiTextBox.TabIndex = 2
        Me.KumiTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'topToolStripPanel
        '
        Me.topToolStripPanel.Controls.Add(Me.MenuStrip1)
        Me.topToolStripPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topToolStripPanel.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.topToolStripPanel.Name = "topToolStripPanel"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 2, 0, 2)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ファイルToolStripMenuItem.Image = My.Resources.MyResources.Postcard
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Text = "ファイル(&F)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "New Year greeting postcard number check System の終了(&X)"
        '
        'ComboSelector
        '
        Me.ComboSelector.FormattingEnabled = True
        Me.ComboSelector.Items.AddRange(New Object() {"A", "B"})
        Me.ComboSelector.Location = New System.Drawing.Point(31, 496)
        Me.ComboSelector.Name = "ComboSelector"
        Me.ComboSelector.Size = New System.Drawing.Size(36, 20)
        Me.ComboSelector.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 542)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 18)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "↑組番号を入力してください。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(237, 541)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 18)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "↑６桁の番号を入力してください。"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(309, 129)
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(253, 112)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "当選番号を確認する"
        '
        'RichNotes
        '
        Me.RichNotes.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RichNotes.Location = New System.Drawing.Point(309, 248)
        Me.RichNotes.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.RichNotes.Name = "RichNotes"
        Me.RichNotes.Size = New System.Drawing.Size(253, 286)
        Me.RichNotes.TabIndex = 15
        Me.RichNotes.Text = ""
        '
        'TempTextBox
        '
        Me.TempTextBox.Location = New System.Drawing.Point(91, 280)
        Me.TempTextBox.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.TempTextBox.Name = "TempTextBox"
        Me.TempTextBox.Size = New System.Drawing.Size(8, 19)
        Me.TempTextBox.TabIndex = 16
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(286, 497)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 3, 0, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(22, 23)
        Me.Button2.TabIndex = 20
        Me.Button2.Text = "消"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(108, 477)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(21, 23)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "消"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 571)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 14)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "当選総数"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(467, 592)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 14)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "落選総数"
        '
        'RaTextBox
        '
        Me.RaTextBox.BackColor = System.Drawing.SystemColors.Info
        Me.RaTextBox.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RaTextBox.ForeColor = System.Drawing.Color.Red
        Me.RaTextBox.Location = New System.Drawing.Point(489, 606)
        Me.RaTextBox.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.RaTextBox.Name = "RaTextBox"
        Me.RaTextBox.Size = New System.Drawing.Size(49, 31)
        Me.RaTextBox.TabIndex = 28
        Me.RaTextBox.Text = "0"
        Me.RaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(545, 623)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 14)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "枚"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 592)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 14)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "1等"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(372, 592)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 14)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "5等"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(283, 592)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 14)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "4等"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(185, 592)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 1, 3, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 14)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "3等"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(90, 592)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 14)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "2等"
        '
        'OneTextBox
        '
        Me.OneTextBox.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OneTextBox.Location = New System.Drawing.Point(29, 606)
        Me.OneTextBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 0)
        Me.OneTextBox.Name = "OneTextBox"
        Me.OneTextBox.Size = New System.Drawing.Size(50, 31)
        Me.OneTextBox.TabIndex = 35
        Me.OneTextBox.Text = "0"
        Me.OneTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(80, 623)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 14)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "枚"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(171, 623)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 14)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "枚"
        '
        'TwoTextBox
        '
        Me.TwoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TwoTextBox.Location = New System.Drawing.Point(120, 606)
        Me.TwoTextBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 0)
        Me.TwoTextBox.Name = "TwoTextBox"
        Me.TwoTextBox.Size = New System.Drawing.Size(50, 31)
        Me.TwoTextBox.TabIndex = 41
        Me.TwoTextBox.Text = "0"
        Me.TwoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(267, 623)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 14)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "枚"
        '
        'TrTextBox
        '
        Me.TrTextBox.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TrTextBox.Location = New System.Drawing.Point(215, 606)
        Me.TrTextBox.Margin = New System.Windows.Forms.Padding(3, 1, 1, 0)
        Me.TrTextBox.Name = "TrTextBox"
        Me.TrTextBox.Size = New System.Drawing.Size(50, 31)
        Me.TrTextBox.TabIndex = 43
        Me.TrTextBox.Text = "0"
        Me.TrTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(358, 623)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 14)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "枚"
        '
        'FoTextBox
        '
        Me.FoTextBox.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FoTextBox.Location = New System.Drawing.Point(307, 606)
        Me.FoTextBox.Margin = New System.Windows.Forms.Padding(0, 3, 1, 0)
        Me.FoTextBox.Name = "FoTextBox"
        Me.FoTextBox.Size = New System.Drawing.Size(50, 31)
        Me.FoTextBox.TabIndex = 45
        Me.FoTextBox.Text = "0"
        Me.FoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(453, 623)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0, 3, 3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 14)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "枚"
        '
        'FivTextBox
        '
        Me.FivTextBox.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FivTextBox.Location = New System.Drawing.Point(402, 606)
        Me.FivTextBox.Margin = New System.Windows.Forms.Padding(3, 3, 1, 0)
        Me.FivTextBox.Name = "FivTextBox"
        Me.FivTextBox.Size = New System.Drawing.Size(50, 31)
        Me.FivTextBox.TabIndex = 47
        Me.FivTextBox.Text = "0"
        Me.FivTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(140, 149)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 18)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(161, 149)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 18)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "5"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(180, 149)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 18)
        Me.Label18.TabIndex = 56
        Me.Label18.Text = "6"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(260, 149)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 18)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "5"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(201, 149)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 18)
        Me.Label20.TabIndex = 58
        Me.Label20.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(222, 149)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3, 3, 2, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 18)
        Me.Label21.TabIndex = 59
        Me.Label21.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(239, 149)
        Me.Label22.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 18)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(249, 195)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 31)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "大"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(249, 223)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 31)
        Me.Label24.TabIndex = 62
        Me.Label24.Text = "阪"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(249, 248)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 31)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "府"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(249, 302)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 31)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "阪"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(249, 275)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(37, 31)
        Me.Label27.TabIndex = 64
        Me.Label27.Text = "大"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(249, 328)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(37, 31)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "市"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(249, 355)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(37, 31)
        Me.Label29.TabIndex = 67
        Me.Label29.Text = "浪"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(249, 382)
        Me.Label30.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(37, 31)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "速"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(249, 408)
        Me.Label31.Margin = New System.Windows.Forms.Padding(3, 2, 1, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 31)
        Me.Label31.TabIndex = 69
        Me.Label31.Text = "区"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(217, 248)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(37, 31)
        Me.Label32.TabIndex = 70
        Me.Label32.Text = "日"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(217, 275)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(37, 31)
        Me.Label33.TabIndex = 71
        Me.Label33.Text = "本"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(216, 302)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(37, 31)
        Me.Label34.TabIndex = 72
        Me.Label34.Text = "橋"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(216, 328)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(37, 31)
        Me.Label35.TabIndex = 73
        Me.Label35.Text = "○"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(216, 355)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 31)
        Me.Label36.TabIndex = 74
        Me.Label36.Text = "○"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(216, 382)
        Me.Label37.Margin = New System.Windows.Forms.Padding(1, 3, 2, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 31)
        Me.Label37.TabIndex = 75
        Me.Label37.Text = "｜"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(216, 408)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(37, 31)
        Me.Label38.TabIndex = 76
        Me.Label38.Text = "△"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(217, 435)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 31)
        Me.Label39.TabIndex = 77
        Me.Label39.Text = "△"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(190, 199)
        Me.Label43.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(29, 27)
        Me.Label43.TabIndex = 81
        Me.Label43.Text = "ハ"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(191, 279)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 27)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "Ｖ"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(191, 252)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 27)
        Me.Label41.TabIndex = 83
        Me.Label41.Text = "ツ"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(192, 227)
        Me.Label42.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 27)
        Me.Label42.TabIndex = 84
        Me.Label42.Text = "イ"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(187, 340)
        Me.Label44.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 27)
        Me.Label44.TabIndex = 85
        Me.Label44.Text = "□"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(190, 306)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 27)
        Me.Label45.TabIndex = 86
        Me.Label45.Text = "Ｂ"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(187, 363)
        Me.Label46.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 27)
        Me.Label46.TabIndex = 87
        Me.Label46.Text = "□"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(188, 416)
        Me.Label47.Margin = New System.Windows.Forms.Padding(3, 1, 0, 3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(33, 27)
        Me.Label47.TabIndex = 88
        Me.Label47.Text = "室"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(189, 390)
        Me.Label48.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 27)
        Me.Label48.TabIndex = 89
        Me.Label48.Text = "号"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(128, 198)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(66, 54)
        Me.Label49.TabIndex = 90
        Me.Label49.Text = "当"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(128, 245)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(66, 54)
        Me.Label50.TabIndex = 91
        Me.Label50.Text = "選"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(128, 363)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 3, 3, 3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(66, 54)
        Me.Label51.TabIndex = 92
        Me.Label51.Text = "郎"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(128, 313)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(66, 54)
        Me.Label52.TabIndex = 93
        Me.Label52.Text = "太"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(128, 416)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(66, 54)
        Me.Label53.TabIndex = 94
        Me.Label53.Text = "様"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(73, 522)
        Me.Label54.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(222, 13)
        Me.Label54.TabIndex = 95
        Me.Label54.Text = "※この住所は架空のため実際には存在しません。"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(31, 465)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(11, 14)
        Me.Label55.TabIndex = 96
        Me.Label55.Text = "1"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(49, 465)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(11, 14)
        Me.Label56.TabIndex = 97
        Me.Label56.Text = "1"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(40, 465)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(11, 14)
        Me.Label57.TabIndex = 98
        Me.Label57.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(99, 465)
        Me.Label58.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(11, 14)
        Me.Label58.TabIndex = 99
        Me.Label58.Text = "1"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(67, 465)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(11, 14)
        Me.Label59.TabIndex = 100
        Me.Label59.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(89, 465)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 3, 0, 3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(11, 14)
        Me.Label60.TabIndex = 101
        Me.Label60.Text = "2"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(78, 465)
        Me.Label61.Margin = New System.Windows.Forms.Padding(3, 3, 1, 3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(11, 14)
        Me.Label61.TabIndex = 102
        Me.Label61.Text = "0"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(99, 281)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(22, 18)
        Me.Label62.TabIndex = 103
        Me.Label62.Text = "東"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(77, 337)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 18)
        Me.Label63.TabIndex = 104
        Me.Label63.Text = "神"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(77, 315)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 18)
        Me.Label64.TabIndex = 105
        Me.Label64.Text = "外"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(100, 390)
        Me.Label65.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(22, 18)
        Me.Label65.TabIndex = 106
        Me.Label65.Text = "区"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(99, 372)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 18)
        Me.Label66.TabIndex = 107
        Me.Label66.Text = "田"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(99, 355)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 18)
        Me.Label67.TabIndex = 108
        Me.Label67.Text = "代"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(99, 337)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 18)
        Me.Label68.TabIndex = 109
        Me.Label68.Text = "千"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(99, 315)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 18)
        Me.Label69.TabIndex = 110
        Me.Label69.Text = "都"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(99, 300)
        Me.Label70.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 18)
        Me.Label70.TabIndex = 111
        Me.Label70.Text = "京"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(77, 355)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 18)
        Me.Label71.TabIndex = 112
        Me.Label71.Text = "田"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(77, 408)
        Me.Label72.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 18)
        Me.Label72.TabIndex = 113
        Me.Label72.Text = "×"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(77, 390)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 18)
        Me.Label73.TabIndex = 114
        Me.Label73.Text = "×"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(78, 372)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 18)
        Me.Label74.TabIndex = 115
        Me.Label74.Text = "×"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(38, 315)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(29, 24)
        Me.Label75.TabIndex = 116
        Me.Label75.Text = "落"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(38, 336)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(29, 24)
        Me.Label76.TabIndex = 117
        Me.Label76.Text = "選"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(38, 405)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 24)
        Me.Label77.TabIndex = 118
        Me.Label77.Text = "子"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(38, 383)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(29, 24)
        Me.Label78.TabIndex = 119
        Me.Label78.Text = "花"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(581, 606)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(160, 23)
        Me.Button4.TabIndex = 124
        Me.Button4.Text = "枚数カウントを０にリセット"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(105, 499)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 14)
        Me.Label79.TabIndex = 129
        Me.Label79.Text = "組"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 23)
        Me.Label80.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(757, 26)
        Me.Label80.TabIndex = 134
        Me.Label80.Text = "お年玉付き年賀葉書及びお年玉付き郵便切手の当選番号確認アプリケーション"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 24.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label81.Location = New System.Drawing.Point(6, 44)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(762, 38)
        Me.Label81.TabIndex = 135
        Me.Label81.Text = "New Year greeting postcard number check System"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(554, 78)
        Me.Label82.Margin = New System.Windows.Forms.Padding(1, 3, 3, 2)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(214, 27)
        Me.Label82.TabIndex = 136
        Me.Label82.Text = "Ver.2005 Edition"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(512, 108)
        Me.Label83.Margin = New System.Windows.Forms.Padding(3, 1, 0, 3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(256, 14)
        Me.Label83.TabIndex = 137
        Me.Label83.Text = "Copyright (C) RalleNor 2005 All-right Recived"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Info
        Me.GroupBox1.Controls.Add(Me.FirstPrizeNumberA)
        Me.GroupBox1.Controls.Add(Me.FourthPrizeNumberB)
        Me.GroupBox1.Controls.Add(Me.FourthPrizeNumberC)
        Me.GroupBox1.Controls.Add(Me.FourthPrizeNumberA)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Controls.Add(Me.ThirdPrizeNumberA)
        Me.GroupBox1.Controls.Add(Me.ThirdPrizeNumberB)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.SecondPrizeNumber)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.FirstPrizeNumberB)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(581, 129)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 406)
        Me.GroupBox1.TabIndex = 138
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "当選番号設定"
        '
        'FourthPrizeNumberB
        '
        Me.FourthPrizeNumberB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FourthPrizeNumberB.Location = New System.Drawing.Point(82, 208)
        Me.FourthPrizeNumberB.MaxLength = 2
        Me.FourthPrizeNumberB.Name = "FourthPrizeNumberB"
        Me.FourthPrizeNumberB.Size = New System.Drawing.Size(46, 23)
        Me.FourthPrizeNumberB.TabIndex = 11
        Me.FourthPrizeNumberB.Text = "34"
        Me.FourthPrizeNumberB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FourthPrizeNumberC
        '
        Me.FourthPrizeNumberC.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FourthPrizeNumberC.Location = New System.Drawing.Point(147, 208)
        Me.FourthPrizeNumberC.MaxLength = 2
        Me.FourthPrizeNumberC.Name = "FourthPrizeNumberC"
        Me.FourthPrizeNumberC.Size = New System.Drawing.Size(46, 23)
        Me.FourthPrizeNumberC.TabIndex = 10
        Me.FourthPrizeNumberC.Text = "64"
        Me.FourthPrizeNumberC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FourthPrizeNumberA
        '
        Me.FourthPrizeNumberA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FourthPrizeNumberA.Location = New System.Drawing.Point(12, 208)
        Me.FourthPrizeNumberA.MaxLength = 3
        Me.FourthPrizeNumberA.Name = "FourthPrizeNumberA"
        Me.FourthPrizeNumberA.Size = New System.Drawing.Size(47, 23)
        Me.FourthPrizeNumberA.TabIndex = 6
        Me.FourthPrizeNumberA.Text = "16"
        Me.FourthPrizeNumberA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(7, 182)
        Me.Label87.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(160, 18)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "４等当選番号（下２桁）"
        '
        'ThirdPrizeNumberA
        '
        Me.ThirdPrizeNumberA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ThirdPrizeNumberA.Location = New System.Drawing.Point(12, 153)
        Me.ThirdPrizeNumberA.MaxLength = 4
        Me.ThirdPrizeNumberA.Name = "ThirdPrizeNumberA"
        Me.ThirdPrizeNumberA.Size = New System.Drawing.Size(87, 23)
        Me.ThirdPrizeNumberA.TabIndex = 5
        Me.ThirdPrizeNumberA.Text = "4975"
        Me.ThirdPrizeNumberA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThirdPrizeNumberB
        '
        Me.ThirdPrizeNumberB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ThirdPrizeNumberB.Location = New System.Drawing.Point(106, 153)
        Me.ThirdPrizeNumberB.MaxLength = 4
        Me.ThirdPrizeNumberB.Name = "ThirdPrizeNumberB"
        Me.ThirdPrizeNumberB.Size = New System.Drawing.Size(87, 23)
        Me.ThirdPrizeNumberB.TabIndex = 3
        Me.ThirdPrizeNumberB.Text = "8165"
        Me.ThirdPrizeNumberB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(7, 128)
        Me.Label86.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(160, 18)
        Me.Label86.TabIndex = 4
        Me.Label86.Text = "３等当選番号（下４桁）"
        '
        'SecondPrizeNumber
        '
        Me.SecondPrizeNumber.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SecondPrizeNumber.Location = New System.Drawing.Point(106, 102)
        Me.SecondPrizeNumber.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.SecondPrizeNumber.MaxLength = 5
        Me.SecondPrizeNumber.Name = "SecondPrizeNumber"
        Me.SecondPrizeNumber.Size = New System.Drawing.Size(87, 23)
        Me.SecondPrizeNumber.TabIndex = 3
        Me.SecondPrizeNumber.Text = "40135"
        Me.SecondPrizeNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(7, 77)
        Me.Label85.Margin = New System.Windows.Forms.Padding(3, 1, 3, 3)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(160, 18)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "２等当選番号（下５桁）"
        '
        'FirstPrizeNumberB
        '
        Me.FirstPrizeNumberB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FirstPrizeNumberB.Location = New System.Drawing.Point(106, 51)
        Me.FirstPrizeNumberB.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.FirstPrizeNumberB.MaxLength = 6
        Me.FirstPrizeNumberB.Name = "FirstPrizeNumberB"
        Me.FirstPrizeNumberB.Size = New System.Drawing.Size(87, 23)
        Me.FirstPrizeNumberB.TabIndex = 1
        Me.FirstPrizeNumberB.Text = "470873"
        Me.FirstPrizeNumberB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(7, 31)
        Me.Label84.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(144, 18)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "１等当選番号（６桁）"
        '
        'FirstPrizeNumberA
        '
        Me.FirstPrizeNumberA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FirstPrizeNumberA.Location = New System.Drawing.Point(12, 52)
        Me.FirstPrizeNumberA.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.FirstPrizeNumberA.MaxLength = 6
        Me.FirstPrizeNumberA.Name = "FirstPrizeNumberA"
        Me.FirstPrizeNumberA.Size = New System.Drawing.Size(87, 23)
        Me.FirstPrizeNumberA.TabIndex = 12
        Me.FirstPrizeNumberA.Text = "120767"
        Me.FirstPrizeNumberA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(812, 646)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.FivTextBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.FoTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TrTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TwoTextBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.OneTextBox)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RaTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.RichNotes)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboSelector)
        Me.Controls.Add(Me.KumiTextBox)
        Me.Controls.Add(Me.BanTextBox)
        Me.Controls.Add(Me.topToolStripPanel)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TempTextBox)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "New Year greeting postcard number check System"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.topToolStripPanel.ResumeLayout(False)
        Me.topToolStripPanel.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
