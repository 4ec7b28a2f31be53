<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluxHELIO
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluxHELIO))
        Me.TBx_HELIO_AXIS_PORT = New System.Windows.Forms.TextBox()
        Me.TBx_HELIO_AXIS_IP = New System.Windows.Forms.TextBox()
        Me.TB_Inter = New System.Windows.Forms.TextBox()
        Me.Lbl_HELIO_ePortal = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Pic_HELIO_ePortal = New System.Windows.Forms.PictureBox()
        Me.TBx_HELIO_ePortal_URL = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PBx_HELIO_AXIS_IP = New System.Windows.Forms.PictureBox()
        CType(Me.Pic_HELIO_ePortal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_HELIO_AXIS_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TBx_HELIO_AXIS_PORT
        '
        Me.TBx_HELIO_AXIS_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_HELIO_AXIS_PORT.Location = New System.Drawing.Point(297, 19)
        Me.TBx_HELIO_AXIS_PORT.Name = "TBx_HELIO_AXIS_PORT"
        Me.TBx_HELIO_AXIS_PORT.ReadOnly = True
        Me.TBx_HELIO_AXIS_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_HELIO_AXIS_PORT.TabIndex = 58
        Me.TBx_HELIO_AXIS_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_HELIO_AXIS_IP
        '
        Me.TBx_HELIO_AXIS_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_HELIO_AXIS_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_HELIO_AXIS_IP.Location = New System.Drawing.Point(133, 19)
        Me.TBx_HELIO_AXIS_IP.Name = "TBx_HELIO_AXIS_IP"
        Me.TBx_HELIO_AXIS_IP.ReadOnly = True
        Me.TBx_HELIO_AXIS_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_HELIO_AXIS_IP.TabIndex = 56
        Me.TBx_HELIO_AXIS_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB_Inter
        '
        Me.TB_Inter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Inter.Enabled = False
        Me.TB_Inter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TB_Inter.Location = New System.Drawing.Point(131, 38)
        Me.TB_Inter.Name = "TB_Inter"
        Me.TB_Inter.Size = New System.Drawing.Size(1, 13)
        Me.TB_Inter.TabIndex = 40
        '
        'Lbl_HELIO_ePortal
        '
        Me.Lbl_HELIO_ePortal.AutoSize = True
        Me.Lbl_HELIO_ePortal.Location = New System.Drawing.Point(27, 52)
        Me.Lbl_HELIO_ePortal.Name = "Lbl_HELIO_ePortal"
        Me.Lbl_HELIO_ePortal.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_HELIO_ePortal.TabIndex = 159
        Me.Lbl_HELIO_ePortal.Text = "ePortal:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(100, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(29, 13)
        Me.Label67.TabIndex = 158
        Me.Label67.Text = "URL"
        '
        'Pic_HELIO_ePortal
        '
        Me.Pic_HELIO_ePortal.Image = CType(resources.GetObject("Pic_HELIO_ePortal.Image"), System.Drawing.Image)
        Me.Pic_HELIO_ePortal.Location = New System.Drawing.Point(361, 47)
        Me.Pic_HELIO_ePortal.Name = "Pic_HELIO_ePortal"
        Me.Pic_HELIO_ePortal.Size = New System.Drawing.Size(25, 25)
        Me.Pic_HELIO_ePortal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_HELIO_ePortal.TabIndex = 157
        Me.Pic_HELIO_ePortal.TabStop = False
        Me.Pic_HELIO_ePortal.Visible = False
        '
        'TBx_HELIO_ePortal_URL
        '
        Me.TBx_HELIO_ePortal_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_HELIO_ePortal_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_HELIO_ePortal_URL.Location = New System.Drawing.Point(133, 49)
        Me.TBx_HELIO_ePortal_URL.Name = "TBx_HELIO_ePortal_URL"
        Me.TBx_HELIO_ePortal_URL.ReadOnly = True
        Me.TBx_HELIO_ePortal_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_HELIO_ePortal_URL.TabIndex = 156
        Me.TBx_HELIO_ePortal_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(90, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "IP-Port"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(27, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(34, 13)
        Me.Label50.TabIndex = 124
        Me.Label50.Text = "AXIS:"
        '
        'PBx_HELIO_AXIS_IP
        '
        Me.PBx_HELIO_AXIS_IP.Image = CType(resources.GetObject("PBx_HELIO_AXIS_IP.Image"), System.Drawing.Image)
        Me.PBx_HELIO_AXIS_IP.Location = New System.Drawing.Point(360, 14)
        Me.PBx_HELIO_AXIS_IP.Name = "PBx_HELIO_AXIS_IP"
        Me.PBx_HELIO_AXIS_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_HELIO_AXIS_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_HELIO_AXIS_IP.TabIndex = 72
        Me.PBx_HELIO_AXIS_IP.TabStop = False
        Me.PBx_HELIO_AXIS_IP.Visible = False
        '
        'FluxHELIO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 86)
        Me.Controls.Add(Me.Lbl_HELIO_ePortal)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Pic_HELIO_ePortal)
        Me.Controls.Add(Me.TB_Inter)
        Me.Controls.Add(Me.TBx_HELIO_ePortal_URL)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TBx_HELIO_AXIS_PORT)
        Me.Controls.Add(Me.TBx_HELIO_AXIS_IP)
        Me.Controls.Add(Me.PBx_HELIO_AXIS_IP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FluxHELIO"
        Me.Text = "Serveur monétique HELIO"
        CType(Me.Pic_HELIO_ePortal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_HELIO_AXIS_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TBx_HELIO_AXIS_PORT As TextBox
    Friend WithEvents TBx_HELIO_AXIS_IP As TextBox
    Friend WithEvents TB_Inter As TextBox
    Friend WithEvents PBx_HELIO_AXIS_IP As PictureBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Lbl_HELIO_ePortal As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Pic_HELIO_ePortal As PictureBox
    Friend WithEvents TBx_HELIO_ePortal_URL As TextBox
End Class
