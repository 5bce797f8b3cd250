<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class List_Esp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(List_Esp))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TextWoord = New System.Windows.Forms.TextBox
        Me.ZoekKnop = New System.Windows.Forms.Button
        Me.TextVolledigWoord = New System.Windows.Forms.TextBox
        Me.AnderWoordKnop = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Eraro = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Lijst1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button7 = New System.Windows.Forms.Button
        CType(Me.Lijst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextWoord
        '
        Me.TextWoord.AcceptsReturn = True
        Me.TextWoord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextWoord.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextWoord.ForeColor = System.Drawing.Color.Red
        Me.TextWoord.Location = New System.Drawing.Point(10, 11)
        Me.TextWoord.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextWoord.Multiline = True
        Me.TextWoord.Name = "TextWoord"
        Me.TextWoord.Size = New System.Drawing.Size(874, 28)
        Me.TextWoord.TabIndex = 0
        '
        'ZoekKnop
        '
        Me.ZoekKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.ZoekKnop.Font = New System.Drawing.Font("UKVortaro", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoekKnop.Location = New System.Drawing.Point(10, 542)
        Me.ZoekKnop.Margin = New System.Windows.Forms.Padding(1, 5, 1, 5)
        Me.ZoekKnop.Name = "ZoekKnop"
        Me.ZoekKnop.Size = New System.Drawing.Size(60, 50)
        Me.ZoekKnop.TabIndex = 2
        Me.ZoekKnop.Text = "╗"
        Me.ZoekKnop.UseVisualStyleBackColor = False
        '
        'TextVolledigWoord
        '
        Me.TextVolledigWoord.BackColor = System.Drawing.SystemColors.GrayText
        Me.TextVolledigWoord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVolledigWoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextVolledigWoord.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVolledigWoord.ForeColor = System.Drawing.SystemColors.Window
        Me.TextVolledigWoord.Location = New System.Drawing.Point(10, 45)
        Me.TextVolledigWoord.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextVolledigWoord.Multiline = True
        Me.TextVolledigWoord.Name = "TextVolledigWoord"
        Me.TextVolledigWoord.Size = New System.Drawing.Size(848, 420)
        Me.TextVolledigWoord.TabIndex = 4
        Me.TextVolledigWoord.Text = resources.GetString("TextVolledigWoord.Text")
        '
        'AnderWoordKnop
        '
        Me.AnderWoordKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.AnderWoordKnop.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnderWoordKnop.Location = New System.Drawing.Point(10, 542)
        Me.AnderWoordKnop.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.AnderWoordKnop.Name = "AnderWoordKnop"
        Me.AnderWoordKnop.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordKnop.TabIndex = 5
        Me.AnderWoordKnop.Text = "╘"
        Me.AnderWoordKnop.UseVisualStyleBackColor = False
        Me.AnderWoordKnop.Visible = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Menu
        Me.Button3.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(824, 542)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 50)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "║"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Menu
        Me.Button5.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(687, 542)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 50)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "æ ø ð å þ ý"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Eraro
        '
        Me.Eraro.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Eraro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eraro.Cursor = System.Windows.Forms.Cursors.Default
        Me.Eraro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Eraro.ForeColor = System.Drawing.Color.Black
        Me.Eraro.Location = New System.Drawing.Point(298, 292)
        Me.Eraro.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Eraro.Multiline = True
        Me.Eraro.Name = "Eraro"
        Me.Eraro.Size = New System.Drawing.Size(280, 44)
        Me.Eraro.TabIndex = 79
        Me.Eraro.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(298, 336)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(280, 29)
        Me.TextBox1.TabIndex = 80
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(298, 359)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(280, 76)
        Me.TextBox2.TabIndex = 81
        Me.TextBox2.Visible = False
        '
        'Lijst1
        '
        Me.Lijst1.AllowUserToAddRows = False
        Me.Lijst1.AllowUserToDeleteRows = False
        Me.Lijst1.AllowUserToResizeColumns = False
        Me.Lijst1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("UKVortaro", 10.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Lijst1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Lijst1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Lijst1.BackgroundColor = System.Drawing.Color.White
        Me.Lijst1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lijst1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Lijst1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("UKVortaro", 10.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Lijst1.ColumnHeadersHeight = 4
        Me.Lijst1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.Lijst1.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("UKVortaro", 10.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.NullValue = Nothing
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Lijst1.GridColor = System.Drawing.Color.DarkGray
        Me.Lijst1.Location = New System.Drawing.Point(11, 43)
        Me.Lijst1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lijst1.Name = "Lijst1"
        Me.Lijst1.ReadOnly = True
        Me.Lijst1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("UKVortaro", 10.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Lijst1.RowHeadersVisible = False
        Me.Lijst1.RowHeadersWidth = 4
        DataGridViewCellStyle6.Font = New System.Drawing.Font("UKVortaro", 10.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.Lijst1.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.RowTemplate.Height = 19
        Me.Lijst1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Lijst1.Size = New System.Drawing.Size(872, 490)
        Me.Lijst1.TabIndex = 172
        Me.Lijst1.Visible = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column1.FillWeight = 20.0!
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 5
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column2.FillWeight = 144.1625!
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(687, 542)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 50)
        Me.Button7.TabIndex = 173
        Me.Button7.Text = "æ ø ð å þ ý"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'List_Esp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(893, 599)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Lijst1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Eraro)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.AnderWoordKnop)
        Me.Controls.Add(Me.TextVolledigWoord)
        Me.Controls.Add(Me.ZoekKnop)
        Me.Controls.Add(Me.TextWoord)
        Me.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(1, 5, 1, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "List_Esp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Vasta serĉado en la listo"
        CType(Me.Lijst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextWoord As System.Windows.Forms.TextBox
    Friend WithEvents ZoekKnop As System.Windows.Forms.Button
    Friend WithEvents TextVolledigWoord As System.Windows.Forms.TextBox
    Friend WithEvents AnderWoordKnop As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Eraro As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Lijst1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
