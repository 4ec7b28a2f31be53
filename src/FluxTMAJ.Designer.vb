<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluxTMAJ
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluxTMAJ))
        Me.TBx_IngeTmaj_PORT = New System.Windows.Forms.TextBox()
        Me.TBx_GIE_PORT = New System.Windows.Forms.TextBox()
        Me.TBx_IngeTmajBck_PORT = New System.Windows.Forms.TextBox()
        Me.TBx_GIE_IP = New System.Windows.Forms.TextBox()
        Me.TBx_IngeTmajBck_IP = New System.Windows.Forms.TextBox()
        Me.TBx_IngeTmaj_IP = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Pic_TMAJ4Exp_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_TMAJ4Exp_IP = New System.Windows.Forms.TextBox()
        Me.TBx_TMAJ4Exp_Port = New System.Windows.Forms.TextBox()
        Me.Pic_TMAJ4Exp_URL = New System.Windows.Forms.PictureBox()
        Me.TBx_TMAJ4Exp_URL = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.PBx_TMAJ4_IP = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TBx_GIETMAJ4_PORT = New System.Windows.Forms.TextBox()
        Me.PBx_GIETMAJ4_URL = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PBx_IngeTmajIntg_URL = New System.Windows.Forms.PictureBox()
        Me.TBx_IngeTmajIntg_URL = New System.Windows.Forms.TextBox()
        Me.PBx_IngeTmajIntg_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_IngeTmajIntg_IP = New System.Windows.Forms.TextBox()
        Me.TBx_IngeTmajIntg_PORT = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PBx_IngeTmajBck_IP = New System.Windows.Forms.PictureBox()
        Me.PBx_IngeTmaj_IP = New System.Windows.Forms.PictureBox()
        Me.PBx_GIE_IP = New System.Windows.Forms.PictureBox()
        Me.PBx_IngeTmajBck_URL = New System.Windows.Forms.PictureBox()
        Me.PBx_IngeTmaj_URL = New System.Windows.Forms.PictureBox()
        Me.TBx_IngeTmajBck_URL = New System.Windows.Forms.TextBox()
        Me.TBx_IngeTmaj_URL = New System.Windows.Forms.TextBox()
        Me.TBx_GIETMAJ4_IP = New System.Windows.Forms.TextBox()
        Me.TBx_GIETMAJ4_URL = New System.Windows.Forms.TextBox()
        Me.TimerAppli = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Pic_TMAJ4Exp_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_TMAJ4Exp_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_TMAJ4_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_GIETMAJ4_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_IngeTmajIntg_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_IngeTmajIntg_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_IngeTmajBck_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_IngeTmaj_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_GIE_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_IngeTmajBck_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBx_IngeTmaj_URL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TBx_IngeTmaj_PORT
        '
        Me.TBx_IngeTmaj_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmaj_PORT.Location = New System.Drawing.Point(323, 281)
        Me.TBx_IngeTmaj_PORT.Name = "TBx_IngeTmaj_PORT"
        Me.TBx_IngeTmaj_PORT.ReadOnly = True
        Me.TBx_IngeTmaj_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_IngeTmaj_PORT.TabIndex = 46
        Me.TBx_IngeTmaj_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_GIE_PORT
        '
        Me.TBx_GIE_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_GIE_PORT.Location = New System.Drawing.Point(323, 159)
        Me.TBx_GIE_PORT.Name = "TBx_GIE_PORT"
        Me.TBx_GIE_PORT.ReadOnly = True
        Me.TBx_GIE_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_GIE_PORT.TabIndex = 48
        Me.TBx_GIE_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_IngeTmajBck_PORT
        '
        Me.TBx_IngeTmajBck_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmajBck_PORT.Location = New System.Drawing.Point(323, 341)
        Me.TBx_IngeTmajBck_PORT.Name = "TBx_IngeTmajBck_PORT"
        Me.TBx_IngeTmajBck_PORT.ReadOnly = True
        Me.TBx_IngeTmajBck_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_IngeTmajBck_PORT.TabIndex = 47
        Me.TBx_IngeTmajBck_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_GIE_IP
        '
        Me.TBx_GIE_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_GIE_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_GIE_IP.Location = New System.Drawing.Point(159, 159)
        Me.TBx_GIE_IP.Name = "TBx_GIE_IP"
        Me.TBx_GIE_IP.ReadOnly = True
        Me.TBx_GIE_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_GIE_IP.TabIndex = 44
        Me.TBx_GIE_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_IngeTmajBck_IP
        '
        Me.TBx_IngeTmajBck_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmajBck_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_IngeTmajBck_IP.Location = New System.Drawing.Point(159, 341)
        Me.TBx_IngeTmajBck_IP.Name = "TBx_IngeTmajBck_IP"
        Me.TBx_IngeTmajBck_IP.ReadOnly = True
        Me.TBx_IngeTmajBck_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_IngeTmajBck_IP.TabIndex = 43
        Me.TBx_IngeTmajBck_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_IngeTmaj_IP
        '
        Me.TBx_IngeTmaj_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmaj_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_IngeTmaj_IP.Location = New System.Drawing.Point(159, 281)
        Me.TBx_IngeTmaj_IP.Name = "TBx_IngeTmaj_IP"
        Me.TBx_IngeTmaj_IP.ReadOnly = True
        Me.TBx_IngeTmaj_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_IngeTmaj_IP.TabIndex = 42
        Me.TBx_IngeTmaj_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(116, 198)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(39, 13)
        Me.Label62.TabIndex = 129
        Me.Label62.Text = "IP-Port"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(126, 221)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(29, 13)
        Me.Label63.TabIndex = 128
        Me.Label63.Text = "URL"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(27, 198)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(68, 13)
        Me.Label64.TabIndex = 127
        Me.Label64.Text = "TMAJ4 Exp :"
        '
        'Pic_TMAJ4Exp_IP
        '
        Me.Pic_TMAJ4Exp_IP.Image = CType(resources.GetObject("Pic_TMAJ4Exp_IP.Image"), System.Drawing.Image)
        Me.Pic_TMAJ4Exp_IP.Location = New System.Drawing.Point(386, 192)
        Me.Pic_TMAJ4Exp_IP.Name = "Pic_TMAJ4Exp_IP"
        Me.Pic_TMAJ4Exp_IP.Size = New System.Drawing.Size(24, 24)
        Me.Pic_TMAJ4Exp_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_TMAJ4Exp_IP.TabIndex = 126
        Me.Pic_TMAJ4Exp_IP.TabStop = False
        Me.Pic_TMAJ4Exp_IP.Visible = False
        '
        'TBx_TMAJ4Exp_IP
        '
        Me.TBx_TMAJ4Exp_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TMAJ4Exp_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_TMAJ4Exp_IP.Location = New System.Drawing.Point(159, 195)
        Me.TBx_TMAJ4Exp_IP.Name = "TBx_TMAJ4Exp_IP"
        Me.TBx_TMAJ4Exp_IP.ReadOnly = True
        Me.TBx_TMAJ4Exp_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_TMAJ4Exp_IP.TabIndex = 124
        Me.TBx_TMAJ4Exp_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_TMAJ4Exp_Port
        '
        Me.TBx_TMAJ4Exp_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TMAJ4Exp_Port.Location = New System.Drawing.Point(323, 195)
        Me.TBx_TMAJ4Exp_Port.Name = "TBx_TMAJ4Exp_Port"
        Me.TBx_TMAJ4Exp_Port.ReadOnly = True
        Me.TBx_TMAJ4Exp_Port.Size = New System.Drawing.Size(53, 20)
        Me.TBx_TMAJ4Exp_Port.TabIndex = 125
        Me.TBx_TMAJ4Exp_Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pic_TMAJ4Exp_URL
        '
        Me.Pic_TMAJ4Exp_URL.Image = CType(resources.GetObject("Pic_TMAJ4Exp_URL.Image"), System.Drawing.Image)
        Me.Pic_TMAJ4Exp_URL.Location = New System.Drawing.Point(386, 216)
        Me.Pic_TMAJ4Exp_URL.Name = "Pic_TMAJ4Exp_URL"
        Me.Pic_TMAJ4Exp_URL.Size = New System.Drawing.Size(25, 25)
        Me.Pic_TMAJ4Exp_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic_TMAJ4Exp_URL.TabIndex = 123
        Me.Pic_TMAJ4Exp_URL.TabStop = False
        Me.Pic_TMAJ4Exp_URL.Visible = False
        '
        'TBx_TMAJ4Exp_URL
        '
        Me.TBx_TMAJ4Exp_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_TMAJ4Exp_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_TMAJ4Exp_URL.Location = New System.Drawing.Point(159, 219)
        Me.TBx_TMAJ4Exp_URL.Name = "TBx_TMAJ4Exp_URL"
        Me.TBx_TMAJ4Exp_URL.ReadOnly = True
        Me.TBx_TMAJ4Exp_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_TMAJ4Exp_URL.TabIndex = 122
        Me.TBx_TMAJ4Exp_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label44.Location = New System.Drawing.Point(27, 63)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(225, 13)
        Me.Label44.TabIndex = 119
        Me.Label44.Text = "en flux sortant sur le port 4334 (Flux en ""any"")."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(116, 102)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(39, 13)
        Me.Label28.TabIndex = 116
        Me.Label28.Text = "IP-Port"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(126, 125)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 13)
        Me.Label35.TabIndex = 115
        Me.Label35.Text = "URL"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label43.Location = New System.Drawing.Point(27, 48)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(344, 13)
        Me.Label43.TabIndex = 118
        Me.Label43.Text = "Privilégiez une ouverture globale à destination de toutes les adresses IP"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(27, 102)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(47, 13)
        Me.Label41.TabIndex = 114
        Me.Label41.Text = "TMAJ4 :"
        '
        'PBx_TMAJ4_IP
        '
        Me.PBx_TMAJ4_IP.Image = CType(resources.GetObject("PBx_TMAJ4_IP.Image"), System.Drawing.Image)
        Me.PBx_TMAJ4_IP.Location = New System.Drawing.Point(386, 96)
        Me.PBx_TMAJ4_IP.Name = "PBx_TMAJ4_IP"
        Me.PBx_TMAJ4_IP.Size = New System.Drawing.Size(24, 24)
        Me.PBx_TMAJ4_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_TMAJ4_IP.TabIndex = 113
        Me.PBx_TMAJ4_IP.TabStop = False
        Me.PBx_TMAJ4_IP.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label42.Location = New System.Drawing.Point(27, 33)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(324, 13)
        Me.Label42.TabIndex = 117
        Me.Label42.Text = "Ces flux sont susceptibles de modification par le GIE SESAM-Vitale."
        '
        'TBx_GIETMAJ4_PORT
        '
        Me.TBx_GIETMAJ4_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_GIETMAJ4_PORT.Location = New System.Drawing.Point(323, 99)
        Me.TBx_GIETMAJ4_PORT.Name = "TBx_GIETMAJ4_PORT"
        Me.TBx_GIETMAJ4_PORT.ReadOnly = True
        Me.TBx_GIETMAJ4_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_GIETMAJ4_PORT.TabIndex = 112
        Me.TBx_GIETMAJ4_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_GIETMAJ4_URL
        '
        Me.PBx_GIETMAJ4_URL.Image = CType(resources.GetObject("PBx_GIETMAJ4_URL.Image"), System.Drawing.Image)
        Me.PBx_GIETMAJ4_URL.Location = New System.Drawing.Point(386, 120)
        Me.PBx_GIETMAJ4_URL.Name = "PBx_GIETMAJ4_URL"
        Me.PBx_GIETMAJ4_URL.Size = New System.Drawing.Size(25, 25)
        Me.PBx_GIETMAJ4_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_GIETMAJ4_URL.TabIndex = 110
        Me.PBx_GIETMAJ4_URL.TabStop = False
        Me.PBx_GIETMAJ4_URL.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(27, 12)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(145, 13)
        Me.Label24.TabIndex = 108
        Me.Label24.Text = "Serveurs GIE SESAM-Vitale :"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(116, 162)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(39, 13)
        Me.Label30.TabIndex = 105
        Me.Label30.Text = "IP-Port"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(116, 405)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(39, 13)
        Me.Label25.TabIndex = 99
        Me.Label25.Text = "IP-Port"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(116, 345)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 13)
        Me.Label22.TabIndex = 98
        Me.Label22.Text = "IP-Port"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(116, 285)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 13)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "IP-Port"
        '
        'PBx_IngeTmajIntg_URL
        '
        Me.PBx_IngeTmajIntg_URL.Image = CType(resources.GetObject("PBx_IngeTmajIntg_URL.Image"), System.Drawing.Image)
        Me.PBx_IngeTmajIntg_URL.Location = New System.Drawing.Point(386, 423)
        Me.PBx_IngeTmajIntg_URL.Name = "PBx_IngeTmajIntg_URL"
        Me.PBx_IngeTmajIntg_URL.Size = New System.Drawing.Size(25, 25)
        Me.PBx_IngeTmajIntg_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_IngeTmajIntg_URL.TabIndex = 94
        Me.PBx_IngeTmajIntg_URL.TabStop = False
        Me.PBx_IngeTmajIntg_URL.Visible = False
        '
        'TBx_IngeTmajIntg_URL
        '
        Me.TBx_IngeTmajIntg_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmajIntg_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_IngeTmajIntg_URL.Location = New System.Drawing.Point(159, 425)
        Me.TBx_IngeTmajIntg_URL.Name = "TBx_IngeTmajIntg_URL"
        Me.TBx_IngeTmajIntg_URL.ReadOnly = True
        Me.TBx_IngeTmajIntg_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_IngeTmajIntg_URL.TabIndex = 93
        Me.TBx_IngeTmajIntg_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PBx_IngeTmajIntg_IP
        '
        Me.PBx_IngeTmajIntg_IP.Image = CType(resources.GetObject("PBx_IngeTmajIntg_IP.Image"), System.Drawing.Image)
        Me.PBx_IngeTmajIntg_IP.Location = New System.Drawing.Point(386, 399)
        Me.PBx_IngeTmajIntg_IP.Name = "PBx_IngeTmajIntg_IP"
        Me.PBx_IngeTmajIntg_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_IngeTmajIntg_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_IngeTmajIntg_IP.TabIndex = 92
        Me.PBx_IngeTmajIntg_IP.TabStop = False
        Me.PBx_IngeTmajIntg_IP.Visible = False
        '
        'TBx_IngeTmajIntg_IP
        '
        Me.TBx_IngeTmajIntg_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmajIntg_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_IngeTmajIntg_IP.Location = New System.Drawing.Point(159, 401)
        Me.TBx_IngeTmajIntg_IP.Name = "TBx_IngeTmajIntg_IP"
        Me.TBx_IngeTmajIntg_IP.ReadOnly = True
        Me.TBx_IngeTmajIntg_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_IngeTmajIntg_IP.TabIndex = 90
        Me.TBx_IngeTmajIntg_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_IngeTmajIntg_PORT
        '
        Me.TBx_IngeTmajIntg_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmajIntg_PORT.Location = New System.Drawing.Point(323, 401)
        Me.TBx_IngeTmajIntg_PORT.Name = "TBx_IngeTmajIntg_PORT"
        Me.TBx_IngeTmajIntg_PORT.ReadOnly = True
        Me.TBx_IngeTmajIntg_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_IngeTmajIntg_PORT.TabIndex = 91
        Me.TBx_IngeTmajIntg_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(126, 428)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 13)
        Me.Label40.TabIndex = 87
        Me.Label40.Text = "URL"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(126, 368)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 13)
        Me.Label39.TabIndex = 86
        Me.Label39.Text = "URL"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(27, 345)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(59, 13)
        Me.Label38.TabIndex = 85
        Me.Label38.Text = "BACK UP :"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(126, 308)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 13)
        Me.Label37.TabIndex = 84
        Me.Label37.Text = "URL"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(27, 285)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 13)
        Me.Label36.TabIndex = 83
        Me.Label36.Text = "PROD :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(27, 405)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 13)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "INTG :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(25, 255)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 13)
        Me.Label6.TabIndex = 76
        Me.Label6.Text = "Serveurs de gestion de parc TMAJ : "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(27, 162)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 74
        Me.Label27.Text = "TMAJ4 PXv2 :"
        '
        'PBx_IngeTmajBck_IP
        '
        Me.PBx_IngeTmajBck_IP.Image = CType(resources.GetObject("PBx_IngeTmajBck_IP.Image"), System.Drawing.Image)
        Me.PBx_IngeTmajBck_IP.Location = New System.Drawing.Point(386, 339)
        Me.PBx_IngeTmajBck_IP.Name = "PBx_IngeTmajBck_IP"
        Me.PBx_IngeTmajBck_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_IngeTmajBck_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_IngeTmajBck_IP.TabIndex = 67
        Me.PBx_IngeTmajBck_IP.TabStop = False
        Me.PBx_IngeTmajBck_IP.Visible = False
        '
        'PBx_IngeTmaj_IP
        '
        Me.PBx_IngeTmaj_IP.Image = CType(resources.GetObject("PBx_IngeTmaj_IP.Image"), System.Drawing.Image)
        Me.PBx_IngeTmaj_IP.Location = New System.Drawing.Point(386, 279)
        Me.PBx_IngeTmaj_IP.Name = "PBx_IngeTmaj_IP"
        Me.PBx_IngeTmaj_IP.Size = New System.Drawing.Size(25, 25)
        Me.PBx_IngeTmaj_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_IngeTmaj_IP.TabIndex = 62
        Me.PBx_IngeTmaj_IP.TabStop = False
        Me.PBx_IngeTmaj_IP.Visible = False
        '
        'PBx_GIE_IP
        '
        Me.PBx_GIE_IP.Image = CType(resources.GetObject("PBx_GIE_IP.Image"), System.Drawing.Image)
        Me.PBx_GIE_IP.Location = New System.Drawing.Point(386, 156)
        Me.PBx_GIE_IP.Name = "PBx_GIE_IP"
        Me.PBx_GIE_IP.Size = New System.Drawing.Size(24, 24)
        Me.PBx_GIE_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_GIE_IP.TabIndex = 71
        Me.PBx_GIE_IP.TabStop = False
        Me.PBx_GIE_IP.Visible = False
        '
        'PBx_IngeTmajBck_URL
        '
        Me.PBx_IngeTmajBck_URL.Image = CType(resources.GetObject("PBx_IngeTmajBck_URL.Image"), System.Drawing.Image)
        Me.PBx_IngeTmajBck_URL.Location = New System.Drawing.Point(386, 363)
        Me.PBx_IngeTmajBck_URL.Name = "PBx_IngeTmajBck_URL"
        Me.PBx_IngeTmajBck_URL.Size = New System.Drawing.Size(25, 25)
        Me.PBx_IngeTmajBck_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_IngeTmajBck_URL.TabIndex = 70
        Me.PBx_IngeTmajBck_URL.TabStop = False
        Me.PBx_IngeTmajBck_URL.Visible = False
        '
        'PBx_IngeTmaj_URL
        '
        Me.PBx_IngeTmaj_URL.Image = CType(resources.GetObject("PBx_IngeTmaj_URL.Image"), System.Drawing.Image)
        Me.PBx_IngeTmaj_URL.Location = New System.Drawing.Point(386, 303)
        Me.PBx_IngeTmaj_URL.Name = "PBx_IngeTmaj_URL"
        Me.PBx_IngeTmaj_URL.Size = New System.Drawing.Size(25, 25)
        Me.PBx_IngeTmaj_URL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_IngeTmaj_URL.TabIndex = 68
        Me.PBx_IngeTmaj_URL.TabStop = False
        Me.PBx_IngeTmaj_URL.Visible = False
        '
        'TBx_IngeTmajBck_URL
        '
        Me.TBx_IngeTmajBck_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmajBck_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_IngeTmajBck_URL.Location = New System.Drawing.Point(159, 365)
        Me.TBx_IngeTmajBck_URL.Name = "TBx_IngeTmajBck_URL"
        Me.TBx_IngeTmajBck_URL.ReadOnly = True
        Me.TBx_IngeTmajBck_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_IngeTmajBck_URL.TabIndex = 44
        Me.TBx_IngeTmajBck_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_IngeTmaj_URL
        '
        Me.TBx_IngeTmaj_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_IngeTmaj_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_IngeTmaj_URL.Location = New System.Drawing.Point(159, 305)
        Me.TBx_IngeTmaj_URL.Name = "TBx_IngeTmaj_URL"
        Me.TBx_IngeTmaj_URL.ReadOnly = True
        Me.TBx_IngeTmaj_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_IngeTmaj_URL.TabIndex = 43
        Me.TBx_IngeTmaj_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_GIETMAJ4_IP
        '
        Me.TBx_GIETMAJ4_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_GIETMAJ4_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_GIETMAJ4_IP.Location = New System.Drawing.Point(159, 99)
        Me.TBx_GIETMAJ4_IP.Name = "TBx_GIETMAJ4_IP"
        Me.TBx_GIETMAJ4_IP.ReadOnly = True
        Me.TBx_GIETMAJ4_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_GIETMAJ4_IP.TabIndex = 111
        Me.TBx_GIETMAJ4_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_GIETMAJ4_URL
        '
        Me.TBx_GIETMAJ4_URL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_GIETMAJ4_URL.ForeColor = System.Drawing.Color.White
        Me.TBx_GIETMAJ4_URL.Location = New System.Drawing.Point(159, 123)
        Me.TBx_GIETMAJ4_URL.Name = "TBx_GIETMAJ4_URL"
        Me.TBx_GIETMAJ4_URL.ReadOnly = True
        Me.TBx_GIETMAJ4_URL.Size = New System.Drawing.Size(217, 20)
        Me.TBx_GIETMAJ4_URL.TabIndex = 109
        Me.TBx_GIETMAJ4_URL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FluxTMAJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(436, 472)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.TBx_GIETMAJ4_URL)
        Me.Controls.Add(Me.Pic_TMAJ4Exp_IP)
        Me.Controls.Add(Me.TBx_GIETMAJ4_IP)
        Me.Controls.Add(Me.TBx_TMAJ4Exp_IP)
        Me.Controls.Add(Me.TBx_TMAJ4Exp_Port)
        Me.Controls.Add(Me.Pic_TMAJ4Exp_URL)
        Me.Controls.Add(Me.TBx_IngeTmaj_URL)
        Me.Controls.Add(Me.TBx_TMAJ4Exp_URL)
        Me.Controls.Add(Me.TBx_IngeTmajBck_URL)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.PBx_IngeTmaj_URL)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TBx_GIE_PORT)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TBx_GIE_IP)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.PBx_IngeTmajBck_URL)
        Me.Controls.Add(Me.PBx_TMAJ4_IP)
        Me.Controls.Add(Me.TBx_IngeTmaj_PORT)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.PBx_GIE_IP)
        Me.Controls.Add(Me.TBx_GIETMAJ4_PORT)
        Me.Controls.Add(Me.TBx_IngeTmajBck_PORT)
        Me.Controls.Add(Me.PBx_GIETMAJ4_URL)
        Me.Controls.Add(Me.TBx_IngeTmajBck_IP)
        Me.Controls.Add(Me.TBx_IngeTmaj_IP)
        Me.Controls.Add(Me.PBx_IngeTmaj_IP)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.PBx_IngeTmajBck_IP)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TBx_IngeTmajIntg_PORT)
        Me.Controls.Add(Me.PBx_IngeTmajIntg_URL)
        Me.Controls.Add(Me.TBx_IngeTmajIntg_IP)
        Me.Controls.Add(Me.TBx_IngeTmajIntg_URL)
        Me.Controls.Add(Me.PBx_IngeTmajIntg_IP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FluxTMAJ"
        Me.Text = "Télémise à jour CARTE VITALE"
        CType(Me.Pic_TMAJ4Exp_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_TMAJ4Exp_URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_TMAJ4_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_GIETMAJ4_URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_IngeTmajIntg_URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_IngeTmajIntg_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_IngeTmajBck_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_IngeTmaj_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_GIE_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_IngeTmajBck_URL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBx_IngeTmaj_URL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TBx_IngeTmaj_PORT As TextBox
    Friend WithEvents TBx_GIE_PORT As TextBox
    Friend WithEvents TBx_IngeTmajBck_PORT As TextBox
    Friend WithEvents TBx_GIE_IP As TextBox
    Friend WithEvents TBx_IngeTmajBck_IP As TextBox
    Friend WithEvents TBx_IngeTmaj_IP As TextBox
    Friend WithEvents TBx_IngeTmajBck_URL As TextBox
    Friend WithEvents TBx_IngeTmaj_URL As TextBox
    Friend WithEvents TimerAppli As Timer
    Friend WithEvents PBx_IngeTmajBck_IP As PictureBox
    Friend WithEvents PBx_IngeTmaj_IP As PictureBox
    Friend WithEvents PBx_IngeTmajBck_URL As PictureBox
    Friend WithEvents PBx_IngeTmaj_URL As PictureBox
    Friend WithEvents PBx_GIE_IP As PictureBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents PBx_IngeTmajIntg_URL As PictureBox
    Friend WithEvents TBx_IngeTmajIntg_URL As TextBox
    Friend WithEvents PBx_IngeTmajIntg_IP As PictureBox
    Friend WithEvents TBx_IngeTmajIntg_IP As TextBox
    Friend WithEvents TBx_IngeTmajIntg_PORT As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents PBx_TMAJ4_IP As PictureBox
    Friend WithEvents TBx_GIETMAJ4_IP As TextBox
    Friend WithEvents TBx_GIETMAJ4_PORT As TextBox
    Friend WithEvents PBx_GIETMAJ4_URL As PictureBox
    Friend WithEvents TBx_GIETMAJ4_URL As TextBox
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Pic_TMAJ4Exp_IP As PictureBox
    Friend WithEvents TBx_TMAJ4Exp_IP As TextBox
    Friend WithEvents TBx_TMAJ4Exp_Port As TextBox
    Friend WithEvents Pic_TMAJ4Exp_URL As PictureBox
    Friend WithEvents TBx_TMAJ4Exp_URL As TextBox
End Class
