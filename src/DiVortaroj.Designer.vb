<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiVortaroj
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiVortaroj))
        Me.Lijst = New System.Windows.Forms.ListBox
        Me.TextWoord = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Teller = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.VolgendeKnopEsp = New System.Windows.Forms.Button
        Me.VorigeKnopEsp = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ZoekenKnopEsp = New System.Windows.Forms.Button
        Me.AnderWoordEsp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lijst
        '
        Me.Lijst.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lijst.FormattingEnabled = True
        Me.Lijst.ItemHeight = 21
        Me.Lijst.Location = New System.Drawing.Point(7, 4)
        Me.Lijst.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Lijst.MultiColumn = True
        Me.Lijst.Name = "Lijst"
        Me.Lijst.Size = New System.Drawing.Size(185, 613)
        Me.Lijst.TabIndex = 2
        '
        'TextWoord
        '
        Me.TextWoord.AcceptsReturn = True
        Me.TextWoord.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextWoord.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextWoord.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWoord.ForeColor = System.Drawing.Color.Red
        Me.TextWoord.Location = New System.Drawing.Point(200, 56)
        Me.TextWoord.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.TextWoord.MaxLength = 30
        Me.TextWoord.Multiline = True
        Me.TextWoord.Name = "TextWoord"
        Me.TextWoord.Size = New System.Drawing.Size(252, 28)
        Me.TextWoord.TabIndex = 0
        Me.TextWoord.WordWrap = False
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Red
        Me.TextBox6.Location = New System.Drawing.Point(456, 56)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(243, 28)
        Me.TextBox6.TabIndex = 199
        Me.TextBox6.TabStop = False
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ProgressBar1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ProgressBar1.Location = New System.Drawing.Point(200, 86)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(706, 12)
        Me.ProgressBar1.TabIndex = 200
        '
        'Teller
        '
        Me.Teller.BackColor = System.Drawing.Color.CadetBlue
        Me.Teller.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teller.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Teller.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Teller.Location = New System.Drawing.Point(703, 55)
        Me.Teller.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Teller.Multiline = True
        Me.Teller.Name = "Teller"
        Me.Teller.Size = New System.Drawing.Size(169, 29)
        Me.Teller.TabIndex = 201
        Me.Teller.TabStop = False
        Me.Teller.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Green
        Me.TextBox3.Location = New System.Drawing.Point(200, 101)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(706, 514)
        Me.TextBox3.TabIndex = 202
        Me.TextBox3.TabStop = False
        '
        'VolgendeKnopEsp
        '
        Me.VolgendeKnopEsp.BackColor = System.Drawing.Color.PowderBlue
        Me.VolgendeKnopEsp.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolgendeKnopEsp.ForeColor = System.Drawing.Color.Black
        Me.VolgendeKnopEsp.Location = New System.Drawing.Point(386, 4)
        Me.VolgendeKnopEsp.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.VolgendeKnopEsp.Name = "VolgendeKnopEsp"
        Me.VolgendeKnopEsp.Size = New System.Drawing.Size(60, 50)
        Me.VolgendeKnopEsp.TabIndex = 207
        Me.VolgendeKnopEsp.Text = "╓"
        Me.VolgendeKnopEsp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.VolgendeKnopEsp.UseVisualStyleBackColor = False
        Me.VolgendeKnopEsp.Visible = False
        '
        'VorigeKnopEsp
        '
        Me.VorigeKnopEsp.BackColor = System.Drawing.Color.PowderBlue
        Me.VorigeKnopEsp.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VorigeKnopEsp.ForeColor = System.Drawing.Color.Black
        Me.VorigeKnopEsp.Location = New System.Drawing.Point(324, 4)
        Me.VorigeKnopEsp.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.VorigeKnopEsp.Name = "VorigeKnopEsp"
        Me.VorigeKnopEsp.Size = New System.Drawing.Size(60, 50)
        Me.VorigeKnopEsp.TabIndex = 206
        Me.VorigeKnopEsp.Text = "╒"
        Me.VorigeKnopEsp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.VorigeKnopEsp.UseVisualStyleBackColor = False
        Me.VorigeKnopEsp.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.Color.PowderBlue
        Me.Button2.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(913, 567)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 50)
        Me.Button2.TabIndex = 204
        Me.Button2.Text = "║"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ZoekenKnopEsp
        '
        Me.ZoekenKnopEsp.BackColor = System.Drawing.Color.PowderBlue
        Me.ZoekenKnopEsp.Font = New System.Drawing.Font("UKVortaro", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoekenKnopEsp.ForeColor = System.Drawing.Color.Black
        Me.ZoekenKnopEsp.Location = New System.Drawing.Point(200, 4)
        Me.ZoekenKnopEsp.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.ZoekenKnopEsp.Name = "ZoekenKnopEsp"
        Me.ZoekenKnopEsp.Size = New System.Drawing.Size(60, 50)
        Me.ZoekenKnopEsp.TabIndex = 100
        Me.ZoekenKnopEsp.Text = "╗"
        Me.ZoekenKnopEsp.UseVisualStyleBackColor = False
        '
        'AnderWoordEsp
        '
        Me.AnderWoordEsp.BackColor = System.Drawing.Color.PowderBlue
        Me.AnderWoordEsp.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnderWoordEsp.ForeColor = System.Drawing.Color.Black
        Me.AnderWoordEsp.Location = New System.Drawing.Point(262, 4)
        Me.AnderWoordEsp.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.AnderWoordEsp.Name = "AnderWoordEsp"
        Me.AnderWoordEsp.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordEsp.TabIndex = 210
        Me.AnderWoordEsp.Text = "╘"
        Me.AnderWoordEsp.UseVisualStyleBackColor = False
        Me.AnderWoordEsp.Visible = False
        '
        'DiVortaroj
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.ClientSize = New System.Drawing.Size(978, 626)
        Me.ControlBox = False
        Me.Controls.Add(Me.AnderWoordEsp)
        Me.Controls.Add(Me.ZoekenKnopEsp)
        Me.Controls.Add(Me.VolgendeKnopEsp)
        Me.Controls.Add(Me.VorigeKnopEsp)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Teller)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextWoord)
        Me.Controls.Add(Me.Lijst)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiVortaroj"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Diversaj Vortaroj: Esperanto,  Hungara, Itala, Nederlanda, Franca, Germ" & _
            "anan,  Portugalo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lijst As System.Windows.Forms.ListBox
    Friend WithEvents TextWoord As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Teller As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents VolgendeKnopEsp As System.Windows.Forms.Button
    Friend WithEvents VorigeKnopEsp As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ZoekenKnopEsp As System.Windows.Forms.Button
    Friend WithEvents AnderWoordEsp As System.Windows.Forms.Button
End Class
