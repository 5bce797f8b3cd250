<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vignet_Esp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vignet_Esp))
        Me.AnderWoordKnop = New System.Windows.Forms.Button
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Lijst2 = New System.Windows.Forms.ListBox
        Me.KeuzeText = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'AnderWoordKnop
        '
        Me.AnderWoordKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.AnderWoordKnop.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AnderWoordKnop.Font = New System.Drawing.Font("UKVortaro", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnderWoordKnop.Location = New System.Drawing.Point(6, 595)
        Me.AnderWoordKnop.Name = "AnderWoordKnop"
        Me.AnderWoordKnop.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordKnop.TabIndex = 176
        Me.AnderWoordKnop.Text = "╘"
        Me.AnderWoordKnop.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Menu
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OK_Button.Font = New System.Drawing.Font("UKVortaro", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(951, 595)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(60, 50)
        Me.OK_Button.TabIndex = 175
        Me.OK_Button.Text = "║"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Lijst2
        '
        Me.Lijst2.BackColor = System.Drawing.SystemColors.GrayText
        Me.Lijst2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lijst2.ColumnWidth = 250
        Me.Lijst2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Lijst2.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lijst2.ForeColor = System.Drawing.Color.White
        Me.Lijst2.FormattingEnabled = True
        Me.Lijst2.HorizontalScrollbar = True
        Me.Lijst2.ItemHeight = 24
        Me.Lijst2.Location = New System.Drawing.Point(6, 40)
        Me.Lijst2.Margin = New System.Windows.Forms.Padding(10)
        Me.Lijst2.MultiColumn = True
        Me.Lijst2.Name = "Lijst2"
        Me.Lijst2.Size = New System.Drawing.Size(1006, 432)
        Me.Lijst2.TabIndex = 173
        Me.Lijst2.TabStop = False
        '
        'KeuzeText
        '
        Me.KeuzeText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeuzeText.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeuzeText.ForeColor = System.Drawing.Color.Red
        Me.KeuzeText.Location = New System.Drawing.Point(6, 5)
        Me.KeuzeText.Margin = New System.Windows.Forms.Padding(2, 7, 2, 7)
        Me.KeuzeText.Multiline = True
        Me.KeuzeText.Name = "KeuzeText"
        Me.KeuzeText.Size = New System.Drawing.Size(1005, 32)
        Me.KeuzeText.TabIndex = 20
        Me.KeuzeText.TabStop = False
        Me.KeuzeText.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.RichTextBox1.Font = New System.Drawing.Font("UKVortaro", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Green
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 40)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RichTextBox1.Size = New System.Drawing.Size(1005, 549)
        Me.RichTextBox1.TabIndex = 177
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.UseWaitCursor = True
        Me.RichTextBox1.Visible = False
        '
        'Vignet_Esp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.CancelButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(1019, 650)
        Me.ControlBox = False
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.AnderWoordKnop)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Lijst2)
        Me.Controls.Add(Me.KeuzeText)
        Me.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 7, 2, 7)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vignet_Esp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Serĉado de vinjetoj en la Kompleta Vortaro kun pli ol 17 000 kapvortoj"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AnderWoordKnop As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Lijst2 As System.Windows.Forms.ListBox
    Friend WithEvents KeuzeText As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
