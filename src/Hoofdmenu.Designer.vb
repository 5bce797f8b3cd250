<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hoofdmenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hoofdmenu))
        Me.EsperantoKnop = New System.Windows.Forms.Button
        Me.ListoKnop = New System.Windows.Forms.Button
        Me.TekstoKnop = New System.Windows.Forms.Button
        Me.VinjetKnop = New System.Windows.Forms.Button
        Me.AnglaKnop = New System.Windows.Forms.Button
        Me.FrancaKnop = New System.Windows.Forms.Button
        Me.GermanaKnop = New System.Windows.Forms.Button
        Me.HispanaKnop = New System.Windows.Forms.Button
        Me.HungaraKnop = New System.Windows.Forms.Button
        Me.ItalaKnop = New System.Windows.Forms.Button
        Me.NederlandaKnop = New System.Windows.Forms.Button
        Me.PortugalaKnop = New System.Windows.Forms.Button
        Me.HelpKnop = New System.Windows.Forms.Button
        Me.FinoKnop = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'EsperantoKnop
        '
        Me.EsperantoKnop.BackColor = System.Drawing.SystemColors.Control
        Me.EsperantoKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsperantoKnop.ForeColor = System.Drawing.Color.Black
        Me.EsperantoKnop.Location = New System.Drawing.Point(12, 12)
        Me.EsperantoKnop.Name = "EsperantoKnop"
        Me.EsperantoKnop.Size = New System.Drawing.Size(240, 50)
        Me.EsperantoKnop.TabIndex = 0
        Me.EsperantoKnop.Text = "Kompleta Vortaro"
        Me.EsperantoKnop.UseVisualStyleBackColor = False
        '
        'ListoKnop
        '
        Me.ListoKnop.BackColor = System.Drawing.SystemColors.Control
        Me.ListoKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListoKnop.ForeColor = System.Drawing.Color.Black
        Me.ListoKnop.Location = New System.Drawing.Point(12, 70)
        Me.ListoKnop.Name = "ListoKnop"
        Me.ListoKnop.Size = New System.Drawing.Size(240, 50)
        Me.ListoKnop.TabIndex = 1
        Me.ListoKnop.Text = "Serĉado en listo"
        Me.ListoKnop.UseVisualStyleBackColor = False
        '
        'TekstoKnop
        '
        Me.TekstoKnop.BackColor = System.Drawing.SystemColors.Control
        Me.TekstoKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TekstoKnop.ForeColor = System.Drawing.Color.Black
        Me.TekstoKnop.Location = New System.Drawing.Point(12, 128)
        Me.TekstoKnop.Name = "TekstoKnop"
        Me.TekstoKnop.Size = New System.Drawing.Size(240, 50)
        Me.TekstoKnop.TabIndex = 2
        Me.TekstoKnop.Text = "Serĉado en teksto"
        Me.TekstoKnop.UseVisualStyleBackColor = False
        '
        'VinjetKnop
        '
        Me.VinjetKnop.BackColor = System.Drawing.SystemColors.Control
        Me.VinjetKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VinjetKnop.ForeColor = System.Drawing.Color.Black
        Me.VinjetKnop.Location = New System.Drawing.Point(12, 186)
        Me.VinjetKnop.Name = "VinjetKnop"
        Me.VinjetKnop.Size = New System.Drawing.Size(240, 50)
        Me.VinjetKnop.TabIndex = 3
        Me.VinjetKnop.Text = "Vinjetoj"
        Me.VinjetKnop.UseVisualStyleBackColor = False
        '
        'AnglaKnop
        '
        Me.AnglaKnop.BackColor = System.Drawing.SystemColors.Control
        Me.AnglaKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnglaKnop.ForeColor = System.Drawing.Color.Black
        Me.AnglaKnop.Location = New System.Drawing.Point(270, 12)
        Me.AnglaKnop.Name = "AnglaKnop"
        Me.AnglaKnop.Size = New System.Drawing.Size(119, 50)
        Me.AnglaKnop.TabIndex = 4
        Me.AnglaKnop.Text = "angla"
        Me.AnglaKnop.UseVisualStyleBackColor = False
        '
        'FrancaKnop
        '
        Me.FrancaKnop.BackColor = System.Drawing.SystemColors.Control
        Me.FrancaKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrancaKnop.ForeColor = System.Drawing.Color.Black
        Me.FrancaKnop.Location = New System.Drawing.Point(395, 12)
        Me.FrancaKnop.Name = "FrancaKnop"
        Me.FrancaKnop.Size = New System.Drawing.Size(119, 50)
        Me.FrancaKnop.TabIndex = 5
        Me.FrancaKnop.Text = "franca"
        Me.FrancaKnop.UseVisualStyleBackColor = False
        '
        'GermanaKnop
        '
        Me.GermanaKnop.BackColor = System.Drawing.SystemColors.Control
        Me.GermanaKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GermanaKnop.ForeColor = System.Drawing.Color.Black
        Me.GermanaKnop.Location = New System.Drawing.Point(270, 70)
        Me.GermanaKnop.Name = "GermanaKnop"
        Me.GermanaKnop.Size = New System.Drawing.Size(119, 50)
        Me.GermanaKnop.TabIndex = 6
        Me.GermanaKnop.Text = "germana"
        Me.GermanaKnop.UseVisualStyleBackColor = False
        '
        'HispanaKnop
        '
        Me.HispanaKnop.BackColor = System.Drawing.SystemColors.Control
        Me.HispanaKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HispanaKnop.ForeColor = System.Drawing.Color.Black
        Me.HispanaKnop.Location = New System.Drawing.Point(395, 70)
        Me.HispanaKnop.Name = "HispanaKnop"
        Me.HispanaKnop.Size = New System.Drawing.Size(119, 50)
        Me.HispanaKnop.TabIndex = 7
        Me.HispanaKnop.Text = "hispana"
        Me.HispanaKnop.UseVisualStyleBackColor = False
        '
        'HungaraKnop
        '
        Me.HungaraKnop.BackColor = System.Drawing.SystemColors.Control
        Me.HungaraKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HungaraKnop.ForeColor = System.Drawing.Color.Black
        Me.HungaraKnop.Location = New System.Drawing.Point(270, 128)
        Me.HungaraKnop.Name = "HungaraKnop"
        Me.HungaraKnop.Size = New System.Drawing.Size(119, 50)
        Me.HungaraKnop.TabIndex = 8
        Me.HungaraKnop.Text = "hungara"
        Me.HungaraKnop.UseVisualStyleBackColor = False
        '
        'ItalaKnop
        '
        Me.ItalaKnop.BackColor = System.Drawing.SystemColors.Control
        Me.ItalaKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItalaKnop.ForeColor = System.Drawing.Color.Black
        Me.ItalaKnop.Location = New System.Drawing.Point(395, 128)
        Me.ItalaKnop.Name = "ItalaKnop"
        Me.ItalaKnop.Size = New System.Drawing.Size(119, 50)
        Me.ItalaKnop.TabIndex = 9
        Me.ItalaKnop.Text = "itala"
        Me.ItalaKnop.UseVisualStyleBackColor = False
        '
        'NederlandaKnop
        '
        Me.NederlandaKnop.BackColor = System.Drawing.SystemColors.Control
        Me.NederlandaKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NederlandaKnop.ForeColor = System.Drawing.Color.Black
        Me.NederlandaKnop.Location = New System.Drawing.Point(270, 186)
        Me.NederlandaKnop.Name = "NederlandaKnop"
        Me.NederlandaKnop.Size = New System.Drawing.Size(119, 50)
        Me.NederlandaKnop.TabIndex = 10
        Me.NederlandaKnop.Text = "nederlanda"
        Me.NederlandaKnop.UseVisualStyleBackColor = False
        '
        'PortugalaKnop
        '
        Me.PortugalaKnop.BackColor = System.Drawing.SystemColors.Control
        Me.PortugalaKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortugalaKnop.ForeColor = System.Drawing.Color.Black
        Me.PortugalaKnop.Location = New System.Drawing.Point(395, 186)
        Me.PortugalaKnop.Name = "PortugalaKnop"
        Me.PortugalaKnop.Size = New System.Drawing.Size(119, 50)
        Me.PortugalaKnop.TabIndex = 11
        Me.PortugalaKnop.Text = "portugala"
        Me.PortugalaKnop.UseVisualStyleBackColor = False
        '
        'HelpKnop
        '
        Me.HelpKnop.BackColor = System.Drawing.SystemColors.Control
        Me.HelpKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpKnop.ForeColor = System.Drawing.Color.Black
        Me.HelpKnop.Location = New System.Drawing.Point(12, 262)
        Me.HelpKnop.Name = "HelpKnop"
        Me.HelpKnop.Size = New System.Drawing.Size(240, 50)
        Me.HelpKnop.TabIndex = 12
        Me.HelpKnop.Text = "Helpo"
        Me.HelpKnop.UseVisualStyleBackColor = False
        '
        'FinoKnop
        '
        Me.FinoKnop.BackColor = System.Drawing.SystemColors.Control
        Me.FinoKnop.Font = New System.Drawing.Font("UKVortaro", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinoKnop.ForeColor = System.Drawing.Color.Black
        Me.FinoKnop.Location = New System.Drawing.Point(395, 262)
        Me.FinoKnop.Name = "FinoKnop"
        Me.FinoKnop.Size = New System.Drawing.Size(119, 50)
        Me.FinoKnop.TabIndex = 13
        Me.FinoKnop.Text = "Fino"
        Me.FinoKnop.UseVisualStyleBackColor = False
        '
        'Hoofdmenu
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(526, 324)
        Me.Controls.Add(Me.FinoKnop)
        Me.Controls.Add(Me.HelpKnop)
        Me.Controls.Add(Me.PortugalaKnop)
        Me.Controls.Add(Me.NederlandaKnop)
        Me.Controls.Add(Me.ItalaKnop)
        Me.Controls.Add(Me.HungaraKnop)
        Me.Controls.Add(Me.HispanaKnop)
        Me.Controls.Add(Me.GermanaKnop)
        Me.Controls.Add(Me.FrancaKnop)
        Me.Controls.Add(Me.AnglaKnop)
        Me.Controls.Add(Me.VinjetKnop)
        Me.Controls.Add(Me.TekstoKnop)
        Me.Controls.Add(Me.ListoKnop)
        Me.Controls.Add(Me.EsperantoKnop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Hoofdmenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Kompleta Vortaro"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EsperantoKnop As System.Windows.Forms.Button
    Friend WithEvents ListoKnop As System.Windows.Forms.Button
    Friend WithEvents TekstoKnop As System.Windows.Forms.Button
    Friend WithEvents VinjetKnop As System.Windows.Forms.Button
    Friend WithEvents AnglaKnop As System.Windows.Forms.Button
    Friend WithEvents FrancaKnop As System.Windows.Forms.Button
    Friend WithEvents GermanaKnop As System.Windows.Forms.Button
    Friend WithEvents HispanaKnop As System.Windows.Forms.Button
    Friend WithEvents HungaraKnop As System.Windows.Forms.Button
    Friend WithEvents ItalaKnop As System.Windows.Forms.Button
    Friend WithEvents NederlandaKnop As System.Windows.Forms.Button
    Friend WithEvents PortugalaKnop As System.Windows.Forms.Button
    Friend WithEvents HelpKnop As System.Windows.Forms.Button
    Friend WithEvents FinoKnop As System.Windows.Forms.Button
End Class
