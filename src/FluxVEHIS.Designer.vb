<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluxVEHIS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluxVEHIS))
        Me.Lbl_VEHIS_IPPort = New System.Windows.Forms.Label()
        Me.Lbl_VEHIS_MNTQ1 = New System.Windows.Forms.Label()
        Me.TBx_VEHIS_MNTQ1_IP = New System.Windows.Forms.TextBox()
        Me.TBx_VEHIS_MNTQ1_PORT = New System.Windows.Forms.TextBox()
        Me.PBx_VEHIS_MNTQ1_IP = New System.Windows.Forms.PictureBox()
        Me.Lbl_VEHIS_MNTQ2 = New System.Windows.Forms.Label()
        Me.TBx_VEHIS_MNTQ2_IP = New System.Windows.Forms.TextBox()
        Me.TBx_VEHIS_MNTQ2_PORT = New System.Windows.Forms.TextBox()
        Me.PBx_VEHIS_MNTQ2_IP = New System.Windows.Forms.PictureBox()
        CType(Me.PBx_VEHIS_MNTQ1_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_VEHIS_MNTQ2_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_VEHIS_IPPort
        '
        Me.Lbl_VEHIS_IPPort.AutoSize = True
        Me.Lbl_VEHIS_IPPort.Location = New System.Drawing.Point(87, 10)
        Me.Lbl_VEHIS_IPPort.Name = "Lbl_VEHIS_IPPort"
        Me.Lbl_VEHIS_IPPort.Size = New System.Drawing.Size(39, 13)
        Me.Lbl_VEHIS_IPPort.TabIndex = 0
        Me.Lbl_VEHIS_IPPort.Text = "IP-Port"
        '
        'Lbl_VEHIS_MNTQ1
        '
        Me.Lbl_VEHIS_MNTQ1.AutoSize = True
        Me.Lbl_VEHIS_MNTQ1.Location = New System.Drawing.Point(24, 34)
        Me.Lbl_VEHIS_MNTQ1.Name = "Lbl_VEHIS_MNTQ1"
        Me.Lbl_VEHIS_MNTQ1.Size = New System.Drawing.Size(50, 13)
        Me.Lbl_VEHIS_MNTQ1.TabIndex = 1
        Me.Lbl_VEHIS_MNTQ1.Text = "MNTQ1 :"
        '
        'TBx_VEHIS_MNTQ1_IP
        '
        Me.TBx_VEHIS_MNTQ1_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_VEHIS_MNTQ1_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_VEHIS_MNTQ1_IP.Location = New System.Drawing.Point(132, 31)
        Me.TBx_VEHIS_MNTQ1_IP.Name = "TBx_VEHIS_MNTQ1_IP"
        Me.TBx_VEHIS_MNTQ1_IP.ReadOnly = True
        Me.TBx_VEHIS_MNTQ1_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_VEHIS_MNTQ1_IP.TabIndex = 2
        Me.TBx_VEHIS_MNTQ1_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_VEHIS_MNTQ1_PORT
        '
        Me.TBx_VEHIS_MNTQ1_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_VEHIS_MNTQ1_PORT.Location = New System.Drawing.Point(296, 31)
        Me.TBx_VEHIS_MNTQ1_PORT.Name = "TBx_VEHIS_MNTQ1_PORT"
        Me.TBx_VEHIS_MNTQ1_PORT.ReadOnly = True
        Me.TBx_VEHIS_MNTQ1_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_VEHIS_MNTQ1_PORT.TabIndex = 3
        Me.TBx_VEHIS_MNTQ1_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_VEHIS_MNTQ1_IP
        '
        Me.PBx_VEHIS_MNTQ1_IP.Image = CType(resources.GetObject("PBx_VEHIS_MNTQ1_IP.Image"), System.Drawing.Image)
        Me.PBx_VEHIS_MNTQ1_IP.Location = New System.Drawing.Point(359, 28)
        Me.PBx_VEHIS_MNTQ1_IP.Name = "PBx_VEHIS_MNTQ1_IP"
        Me.PBx_VEHIS_MNTQ1_IP.Size = New System.Drawing.Size(24, 24)
        Me.PBx_VEHIS_MNTQ1_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_VEHIS_MNTQ1_IP.TabIndex = 4
        Me.PBx_VEHIS_MNTQ1_IP.TabStop = False
        Me.PBx_VEHIS_MNTQ1_IP.Visible = False
        '
        'Lbl_VEHIS_MNTQ2
        '
        Me.Lbl_VEHIS_MNTQ2.AutoSize = True
        Me.Lbl_VEHIS_MNTQ2.Location = New System.Drawing.Point(24, 60)
        Me.Lbl_VEHIS_MNTQ2.Name = "Lbl_VEHIS_MNTQ2"
        Me.Lbl_VEHIS_MNTQ2.Size = New System.Drawing.Size(50, 13)
        Me.Lbl_VEHIS_MNTQ2.TabIndex = 5
        Me.Lbl_VEHIS_MNTQ2.Text = "MNTQ2 :"
        '
        'TBx_VEHIS_MNTQ2_IP
        '
        Me.TBx_VEHIS_MNTQ2_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_VEHIS_MNTQ2_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_VEHIS_MNTQ2_IP.Location = New System.Drawing.Point(132, 57)
        Me.TBx_VEHIS_MNTQ2_IP.Name = "TBx_VEHIS_MNTQ2_IP"
        Me.TBx_VEHIS_MNTQ2_IP.ReadOnly = True
        Me.TBx_VEHIS_MNTQ2_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_VEHIS_MNTQ2_IP.TabIndex = 6
        Me.TBx_VEHIS_MNTQ2_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_VEHIS_MNTQ2_PORT
        '
        Me.TBx_VEHIS_MNTQ2_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_VEHIS_MNTQ2_PORT.Location = New System.Drawing.Point(296, 57)
        Me.TBx_VEHIS_MNTQ2_PORT.Name = "TBx_VEHIS_MNTQ2_PORT"
        Me.TBx_VEHIS_MNTQ2_PORT.ReadOnly = True
        Me.TBx_VEHIS_MNTQ2_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_VEHIS_MNTQ2_PORT.TabIndex = 7
        Me.TBx_VEHIS_MNTQ2_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_VEHIS_MNTQ2_IP
        '
        Me.PBx_VEHIS_MNTQ2_IP.Image = CType(resources.GetObject("PBx_VEHIS_MNTQ2_IP.Image"), System.Drawing.Image)
        Me.PBx_VEHIS_MNTQ2_IP.Location = New System.Drawing.Point(359, 54)
        Me.PBx_VEHIS_MNTQ2_IP.Name = "PBx_VEHIS_MNTQ2_IP"
        Me.PBx_VEHIS_MNTQ2_IP.Size = New System.Drawing.Size(24, 24)
        Me.PBx_VEHIS_MNTQ2_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_VEHIS_MNTQ2_IP.TabIndex = 8
        Me.PBx_VEHIS_MNTQ2_IP.TabStop = False
        Me.PBx_VEHIS_MNTQ2_IP.Visible = False
        '
        'FluxVEHIS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 95)
        Me.Controls.Add(Me.Lbl_VEHIS_IPPort)
        Me.Controls.Add(Me.Lbl_VEHIS_MNTQ1)
        Me.Controls.Add(Me.TBx_VEHIS_MNTQ1_IP)
        Me.Controls.Add(Me.TBx_VEHIS_MNTQ1_PORT)
        Me.Controls.Add(Me.PBx_VEHIS_MNTQ1_IP)
        Me.Controls.Add(Me.Lbl_VEHIS_MNTQ2)
        Me.Controls.Add(Me.TBx_VEHIS_MNTQ2_IP)
        Me.Controls.Add(Me.TBx_VEHIS_MNTQ2_PORT)
        Me.Controls.Add(Me.PBx_VEHIS_MNTQ2_IP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FluxVEHIS"
        Me.Text = "Passerelle monétique VEHIS / iWL350"
        CType(Me.PBx_VEHIS_MNTQ1_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_VEHIS_MNTQ2_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_VEHIS_IPPort As Label
    Friend WithEvents Lbl_VEHIS_MNTQ1 As Label
    Friend WithEvents TBx_VEHIS_MNTQ1_IP As TextBox
    Friend WithEvents TBx_VEHIS_MNTQ1_PORT As TextBox
    Friend WithEvents PBx_VEHIS_MNTQ1_IP As PictureBox
    Friend WithEvents Lbl_VEHIS_MNTQ2 As Label
    Friend WithEvents TBx_VEHIS_MNTQ2_IP As TextBox
    Friend WithEvents TBx_VEHIS_MNTQ2_PORT As TextBox
    Friend WithEvents PBx_VEHIS_MNTQ2_IP As PictureBox
End Class
