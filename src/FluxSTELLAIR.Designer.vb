<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluxSTELLAIR
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluxSTELLAIR))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Lbl_STELLAIR_PILOTE = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TBx_STELLAIR_PILOTE_PORT = New System.Windows.Forms.TextBox
        Me.TBx_STELLAIR_PILOTE_IP = New System.Windows.Forms.TextBox
        Me.PBx_STELLAIR_PILOTE_IP = New System.Windows.Forms.PictureBox
        Me.TB_Inter = New System.Windows.Forms.TextBox
        Me.Lbl_STELLAIR_PROD = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TBx_STELLAIR_PROD_PORT = New System.Windows.Forms.TextBox
        Me.TBx_STELLAIR_PROD_IP = New System.Windows.Forms.TextBox
        Me.PBx_STELLAIR_PROD_IP = New System.Windows.Forms.PictureBox
        Me.TBx_STELLAIR_PILOTE_URL = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PBx_STELLAIR_PILOTE_URL = New System.Windows.Forms.PictureBox
        Me.TBx_STELLAIR_PROD_URL = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PBx_STELLAIR_PROD_URL = New System.Windows.Forms.PictureBox
        CType(Me.PBx_STELLAIR_PILOTE_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_STELLAIR_PROD_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_STELLAIR_PILOTE_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_STELLAIR_PROD_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(122, 96)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(1, 13)
        Me.TextBox1.TabIndex = 144
        '
        'Lbl_STELLAIR_PILOTE
        '
        Me.Lbl_STELLAIR_PILOTE.AutoSize = True
        Me.Lbl_STELLAIR_PILOTE.Location = New System.Drawing.Point(18, 80)
        Me.Lbl_STELLAIR_PILOTE.Name = "Lbl_STELLAIR_PILOTE"
        Me.Lbl_STELLAIR_PILOTE.Size = New System.Drawing.Size(39, 13)
        Me.Lbl_STELLAIR_PILOTE.TabIndex = 148
        Me.Lbl_STELLAIR_PILOTE.Text = "Pilote :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(81, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 149
        Me.Label2.Text = "IP-Port"
        '
        'TBx_STELLAIR_PILOTE_PORT
        '
        Me.TBx_STELLAIR_PILOTE_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_STELLAIR_PILOTE_PORT.Location = New System.Drawing.Point(288, 77)
        Me.TBx_STELLAIR_PILOTE_PORT.Name = "TBx_STELLAIR_PILOTE_PORT"
        Me.TBx_STELLAIR_PILOTE_PORT.ReadOnly = True
        Me.TBx_STELLAIR_PILOTE_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_STELLAIR_PILOTE_PORT.TabIndex = 146
        Me.TBx_STELLAIR_PILOTE_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_STELLAIR_PILOTE_IP
        '
        Me.TBx_STELLAIR_PILOTE_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_STELLAIR_PILOTE_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_STELLAIR_PILOTE_IP.Location = New System.Drawing.Point(124, 77)
        Me.TBx_STELLAIR_PILOTE_IP.Name = "TBx_STELLAIR_PILOTE_IP"
        Me.TBx_STELLAIR_PILOTE_IP.ReadOnly = True
        Me.TBx_STELLAIR_PILOTE_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_STELLAIR_PILOTE_IP.TabIndex = 145
        Me.TBx_STELLAIR_PILOTE_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_STELLAIR_PILOTE_IP
        '
        Me.PBx_STELLAIR_PILOTE_IP.Image = CType(resources.GetObject("PBx_STELLAIR_PILOTE_IP.Image"), System.Drawing.Image)
        Me.PBx_STELLAIR_PILOTE_IP.Location = New System.Drawing.Point(351, 72)
        Me.PBx_STELLAIR_PILOTE_IP.Name = "PBx_STELLAIR_PILOTE_IP"
        Me.PBx_STELLAIR_PILOTE_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_STELLAIR_PILOTE_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_STELLAIR_PILOTE_IP.TabIndex = 147
        Me.PBx_STELLAIR_PILOTE_IP.TabStop = False
        Me.PBx_STELLAIR_PILOTE_IP.Visible = False
        '
        'TB_Inter
        '
        Me.TB_Inter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Inter.Enabled = False
        Me.TB_Inter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TB_Inter.Location = New System.Drawing.Point(122, 66)
        Me.TB_Inter.Name = "TB_Inter"
        Me.TB_Inter.Size = New System.Drawing.Size(1, 13)
        Me.TB_Inter.TabIndex = 138
        '
        'Lbl_STELLAIR_PROD
        '
        Me.Lbl_STELLAIR_PROD.AutoSize = True
        Me.Lbl_STELLAIR_PROD.Location = New System.Drawing.Point(18, 18)
        Me.Lbl_STELLAIR_PROD.Name = "Lbl_STELLAIR_PROD"
        Me.Lbl_STELLAIR_PROD.Size = New System.Drawing.Size(64, 13)
        Me.Lbl_STELLAIR_PROD.TabIndex = 142
        Me.Lbl_STELLAIR_PROD.Text = "Production :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(81, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = "IP-Port"
        '
        'TBx_STELLAIR_PROD_PORT
        '
        Me.TBx_STELLAIR_PROD_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_STELLAIR_PROD_PORT.Location = New System.Drawing.Point(288, 15)
        Me.TBx_STELLAIR_PROD_PORT.Name = "TBx_STELLAIR_PROD_PORT"
        Me.TBx_STELLAIR_PROD_PORT.ReadOnly = True
        Me.TBx_STELLAIR_PROD_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_STELLAIR_PROD_PORT.TabIndex = 140
        Me.TBx_STELLAIR_PROD_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_STELLAIR_PROD_IP
        '
        Me.TBx_STELLAIR_PROD_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_STELLAIR_PROD_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_STELLAIR_PROD_IP.Location = New System.Drawing.Point(124, 15)
        Me.TBx_STELLAIR_PROD_IP.Name = "TBx_STELLAIR_PROD_IP"
        Me.TBx_STELLAIR_PROD_IP.ReadOnly = True
        Me.TBx_STELLAIR_PROD_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_STELLAIR_PROD_IP.TabIndex = 139
        Me.TBx_STELLAIR_PROD_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_STELLAIR_PROD_IP
        '
        Me.PBx_STELLAIR_PROD_IP.Image = CType(resources.GetObject("PBx_STELLAIR_PROD_IP.Image"), System.Drawing.Image)
        Me.PBx_STELLAIR_PROD_IP.Location = New System.Drawing.Point(351, 10)
        Me.PBx_STELLAIR_PROD_IP.Name = "PBx_STELLAIR_PROD_IP"
        Me.PBx_STELLAIR_PROD_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_STELLAIR_PROD_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_STELLAIR_PROD_IP.TabIndex = 141
        Me.PBx_STELLAIR_PROD_IP.TabStop = False
        Me.PBx_STELLAIR_PROD_IP.Visible = False
        '
        'TBx_STELLAIR_PILOTE_URL
        '
        Me.TBx_STELLAIR_PILOTE_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_STELLAIR_PILOTE_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_STELLAIR_PILOTE_URL.Location = New System.Drawing.Point(124, 102)
        Me.TBx_STELLAIR_PILOTE_URL.Name = "TBx_STELLAIR_PILOTE_URL"
        Me.TBx_STELLAIR_PILOTE_URL.ReadOnly = True
        Me.TBx_STELLAIR_PILOTE_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_STELLAIR_PILOTE_URL.TabIndex = 150
        Me.TBx_STELLAIR_PILOTE_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(91, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "URL"
        '
        'PBx_STELLAIR_PILOTE_URL
        '
        Me.PBx_STELLAIR_PILOTE_URL.Image = CType(resources.GetObject("PBx_STELLAIR_PILOTE_URL.Image"), System.Drawing.Image)
        Me.PBx_STELLAIR_PILOTE_URL.Location = New System.Drawing.Point(351, 99)
        Me.PBx_STELLAIR_PILOTE_URL.Name = "PBx_STELLAIR_PILOTE_URL"
        Me.PBx_STELLAIR_PILOTE_URL.Size = New System.Drawing.Size(25, 25)
        Me.PBx_STELLAIR_PILOTE_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_STELLAIR_PILOTE_URL.TabIndex = 151
        Me.PBx_STELLAIR_PILOTE_URL.TabStop = False
        Me.PBx_STELLAIR_PILOTE_URL.Visible = False
        '
        'TBx_STELLAIR_PROD_URL
        '
        Me.TBx_STELLAIR_PROD_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_STELLAIR_PROD_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_STELLAIR_PROD_URL.Location = New System.Drawing.Point(124, 40)
        Me.TBx_STELLAIR_PROD_URL.Name = "TBx_STELLAIR_PROD_URL"
        Me.TBx_STELLAIR_PROD_URL.ReadOnly = True
        Me.TBx_STELLAIR_PROD_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_STELLAIR_PROD_URL.TabIndex = 153
        Me.TBx_STELLAIR_PROD_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(91, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "URL"
        '
        'PBx_STELLAIR_PROD_URL
        '
        Me.PBx_STELLAIR_PROD_URL.Image = CType(resources.GetObject("PBx_STELLAIR_PROD_URL.Image"), System.Drawing.Image)
        Me.PBx_STELLAIR_PROD_URL.Location = New System.Drawing.Point(351, 37)
        Me.PBx_STELLAIR_PROD_URL.Name = "PBx_STELLAIR_PROD_URL"
        Me.PBx_STELLAIR_PROD_URL.Size = New System.Drawing.Size(25, 25)
        Me.PBx_STELLAIR_PROD_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_STELLAIR_PROD_URL.TabIndex = 154
        Me.PBx_STELLAIR_PROD_URL.TabStop = False
        Me.PBx_STELLAIR_PROD_URL.Visible = False
        '
        'FluxSTELLAIR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 134)
        Me.Controls.Add(Me.TBx_STELLAIR_PROD_URL)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PBx_STELLAIR_PROD_URL)
        Me.Controls.Add(Me.TBx_STELLAIR_PILOTE_URL)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PBx_STELLAIR_PILOTE_URL)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Lbl_STELLAIR_PILOTE)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TBx_STELLAIR_PILOTE_PORT)
        Me.Controls.Add(Me.TBx_STELLAIR_PILOTE_IP)
        Me.Controls.Add(Me.PBx_STELLAIR_PILOTE_IP)
        Me.Controls.Add(Me.TB_Inter)
        Me.Controls.Add(Me.Lbl_STELLAIR_PROD)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TBx_STELLAIR_PROD_PORT)
        Me.Controls.Add(Me.TBx_STELLAIR_PROD_IP)
        Me.Controls.Add(Me.PBx_STELLAIR_PROD_IP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FluxSTELLAIR"
        Me.Text = "Item STELLAIR"
        CType(Me.PBx_STELLAIR_PILOTE_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_STELLAIR_PROD_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_STELLAIR_PILOTE_URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_STELLAIR_PROD_URL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_STELLAIR_PILOTE As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBx_STELLAIR_PILOTE_PORT As System.Windows.Forms.TextBox
    Friend WithEvents TBx_STELLAIR_PILOTE_IP As System.Windows.Forms.TextBox
    Friend WithEvents PBx_STELLAIR_PILOTE_IP As System.Windows.Forms.PictureBox
    Friend WithEvents TB_Inter As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_STELLAIR_PROD As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TBx_STELLAIR_PROD_PORT As System.Windows.Forms.TextBox
    Friend WithEvents TBx_STELLAIR_PROD_IP As System.Windows.Forms.TextBox
    Friend WithEvents PBx_STELLAIR_PROD_IP As System.Windows.Forms.PictureBox
    Friend WithEvents TBx_STELLAIR_PILOTE_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PBx_STELLAIR_PILOTE_URL As System.Windows.Forms.PictureBox
    Friend WithEvents TBx_STELLAIR_PROD_URL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PBx_STELLAIR_PROD_URL As System.Windows.Forms.PictureBox
End Class
