<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class huusui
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(huusui))
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.kita = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.hokutou = New System.Windows.Forms.Label
        Me.higasi = New System.Windows.Forms.Label
        Me.nantou = New System.Windows.Forms.Label
        Me.minami = New System.Windows.Forms.Label
        Me.nansei = New System.Windows.Forms.Label
        Me.nisi = New System.Windows.Forms.Label
        Me.hokusei = New System.Windows.Forms.Label
        Me.nantouhosi = New System.Windows.Forms.PictureBox
        Me.higasihosi = New System.Windows.Forms.PictureBox
        Me.hokutouhosi = New System.Windows.Forms.PictureBox
        Me.minamihosi = New System.Windows.Forms.PictureBox
        Me.kitahosi = New System.Windows.Forms.PictureBox
        Me.nanseihosi = New System.Windows.Forms.PictureBox
        Me.nisihosi = New System.Windows.Forms.PictureBox
        Me.hokuseihosi = New System.Windows.Forms.PictureBox
        Me.Button = New System.Windows.Forms.Button
        Me.hakke2 = New System.Windows.Forms.PictureBox
        Me.hakke = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.nantouhosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.higasihosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hokutouhosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minamihosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kitahosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nanseihosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nisihosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hokuseihosi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hakke2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hakke, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(173, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 16)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.Text = "コンテンツ"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(24, 6)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(95, 16)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "方位別運勢表"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(402, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 28)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(303, 6)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton3.TabIndex = 4
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "使用方法"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.ItemHeight = 24
        Me.ComboBox1.Location = New System.Drawing.Point(0, 389)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(430, 24)
        Me.ComboBox1.TabIndex = 1
        '
        'kita
        '
        Me.kita.AutoSize = True
        Me.kita.BackColor = System.Drawing.Color.Transparent
        Me.kita.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kita.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kita.ForeColor = System.Drawing.Color.White
        Me.kita.Location = New System.Drawing.Point(196, 80)
        Me.kita.Name = "kita"
        Me.kita.Size = New System.Drawing.Size(30, 19)
        Me.kita.TabIndex = 2
        Me.kita.Text = "北"
        Me.kita.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(403, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(430, 413)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.hokutou)
        Me.Panel2.Controls.Add(Me.higasi)
        Me.Panel2.Controls.Add(Me.nantou)
        Me.Panel2.Controls.Add(Me.minami)
        Me.Panel2.Controls.Add(Me.nansei)
        Me.Panel2.Controls.Add(Me.nisi)
        Me.Panel2.Controls.Add(Me.hokusei)
        Me.Panel2.Controls.Add(Me.kita)
        Me.Panel2.Controls.Add(Me.nantouhosi)
        Me.Panel2.Controls.Add(Me.higasihosi)
        Me.Panel2.Controls.Add(Me.hokutouhosi)
        Me.Panel2.Controls.Add(Me.minamihosi)
        Me.Panel2.Controls.Add(Me.kitahosi)
        Me.Panel2.Controls.Add(Me.nanseihosi)
        Me.Panel2.Controls.Add(Me.nisihosi)
        Me.Panel2.Controls.Add(Me.hokuseihosi)
        Me.Panel2.Controls.Add(Me.Button)
        Me.Panel2.Controls.Add(Me.hakke2)
        Me.Panel2.Controls.Add(Me.hakke)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(430, 389)
        Me.Panel2.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(150, 359)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 27)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "↓Select!!"
        Me.Label1.Visible = False
        '
        'hokutou
        '
        Me.hokutou.AutoSize = True
        Me.hokutou.BackColor = System.Drawing.Color.Transparent
        Me.hokutou.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hokutou.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hokutou.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.hokutou.Location = New System.Drawing.Point(264, 110)
        Me.hokutou.Name = "hokutou"
        Me.hokutou.Size = New System.Drawing.Size(42, 16)
        Me.hokutou.TabIndex = 5
        Me.hokutou.Text = "北東"
        Me.hokutou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'higasi
        '
        Me.higasi.AutoSize = True
        Me.higasi.BackColor = System.Drawing.Color.Transparent
        Me.higasi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.higasi.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.higasi.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.higasi.Location = New System.Drawing.Point(301, 185)
        Me.higasi.Name = "higasi"
        Me.higasi.Size = New System.Drawing.Size(30, 19)
        Me.higasi.TabIndex = 4
        Me.higasi.Text = "東"
        Me.higasi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nantou
        '
        Me.nantou.AutoSize = True
        Me.nantou.BackColor = System.Drawing.Color.Transparent
        Me.nantou.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nantou.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nantou.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.nantou.Location = New System.Drawing.Point(257, 257)
        Me.nantou.Name = "nantou"
        Me.nantou.Size = New System.Drawing.Size(42, 16)
        Me.nantou.TabIndex = 9
        Me.nantou.Text = "南東"
        Me.nantou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'minami
        '
        Me.minami.AutoSize = True
        Me.minami.BackColor = System.Drawing.Color.Transparent
        Me.minami.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minami.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.minami.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.minami.Location = New System.Drawing.Point(199, 288)
        Me.minami.Name = "minami"
        Me.minami.Size = New System.Drawing.Size(30, 19)
        Me.minami.TabIndex = 8
        Me.minami.Text = "南"
        Me.minami.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nansei
        '
        Me.nansei.AutoSize = True
        Me.nansei.BackColor = System.Drawing.Color.Transparent
        Me.nansei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nansei.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nansei.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.nansei.Location = New System.Drawing.Point(111, 257)
        Me.nansei.Name = "nansei"
        Me.nansei.Size = New System.Drawing.Size(42, 16)
        Me.nansei.TabIndex = 7
        Me.nansei.Text = "南西"
        Me.nansei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nisi
        '
        Me.nisi.AutoSize = True
        Me.nisi.BackColor = System.Drawing.Color.Transparent
        Me.nisi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nisi.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nisi.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.nisi.Location = New System.Drawing.Point(88, 185)
        Me.nisi.Name = "nisi"
        Me.nisi.Size = New System.Drawing.Size(30, 19)
        Me.nisi.TabIndex = 6
        Me.nisi.Text = "西"
        Me.nisi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hokusei
        '
        Me.hokusei.AutoSize = True
        Me.hokusei.BackColor = System.Drawing.Color.Transparent
        Me.hokusei.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hokusei.Font = New System.Drawing.Font("ＭＳ 明朝", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hokusei.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.hokusei.Location = New System.Drawing.Point(114, 110)
        Me.hokusei.Name = "hokusei"
        Me.hokusei.Size = New System.Drawing.Size(42, 16)
        Me.hokusei.TabIndex = 3
        Me.hokusei.Text = "北西"
        Me.hokusei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nantouhosi
        '
        Me.nantouhosi.BackColor = System.Drawing.Color.Transparent
        Me.nantouhosi.Image = My.Resources.Resources.hosi
        Me.nantouhosi.Location = New System.Drawing.Point(310, 284)
        Me.nantouhosi.Name = "nantouhosi"
        Me.nantouhosi.Size = New System.Drawing.Size(26, 30)
        Me.nantouhosi.TabIndex = 21
        Me.nantouhosi.TabStop = False
        Me.nantouhosi.Visible = False
        '
        'higasihosi
        '
        Me.higasihosi.BackColor = System.Drawing.Color.Transparent
        Me.higasihosi.Image = My.Resources.Resources.hosi
        Me.higasihosi.Location = New System.Drawing.Point(345, 174)
        Me.higasihosi.Name = "higasihosi"
        Me.higasihosi.Size = New System.Drawing.Size(28, 30)
        Me.higasihosi.TabIndex = 20
        Me.higasihosi.TabStop = False
        Me.higasihosi.Visible = False
        '
        'hokutouhosi
        '
        Me.hokutouhosi.BackColor = System.Drawing.Color.Transparent
        Me.hokutouhosi.Image = My.Resources.Resources.hosi
        Me.hokutouhosi.Location = New System.Drawing.Point(310, 67)
        Me.hokutouhosi.Name = "hokutouhosi"
        Me.hokutouhosi.Size = New System.Drawing.Size(28, 30)
        Me.hokutouhosi.TabIndex = 19
        Me.hokutouhosi.TabStop = False
        Me.hokutouhosi.Visible = False
        '
        'minamihosi
        '
        Me.minamihosi.BackColor = System.Drawing.Color.Transparent
        Me.minamihosi.Image = My.Resources.Resources.hosi
        Me.minamihosi.Location = New System.Drawing.Point(203, 325)
        Me.minamihosi.Name = "minamihosi"
        Me.minamihosi.Size = New System.Drawing.Size(26, 31)
        Me.minamihosi.TabIndex = 18
        Me.minamihosi.TabStop = False
        Me.minamihosi.Visible = False
        '
        'kitahosi
        '
        Me.kitahosi.BackColor = System.Drawing.Color.Transparent
        Me.kitahosi.Image = My.Resources.Resources.hosi
        Me.kitahosi.Location = New System.Drawing.Point(196, 28)
        Me.kitahosi.Name = "kitahosi"
        Me.kitahosi.Size = New System.Drawing.Size(29, 28)
        Me.kitahosi.TabIndex = 14
        Me.kitahosi.TabStop = False
        Me.kitahosi.Visible = False
        '
        'nanseihosi
        '
        Me.nanseihosi.BackColor = System.Drawing.Color.Transparent
        Me.nanseihosi.Image = My.Resources.Resources.hosi
        Me.nanseihosi.Location = New System.Drawing.Point(81, 279)
        Me.nanseihosi.Name = "nanseihosi"
        Me.nanseihosi.Size = New System.Drawing.Size(29, 30)
        Me.nanseihosi.TabIndex = 17
        Me.nanseihosi.TabStop = False
        Me.nanseihosi.Visible = False
        '
        'nisihosi
        '
        Me.nisihosi.BackColor = System.Drawing.Color.Transparent
        Me.nisihosi.Image = My.Resources.Resources.hosi
        Me.nisihosi.Location = New System.Drawing.Point(49, 177)
        Me.nisihosi.Name = "nisihosi"
        Me.nisihosi.Size = New System.Drawing.Size(27, 32)
        Me.nisihosi.TabIndex = 16
        Me.nisihosi.TabStop = False
        Me.nisihosi.Visible = False
        '
        'hokuseihosi
        '
        Me.hokuseihosi.BackColor = System.Drawing.Color.Transparent
        Me.hokuseihosi.Image = My.Resources.Resources.hosi
        Me.hokuseihosi.Location = New System.Drawing.Point(85, 67)
        Me.hokuseihosi.Name = "hokuseihosi"
        Me.hokuseihosi.Size = New System.Drawing.Size(27, 30)
        Me.hokuseihosi.TabIndex = 15
        Me.hokuseihosi.TabStop = False
        Me.hokuseihosi.Visible = False
        '
        'Button
        '
        Me.Button.BackColor = System.Drawing.Color.Transparent
        Me.Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button.FlatAppearance.BorderSize = 0
        Me.Button.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button.ForeColor = System.Drawing.Color.Transparent
        Me.Button.Location = New System.Drawing.Point(160, 135)
        Me.Button.Name = "Button"
        Me.Button.Size = New System.Drawing.Size(107, 109)
        Me.Button.TabIndex = 12
        Me.Button.UseVisualStyleBackColor = False
        '
        'hakke2
        '
        Me.hakke2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hakke2.Image = My.Resources.Resources.hakke2
        Me.hakke2.Location = New System.Drawing.Point(0, 0)
        Me.hakke2.Name = "hakke2"
        Me.hakke2.Size = New System.Drawing.Size(430, 389)
        Me.hakke2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.hakke2.TabIndex = 6
        Me.hakke2.TabStop = False
        Me.hakke2.Visible = False
        '
        'hakke
        '
        Me.hakke.BackColor = System.Drawing.Color.Transparent
        Me.hakke.Dock = System.Windows.Forms.DockStyle.Fill
        Me.hakke.Image = My.Resources.Resources.hakke3
        Me.hakke.Location = New System.Drawing.Point(0, 0)
        Me.hakke.Name = "hakke"
        Me.hakke.Size = New System.Drawing.Size(430, 389)
        Me.hakke.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.hakke.TabIndex = 0
        Me.hakke.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(184, 143)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 97)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.RichTextBox1)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(405, 413)
        Me.Panel3.TabIndex = 8
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(387, 1481)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = New System.Drawing.Size(388, 1481)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = ""
        '
        'huusui
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(833, 413)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximumSize = New System.Drawing.Size(839, 445)
        Me.Name = "huusui"
        Me.Text = "風水"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.nantouhosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.higasihosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hokutouhosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minamihosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kitahosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nanseihosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nisihosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hokuseihosi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hakke2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hakke, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents hakke As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents hokusei As System.Windows.Forms.Label
    Friend WithEvents nantou As System.Windows.Forms.Label
    Friend WithEvents minami As System.Windows.Forms.Label
    Friend WithEvents nansei As System.Windows.Forms.Label
    Friend WithEvents nisi As System.Windows.Forms.Label
    Friend WithEvents hokutou As System.Windows.Forms.Label
    Friend WithEvents higasi As System.Windows.Forms.Label
    Friend WithEvents kita As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hakke2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents kitahosi As System.Windows.Forms.PictureBox
    Friend WithEvents hokutouhosi As System.Windows.Forms.PictureBox
    Friend WithEvents minamihosi As System.Windows.Forms.PictureBox
    Friend WithEvents nanseihosi As System.Windows.Forms.PictureBox
    Friend WithEvents nisihosi As System.Windows.Forms.PictureBox
    Friend WithEvents hokuseihosi As System.Windows.Forms.PictureBox
    Friend WithEvents nantouhosi As System.Windows.Forms.PictureBox
    Friend WithEvents higasihosi As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton

End Class
