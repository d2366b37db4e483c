<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.BtnSelColor = New System.Windows.Forms.Button()
        Me.TbHexCode = New System.Windows.Forms.TextBox()
        Me.TBRGB = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TBFontRGB = New System.Windows.Forms.TextBox()
        Me.TbFontHexCode = New System.Windows.Forms.TextBox()
        Me.StatusStripAbout = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSStLblContactInc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TSStLblContactFreefall = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BtnConvWebOnly = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TBWebHEXRGB = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ExitBtn = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.frame1 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.stripe = New System.Windows.Forms.Label()
        Me.BtnPräfixHashFont = New RGB2HEX_TOOL_2k16.BorderlessButton()
        Me.BtnPräfixDollarFont = New RGB2HEX_TOOL_2k16.BorderlessButton()
        Me.BtnPräfixHash = New RGB2HEX_TOOL_2k16.BorderlessButton()
        Me.BtnPräfixDollar = New RGB2HEX_TOOL_2k16.BorderlessButton()
        Me.BtnSelRegFont = New RGB2HEX_TOOL_2k16.BorderFixedColorButton()
        Me.StatusStripAbout.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnSelColor
        '
        Me.BtnSelColor.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnSelColor.FlatAppearance.BorderSize = 0
        Me.BtnSelColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSelColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelColor.Location = New System.Drawing.Point(34, 78)
        Me.BtnSelColor.Name = "BtnSelColor"
        Me.BtnSelColor.Size = New System.Drawing.Size(325, 62)
        Me.BtnSelColor.TabIndex = 0
        Me.BtnSelColor.Text = "Select Background Color"
        Me.BtnSelColor.UseVisualStyleBackColor = False
        '
        'TbHexCode
        '
        Me.TbHexCode.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TbHexCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbHexCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbHexCode.Location = New System.Drawing.Point(217, 157)
        Me.TbHexCode.Name = "TbHexCode"
        Me.TbHexCode.ReadOnly = True
        Me.TbHexCode.Size = New System.Drawing.Size(142, 23)
        Me.TbHexCode.TabIndex = 1
        '
        'TBRGB
        '
        Me.TBRGB.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TBRGB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBRGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBRGB.Location = New System.Drawing.Point(217, 185)
        Me.TBRGB.Name = "TBRGB"
        Me.TBRGB.ReadOnly = True
        Me.TBRGB.Size = New System.Drawing.Size(142, 23)
        Me.TBRGB.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 162)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "HEX Code:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "RGB:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Font RGB:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 306)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Font Hex Code:"
        '
        'TBFontRGB
        '
        Me.TBFontRGB.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TBFontRGB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBFontRGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBFontRGB.Location = New System.Drawing.Point(217, 329)
        Me.TBFontRGB.Name = "TBFontRGB"
        Me.TBFontRGB.ReadOnly = True
        Me.TBFontRGB.Size = New System.Drawing.Size(142, 23)
        Me.TBFontRGB.TabIndex = 7
        '
        'TbFontHexCode
        '
        Me.TbFontHexCode.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TbFontHexCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TbFontHexCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbFontHexCode.Location = New System.Drawing.Point(217, 301)
        Me.TbFontHexCode.Name = "TbFontHexCode"
        Me.TbFontHexCode.ReadOnly = True
        Me.TbFontHexCode.Size = New System.Drawing.Size(142, 23)
        Me.TbFontHexCode.TabIndex = 6
        '
        'StatusStripAbout
        '
        Me.StatusStripAbout.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.StatusStripAbout.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStripAbout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StatusStripAbout.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStripAbout.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.TSStLblContactInc, Me.ToolStripStatusLabel3, Me.TSStLblContactFreefall})
        Me.StatusStripAbout.Location = New System.Drawing.Point(1, 567)
        Me.StatusStripAbout.Name = "StatusStripAbout"
        Me.StatusStripAbout.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStripAbout.Size = New System.Drawing.Size(392, 22)
        Me.StatusStripAbout.SizingGrip = False
        Me.StatusStripAbout.Stretch = False
        Me.StatusStripAbout.TabIndex = 10
        Me.StatusStripAbout.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.DimGray
        Me.ToolStripStatusLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(290, 17)
        Me.ToolStripStatusLabel1.Text = "Credits: Purebasic && Web Color conversation Tool by:"
        '
        'TSStLblContactInc
        '
        Me.TSStLblContactInc.ActiveLinkColor = System.Drawing.Color.Black
        Me.TSStLblContactInc.IsLink = True
        Me.TSStLblContactInc.LinkColor = System.Drawing.Color.Black
        Me.TSStLblContactInc.Name = "TSStLblContactInc"
        Me.TSStLblContactInc.Size = New System.Drawing.Size(23, 17)
        Me.TSStLblContactInc.Text = "Orbit"
        Me.TSStLblContactInc.VisitedLinkColor = System.Drawing.Color.Black
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(17, 17)
        Me.ToolStripStatusLabel3.Text = "&&"
        '
        'TSStLblContactFreefall
        '
        Me.TSStLblContactFreefall.Name = "TSStLblContactFreefall"
        Me.TSStLblContactFreefall.Size = New System.Drawing.Size(45, 17)
        Me.TSStLblContactFreefall.Text = "Lumen"
        '
        'BtnConvWebOnly
        '
        Me.BtnConvWebOnly.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnConvWebOnly.FlatAppearance.BorderSize = 0
        Me.BtnConvWebOnly.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnConvWebOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConvWebOnly.Location = New System.Drawing.Point(34, 443)
        Me.BtnConvWebOnly.Name = "BtnConvWebOnly"
        Me.BtnConvWebOnly.Size = New System.Drawing.Size(325, 41)
        Me.BtnConvWebOnly.TabIndex = 11
        Me.BtnConvWebOnly.Text = "Convert Color"
        Me.BtnConvWebOnly.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 501)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Paste Hex, RGB or RGBa Code:"
        '
        'TBWebHEXRGB
        '
        Me.TBWebHEXRGB.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TBWebHEXRGB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBWebHEXRGB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBWebHEXRGB.Location = New System.Drawing.Point(202, 498)
        Me.TBWebHEXRGB.Name = "TBWebHEXRGB"
        Me.TBWebHEXRGB.Size = New System.Drawing.Size(157, 26)
        Me.TBWebHEXRGB.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(107, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 12)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Purebasic"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(160, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 12)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Web"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(162, 289)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Web"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(110, 289)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Purebasic"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(33, 410)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(260, 13)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Convert WEB Color from HEX to RGB or RGB to HEX"
        '
        'ExitBtn
        '
        Me.ExitBtn.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ExitBtn.FlatAppearance.BorderSize = 0
        Me.ExitBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Orange
        Me.ExitBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.ExitBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExitBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitBtn.ForeColor = System.Drawing.Color.Gray
        Me.ExitBtn.Location = New System.Drawing.Point(332, 1)
        Me.ExitBtn.Name = "ExitBtn"
        Me.ExitBtn.Size = New System.Drawing.Size(61, 39)
        Me.ExitBtn.TabIndex = 26
        Me.ExitBtn.Text = "X"
        Me.ExitBtn.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(33, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(209, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Compare Background Color with Font color"
        '
        'frame1
        '
        Me.frame1.BackColor = System.Drawing.Color.Transparent
        Me.frame1.Enabled = False
        Me.frame1.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.frame1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.frame1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.frame1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.frame1.ForeColor = System.Drawing.Color.Transparent
        Me.frame1.Location = New System.Drawing.Point(16, 55)
        Me.frame1.Name = "frame1"
        Me.frame1.Size = New System.Drawing.Size(360, 325)
        Me.frame1.TabIndex = 28
        Me.frame1.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DarkGray
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Transparent
        Me.Button1.Location = New System.Drawing.Point(14, 415)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(360, 127)
        Me.Button1.TabIndex = 29
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(0, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(394, 590)
        Me.Button2.TabIndex = 30
        Me.Button2.UseVisualStyleBackColor = False
        '
        'stripe
        '
        Me.stripe.AutoSize = True
        Me.stripe.BackColor = System.Drawing.Color.White
        Me.stripe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stripe.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.stripe.Location = New System.Drawing.Point(1, 1)
        Me.stripe.Margin = New System.Windows.Forms.Padding(0)
        Me.stripe.MinimumSize = New System.Drawing.Size(392, 39)
        Me.stripe.Name = "stripe"
        Me.stripe.Padding = New System.Windows.Forms.Padding(5, 12, 5, 5)
        Me.stripe.Size = New System.Drawing.Size(392, 39)
        Me.stripe.TabIndex = 31
        Me.stripe.Text = "RGB to HEX Color Tool v2"
        '
        'BtnPräfixHashFont
        '
        Me.BtnPräfixHashFont.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnPräfixHashFont.FlatAppearance.BorderSize = 0
        Me.BtnPräfixHashFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPräfixHashFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPräfixHashFont.Location = New System.Drawing.Point(163, 301)
        Me.BtnPräfixHashFont.Name = "BtnPräfixHashFont"
        Me.BtnPräfixHashFont.Size = New System.Drawing.Size(41, 23)
        Me.BtnPräfixHashFont.TabIndex = 17
        Me.BtnPräfixHashFont.Text = "#"
        Me.BtnPräfixHashFont.UseVisualStyleBackColor = False
        '
        'BtnPräfixDollarFont
        '
        Me.BtnPräfixDollarFont.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnPräfixDollarFont.FlatAppearance.BorderSize = 0
        Me.BtnPräfixDollarFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPräfixDollarFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPräfixDollarFont.Location = New System.Drawing.Point(112, 301)
        Me.BtnPräfixDollarFont.Name = "BtnPräfixDollarFont"
        Me.BtnPräfixDollarFont.Size = New System.Drawing.Size(41, 23)
        Me.BtnPräfixDollarFont.TabIndex = 16
        Me.BtnPräfixDollarFont.Text = "$"
        Me.BtnPräfixDollarFont.UseVisualStyleBackColor = False
        '
        'BtnPräfixHash
        '
        Me.BtnPräfixHash.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnPräfixHash.FlatAppearance.BorderSize = 0
        Me.BtnPräfixHash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPräfixHash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPräfixHash.Location = New System.Drawing.Point(161, 157)
        Me.BtnPräfixHash.Name = "BtnPräfixHash"
        Me.BtnPräfixHash.Size = New System.Drawing.Size(41, 23)
        Me.BtnPräfixHash.TabIndex = 15
        Me.BtnPräfixHash.Text = "#"
        Me.BtnPräfixHash.UseVisualStyleBackColor = False
        '
        'BtnPräfixDollar
        '
        Me.BtnPräfixDollar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnPräfixDollar.FlatAppearance.BorderSize = 0
        Me.BtnPräfixDollar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPräfixDollar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPräfixDollar.Location = New System.Drawing.Point(109, 157)
        Me.BtnPräfixDollar.Name = "BtnPräfixDollar"
        Me.BtnPräfixDollar.Size = New System.Drawing.Size(43, 23)
        Me.BtnPräfixDollar.TabIndex = 14
        Me.BtnPräfixDollar.Text = "$"
        Me.BtnPräfixDollar.UseVisualStyleBackColor = False
        '
        'BtnSelRegFont
        '
        Me.BtnSelRegFont.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnSelRegFont.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.BtnSelRegFont.FlatAppearance.BorderSize = 0
        Me.BtnSelRegFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSelRegFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelRegFont.Location = New System.Drawing.Point(34, 222)
        Me.BtnSelRegFont.Name = "BtnSelRegFont"
        Me.BtnSelRegFont.Size = New System.Drawing.Size(325, 62)
        Me.BtnSelRegFont.TabIndex = 5
        Me.BtnSelRegFont.Text = "Select a regular Font Color"
        Me.BtnSelRegFont.UseVisualStyleBackColor = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(394, 590)
        Me.Controls.Add(Me.ExitBtn)
        Me.Controls.Add(Me.stripe)
        Me.Controls.Add(Me.StatusStripAbout)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnPräfixHashFont)
        Me.Controls.Add(Me.BtnPräfixDollarFont)
        Me.Controls.Add(Me.BtnPräfixHash)
        Me.Controls.Add(Me.BtnPräfixDollar)
        Me.Controls.Add(Me.TBWebHEXRGB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtnConvWebOnly)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TBFontRGB)
        Me.Controls.Add(Me.TbFontHexCode)
        Me.Controls.Add(Me.BtnSelRegFont)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TBRGB)
        Me.Controls.Add(Me.TbHexCode)
        Me.Controls.Add(Me.BtnSelColor)
        Me.Controls.Add(Me.frame1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RGB2HEX Tool 2k16"
        Me.StatusStripAbout.ResumeLayout(False)
        Me.StatusStripAbout.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnSelColor As System.Windows.Forms.Button
    Friend WithEvents TbHexCode As System.Windows.Forms.TextBox
    Friend WithEvents TBRGB As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TBFontRGB As System.Windows.Forms.TextBox
    Friend WithEvents TbFontHexCode As System.Windows.Forms.TextBox
    Friend WithEvents BtnSelRegFont As BorderFixedColorButton
    Friend WithEvents StatusStripAbout As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BtnConvWebOnly As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TBWebHEXRGB As System.Windows.Forms.TextBox
    Friend WithEvents TSStLblContactInc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TSStLblContactFreefall As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BtnPräfixDollar As BorderlessButton
    Friend WithEvents BtnPräfixHash As BorderlessButton
    Friend WithEvents BtnPräfixHashFont As BorderlessButton
    Friend WithEvents BtnPräfixDollarFont As BorderlessButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ExitBtn As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents frame1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents stripe As System.Windows.Forms.Label

End Class
