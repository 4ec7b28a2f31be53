<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FluxDIAP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluxDIAP))
        Me.TB_Inter = New System.Windows.Forms.TextBox()
        Me.Lbl_DIAP_ePortal = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Pic_DIAP_ePortal = New System.Windows.Forms.PictureBox()
        Me.TBx_DIAP_ePortal_URL = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PBx_DIAP_PSP_IP2 = New System.Windows.Forms.PictureBox()
        Me.TBx_DIAP_PSP_IP2 = New System.Windows.Forms.TextBox()
        Me.TBx_DIAP_PSP_PORT2 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PBx_DIAP_PSP_URL = New System.Windows.Forms.PictureBox()
        Me.TBx_DIAP_PSP_URL = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PBx_DIAP_AXIS2_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_DIAP_AXIS2_IP = New System.Windows.Forms.TextBox()
        Me.TBx_DIAP_AXIS2_PORT = New System.Windows.Forms.TextBox()
        Me.PBx_DIAP_PSP_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_DIAP_PSP_IP = New System.Windows.Forms.TextBox()
        Me.TBx_DIAP_PSP_PORT = New System.Windows.Forms.TextBox()
        Me.PBx_DIAP_AXIS1_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_DIAP_AXIS1_IP = New System.Windows.Forms.TextBox()
        Me.TBx_DIAP_AXIS1_PORT = New System.Windows.Forms.TextBox()
        CType(Me.Pic_DIAP_ePortal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_DIAP_PSP_IP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_DIAP_PSP_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_DIAP_AXIS2_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_DIAP_PSP_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_DIAP_AXIS1_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TB_Inter
        '
        Me.TB_Inter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB_Inter.Enabled = False
        Me.TB_Inter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TB_Inter.Location = New System.Drawing.Point(116, 35)
        Me.TB_Inter.Name = "TB_Inter"
        Me.TB_Inter.Size = New System.Drawing.Size(1, 13)
        Me.TB_Inter.TabIndex = 40
        '
        'Lbl_DIAP_ePortal
        '
        Me.Lbl_DIAP_ePortal.AutoSize = True
        Me.Lbl_DIAP_ePortal.Location = New System.Drawing.Point(16, 177)
        Me.Lbl_DIAP_ePortal.Name = "Lbl_DIAP_ePortal"
        Me.Lbl_DIAP_ePortal.Size = New System.Drawing.Size(43, 13)
        Me.Lbl_DIAP_ePortal.TabIndex = 163
        Me.Lbl_DIAP_ePortal.Text = "ePortal:"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(115, 177)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 13)
        Me.Label69.TabIndex = 162
        Me.Label69.Text = "URL"
        '
        'Pic_DIAP_ePortal
        '
        Me.Pic_DIAP_ePortal.Image = CType(resources.GetObject("Pic_DIAP_ePortal.Image"), System.Drawing.Image)
        Me.Pic_DIAP_ePortal.Location = New System.Drawing.Point(376, 172)
        Me.Pic_DIAP_ePortal.Name = "Pic_DIAP_ePortal"
        Me.Pic_DIAP_ePortal.Size = New System.Drawing.Size(25, 25)
        Me.Pic_DIAP_ePortal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_DIAP_ePortal.TabIndex = 161
        Me.Pic_DIAP_ePortal.TabStop = False
        Me.Pic_DIAP_ePortal.Visible = False
        '
        'TBx_DIAP_ePortal_URL
        '
        Me.TBx_DIAP_ePortal_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_ePortal_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_DIAP_ePortal_URL.Location = New System.Drawing.Point(148, 174)
        Me.TBx_DIAP_ePortal_URL.Name = "TBx_DIAP_ePortal_URL"
        Me.TBx_DIAP_ePortal_URL.ReadOnly = True
        Me.TBx_DIAP_ePortal_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_DIAP_ePortal_URL.TabIndex = 160
        Me.TBx_DIAP_ePortal_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(105, 116)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 13)
        Me.Label21.TabIndex = 132
        Me.Label21.Text = "IP-Port"
        '
        'PBx_DIAP_PSP_IP2
        '
        Me.PBx_DIAP_PSP_IP2.Image = CType(resources.GetObject("PBx_DIAP_PSP_IP2.Image"), System.Drawing.Image)
        Me.PBx_DIAP_PSP_IP2.Location = New System.Drawing.Point(376, 110)
        Me.PBx_DIAP_PSP_IP2.Name = "PBx_DIAP_PSP_IP2"
        Me.PBx_DIAP_PSP_IP2.Size = New System.Drawing.Size(25, 25)
        Me.PBx_DIAP_PSP_IP2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_DIAP_PSP_IP2.TabIndex = 131
        Me.PBx_DIAP_PSP_IP2.TabStop = False
        Me.PBx_DIAP_PSP_IP2.Visible = False
        '
        'TBx_DIAP_PSP_IP2
        '
        Me.TBx_DIAP_PSP_IP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_PSP_IP2.ForeColor = System.Drawing.Color.White
        Me.TBx_DIAP_PSP_IP2.Location = New System.Drawing.Point(148, 113)
        Me.TBx_DIAP_PSP_IP2.Name = "TBx_DIAP_PSP_IP2"
        Me.TBx_DIAP_PSP_IP2.ReadOnly = True
        Me.TBx_DIAP_PSP_IP2.Size = New System.Drawing.Size(160, 20)
        Me.TBx_DIAP_PSP_IP2.TabIndex = 129
        Me.TBx_DIAP_PSP_IP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_DIAP_PSP_PORT2
        '
        Me.TBx_DIAP_PSP_PORT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_PSP_PORT2.Location = New System.Drawing.Point(312, 113)
        Me.TBx_DIAP_PSP_PORT2.Name = "TBx_DIAP_PSP_PORT2"
        Me.TBx_DIAP_PSP_PORT2.ReadOnly = True
        Me.TBx_DIAP_PSP_PORT2.Size = New System.Drawing.Size(53, 20)
        Me.TBx_DIAP_PSP_PORT2.TabIndex = 130
        Me.TBx_DIAP_PSP_PORT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(115, 142)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 13)
        Me.Label49.TabIndex = 128
        Me.Label49.Text = "URL"
        '
        'PBx_DIAP_PSP_URL
        '
        Me.PBx_DIAP_PSP_URL.Image = CType(resources.GetObject("PBx_DIAP_PSP_URL.Image"), System.Drawing.Image)
        Me.PBx_DIAP_PSP_URL.Location = New System.Drawing.Point(376, 137)
        Me.PBx_DIAP_PSP_URL.Name = "PBx_DIAP_PSP_URL"
        Me.PBx_DIAP_PSP_URL.Size = New System.Drawing.Size(25, 25)
        Me.PBx_DIAP_PSP_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_DIAP_PSP_URL.TabIndex = 127
        Me.PBx_DIAP_PSP_URL.TabStop = False
        Me.PBx_DIAP_PSP_URL.Visible = False
        '
        'TBx_DIAP_PSP_URL
        '
        Me.TBx_DIAP_PSP_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_PSP_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_DIAP_PSP_URL.Location = New System.Drawing.Point(148, 139)
        Me.TBx_DIAP_PSP_URL.Name = "TBx_DIAP_PSP_URL"
        Me.TBx_DIAP_PSP_URL.ReadOnly = True
        Me.TBx_DIAP_PSP_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_DIAP_PSP_URL.TabIndex = 126
        Me.TBx_DIAP_PSP_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(105, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 125
        Me.Label8.Text = "IP-Port"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(16, 90)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(89, 13)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "PSP DIAPASON:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(105, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 123
        Me.Label7.Text = "IP-Port"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(16, 19)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 13)
        Me.Label47.TabIndex = 122
        Me.Label47.Text = "PSP AXIS1:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(105, 55)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 13)
        Me.Label45.TabIndex = 121
        Me.Label45.Text = "IP-Port"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(16, 55)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(64, 13)
        Me.Label46.TabIndex = 120
        Me.Label46.Text = "PSP AXIS2:"
        '
        'PBx_DIAP_AXIS2_IP
        '
        Me.PBx_DIAP_AXIS2_IP.Image = CType(resources.GetObject("PBx_DIAP_AXIS2_IP.Image"), System.Drawing.Image)
        Me.PBx_DIAP_AXIS2_IP.Location = New System.Drawing.Point(376, 49)
        Me.PBx_DIAP_AXIS2_IP.Name = "PBx_DIAP_AXIS2_IP"
        Me.PBx_DIAP_AXIS2_IP.Size = New System.Drawing.Size(24, 24)
        Me.PBx_DIAP_AXIS2_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_DIAP_AXIS2_IP.TabIndex = 119
        Me.PBx_DIAP_AXIS2_IP.TabStop = False
        Me.PBx_DIAP_AXIS2_IP.Visible = False
        '
        'TBx_DIAP_AXIS2_IP
        '
        Me.TBx_DIAP_AXIS2_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_AXIS2_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_DIAP_AXIS2_IP.Location = New System.Drawing.Point(148, 52)
        Me.TBx_DIAP_AXIS2_IP.Name = "TBx_DIAP_AXIS2_IP"
        Me.TBx_DIAP_AXIS2_IP.ReadOnly = True
        Me.TBx_DIAP_AXIS2_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_DIAP_AXIS2_IP.TabIndex = 117
        Me.TBx_DIAP_AXIS2_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_DIAP_AXIS2_PORT
        '
        Me.TBx_DIAP_AXIS2_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_AXIS2_PORT.Location = New System.Drawing.Point(312, 52)
        Me.TBx_DIAP_AXIS2_PORT.Name = "TBx_DIAP_AXIS2_PORT"
        Me.TBx_DIAP_AXIS2_PORT.ReadOnly = True
        Me.TBx_DIAP_AXIS2_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_DIAP_AXIS2_PORT.TabIndex = 118
        Me.TBx_DIAP_AXIS2_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_DIAP_PSP_IP
        '
        Me.PBx_DIAP_PSP_IP.Image = CType(resources.GetObject("PBx_DIAP_PSP_IP.Image"), System.Drawing.Image)
        Me.PBx_DIAP_PSP_IP.Location = New System.Drawing.Point(376, 84)
        Me.PBx_DIAP_PSP_IP.Name = "PBx_DIAP_PSP_IP"
        Me.PBx_DIAP_PSP_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_DIAP_PSP_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_DIAP_PSP_IP.TabIndex = 78
        Me.PBx_DIAP_PSP_IP.TabStop = False
        Me.PBx_DIAP_PSP_IP.Visible = False
        '
        'TBx_DIAP_PSP_IP
        '
        Me.TBx_DIAP_PSP_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_PSP_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_DIAP_PSP_IP.Location = New System.Drawing.Point(148, 87)
        Me.TBx_DIAP_PSP_IP.Name = "TBx_DIAP_PSP_IP"
        Me.TBx_DIAP_PSP_IP.ReadOnly = True
        Me.TBx_DIAP_PSP_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_DIAP_PSP_IP.TabIndex = 76
        Me.TBx_DIAP_PSP_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_DIAP_PSP_PORT
        '
        Me.TBx_DIAP_PSP_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_PSP_PORT.Location = New System.Drawing.Point(312, 87)
        Me.TBx_DIAP_PSP_PORT.Name = "TBx_DIAP_PSP_PORT"
        Me.TBx_DIAP_PSP_PORT.ReadOnly = True
        Me.TBx_DIAP_PSP_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_DIAP_PSP_PORT.TabIndex = 77
        Me.TBx_DIAP_PSP_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_DIAP_AXIS1_IP
        '
        Me.PBx_DIAP_AXIS1_IP.Image = CType(resources.GetObject("PBx_DIAP_AXIS1_IP.Image"), System.Drawing.Image)
        Me.PBx_DIAP_AXIS1_IP.Location = New System.Drawing.Point(376, 13)
        Me.PBx_DIAP_AXIS1_IP.Name = "PBx_DIAP_AXIS1_IP"
        Me.PBx_DIAP_AXIS1_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_DIAP_AXIS1_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_DIAP_AXIS1_IP.TabIndex = 75
        Me.PBx_DIAP_AXIS1_IP.TabStop = False
        Me.PBx_DIAP_AXIS1_IP.Visible = False
        '
        'TBx_DIAP_AXIS1_IP
        '
        Me.TBx_DIAP_AXIS1_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_AXIS1_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_DIAP_AXIS1_IP.Location = New System.Drawing.Point(148, 16)
        Me.TBx_DIAP_AXIS1_IP.Name = "TBx_DIAP_AXIS1_IP"
        Me.TBx_DIAP_AXIS1_IP.ReadOnly = True
        Me.TBx_DIAP_AXIS1_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_DIAP_AXIS1_IP.TabIndex = 73
        Me.TBx_DIAP_AXIS1_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_DIAP_AXIS1_PORT
        '
        Me.TBx_DIAP_AXIS1_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DIAP_AXIS1_PORT.Location = New System.Drawing.Point(313, 16)
        Me.TBx_DIAP_AXIS1_PORT.Name = "TBx_DIAP_AXIS1_PORT"
        Me.TBx_DIAP_AXIS1_PORT.ReadOnly = True
        Me.TBx_DIAP_AXIS1_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_DIAP_AXIS1_PORT.TabIndex = 74
        Me.TBx_DIAP_AXIS1_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FluxDIAP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 213)
        Me.Controls.Add(Me.Lbl_DIAP_ePortal)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.TB_Inter)
        Me.Controls.Add(Me.Pic_DIAP_ePortal)
        Me.Controls.Add(Me.TBx_DIAP_AXIS1_IP)
        Me.Controls.Add(Me.TBx_DIAP_ePortal_URL)
        Me.Controls.Add(Me.TBx_DIAP_AXIS1_PORT)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PBx_DIAP_AXIS1_IP)
        Me.Controls.Add(Me.PBx_DIAP_PSP_IP2)
        Me.Controls.Add(Me.TBx_DIAP_PSP_PORT)
        Me.Controls.Add(Me.TBx_DIAP_PSP_IP2)
        Me.Controls.Add(Me.TBx_DIAP_PSP_IP)
        Me.Controls.Add(Me.TBx_DIAP_PSP_PORT2)
        Me.Controls.Add(Me.PBx_DIAP_PSP_IP)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TBx_DIAP_AXIS2_PORT)
        Me.Controls.Add(Me.PBx_DIAP_PSP_URL)
        Me.Controls.Add(Me.TBx_DIAP_AXIS2_IP)
        Me.Controls.Add(Me.TBx_DIAP_PSP_URL)
        Me.Controls.Add(Me.PBx_DIAP_AXIS2_IP)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label47)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FluxDIAP"
        Me.Text = "Serveurs monétiques DIAPASON"
        CType(Me.Pic_DIAP_ePortal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_DIAP_PSP_IP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_DIAP_PSP_URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_DIAP_AXIS2_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_DIAP_PSP_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_DIAP_AXIS1_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_Inter As TextBox
    Friend WithEvents PBx_DIAP_PSP_IP As PictureBox
    Friend WithEvents TBx_DIAP_PSP_IP As TextBox
    Friend WithEvents TBx_DIAP_PSP_PORT As TextBox
    Friend WithEvents PBx_DIAP_AXIS1_IP As PictureBox
    Friend WithEvents TBx_DIAP_AXIS1_IP As TextBox
    Friend WithEvents TBx_DIAP_AXIS1_PORT As TextBox
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents PBx_DIAP_AXIS2_IP As PictureBox
    Friend WithEvents TBx_DIAP_AXIS2_IP As TextBox
    Friend WithEvents TBx_DIAP_AXIS2_PORT As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents PBx_DIAP_PSP_URL As PictureBox
    Friend WithEvents TBx_DIAP_PSP_URL As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents PBx_DIAP_PSP_IP2 As PictureBox
    Friend WithEvents TBx_DIAP_PSP_IP2 As TextBox
    Friend WithEvents TBx_DIAP_PSP_PORT2 As TextBox
    Friend WithEvents Lbl_DIAP_ePortal As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Pic_DIAP_ePortal As PictureBox
    Friend WithEvents TBx_DIAP_ePortal_URL As TextBox
End Class
