<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Esperanto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Esperanto))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Lijst = New System.Windows.Forms.ListBox
        Me.TextWoord = New System.Windows.Forms.TextBox
        Me.AnderWoordEsp = New System.Windows.Forms.Button
        Me.ZoekenKnopEsp = New System.Windows.Forms.Button
        Me.VolgendeKnopEsp = New System.Windows.Forms.Button
        Me.Teller = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.VinjetKnop = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.FiguurAan = New System.Windows.Forms.Button
        Me.FiguurWeg = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.KV_knop = New System.Windows.Forms.Button
        Me.AlfaKnop = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip8 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PortugalioPortugalujoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GermanioGermanujoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HispanioHispanujoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ItalioItalujoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AnglioAnglujoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FranciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HungarioHungarujoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip7 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NedelandoFlandrioFlandrujoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.VorigeKnopEsp = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip8.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip4.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip6.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip7.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Control
        Me.OK_Button.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.ForeColor = System.Drawing.Color.Black
        Me.OK_Button.Location = New System.Drawing.Point(747, 567)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(60, 50)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "║"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Lijst
        '
        Me.Lijst.Font = New System.Drawing.Font("UKVortaro", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lijst.FormattingEnabled = True
        Me.Lijst.ItemHeight = 21
        Me.Lijst.Location = New System.Drawing.Point(9, 4)
        Me.Lijst.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Lijst.MultiColumn = True
        Me.Lijst.Name = "Lijst"
        Me.Lijst.Size = New System.Drawing.Size(185, 613)
        Me.Lijst.TabIndex = 1
        '
        'TextWoord
        '
        Me.TextWoord.AcceptsReturn = True
        Me.TextWoord.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextWoord.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextWoord.Font = New System.Drawing.Font("UKVortaro", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWoord.ForeColor = System.Drawing.Color.Red
        Me.TextWoord.Location = New System.Drawing.Point(203, 55)
        Me.TextWoord.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TextWoord.MaxLength = 30
        Me.TextWoord.Multiline = True
        Me.TextWoord.Name = "TextWoord"
        Me.TextWoord.Size = New System.Drawing.Size(252, 28)
        Me.TextWoord.TabIndex = 0
        Me.TextWoord.WordWrap = False
        '
        'AnderWoordEsp
        '
        Me.AnderWoordEsp.BackColor = System.Drawing.SystemColors.Menu
        Me.AnderWoordEsp.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnderWoordEsp.ForeColor = System.Drawing.Color.Black
        Me.AnderWoordEsp.Location = New System.Drawing.Point(203, 4)
        Me.AnderWoordEsp.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.AnderWoordEsp.Name = "AnderWoordEsp"
        Me.AnderWoordEsp.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordEsp.TabIndex = 3
        Me.AnderWoordEsp.Text = "╘"
        Me.AnderWoordEsp.UseVisualStyleBackColor = False
        Me.AnderWoordEsp.Visible = False
        '
        'ZoekenKnopEsp
        '
        Me.ZoekenKnopEsp.BackColor = System.Drawing.SystemColors.Control
        Me.ZoekenKnopEsp.Font = New System.Drawing.Font("UKVortaro", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoekenKnopEsp.ForeColor = System.Drawing.Color.Black
        Me.ZoekenKnopEsp.Location = New System.Drawing.Point(203, 4)
        Me.ZoekenKnopEsp.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.ZoekenKnopEsp.Name = "ZoekenKnopEsp"
        Me.ZoekenKnopEsp.Size = New System.Drawing.Size(60, 50)
        Me.ZoekenKnopEsp.TabIndex = 5
        Me.ZoekenKnopEsp.Text = "╗"
        Me.ZoekenKnopEsp.UseVisualStyleBackColor = False
        '
        'VolgendeKnopEsp
        '
        Me.VolgendeKnopEsp.BackColor = System.Drawing.SystemColors.Control
        Me.VolgendeKnopEsp.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolgendeKnopEsp.ForeColor = System.Drawing.Color.Black
        Me.VolgendeKnopEsp.Location = New System.Drawing.Point(329, 4)
        Me.VolgendeKnopEsp.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.VolgendeKnopEsp.Name = "VolgendeKnopEsp"
        Me.VolgendeKnopEsp.Size = New System.Drawing.Size(60, 50)
        Me.VolgendeKnopEsp.TabIndex = 7
        Me.VolgendeKnopEsp.Text = "╓"
        Me.VolgendeKnopEsp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.VolgendeKnopEsp.UseVisualStyleBackColor = False
        Me.VolgendeKnopEsp.Visible = False
        '
        'Teller
        '
        Me.Teller.BackColor = System.Drawing.SystemColors.GrayText
        Me.Teller.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teller.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Teller.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Teller.Location = New System.Drawing.Point(712, 54)
        Me.Teller.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Teller.Multiline = True
        Me.Teller.Name = "Teller"
        Me.Teller.Size = New System.Drawing.Size(169, 29)
        Me.Teller.TabIndex = 14
        Me.Teller.TabStop = False
        Me.Teller.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.GrayText
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("UKVortaro", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Location = New System.Drawing.Point(203, 573)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(36, 59)
        Me.TextBox4.TabIndex = 22
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "╗"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(260, 567)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 50)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "en listo"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(381, 567)
        Me.Button3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 50)
        Me.Button3.TabIndex = 24
        Me.Button3.Text = "en teksto"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'VinjetKnop
        '
        Me.VinjetKnop.BackColor = System.Drawing.SystemColors.Control
        Me.VinjetKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VinjetKnop.ForeColor = System.Drawing.Color.Black
        Me.VinjetKnop.Location = New System.Drawing.Point(502, 567)
        Me.VinjetKnop.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.VinjetKnop.Name = "VinjetKnop"
        Me.VinjetKnop.Size = New System.Drawing.Size(119, 50)
        Me.VinjetKnop.TabIndex = 25
        Me.VinjetKnop.Text = "vinjeto"
        Me.VinjetKnop.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(625, 567)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(119, 50)
        Me.Button5.TabIndex = 26
        Me.Button5.Text = "æ ø ð å þ ý"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ProgressBar1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ProgressBar1.Location = New System.Drawing.Point(200, 86)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(686, 11)
        Me.ProgressBar1.TabIndex = 152
        '
        'FiguurAan
        '
        Me.FiguurAan.BackColor = System.Drawing.SystemColors.Menu
        Me.FiguurAan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FiguurAan.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiguurAan.ForeColor = System.Drawing.Color.Black
        Me.FiguurAan.Location = New System.Drawing.Point(392, 4)
        Me.FiguurAan.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.FiguurAan.Name = "FiguurAan"
        Me.FiguurAan.Size = New System.Drawing.Size(60, 50)
        Me.FiguurAan.TabIndex = 154
        Me.FiguurAan.TabStop = False
        Me.FiguurAan.Text = "╔"
        Me.FiguurAan.UseVisualStyleBackColor = False
        Me.FiguurAan.Visible = False
        '
        'FiguurWeg
        '
        Me.FiguurWeg.BackColor = System.Drawing.SystemColors.Control
        Me.FiguurWeg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FiguurWeg.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FiguurWeg.ForeColor = System.Drawing.Color.Black
        Me.FiguurWeg.Location = New System.Drawing.Point(392, 4)
        Me.FiguurWeg.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.FiguurWeg.Name = "FiguurWeg"
        Me.FiguurWeg.Size = New System.Drawing.Size(60, 50)
        Me.FiguurWeg.TabIndex = 153
        Me.FiguurWeg.TabStop = False
        Me.FiguurWeg.Text = "╕"
        Me.FiguurWeg.UseVisualStyleBackColor = False
        Me.FiguurWeg.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Green
        Me.TextBox3.Location = New System.Drawing.Point(202, 103)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(686, 437)
        Me.TextBox3.TabIndex = 173
        Me.TextBox3.TabStop = False
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button6.BackColor = System.Drawing.SystemColors.GrayText
        Me.Button6.Font = New System.Drawing.Font("UKVortaro", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.GreenYellow
        Me.Button6.Location = New System.Drawing.Point(900, 567)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(70, 50)
        Me.Button6.TabIndex = 178
        Me.Button6.Text = "STOP"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Button4.BackColor = System.Drawing.SystemColors.GrayText
        Me.Button4.Font = New System.Drawing.Font("UKVortaro", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.GreenYellow
        Me.Button4.Location = New System.Drawing.Point(811, 567)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 50)
        Me.Button4.TabIndex = 177
        Me.Button4.Text = "JES"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.UseWaitCursor = True
        Me.Button4.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.GrayText
        Me.Label1.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label1.Location = New System.Drawing.Point(198, 543)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 24)
        Me.Label1.TabIndex = 179
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("UKVortaro", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(730, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 50)
        Me.Button1.TabIndex = 182
        Me.Button1.Text = "?"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'KV_knop
        '
        Me.KV_knop.BackColor = System.Drawing.SystemColors.GrayText
        Me.KV_knop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KV_knop.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KV_knop.ForeColor = System.Drawing.Color.White
        Me.KV_knop.Location = New System.Drawing.Point(791, 4)
        Me.KV_knop.Name = "KV_knop"
        Me.KV_knop.Size = New System.Drawing.Size(90, 50)
        Me.KV_knop.TabIndex = 181
        Me.KV_knop.Text = "KV"
        Me.KV_knop.UseVisualStyleBackColor = False
        Me.KV_knop.Visible = False
        '
        'AlfaKnop
        '
        Me.AlfaKnop.BackColor = System.Drawing.SystemColors.Desktop
        Me.AlfaKnop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AlfaKnop.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlfaKnop.ForeColor = System.Drawing.Color.White
        Me.AlfaKnop.Location = New System.Drawing.Point(791, 4)
        Me.AlfaKnop.Name = "AlfaKnop"
        Me.AlfaKnop.Size = New System.Drawing.Size(90, 50)
        Me.AlfaKnop.TabIndex = 180
        Me.AlfaKnop.Text = "α β"
        Me.AlfaKnop.UseVisualStyleBackColor = False
        Me.AlfaKnop.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(625, 566)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(119, 50)
        Me.Button7.TabIndex = 184
        Me.Button7.Text = "æ ø ð å þ ý"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(26, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 185
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(59, 73)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 65)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 186
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(86, 109)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 187
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.ContextMenuStrip = Me.ContextMenuStrip8
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(896, 490)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(76, 50)
        Me.PictureBox11.TabIndex = 196
        Me.PictureBox11.TabStop = False
        '
        'ContextMenuStrip8
        '
        Me.ContextMenuStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortugalioPortugalujoToolStripMenuItem})
        Me.ContextMenuStrip8.Name = "ContextMenuStrip8"
        Me.ContextMenuStrip8.Size = New System.Drawing.Size(232, 28)
        '
        'PortugalioPortugalujoToolStripMenuItem
        '
        Me.PortugalioPortugalujoToolStripMenuItem.Name = "PortugalioPortugalujoToolStripMenuItem"
        Me.PortugalioPortugalujoToolStripMenuItem.Size = New System.Drawing.Size(231, 24)
        Me.PortugalioPortugalujoToolStripMenuItem.Text = "Portugalio, Portugalujo"
        '
        'PictureBox10
        '
        Me.PictureBox10.ContextMenuStrip = Me.ContextMenuStrip3
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(896, 195)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(77, 50)
        Me.PictureBox10.TabIndex = 195
        Me.PictureBox10.TabStop = False
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GermanioGermanujoToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(224, 28)
        '
        'GermanioGermanujoToolStripMenuItem
        '
        Me.GermanioGermanujoToolStripMenuItem.Name = "GermanioGermanujoToolStripMenuItem"
        Me.GermanioGermanujoToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.GermanioGermanujoToolStripMenuItem.Text = "Germanio, Germanujo"
        '
        'PictureBox9
        '
        Me.PictureBox9.ContextMenuStrip = Me.ContextMenuStrip4
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(896, 253)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(78, 60)
        Me.PictureBox9.TabIndex = 194
        Me.PictureBox9.TabStop = False
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HispanioHispanujoToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(212, 28)
        '
        'HispanioHispanujoToolStripMenuItem
        '
        Me.HispanioHispanujoToolStripMenuItem.Name = "HispanioHispanujoToolStripMenuItem"
        Me.HispanioHispanujoToolStripMenuItem.Size = New System.Drawing.Size(211, 24)
        Me.HispanioHispanujoToolStripMenuItem.Text = "Hispanio, Hispanujo"
        '
        'PictureBox8
        '
        Me.PictureBox8.ContextMenuStrip = Me.ContextMenuStrip6
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(896, 370)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(78, 52)
        Me.PictureBox8.TabIndex = 193
        Me.PictureBox8.TabStop = False
        '
        'ContextMenuStrip6
        '
        Me.ContextMenuStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItalioItalujoToolStripMenuItem})
        Me.ContextMenuStrip6.Name = "ContextMenuStrip6"
        Me.ContextMenuStrip6.Size = New System.Drawing.Size(162, 28)
        '
        'ItalioItalujoToolStripMenuItem
        '
        Me.ItalioItalujoToolStripMenuItem.Name = "ItalioItalujoToolStripMenuItem"
        Me.ItalioItalujoToolStripMenuItem.Size = New System.Drawing.Size(161, 24)
        Me.ItalioItalujoToolStripMenuItem.Text = "Italio, Italujo"
        '
        'PictureBox7
        '
        Me.PictureBox7.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(896, 86)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(78, 51)
        Me.PictureBox7.TabIndex = 192
        Me.PictureBox7.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnglioAnglujoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(182, 28)
        '
        'AnglioAnglujoToolStripMenuItem
        '
        Me.AnglioAnglujoToolStripMenuItem.Name = "AnglioAnglujoToolStripMenuItem"
        Me.AnglioAnglujoToolStripMenuItem.Size = New System.Drawing.Size(181, 24)
        Me.AnglioAnglujoToolStripMenuItem.Text = "Anglio, Anglujo"
        '
        'PictureBox6
        '
        Me.PictureBox6.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(896, 143)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(80, 46)
        Me.PictureBox6.TabIndex = 191
        Me.PictureBox6.TabStop = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FranciToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(190, 28)
        '
        'FranciToolStripMenuItem
        '
        Me.FranciToolStripMenuItem.Name = "FranciToolStripMenuItem"
        Me.FranciToolStripMenuItem.Size = New System.Drawing.Size(189, 24)
        Me.FranciToolStripMenuItem.Text = "Francio, Francujo"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox5.ContextMenuStrip = Me.ContextMenuStrip5
        Me.PictureBox5.ErrorImage = CType(resources.GetObject("PictureBox5.ErrorImage"), System.Drawing.Image)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(896, 310)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(76, 50)
        Me.PictureBox5.TabIndex = 190
        Me.PictureBox5.TabStop = False
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HungarioHungarujoToolStripMenuItem})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip5"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(218, 28)
        '
        'HungarioHungarujoToolStripMenuItem
        '
        Me.HungarioHungarujoToolStripMenuItem.Name = "HungarioHungarujoToolStripMenuItem"
        Me.HungarioHungarujoToolStripMenuItem.Size = New System.Drawing.Size(217, 24)
        Me.HungarioHungarujoToolStripMenuItem.Text = "Hungario, Hungarujo"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox4.ContextMenuStrip = Me.ContextMenuStrip7
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(896, 431)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(76, 50)
        Me.PictureBox4.TabIndex = 189
        Me.PictureBox4.TabStop = False
        '
        'ContextMenuStrip7
        '
        Me.ContextMenuStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NedelandoFlandrioFlandrujoToolStripMenuItem})
        Me.ContextMenuStrip7.Name = "ContextMenuStrip7"
        Me.ContextMenuStrip7.Size = New System.Drawing.Size(288, 28)
        '
        'NedelandoFlandrioFlandrujoToolStripMenuItem
        '
        Me.NedelandoFlandrioFlandrujoToolStripMenuItem.Name = "NedelandoFlandrioFlandrujoToolStripMenuItem"
        Me.NedelandoFlandrioFlandrujoToolStripMenuItem.Size = New System.Drawing.Size(287, 24)
        Me.NedelandoFlandrioFlandrujoToolStripMenuItem.Text = "Nederlando, Flandrio, Flandrujo"
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Red
        Me.TextBox6.Location = New System.Drawing.Point(457, 54)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(274, 28)
        Me.TextBox6.TabIndex = 198
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox6.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("UKVortaro", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(900, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(74, 65)
        Me.TextBox1.TabIndex = 199
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.Visible = False
        '
        'VorigeKnopEsp
        '
        Me.VorigeKnopEsp.BackColor = System.Drawing.SystemColors.Control
        Me.VorigeKnopEsp.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VorigeKnopEsp.ForeColor = System.Drawing.Color.Black
        Me.VorigeKnopEsp.Location = New System.Drawing.Point(265, 4)
        Me.VorigeKnopEsp.Name = "VorigeKnopEsp"
        Me.VorigeKnopEsp.Size = New System.Drawing.Size(60, 50)
        Me.VorigeKnopEsp.TabIndex = 211
        Me.VorigeKnopEsp.Text = "╒"
        Me.VorigeKnopEsp.UseVisualStyleBackColor = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Green
        Me.RichTextBox1.Location = New System.Drawing.Point(11, 4)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(879, 612)
        Me.RichTextBox1.TabIndex = 213
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.UseWaitCursor = True
        Me.RichTextBox1.Visible = False
        '
        'Esperanto
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(978, 625)
        Me.ControlBox = False
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.FiguurWeg)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.VorigeKnopEsp)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.VinjetKnop)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextWoord)
        Me.Controls.Add(Me.Teller)
        Me.Controls.Add(Me.Lijst)
        Me.Controls.Add(Me.FiguurAan)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.VolgendeKnopEsp)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.ZoekenKnopEsp)
        Me.Controls.Add(Me.AnderWoordEsp)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.AlfaKnop)
        Me.Controls.Add(Me.KV_knop)
        Me.Font = New System.Drawing.Font("UKVortaro", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Esperanto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "   Kompleta Vortaro kun 17.000 kapvortoj"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip8.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip4.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip6.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip5.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Lijst As System.Windows.Forms.ListBox
    Friend WithEvents TextWoord As System.Windows.Forms.TextBox
    Friend WithEvents AnderWoordEsp As System.Windows.Forms.Button
    Friend WithEvents ZoekenKnopEsp As System.Windows.Forms.Button
    Friend WithEvents VolgendeKnopEsp As System.Windows.Forms.Button
    Friend WithEvents Teller As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents VinjetKnop As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents FiguurAan As System.Windows.Forms.Button
    Friend WithEvents FiguurWeg As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents KV_knop As System.Windows.Forms.Button
    Friend WithEvents AlfaKnop As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AnglioAnglujoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip6 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip7 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FranciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GermanioGermanujoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HispanioHispanujoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalioItalujoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HungarioHungarujoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NedelandoFlandrioFlandrujoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip8 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PortugalioPortugalujoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VorigeKnopEsp As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
