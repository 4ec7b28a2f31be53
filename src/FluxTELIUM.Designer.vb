<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluxTELIUM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluxTELIUM))
        Me.TBx_TELIUM_INGESTATE_PROD_PORT = New System.Windows.Forms.TextBox()
        Me.TBx_TELIUM_INGESTATE_PROD_IP = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Lbl_IngeTrust = New System.Windows.Forms.Label()
        Me.Pic_IngeTrust = New System.Windows.Forms.PictureBox()
        Me.TBx_IngeTrust_IP = New System.Windows.Forms.TextBox()
        Me.TBx_IngeTrust_PORT = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.PBx_TELIUM_RKITL4_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_TELIUM_RKITL4_IP = New System.Windows.Forms.TextBox()
        Me.TBx_TELIUM_RKITL4_PORT = New System.Windows.Forms.TextBox()
        Me.PBx_TELIUM_P2PEAXIS_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_TELIUM_P2PEAXIS_IP = New System.Windows.Forms.TextBox()
        Me.TBx_TELIUM_P2PEAXIS_PORT = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PBx_TELIUM_INGESTATE_INTG_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_TELIUM_INGESTATE_INTG_IP = New System.Windows.Forms.TextBox()
        Me.TBx_TELIUM_INGESTATE_INTG_PORT = New System.Windows.Forms.TextBox()
        Me.PBx_TELIUM_INGESTATE_PROD_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_INGESTATE_PROD2_PORT = New System.Windows.Forms.TextBox()
        Me.TBx_INGESTATE_PROD2_IP = New System.Windows.Forms.TextBox()
        Me.PBx_INGESTATE_PROD2_IP = New System.Windows.Forms.PictureBox()
        Me.Lbl_INGESTATE_PROD2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PBx_TELIUM_P2PEAXIS2_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_TELIUM_P2PEAXIS2_IP = New System.Windows.Forms.TextBox()
        Me.TBx_TELIUM_P2PEAXIS2_PORT = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PBx_TELIUM_RKITL4_NEW_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_TELIUM_RKITL4_NEW_IP = New System.Windows.Forms.TextBox()
        Me.TBx_TELIUM_RKITL4_NEW_PORT = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PBx_TELIUM_RKITL4_TETRA_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_TELIUM_RKITL4_TETRA_IP = New System.Windows.Forms.TextBox()
        Me.TBx_TELIUM_RKITL4_TETRA_PORT = New System.Windows.Forms.TextBox()
        CType(Me.Pic_IngeTrust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TELIUM_RKITL4_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TELIUM_P2PEAXIS_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TELIUM_INGESTATE_INTG_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TELIUM_INGESTATE_PROD_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_INGESTATE_PROD2_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TELIUM_P2PEAXIS2_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TELIUM_RKITL4_NEW_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TELIUM_RKITL4_TETRA_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TBx_TELIUM_INGESTATE_PROD_PORT
        '
        Me.TBx_TELIUM_INGESTATE_PROD_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_INGESTATE_PROD_PORT.Location = New System.Drawing.Point(319, 47)
        Me.TBx_TELIUM_INGESTATE_PROD_PORT.Name = "TBx_TELIUM_INGESTATE_PROD_PORT"
        Me.TBx_TELIUM_INGESTATE_PROD_PORT.ReadOnly = True
        Me.TBx_TELIUM_INGESTATE_PROD_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TELIUM_INGESTATE_PROD_PORT.TabIndex = 61
        Me.TBx_TELIUM_INGESTATE_PROD_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TELIUM_INGESTATE_PROD_IP
        '
        Me.TBx_TELIUM_INGESTATE_PROD_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_INGESTATE_PROD_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TELIUM_INGESTATE_PROD_IP.Location = New System.Drawing.Point(154, 47)
        Me.TBx_TELIUM_INGESTATE_PROD_IP.Name = "TBx_TELIUM_INGESTATE_PROD_IP"
        Me.TBx_TELIUM_INGESTATE_PROD_IP.ReadOnly = True
        Me.TBx_TELIUM_INGESTATE_PROD_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TELIUM_INGESTATE_PROD_IP.TabIndex = 60
        Me.TBx_TELIUM_INGESTATE_PROD_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(108, 302)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(39, 13)
        Me.Label66.TabIndex = 151
        Me.Label66.Text = "IP-Port"
        '
        'Lbl_IngeTrust
        '
        Me.Lbl_IngeTrust.AutoSize = True
        Me.Lbl_IngeTrust.Location = New System.Drawing.Point(26, 298)
        Me.Lbl_IngeTrust.Name = "Lbl_IngeTrust"
        Me.Lbl_IngeTrust.Size = New System.Drawing.Size(55, 13)
        Me.Lbl_IngeTrust.TabIndex = 150
        Me.Lbl_IngeTrust.Text = "IngeTrust:"
        '
        'Pic_IngeTrust
        '
        Me.Pic_IngeTrust.Image = CType(resources.GetObject("Pic_IngeTrust.Image"), System.Drawing.Image)
        Me.Pic_IngeTrust.Location = New System.Drawing.Point(382, 293)
        Me.Pic_IngeTrust.Name = "Pic_IngeTrust"
        Me.Pic_IngeTrust.Size = New System.Drawing.Size(25, 25)
        Me.Pic_IngeTrust.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_IngeTrust.TabIndex = 149
        Me.Pic_IngeTrust.TabStop = False
        Me.Pic_IngeTrust.Visible = False
        '
        'TBx_IngeTrust_IP
        '
        Me.TBx_IngeTrust_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTrust_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_IngeTrust_IP.Location = New System.Drawing.Point(154, 295)
        Me.TBx_IngeTrust_IP.Name = "TBx_IngeTrust_IP"
        Me.TBx_IngeTrust_IP.ReadOnly = True
        Me.TBx_IngeTrust_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_IngeTrust_IP.TabIndex = 147
        Me.TBx_IngeTrust_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_IngeTrust_PORT
        '
        Me.TBx_IngeTrust_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTrust_PORT.Location = New System.Drawing.Point(319, 295)
        Me.TBx_IngeTrust_PORT.Name = "TBx_IngeTrust_PORT"
        Me.TBx_IngeTrust_PORT.ReadOnly = True
        Me.TBx_IngeTrust_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_IngeTrust_PORT.TabIndex = 148
        Me.TBx_IngeTrust_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(108, 268)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(39, 13)
        Me.Label58.TabIndex = 143
        Me.Label58.Text = "IP-Port"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(26, 268)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(50, 13)
        Me.Label59.TabIndex = 142
        Me.Label59.Text = "RKI TL4:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(108, 178)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(39, 13)
        Me.Label60.TabIndex = 141
        Me.Label60.Text = "IP-Port"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(26, 178)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 13)
        Me.Label61.TabIndex = 140
        Me.Label61.Text = "P2PE AXIS:"
        '
        'PBx_TELIUM_RKITL4_IP
        '
        Me.PBx_TELIUM_RKITL4_IP.Image = CType(resources.GetObject("PBx_TELIUM_RKITL4_IP.Image"), System.Drawing.Image)
        Me.PBx_TELIUM_RKITL4_IP.Location = New System.Drawing.Point(382, 263)
        Me.PBx_TELIUM_RKITL4_IP.Name = "PBx_TELIUM_RKITL4_IP"
        Me.PBx_TELIUM_RKITL4_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_TELIUM_RKITL4_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TELIUM_RKITL4_IP.TabIndex = 139
        Me.PBx_TELIUM_RKITL4_IP.TabStop = False
        Me.PBx_TELIUM_RKITL4_IP.Visible = False
        '
        'TBx_TELIUM_RKITL4_IP
        '
        Me.TBx_TELIUM_RKITL4_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_RKITL4_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TELIUM_RKITL4_IP.Location = New System.Drawing.Point(154, 265)
        Me.TBx_TELIUM_RKITL4_IP.Name = "TBx_TELIUM_RKITL4_IP"
        Me.TBx_TELIUM_RKITL4_IP.ReadOnly = True
        Me.TBx_TELIUM_RKITL4_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TELIUM_RKITL4_IP.TabIndex = 137
        Me.TBx_TELIUM_RKITL4_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TELIUM_RKITL4_PORT
        '
        Me.TBx_TELIUM_RKITL4_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_RKITL4_PORT.Location = New System.Drawing.Point(319, 265)
        Me.TBx_TELIUM_RKITL4_PORT.Name = "TBx_TELIUM_RKITL4_PORT"
        Me.TBx_TELIUM_RKITL4_PORT.ReadOnly = True
        Me.TBx_TELIUM_RKITL4_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TELIUM_RKITL4_PORT.TabIndex = 138
        Me.TBx_TELIUM_RKITL4_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_TELIUM_P2PEAXIS_IP
        '
        Me.PBx_TELIUM_P2PEAXIS_IP.Image = CType(resources.GetObject("PBx_TELIUM_P2PEAXIS_IP.Image"), System.Drawing.Image)
        Me.PBx_TELIUM_P2PEAXIS_IP.Location = New System.Drawing.Point(382, 173)
        Me.PBx_TELIUM_P2PEAXIS_IP.Name = "PBx_TELIUM_P2PEAXIS_IP"
        Me.PBx_TELIUM_P2PEAXIS_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_TELIUM_P2PEAXIS_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TELIUM_P2PEAXIS_IP.TabIndex = 136
        Me.PBx_TELIUM_P2PEAXIS_IP.TabStop = False
        Me.PBx_TELIUM_P2PEAXIS_IP.Visible = False
        '
        'TBx_TELIUM_P2PEAXIS_IP
        '
        Me.TBx_TELIUM_P2PEAXIS_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_P2PEAXIS_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TELIUM_P2PEAXIS_IP.Location = New System.Drawing.Point(154, 175)
        Me.TBx_TELIUM_P2PEAXIS_IP.Name = "TBx_TELIUM_P2PEAXIS_IP"
        Me.TBx_TELIUM_P2PEAXIS_IP.ReadOnly = True
        Me.TBx_TELIUM_P2PEAXIS_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TELIUM_P2PEAXIS_IP.TabIndex = 134
        Me.TBx_TELIUM_P2PEAXIS_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TELIUM_P2PEAXIS_PORT
        '
        Me.TBx_TELIUM_P2PEAXIS_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_P2PEAXIS_PORT.Location = New System.Drawing.Point(319, 175)
        Me.TBx_TELIUM_P2PEAXIS_PORT.Name = "TBx_TELIUM_P2PEAXIS_PORT"
        Me.TBx_TELIUM_P2PEAXIS_PORT.ReadOnly = True
        Me.TBx_TELIUM_P2PEAXIS_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TELIUM_P2PEAXIS_PORT.TabIndex = 135
        Me.TBx_TELIUM_P2PEAXIS_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(108, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 133
        Me.Label11.Text = "IP-Port"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(26, 110)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 13)
        Me.Label23.TabIndex = 132
        Me.Label23.Text = "TMS INTG:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(108, 50)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(39, 13)
        Me.Label56.TabIndex = 131
        Me.Label56.Text = "IP-Port"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(26, 50)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(82, 13)
        Me.Label57.TabIndex = 130
        Me.Label57.Text = "TMS TELIUM2:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(26, 150)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(195, 13)
        Me.Label55.TabIndex = 110
        Me.Label55.Text = "Serveurs de gestion des clefs TELIUM :"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(22, 22)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(210, 13)
        Me.Label54.TabIndex = 109
        Me.Label54.Text = "Serveurs de téléchargement INGESTATE :"
        '
        'PBx_TELIUM_INGESTATE_INTG_IP
        '
        Me.PBx_TELIUM_INGESTATE_INTG_IP.Image = CType(resources.GetObject("PBx_TELIUM_INGESTATE_INTG_IP.Image"), System.Drawing.Image)
        Me.PBx_TELIUM_INGESTATE_INTG_IP.Location = New System.Drawing.Point(382, 105)
        Me.PBx_TELIUM_INGESTATE_INTG_IP.Name = "PBx_TELIUM_INGESTATE_INTG_IP"
        Me.PBx_TELIUM_INGESTATE_INTG_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_TELIUM_INGESTATE_INTG_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TELIUM_INGESTATE_INTG_IP.TabIndex = 92
        Me.PBx_TELIUM_INGESTATE_INTG_IP.TabStop = False
        Me.PBx_TELIUM_INGESTATE_INTG_IP.Visible = False
        '
        'TBx_TELIUM_INGESTATE_INTG_IP
        '
        Me.TBx_TELIUM_INGESTATE_INTG_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_INGESTATE_INTG_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TELIUM_INGESTATE_INTG_IP.Location = New System.Drawing.Point(154, 107)
        Me.TBx_TELIUM_INGESTATE_INTG_IP.Name = "TBx_TELIUM_INGESTATE_INTG_IP"
        Me.TBx_TELIUM_INGESTATE_INTG_IP.ReadOnly = True
        Me.TBx_TELIUM_INGESTATE_INTG_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TELIUM_INGESTATE_INTG_IP.TabIndex = 90
        Me.TBx_TELIUM_INGESTATE_INTG_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TELIUM_INGESTATE_INTG_PORT
        '
        Me.TBx_TELIUM_INGESTATE_INTG_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_INGESTATE_INTG_PORT.Location = New System.Drawing.Point(319, 107)
        Me.TBx_TELIUM_INGESTATE_INTG_PORT.Name = "TBx_TELIUM_INGESTATE_INTG_PORT"
        Me.TBx_TELIUM_INGESTATE_INTG_PORT.ReadOnly = True
        Me.TBx_TELIUM_INGESTATE_INTG_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TELIUM_INGESTATE_INTG_PORT.TabIndex = 91
        Me.TBx_TELIUM_INGESTATE_INTG_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_TELIUM_INGESTATE_PROD_IP
        '
        Me.PBx_TELIUM_INGESTATE_PROD_IP.Image = CType(resources.GetObject("PBx_TELIUM_INGESTATE_PROD_IP.Image"), System.Drawing.Image)
        Me.PBx_TELIUM_INGESTATE_PROD_IP.Location = New System.Drawing.Point(382, 45)
        Me.PBx_TELIUM_INGESTATE_PROD_IP.Name = "PBx_TELIUM_INGESTATE_PROD_IP"
        Me.PBx_TELIUM_INGESTATE_PROD_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_TELIUM_INGESTATE_PROD_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TELIUM_INGESTATE_PROD_IP.TabIndex = 67
        Me.PBx_TELIUM_INGESTATE_PROD_IP.TabStop = False
        Me.PBx_TELIUM_INGESTATE_PROD_IP.Visible = False
        '
        'TBx_INGESTATE_PROD2_PORT
        '
        Me.TBx_INGESTATE_PROD2_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_INGESTATE_PROD2_PORT.Location = New System.Drawing.Point(319, 77)
        Me.TBx_INGESTATE_PROD2_PORT.Name = "TBx_INGESTATE_PROD2_PORT"
        Me.TBx_INGESTATE_PROD2_PORT.ReadOnly = True
        Me.TBx_INGESTATE_PROD2_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_INGESTATE_PROD2_PORT.TabIndex = 153
        Me.TBx_INGESTATE_PROD2_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_INGESTATE_PROD2_IP
        '
        Me.TBx_INGESTATE_PROD2_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_INGESTATE_PROD2_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_INGESTATE_PROD2_IP.Location = New System.Drawing.Point(154, 77)
        Me.TBx_INGESTATE_PROD2_IP.Name = "TBx_INGESTATE_PROD2_IP"
        Me.TBx_INGESTATE_PROD2_IP.ReadOnly = True
        Me.TBx_INGESTATE_PROD2_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_INGESTATE_PROD2_IP.TabIndex = 152
        Me.TBx_INGESTATE_PROD2_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_INGESTATE_PROD2_IP
        '
        Me.PBx_INGESTATE_PROD2_IP.Image = CType(resources.GetObject("PBx_INGESTATE_PROD2_IP.Image"), System.Drawing.Image)
        Me.PBx_INGESTATE_PROD2_IP.Location = New System.Drawing.Point(382, 75)
        Me.PBx_INGESTATE_PROD2_IP.Name = "PBx_INGESTATE_PROD2_IP"
        Me.PBx_INGESTATE_PROD2_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_INGESTATE_PROD2_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_INGESTATE_PROD2_IP.TabIndex = 154
        Me.PBx_INGESTATE_PROD2_IP.TabStop = False
        Me.PBx_INGESTATE_PROD2_IP.Visible = False
        '
        'Lbl_INGESTATE_PROD2
        '
        Me.Lbl_INGESTATE_PROD2.AutoSize = True
        Me.Lbl_INGESTATE_PROD2.Location = New System.Drawing.Point(26, 80)
        Me.Lbl_INGESTATE_PROD2.Name = "Lbl_INGESTATE_PROD2"
        Me.Lbl_INGESTATE_PROD2.Size = New System.Drawing.Size(72, 13)
        Me.Lbl_INGESTATE_PROD2.TabIndex = 155
        Me.Lbl_INGESTATE_PROD2.Text = "TMS TETRA:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(108, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "IP-Port"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(108, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "IP-Port"
        '
        'PBx_TELIUM_P2PEAXIS2_IP
        '
        Me.PBx_TELIUM_P2PEAXIS2_IP.Image = CType(resources.GetObject("PBx_TELIUM_P2PEAXIS2_IP.Image"), System.Drawing.Image)
        Me.PBx_TELIUM_P2PEAXIS2_IP.Location = New System.Drawing.Point(382, 203)
        Me.PBx_TELIUM_P2PEAXIS2_IP.Name = "PBx_TELIUM_P2PEAXIS2_IP"
        Me.PBx_TELIUM_P2PEAXIS2_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_TELIUM_P2PEAXIS2_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TELIUM_P2PEAXIS2_IP.TabIndex = 159
        Me.PBx_TELIUM_P2PEAXIS2_IP.TabStop = False
        Me.PBx_TELIUM_P2PEAXIS2_IP.Visible = False
        '
        'TBx_TELIUM_P2PEAXIS2_IP
        '
        Me.TBx_TELIUM_P2PEAXIS2_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_P2PEAXIS2_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TELIUM_P2PEAXIS2_IP.Location = New System.Drawing.Point(154, 205)
        Me.TBx_TELIUM_P2PEAXIS2_IP.Name = "TBx_TELIUM_P2PEAXIS2_IP"
        Me.TBx_TELIUM_P2PEAXIS2_IP.ReadOnly = True
        Me.TBx_TELIUM_P2PEAXIS2_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TELIUM_P2PEAXIS2_IP.TabIndex = 157
        Me.TBx_TELIUM_P2PEAXIS2_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TELIUM_P2PEAXIS2_PORT
        '
        Me.TBx_TELIUM_P2PEAXIS2_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_P2PEAXIS2_PORT.Location = New System.Drawing.Point(319, 205)
        Me.TBx_TELIUM_P2PEAXIS2_PORT.Name = "TBx_TELIUM_P2PEAXIS2_PORT"
        Me.TBx_TELIUM_P2PEAXIS2_PORT.ReadOnly = True
        Me.TBx_TELIUM_P2PEAXIS2_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TELIUM_P2PEAXIS2_PORT.TabIndex = 158
        Me.TBx_TELIUM_P2PEAXIS2_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "P2PE AXIS 2:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(108, 238)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 166
        Me.Label4.Text = "IP-Port"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 165
        Me.Label5.Text = "RKI TL4 New:"
        '
        'PBx_TELIUM_RKITL4_NEW_IP
        '
        Me.PBx_TELIUM_RKITL4_NEW_IP.Image = CType(resources.GetObject("PBx_TELIUM_RKITL4_NEW_IP.Image"), System.Drawing.Image)
        Me.PBx_TELIUM_RKITL4_NEW_IP.Location = New System.Drawing.Point(382, 233)
        Me.PBx_TELIUM_RKITL4_NEW_IP.Name = "PBx_TELIUM_RKITL4_NEW_IP"
        Me.PBx_TELIUM_RKITL4_NEW_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_TELIUM_RKITL4_NEW_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TELIUM_RKITL4_NEW_IP.TabIndex = 164
        Me.PBx_TELIUM_RKITL4_NEW_IP.TabStop = False
        Me.PBx_TELIUM_RKITL4_NEW_IP.Visible = False
        '
        'TBx_TELIUM_RKITL4_NEW_IP
        '
        Me.TBx_TELIUM_RKITL4_NEW_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_RKITL4_NEW_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TELIUM_RKITL4_NEW_IP.Location = New System.Drawing.Point(154, 235)
        Me.TBx_TELIUM_RKITL4_NEW_IP.Name = "TBx_TELIUM_RKITL4_NEW_IP"
        Me.TBx_TELIUM_RKITL4_NEW_IP.ReadOnly = True
        Me.TBx_TELIUM_RKITL4_NEW_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TELIUM_RKITL4_NEW_IP.TabIndex = 162
        Me.TBx_TELIUM_RKITL4_NEW_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TELIUM_RKITL4_NEW_PORT
        '
        Me.TBx_TELIUM_RKITL4_NEW_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_RKITL4_NEW_PORT.Location = New System.Drawing.Point(319, 235)
        Me.TBx_TELIUM_RKITL4_NEW_PORT.Name = "TBx_TELIUM_RKITL4_NEW_PORT"
        Me.TBx_TELIUM_RKITL4_NEW_PORT.ReadOnly = True
        Me.TBx_TELIUM_RKITL4_NEW_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TELIUM_RKITL4_NEW_PORT.TabIndex = 163
        Me.TBx_TELIUM_RKITL4_NEW_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(108, 333)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "IP-Port"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 333)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = "RKI TL4 TETRA :"
        '
        'PBx_TELIUM_RKITL4_TETRA_IP
        '
        Me.PBx_TELIUM_RKITL4_TETRA_IP.Image = CType(resources.GetObject("PBx_TELIUM_RKITL4_TETRA_IP.Image"), System.Drawing.Image)
        Me.PBx_TELIUM_RKITL4_TETRA_IP.Location = New System.Drawing.Point(382, 328)
        Me.PBx_TELIUM_RKITL4_TETRA_IP.Name = "PBx_TELIUM_RKITL4_TETRA_IP"
        Me.PBx_TELIUM_RKITL4_TETRA_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_TELIUM_RKITL4_TETRA_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TELIUM_RKITL4_TETRA_IP.TabIndex = 169
        Me.PBx_TELIUM_RKITL4_TETRA_IP.TabStop = False
        Me.PBx_TELIUM_RKITL4_TETRA_IP.Visible = False
        '
        'TBx_TELIUM_RKITL4_TETRA_IP
        '
        Me.TBx_TELIUM_RKITL4_TETRA_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_RKITL4_TETRA_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TELIUM_RKITL4_TETRA_IP.Location = New System.Drawing.Point(154, 330)
        Me.TBx_TELIUM_RKITL4_TETRA_IP.Name = "TBx_TELIUM_RKITL4_TETRA_IP"
        Me.TBx_TELIUM_RKITL4_TETRA_IP.ReadOnly = True
        Me.TBx_TELIUM_RKITL4_TETRA_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TELIUM_RKITL4_TETRA_IP.TabIndex = 167
        Me.TBx_TELIUM_RKITL4_TETRA_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TELIUM_RKITL4_TETRA_PORT
        '
        Me.TBx_TELIUM_RKITL4_TETRA_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TELIUM_RKITL4_TETRA_PORT.Location = New System.Drawing.Point(319, 330)
        Me.TBx_TELIUM_RKITL4_TETRA_PORT.Name = "TBx_TELIUM_RKITL4_TETRA_PORT"
        Me.TBx_TELIUM_RKITL4_TETRA_PORT.ReadOnly = True
        Me.TBx_TELIUM_RKITL4_TETRA_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TELIUM_RKITL4_TETRA_PORT.TabIndex = 168
        Me.TBx_TELIUM_RKITL4_TETRA_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FluxTELIUM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(434, 374)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PBx_TELIUM_RKITL4_TETRA_IP)
        Me.Controls.Add(Me.TBx_TELIUM_RKITL4_TETRA_IP)
        Me.Controls.Add(Me.TBx_TELIUM_RKITL4_TETRA_PORT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PBx_TELIUM_RKITL4_NEW_IP)
        Me.Controls.Add(Me.TBx_TELIUM_RKITL4_NEW_IP)
        Me.Controls.Add(Me.TBx_TELIUM_RKITL4_NEW_PORT)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PBx_TELIUM_P2PEAXIS2_IP)
        Me.Controls.Add(Me.TBx_TELIUM_P2PEAXIS2_IP)
        Me.Controls.Add(Me.TBx_TELIUM_P2PEAXIS2_PORT)
        Me.Controls.Add(Me.TBx_INGESTATE_PROD2_PORT)
        Me.Controls.Add(Me.TBx_INGESTATE_PROD2_IP)
        Me.Controls.Add(Me.PBx_INGESTATE_PROD2_IP)
        Me.Controls.Add(Me.Lbl_INGESTATE_PROD2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Lbl_IngeTrust)
        Me.Controls.Add(Me.Pic_IngeTrust)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TBx_IngeTrust_IP)
        Me.Controls.Add(Me.TBx_TELIUM_INGESTATE_PROD_PORT)
        Me.Controls.Add(Me.TBx_IngeTrust_PORT)
        Me.Controls.Add(Me.TBx_TELIUM_INGESTATE_PROD_IP)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.PBx_TELIUM_INGESTATE_PROD_IP)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TBx_TELIUM_INGESTATE_INTG_PORT)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TBx_TELIUM_INGESTATE_INTG_IP)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.PBx_TELIUM_INGESTATE_INTG_IP)
        Me.Controls.Add(Me.PBx_TELIUM_RKITL4_IP)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TBx_TELIUM_RKITL4_IP)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TBx_TELIUM_RKITL4_PORT)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.PBx_TELIUM_P2PEAXIS_IP)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TBx_TELIUM_P2PEAXIS_IP)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TBx_TELIUM_P2PEAXIS_PORT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FluxTELIUM"
        Me.Text = "Serveurs Gestion Parc TELIUM"
        CType(Me.Pic_IngeTrust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TELIUM_RKITL4_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TELIUM_P2PEAXIS_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TELIUM_INGESTATE_INTG_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TELIUM_INGESTATE_PROD_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_INGESTATE_PROD2_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TELIUM_P2PEAXIS2_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TELIUM_RKITL4_NEW_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TELIUM_RKITL4_TETRA_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TBx_TELIUM_INGESTATE_PROD_PORT As TextBox
    Friend WithEvents TBx_TELIUM_INGESTATE_PROD_IP As TextBox
    Friend WithEvents PBx_TELIUM_INGESTATE_PROD_IP As PictureBox
    Friend WithEvents PBx_TELIUM_INGESTATE_INTG_IP As PictureBox
    Friend WithEvents TBx_TELIUM_INGESTATE_INTG_IP As TextBox
    Friend WithEvents TBx_TELIUM_INGESTATE_INTG_PORT As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents PBx_TELIUM_RKITL4_IP As PictureBox
    Friend WithEvents TBx_TELIUM_RKITL4_IP As TextBox
    Friend WithEvents TBx_TELIUM_RKITL4_PORT As TextBox
    Friend WithEvents PBx_TELIUM_P2PEAXIS_IP As PictureBox
    Friend WithEvents TBx_TELIUM_P2PEAXIS_IP As TextBox
    Friend WithEvents TBx_TELIUM_P2PEAXIS_PORT As TextBox
    Friend WithEvents Label66 As Label
    Friend WithEvents Lbl_IngeTrust As Label
    Friend WithEvents Pic_IngeTrust As PictureBox
    Friend WithEvents TBx_IngeTrust_IP As TextBox
    Friend WithEvents TBx_IngeTrust_PORT As TextBox
    Friend WithEvents TBx_INGESTATE_PROD2_PORT As TextBox
    Friend WithEvents TBx_INGESTATE_PROD2_IP As TextBox
    Friend WithEvents PBx_INGESTATE_PROD2_IP As PictureBox
    Friend WithEvents Lbl_INGESTATE_PROD2 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PBx_TELIUM_P2PEAXIS2_IP As PictureBox
    Friend WithEvents TBx_TELIUM_P2PEAXIS2_IP As TextBox
    Friend WithEvents TBx_TELIUM_P2PEAXIS2_PORT As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents PBx_TELIUM_RKITL4_NEW_IP As PictureBox
    Friend WithEvents TBx_TELIUM_RKITL4_NEW_IP As TextBox
    Friend WithEvents TBx_TELIUM_RKITL4_NEW_PORT As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents PBx_TELIUM_RKITL4_TETRA_IP As PictureBox
    Friend WithEvents TBx_TELIUM_RKITL4_TETRA_IP As TextBox
    Friend WithEvents TBx_TELIUM_RKITL4_TETRA_PORT As TextBox
End Class
