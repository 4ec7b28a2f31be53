<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Flux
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Flux))
        Me.Btn_Rapport = New System.Windows.Forms.Button()
        Me.Lbl_AppliVersion = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_Inter = New System.Windows.Forms.TextBox()
        Me.Lbl_HELIO_NOK = New System.Windows.Forms.Label()
        Me.Lbl_HELIO_OK = New System.Windows.Forms.Label()
        Me.Lbl_HELIO_ERROR = New System.Windows.Forms.Label()
        Me.Btn_TMAJ_Show = New System.Windows.Forms.Button()
        Me.Lbl_TMAJ_NOK = New System.Windows.Forms.Label()
        Me.Lbl_TMAJ_OK = New System.Windows.Forms.Label()
        Me.Lbl_TMAJ_ERROR = New System.Windows.Forms.Label()
        Me.TimerAppli = New System.Windows.Forms.Timer(Me.components)
        Me.Lbl_USER = New System.Windows.Forms.Label()
        Me.Lbl_DIAP_NOK = New System.Windows.Forms.Label()
        Me.Lbl_DIAP_OK = New System.Windows.Forms.Label()
        Me.Lbl_DIAP_ERROR = New System.Windows.Forms.Label()
        Me.Lbl_DMP_NOK = New System.Windows.Forms.Label()
        Me.Lbl_DMP_OK = New System.Windows.Forms.Label()
        Me.Lbl_DMP_ERROR = New System.Windows.Forms.Label()
        Me.Lbl_TELIUM_NOK = New System.Windows.Forms.Label()
        Me.Lbl_TELIUM_OK = New System.Windows.Forms.Label()
        Me.Lbl_TELIUM_ERROR = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Lbl_TMAJ_EnAttente = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Btn_TELIUM_Show = New System.Windows.Forms.Button()
        Me.Lbl_TELIUM_EnAttente = New System.Windows.Forms.Label()
        Me.Lbl_TELIUM_Encours = New System.Windows.Forms.Label()
        Me.Lbl_DMP_EnCours = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Btn_DMP_Show = New System.Windows.Forms.Button()
        Me.Lbl_DMP_EnAttente = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_HELIO_Show = New System.Windows.Forms.Button()
        Me.Lbl_HELIO_EnAttente = New System.Windows.Forms.Label()
        Me.Lbl_HELIO_EnCours = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Btn_DIAP_Show = New System.Windows.Forms.Button()
        Me.Lbl_DIAP_EnCours = New System.Windows.Forms.Label()
        Me.Lbl_DIAP_EnAttente = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_SESAM_Show = New System.Windows.Forms.Button()
        Me.Lbl_SESAM_EnAttente = New System.Windows.Forms.Label()
        Me.Lbl_SESAM_EnCours = New System.Windows.Forms.Label()
        Me.Lbl_SESAM_NOK = New System.Windows.Forms.Label()
        Me.Lbl_SESAM_OK = New System.Windows.Forms.Label()
        Me.Lbl_SESAM_ERROR = New System.Windows.Forms.Label()
        Me.Lbl_Traitement = New System.Windows.Forms.Label()
        Me.Lbl_USER_EnAttente = New System.Windows.Forms.Label()
        Me.Lbl_USER_NOK = New System.Windows.Forms.Label()
        Me.Lbl_USER_OK = New System.Windows.Forms.Label()
        Me.Lbl_USER_ERROR = New System.Windows.Forms.Label()
        Me.PBar_TMAJ = New System.Windows.Forms.ProgressBar()
        Me.PBar_SESAM = New System.Windows.Forms.ProgressBar()
        Me.PBar_TELIUM = New System.Windows.Forms.ProgressBar()
        Me.PBar_DMP = New System.Windows.Forms.ProgressBar()
        Me.PBar_HELIO = New System.Windows.Forms.ProgressBar()
        Me.PBar_DIAP = New System.Windows.Forms.ProgressBar()
        Me.PBar_USER = New System.Windows.Forms.ProgressBar()
        Me.Lbl_TMAJ_Encours = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Lbl_VEHIS_DOMAINE = New System.Windows.Forms.Label()
        Me.Btn_VEHIS_Show = New System.Windows.Forms.Button()
        Me.PBar_VEHIS = New System.Windows.Forms.ProgressBar()
        Me.Lbl_VEHIS_EnAttente = New System.Windows.Forms.Label()
        Me.Lbl_VEHIS_EnCours = New System.Windows.Forms.Label()
        Me.Lbl_VEHIS_NOK = New System.Windows.Forms.Label()
        Me.Lbl_VEHIS_OK = New System.Windows.Forms.Label()
        Me.Lbl_VEHIS_ERROR = New System.Windows.Forms.Label()
        Me.Lbl_STELLAIR_DOMAINE = New System.Windows.Forms.Label()
        Me.Btn_STELLAIR_Show = New System.Windows.Forms.Button()
        Me.PBar_STELLAIR = New System.Windows.Forms.ProgressBar()
        Me.Lbl_STELLAIR_EnAttente = New System.Windows.Forms.Label()
        Me.Lbl_STELLAIR_EnCours = New System.Windows.Forms.Label()
        Me.Lbl_STELLAIR_NOK = New System.Windows.Forms.Label()
        Me.Lbl_STELLAIR_OK = New System.Windows.Forms.Label()
        Me.Lbl_STELLAIR_ERROR = New System.Windows.Forms.Label()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_Rapport
        '
        Me.Btn_Rapport.Location = New System.Drawing.Point(420, 373)
        Me.Btn_Rapport.Name = "Btn_Rapport"
        Me.Btn_Rapport.Size = New System.Drawing.Size(157, 34)
        Me.Btn_Rapport.TabIndex = 52
        Me.Btn_Rapport.Text = "Exporter le rapport"
        Me.Btn_Rapport.UseVisualStyleBackColor = True
        '
        'Lbl_AppliVersion
        '
        Me.Lbl_AppliVersion.AutoSize = True
        Me.Lbl_AppliVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_AppliVersion.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Lbl_AppliVersion.Location = New System.Drawing.Point(249, 60)
        Me.Lbl_AppliVersion.Name = "Lbl_AppliVersion"
        Me.Lbl_AppliVersion.Size = New System.Drawing.Size(60, 13)
        Me.Lbl_AppliVersion.TabIndex = 51
        Me.Lbl_AppliVersion.Text = "Version X.x"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(207, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 24)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Test Flux Lanberen"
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
        'Lbl_HELIO_NOK
        '
        Me.Lbl_HELIO_NOK.AutoSize = True
        Me.Lbl_HELIO_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HELIO_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_HELIO_NOK.Location = New System.Drawing.Point(274, 246)
        Me.Lbl_HELIO_NOK.Name = "Lbl_HELIO_NOK"
        Me.Lbl_HELIO_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_HELIO_NOK.TabIndex = 150
        Me.Lbl_HELIO_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_HELIO_OK
        '
        Me.Lbl_HELIO_OK.AutoSize = True
        Me.Lbl_HELIO_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HELIO_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_HELIO_OK.Location = New System.Drawing.Point(274, 246)
        Me.Lbl_HELIO_OK.Name = "Lbl_HELIO_OK"
        Me.Lbl_HELIO_OK.Size = New System.Drawing.Size(192, 16)
        Me.Lbl_HELIO_OK.TabIndex = 151
        Me.Lbl_HELIO_OK.Text = "Les flux sont opérationnels"
        '
        'Lbl_HELIO_ERROR
        '
        Me.Lbl_HELIO_ERROR.AutoSize = True
        Me.Lbl_HELIO_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HELIO_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_HELIO_ERROR.Location = New System.Drawing.Point(274, 246)
        Me.Lbl_HELIO_ERROR.Name = "Lbl_HELIO_ERROR"
        Me.Lbl_HELIO_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_HELIO_ERROR.TabIndex = 152
        Me.Lbl_HELIO_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'Btn_TMAJ_Show
        '
        Me.Btn_TMAJ_Show.Location = New System.Drawing.Point(512, 123)
        Me.Btn_TMAJ_Show.Name = "Btn_TMAJ_Show"
        Me.Btn_TMAJ_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_TMAJ_Show.TabIndex = 122
        Me.Btn_TMAJ_Show.Text = "Détails ..."
        Me.Btn_TMAJ_Show.UseVisualStyleBackColor = True
        '
        'Lbl_TMAJ_NOK
        '
        Me.Lbl_TMAJ_NOK.AutoSize = True
        Me.Lbl_TMAJ_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TMAJ_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_TMAJ_NOK.Location = New System.Drawing.Point(274, 126)
        Me.Lbl_TMAJ_NOK.Name = "Lbl_TMAJ_NOK"
        Me.Lbl_TMAJ_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_TMAJ_NOK.TabIndex = 88
        Me.Lbl_TMAJ_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_TMAJ_OK
        '
        Me.Lbl_TMAJ_OK.AutoSize = True
        Me.Lbl_TMAJ_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TMAJ_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_TMAJ_OK.Location = New System.Drawing.Point(274, 126)
        Me.Lbl_TMAJ_OK.Name = "Lbl_TMAJ_OK"
        Me.Lbl_TMAJ_OK.Size = New System.Drawing.Size(192, 16)
        Me.Lbl_TMAJ_OK.TabIndex = 120
        Me.Lbl_TMAJ_OK.Text = "Les flux sont opérationnels"
        '
        'Lbl_TMAJ_ERROR
        '
        Me.Lbl_TMAJ_ERROR.AutoSize = True
        Me.Lbl_TMAJ_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TMAJ_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_TMAJ_ERROR.Location = New System.Drawing.Point(274, 126)
        Me.Lbl_TMAJ_ERROR.Name = "Lbl_TMAJ_ERROR"
        Me.Lbl_TMAJ_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_TMAJ_ERROR.TabIndex = 121
        Me.Lbl_TMAJ_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'TimerAppli
        '
        '
        'Lbl_USER
        '
        Me.Lbl_USER.AutoSize = True
        Me.Lbl_USER.Location = New System.Drawing.Point(16, 98)
        Me.Lbl_USER.Name = "Lbl_USER"
        Me.Lbl_USER.Size = New System.Drawing.Size(155, 13)
        Me.Lbl_USER.TabIndex = 72
        Me.Lbl_USER.Text = "Droits administrateur du poste : "
        Me.Lbl_USER.Visible = False
        '
        'Lbl_DIAP_NOK
        '
        Me.Lbl_DIAP_NOK.AutoSize = True
        Me.Lbl_DIAP_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DIAP_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_DIAP_NOK.Location = New System.Drawing.Point(274, 276)
        Me.Lbl_DIAP_NOK.Name = "Lbl_DIAP_NOK"
        Me.Lbl_DIAP_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_DIAP_NOK.TabIndex = 153
        Me.Lbl_DIAP_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_DIAP_OK
        '
        Me.Lbl_DIAP_OK.AutoSize = True
        Me.Lbl_DIAP_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DIAP_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_DIAP_OK.Location = New System.Drawing.Point(274, 276)
        Me.Lbl_DIAP_OK.Name = "Lbl_DIAP_OK"
        Me.Lbl_DIAP_OK.Size = New System.Drawing.Size(192, 16)
        Me.Lbl_DIAP_OK.TabIndex = 154
        Me.Lbl_DIAP_OK.Text = "Les flux sont opérationnels"
        '
        'Lbl_DIAP_ERROR
        '
        Me.Lbl_DIAP_ERROR.AutoSize = True
        Me.Lbl_DIAP_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DIAP_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_DIAP_ERROR.Location = New System.Drawing.Point(274, 276)
        Me.Lbl_DIAP_ERROR.Name = "Lbl_DIAP_ERROR"
        Me.Lbl_DIAP_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_DIAP_ERROR.TabIndex = 155
        Me.Lbl_DIAP_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'Lbl_DMP_NOK
        '
        Me.Lbl_DMP_NOK.AutoSize = True
        Me.Lbl_DMP_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DMP_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_DMP_NOK.Location = New System.Drawing.Point(274, 216)
        Me.Lbl_DMP_NOK.Name = "Lbl_DMP_NOK"
        Me.Lbl_DMP_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_DMP_NOK.TabIndex = 147
        Me.Lbl_DMP_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_DMP_OK
        '
        Me.Lbl_DMP_OK.AutoSize = True
        Me.Lbl_DMP_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DMP_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_DMP_OK.Location = New System.Drawing.Point(274, 216)
        Me.Lbl_DMP_OK.Name = "Lbl_DMP_OK"
        Me.Lbl_DMP_OK.Size = New System.Drawing.Size(192, 16)
        Me.Lbl_DMP_OK.TabIndex = 148
        Me.Lbl_DMP_OK.Text = "Les flux sont opérationnels"
        '
        'Lbl_DMP_ERROR
        '
        Me.Lbl_DMP_ERROR.AutoSize = True
        Me.Lbl_DMP_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DMP_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_DMP_ERROR.Location = New System.Drawing.Point(274, 216)
        Me.Lbl_DMP_ERROR.Name = "Lbl_DMP_ERROR"
        Me.Lbl_DMP_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_DMP_ERROR.TabIndex = 149
        Me.Lbl_DMP_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'Lbl_TELIUM_NOK
        '
        Me.Lbl_TELIUM_NOK.AutoSize = True
        Me.Lbl_TELIUM_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TELIUM_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_TELIUM_NOK.Location = New System.Drawing.Point(274, 186)
        Me.Lbl_TELIUM_NOK.Name = "Lbl_TELIUM_NOK"
        Me.Lbl_TELIUM_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_TELIUM_NOK.TabIndex = 144
        Me.Lbl_TELIUM_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_TELIUM_OK
        '
        Me.Lbl_TELIUM_OK.AutoSize = True
        Me.Lbl_TELIUM_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TELIUM_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_TELIUM_OK.Location = New System.Drawing.Point(274, 186)
        Me.Lbl_TELIUM_OK.Name = "Lbl_TELIUM_OK"
        Me.Lbl_TELIUM_OK.Size = New System.Drawing.Size(192, 16)
        Me.Lbl_TELIUM_OK.TabIndex = 145
        Me.Lbl_TELIUM_OK.Text = "Les flux sont opérationnels"
        '
        'Lbl_TELIUM_ERROR
        '
        Me.Lbl_TELIUM_ERROR.AutoSize = True
        Me.Lbl_TELIUM_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TELIUM_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_TELIUM_ERROR.Location = New System.Drawing.Point(274, 186)
        Me.Lbl_TELIUM_ERROR.Name = "Lbl_TELIUM_ERROR"
        Me.Lbl_TELIUM_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_TELIUM_ERROR.TabIndex = 146
        Me.Lbl_TELIUM_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Terminaux_TMAJ
        Me.PictureBox6.Location = New System.Drawing.Point(443, 9)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(114, 83)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 103
        Me.PictureBox6.TabStop = False
        '
        'Lbl_TMAJ_EnAttente
        '
        Me.Lbl_TMAJ_EnAttente.AutoSize = True
        Me.Lbl_TMAJ_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TMAJ_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_TMAJ_EnAttente.Location = New System.Drawing.Point(274, 126)
        Me.Lbl_TMAJ_EnAttente.Name = "Lbl_TMAJ_EnAttente"
        Me.Lbl_TMAJ_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_TMAJ_EnAttente.TabIndex = 123
        Me.Lbl_TMAJ_EnAttente.Text = "Analyse en attente"
        Me.Lbl_TMAJ_EnAttente.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 188)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(165, 13)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "Serveurs Gestion Parc TELIUM : "
        '
        'Btn_TELIUM_Show
        '
        Me.Btn_TELIUM_Show.Location = New System.Drawing.Point(512, 183)
        Me.Btn_TELIUM_Show.Name = "Btn_TELIUM_Show"
        Me.Btn_TELIUM_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_TELIUM_Show.TabIndex = 126
        Me.Btn_TELIUM_Show.Text = "Détails ..."
        Me.Btn_TELIUM_Show.UseVisualStyleBackColor = True
        '
        'Lbl_TELIUM_EnAttente
        '
        Me.Lbl_TELIUM_EnAttente.AutoSize = True
        Me.Lbl_TELIUM_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TELIUM_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_TELIUM_EnAttente.Location = New System.Drawing.Point(274, 186)
        Me.Lbl_TELIUM_EnAttente.Name = "Lbl_TELIUM_EnAttente"
        Me.Lbl_TELIUM_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_TELIUM_EnAttente.TabIndex = 127
        Me.Lbl_TELIUM_EnAttente.Text = "Analyse en attente"
        Me.Lbl_TELIUM_EnAttente.Visible = False
        '
        'Lbl_TELIUM_Encours
        '
        Me.Lbl_TELIUM_Encours.AutoSize = True
        Me.Lbl_TELIUM_Encours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TELIUM_Encours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TELIUM_Encours.Location = New System.Drawing.Point(274, 186)
        Me.Lbl_TELIUM_Encours.Name = "Lbl_TELIUM_Encours"
        Me.Lbl_TELIUM_Encours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_TELIUM_Encours.TabIndex = 128
        Me.Lbl_TELIUM_Encours.Text = "Analyse en cours ..."
        Me.Lbl_TELIUM_Encours.Visible = False
        '
        'Lbl_DMP_EnCours
        '
        Me.Lbl_DMP_EnCours.AutoSize = True
        Me.Lbl_DMP_EnCours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DMP_EnCours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DMP_EnCours.Location = New System.Drawing.Point(274, 216)
        Me.Lbl_DMP_EnCours.Name = "Lbl_DMP_EnCours"
        Me.Lbl_DMP_EnCours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_DMP_EnCours.TabIndex = 149
        Me.Lbl_DMP_EnCours.Text = "Analyse en cours ..."
        Me.Lbl_DMP_EnCours.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(16, 218)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 13)
        Me.Label22.TabIndex = 147
        Me.Label22.Text = "Serveur DMP : "
        '
        'Btn_DMP_Show
        '
        Me.Btn_DMP_Show.Location = New System.Drawing.Point(512, 213)
        Me.Btn_DMP_Show.Name = "Btn_DMP_Show"
        Me.Btn_DMP_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_DMP_Show.TabIndex = 148
        Me.Btn_DMP_Show.Text = "Détails ..."
        Me.Btn_DMP_Show.UseVisualStyleBackColor = True
        '
        'Lbl_DMP_EnAttente
        '
        Me.Lbl_DMP_EnAttente.AutoSize = True
        Me.Lbl_DMP_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DMP_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_DMP_EnAttente.Location = New System.Drawing.Point(274, 216)
        Me.Lbl_DMP_EnAttente.Name = "Lbl_DMP_EnAttente"
        Me.Lbl_DMP_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_DMP_EnAttente.TabIndex = 150
        Me.Lbl_DMP_EnAttente.Text = "Analyse en attente"
        Me.Lbl_DMP_EnAttente.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(274, 186)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(143, 16)
        Me.Label23.TabIndex = 128
        Me.Label23.Text = "Analyse en cours ..."
        Me.Label23.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 188)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(165, 13)
        Me.Label36.TabIndex = 125
        Me.Label36.Text = "Serveurs Gestion Parc TELIUM : "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 13)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "Télémise à jour CARTE VITALE : "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 13)
        Me.Label3.TabIndex = 151
        Me.Label3.Text = "Serveur monétique HELIO : "
        '
        'Btn_HELIO_Show
        '
        Me.Btn_HELIO_Show.Location = New System.Drawing.Point(512, 243)
        Me.Btn_HELIO_Show.Name = "Btn_HELIO_Show"
        Me.Btn_HELIO_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_HELIO_Show.TabIndex = 152
        Me.Btn_HELIO_Show.Text = "Détails ..."
        Me.Btn_HELIO_Show.UseVisualStyleBackColor = True
        '
        'Lbl_HELIO_EnAttente
        '
        Me.Lbl_HELIO_EnAttente.AutoSize = True
        Me.Lbl_HELIO_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HELIO_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_HELIO_EnAttente.Location = New System.Drawing.Point(274, 246)
        Me.Lbl_HELIO_EnAttente.Name = "Lbl_HELIO_EnAttente"
        Me.Lbl_HELIO_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_HELIO_EnAttente.TabIndex = 153
        Me.Lbl_HELIO_EnAttente.Text = "Analyse en attente"
        Me.Lbl_HELIO_EnAttente.Visible = False
        '
        'Lbl_HELIO_EnCours
        '
        Me.Lbl_HELIO_EnCours.AutoSize = True
        Me.Lbl_HELIO_EnCours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_HELIO_EnCours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_HELIO_EnCours.Location = New System.Drawing.Point(274, 246)
        Me.Lbl_HELIO_EnCours.Name = "Lbl_HELIO_EnCours"
        Me.Lbl_HELIO_EnCours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_HELIO_EnCours.TabIndex = 154
        Me.Lbl_HELIO_EnCours.Text = "Analyse en cours ..."
        Me.Lbl_HELIO_EnCours.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 278)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(173, 13)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "Serveurs monétiques DIAPASON : "
        '
        'Btn_DIAP_Show
        '
        Me.Btn_DIAP_Show.Location = New System.Drawing.Point(512, 273)
        Me.Btn_DIAP_Show.Name = "Btn_DIAP_Show"
        Me.Btn_DIAP_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_DIAP_Show.TabIndex = 156
        Me.Btn_DIAP_Show.Text = "Détails ..."
        Me.Btn_DIAP_Show.UseVisualStyleBackColor = True
        '
        'Lbl_DIAP_EnCours
        '
        Me.Lbl_DIAP_EnCours.AutoSize = True
        Me.Lbl_DIAP_EnCours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DIAP_EnCours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DIAP_EnCours.Location = New System.Drawing.Point(274, 276)
        Me.Lbl_DIAP_EnCours.Name = "Lbl_DIAP_EnCours"
        Me.Lbl_DIAP_EnCours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_DIAP_EnCours.TabIndex = 158
        Me.Lbl_DIAP_EnCours.Text = "Analyse en cours ..."
        Me.Lbl_DIAP_EnCours.Visible = False
        '
        'Lbl_DIAP_EnAttente
        '
        Me.Lbl_DIAP_EnAttente.AutoSize = True
        Me.Lbl_DIAP_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DIAP_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_DIAP_EnAttente.Location = New System.Drawing.Point(274, 276)
        Me.Lbl_DIAP_EnAttente.Name = "Lbl_DIAP_EnAttente"
        Me.Lbl_DIAP_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_DIAP_EnAttente.TabIndex = 159
        Me.Lbl_DIAP_EnAttente.Text = "Analyse en attente"
        Me.Lbl_DIAP_EnAttente.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(226, 13)
        Me.Label5.TabIndex = 160
        Me.Label5.Text = "Compatibilité Terminal Lecteur SESAM-Vitale : "
        '
        'Btn_SESAM_Show
        '
        Me.Btn_SESAM_Show.Location = New System.Drawing.Point(512, 153)
        Me.Btn_SESAM_Show.Name = "Btn_SESAM_Show"
        Me.Btn_SESAM_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_SESAM_Show.TabIndex = 161
        Me.Btn_SESAM_Show.Text = "Détails ..."
        Me.Btn_SESAM_Show.UseVisualStyleBackColor = True
        '
        'Lbl_SESAM_EnAttente
        '
        Me.Lbl_SESAM_EnAttente.AutoSize = True
        Me.Lbl_SESAM_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SESAM_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_SESAM_EnAttente.Location = New System.Drawing.Point(274, 156)
        Me.Lbl_SESAM_EnAttente.Name = "Lbl_SESAM_EnAttente"
        Me.Lbl_SESAM_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_SESAM_EnAttente.TabIndex = 162
        Me.Lbl_SESAM_EnAttente.Text = "Analyse en attente"
        Me.Lbl_SESAM_EnAttente.Visible = False
        '
        'Lbl_SESAM_EnCours
        '
        Me.Lbl_SESAM_EnCours.AutoSize = True
        Me.Lbl_SESAM_EnCours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SESAM_EnCours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_SESAM_EnCours.Location = New System.Drawing.Point(274, 156)
        Me.Lbl_SESAM_EnCours.Name = "Lbl_SESAM_EnCours"
        Me.Lbl_SESAM_EnCours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_SESAM_EnCours.TabIndex = 163
        Me.Lbl_SESAM_EnCours.Text = "Analyse en cours ..."
        Me.Lbl_SESAM_EnCours.Visible = False
        '
        'Lbl_SESAM_NOK
        '
        Me.Lbl_SESAM_NOK.AutoSize = True
        Me.Lbl_SESAM_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SESAM_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_SESAM_NOK.Location = New System.Drawing.Point(274, 156)
        Me.Lbl_SESAM_NOK.Name = "Lbl_SESAM_NOK"
        Me.Lbl_SESAM_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_SESAM_NOK.TabIndex = 164
        Me.Lbl_SESAM_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_SESAM_OK
        '
        Me.Lbl_SESAM_OK.AutoSize = True
        Me.Lbl_SESAM_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SESAM_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_SESAM_OK.Location = New System.Drawing.Point(274, 156)
        Me.Lbl_SESAM_OK.Name = "Lbl_SESAM_OK"
        Me.Lbl_SESAM_OK.Size = New System.Drawing.Size(123, 16)
        Me.Lbl_SESAM_OK.TabIndex = 165
        Me.Lbl_SESAM_OK.Text = "Compatibilité OK"
        '
        'Lbl_SESAM_ERROR
        '
        Me.Lbl_SESAM_ERROR.AutoSize = True
        Me.Lbl_SESAM_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SESAM_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_SESAM_ERROR.Location = New System.Drawing.Point(274, 156)
        Me.Lbl_SESAM_ERROR.Name = "Lbl_SESAM_ERROR"
        Me.Lbl_SESAM_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_SESAM_ERROR.TabIndex = 166
        Me.Lbl_SESAM_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'Lbl_Traitement
        '
        Me.Lbl_Traitement.AutoSize = True
        Me.Lbl_Traitement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Traitement.Location = New System.Drawing.Point(275, 384)
        Me.Lbl_Traitement.Name = "Lbl_Traitement"
        Me.Lbl_Traitement.Size = New System.Drawing.Size(113, 13)
        Me.Lbl_Traitement.TabIndex = 66
        Me.Lbl_Traitement.Text = "Traitement en cours ..."
        '
        'Lbl_USER_EnAttente
        '
        Me.Lbl_USER_EnAttente.AutoSize = True
        Me.Lbl_USER_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_USER_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_USER_EnAttente.Location = New System.Drawing.Point(275, 96)
        Me.Lbl_USER_EnAttente.Name = "Lbl_USER_EnAttente"
        Me.Lbl_USER_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_USER_EnAttente.TabIndex = 171
        Me.Lbl_USER_EnAttente.Text = "Analyse en attente"
        Me.Lbl_USER_EnAttente.Visible = False
        '
        'Lbl_USER_NOK
        '
        Me.Lbl_USER_NOK.AutoSize = True
        Me.Lbl_USER_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_USER_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_USER_NOK.Location = New System.Drawing.Point(275, 96)
        Me.Lbl_USER_NOK.Name = "Lbl_USER_NOK"
        Me.Lbl_USER_NOK.Size = New System.Drawing.Size(36, 16)
        Me.Lbl_USER_NOK.TabIndex = 168
        Me.Lbl_USER_NOK.Text = "Non"
        '
        'Lbl_USER_OK
        '
        Me.Lbl_USER_OK.AutoSize = True
        Me.Lbl_USER_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_USER_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_USER_OK.Location = New System.Drawing.Point(275, 96)
        Me.Lbl_USER_OK.Name = "Lbl_USER_OK"
        Me.Lbl_USER_OK.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_USER_OK.TabIndex = 169
        Me.Lbl_USER_OK.Text = "Oui"
        '
        'Lbl_USER_ERROR
        '
        Me.Lbl_USER_ERROR.AutoSize = True
        Me.Lbl_USER_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_USER_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_USER_ERROR.Location = New System.Drawing.Point(275, 96)
        Me.Lbl_USER_ERROR.Name = "Lbl_USER_ERROR"
        Me.Lbl_USER_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_USER_ERROR.TabIndex = 170
        Me.Lbl_USER_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'PBar_TMAJ
        '
        Me.PBar_TMAJ.Location = New System.Drawing.Point(275, 130)
        Me.PBar_TMAJ.Name = "PBar_TMAJ"
        Me.PBar_TMAJ.Size = New System.Drawing.Size(210, 8)
        Me.PBar_TMAJ.TabIndex = 173
        '
        'PBar_SESAM
        '
        Me.PBar_SESAM.Location = New System.Drawing.Point(275, 160)
        Me.PBar_SESAM.Name = "PBar_SESAM"
        Me.PBar_SESAM.Size = New System.Drawing.Size(210, 8)
        Me.PBar_SESAM.TabIndex = 174
        '
        'PBar_TELIUM
        '
        Me.PBar_TELIUM.Location = New System.Drawing.Point(275, 190)
        Me.PBar_TELIUM.Name = "PBar_TELIUM"
        Me.PBar_TELIUM.Size = New System.Drawing.Size(210, 8)
        Me.PBar_TELIUM.TabIndex = 175
        '
        'PBar_DMP
        '
        Me.PBar_DMP.Location = New System.Drawing.Point(275, 220)
        Me.PBar_DMP.Name = "PBar_DMP"
        Me.PBar_DMP.Size = New System.Drawing.Size(210, 8)
        Me.PBar_DMP.TabIndex = 176
        '
        'PBar_HELIO
        '
        Me.PBar_HELIO.Location = New System.Drawing.Point(275, 250)
        Me.PBar_HELIO.Name = "PBar_HELIO"
        Me.PBar_HELIO.Size = New System.Drawing.Size(210, 8)
        Me.PBar_HELIO.TabIndex = 177
        '
        'PBar_DIAP
        '
        Me.PBar_DIAP.Location = New System.Drawing.Point(275, 280)
        Me.PBar_DIAP.Name = "PBar_DIAP"
        Me.PBar_DIAP.Size = New System.Drawing.Size(210, 8)
        Me.PBar_DIAP.TabIndex = 178
        '
        'PBar_USER
        '
        Me.PBar_USER.Location = New System.Drawing.Point(275, 101)
        Me.PBar_USER.Name = "PBar_USER"
        Me.PBar_USER.Size = New System.Drawing.Size(210, 8)
        Me.PBar_USER.TabIndex = 179
        '
        'Lbl_TMAJ_Encours
        '
        Me.Lbl_TMAJ_Encours.AutoSize = True
        Me.Lbl_TMAJ_Encours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TMAJ_Encours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TMAJ_Encours.Location = New System.Drawing.Point(274, 126)
        Me.Lbl_TMAJ_Encours.Name = "Lbl_TMAJ_Encours"
        Me.Lbl_TMAJ_Encours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_TMAJ_Encours.TabIndex = 124
        Me.Lbl_TMAJ_Encours.Text = "Analyse en cours ..."
        Me.Lbl_TMAJ_Encours.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Lanberen2
        Me.PictureBox1.Location = New System.Drawing.Point(19, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 180
        Me.PictureBox1.TabStop = False
        '
        'Lbl_VEHIS_DOMAINE
        '
        Me.Lbl_VEHIS_DOMAINE.AutoSize = True
        Me.Lbl_VEHIS_DOMAINE.Location = New System.Drawing.Point(16, 308)
        Me.Lbl_VEHIS_DOMAINE.Name = "Lbl_VEHIS_DOMAINE"
        Me.Lbl_VEHIS_DOMAINE.Size = New System.Drawing.Size(90, 13)
        Me.Lbl_VEHIS_DOMAINE.TabIndex = 181
        Me.Lbl_VEHIS_DOMAINE.Text = "Domaine VEHIS :"
        '
        'Btn_VEHIS_Show
        '
        Me.Btn_VEHIS_Show.Location = New System.Drawing.Point(512, 303)
        Me.Btn_VEHIS_Show.Name = "Btn_VEHIS_Show"
        Me.Btn_VEHIS_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_VEHIS_Show.TabIndex = 182
        Me.Btn_VEHIS_Show.Text = "Détails ..."
        Me.Btn_VEHIS_Show.UseVisualStyleBackColor = True
        '
        'PBar_VEHIS
        '
        Me.PBar_VEHIS.Location = New System.Drawing.Point(275, 310)
        Me.PBar_VEHIS.Name = "PBar_VEHIS"
        Me.PBar_VEHIS.Size = New System.Drawing.Size(210, 8)
        Me.PBar_VEHIS.TabIndex = 188
        '
        'Lbl_VEHIS_EnAttente
        '
        Me.Lbl_VEHIS_EnAttente.AutoSize = True
        Me.Lbl_VEHIS_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VEHIS_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_VEHIS_EnAttente.Location = New System.Drawing.Point(274, 306)
        Me.Lbl_VEHIS_EnAttente.Name = "Lbl_VEHIS_EnAttente"
        Me.Lbl_VEHIS_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_VEHIS_EnAttente.TabIndex = 187
        Me.Lbl_VEHIS_EnAttente.Text = "Analyse en attente"
        Me.Lbl_VEHIS_EnAttente.Visible = False
        '
        'Lbl_VEHIS_EnCours
        '
        Me.Lbl_VEHIS_EnCours.AutoSize = True
        Me.Lbl_VEHIS_EnCours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VEHIS_EnCours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_VEHIS_EnCours.Location = New System.Drawing.Point(274, 306)
        Me.Lbl_VEHIS_EnCours.Name = "Lbl_VEHIS_EnCours"
        Me.Lbl_VEHIS_EnCours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_VEHIS_EnCours.TabIndex = 186
        Me.Lbl_VEHIS_EnCours.Text = "Analyse en cours ..."
        Me.Lbl_VEHIS_EnCours.Visible = False
        '
        'Lbl_VEHIS_NOK
        '
        Me.Lbl_VEHIS_NOK.AutoSize = True
        Me.Lbl_VEHIS_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VEHIS_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_VEHIS_NOK.Location = New System.Drawing.Point(274, 306)
        Me.Lbl_VEHIS_NOK.Name = "Lbl_VEHIS_NOK"
        Me.Lbl_VEHIS_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_VEHIS_NOK.TabIndex = 183
        Me.Lbl_VEHIS_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_VEHIS_OK
        '
        Me.Lbl_VEHIS_OK.AutoSize = True
        Me.Lbl_VEHIS_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VEHIS_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_VEHIS_OK.Location = New System.Drawing.Point(274, 306)
        Me.Lbl_VEHIS_OK.Name = "Lbl_VEHIS_OK"
        Me.Lbl_VEHIS_OK.Size = New System.Drawing.Size(192, 16)
        Me.Lbl_VEHIS_OK.TabIndex = 184
        Me.Lbl_VEHIS_OK.Text = "Les flux sont opérationnels"
        '
        'Lbl_VEHIS_ERROR
        '
        Me.Lbl_VEHIS_ERROR.AutoSize = True
        Me.Lbl_VEHIS_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_VEHIS_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_VEHIS_ERROR.Location = New System.Drawing.Point(274, 306)
        Me.Lbl_VEHIS_ERROR.Name = "Lbl_VEHIS_ERROR"
        Me.Lbl_VEHIS_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_VEHIS_ERROR.TabIndex = 185
        Me.Lbl_VEHIS_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'Lbl_STELLAIR_DOMAINE
        '
        Me.Lbl_STELLAIR_DOMAINE.AutoSize = True
        Me.Lbl_STELLAIR_DOMAINE.Location = New System.Drawing.Point(16, 338)
        Me.Lbl_STELLAIR_DOMAINE.Name = "Lbl_STELLAIR_DOMAINE"
        Me.Lbl_STELLAIR_DOMAINE.Size = New System.Drawing.Size(109, 13)
        Me.Lbl_STELLAIR_DOMAINE.TabIndex = 189
        Me.Lbl_STELLAIR_DOMAINE.Text = "Domaine STELLAIR :"
        '
        'Btn_STELLAIR_Show
        '
        Me.Btn_STELLAIR_Show.Location = New System.Drawing.Point(512, 333)
        Me.Btn_STELLAIR_Show.Name = "Btn_STELLAIR_Show"
        Me.Btn_STELLAIR_Show.Size = New System.Drawing.Size(65, 23)
        Me.Btn_STELLAIR_Show.TabIndex = 190
        Me.Btn_STELLAIR_Show.Text = "Détails ..."
        Me.Btn_STELLAIR_Show.UseVisualStyleBackColor = True
        '
        'PBar_STELLAIR
        '
        Me.PBar_STELLAIR.Location = New System.Drawing.Point(275, 340)
        Me.PBar_STELLAIR.Name = "PBar_STELLAIR"
        Me.PBar_STELLAIR.Size = New System.Drawing.Size(210, 8)
        Me.PBar_STELLAIR.TabIndex = 196
        '
        'Lbl_STELLAIR_EnAttente
        '
        Me.Lbl_STELLAIR_EnAttente.AutoSize = True
        Me.Lbl_STELLAIR_EnAttente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_STELLAIR_EnAttente.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl_STELLAIR_EnAttente.Location = New System.Drawing.Point(274, 336)
        Me.Lbl_STELLAIR_EnAttente.Name = "Lbl_STELLAIR_EnAttente"
        Me.Lbl_STELLAIR_EnAttente.Size = New System.Drawing.Size(136, 16)
        Me.Lbl_STELLAIR_EnAttente.TabIndex = 195
        Me.Lbl_STELLAIR_EnAttente.Text = "Analyse en attente"
        Me.Lbl_STELLAIR_EnAttente.Visible = False
        '
        'Lbl_STELLAIR_EnCours
        '
        Me.Lbl_STELLAIR_EnCours.AutoSize = True
        Me.Lbl_STELLAIR_EnCours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_STELLAIR_EnCours.ForeColor = System.Drawing.Color.Black
        Me.Lbl_STELLAIR_EnCours.Location = New System.Drawing.Point(274, 336)
        Me.Lbl_STELLAIR_EnCours.Name = "Lbl_STELLAIR_EnCours"
        Me.Lbl_STELLAIR_EnCours.Size = New System.Drawing.Size(143, 16)
        Me.Lbl_STELLAIR_EnCours.TabIndex = 194
        Me.Lbl_STELLAIR_EnCours.Text = "Analyse en cours ..."
        Me.Lbl_STELLAIR_EnCours.Visible = False
        '
        'Lbl_STELLAIR_NOK
        '
        Me.Lbl_STELLAIR_NOK.AutoSize = True
        Me.Lbl_STELLAIR_NOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_STELLAIR_NOK.ForeColor = System.Drawing.Color.Orange
        Me.Lbl_STELLAIR_NOK.Location = New System.Drawing.Point(274, 336)
        Me.Lbl_STELLAIR_NOK.Name = "Lbl_STELLAIR_NOK"
        Me.Lbl_STELLAIR_NOK.Size = New System.Drawing.Size(174, 16)
        Me.Lbl_STELLAIR_NOK.TabIndex = 191
        Me.Lbl_STELLAIR_NOK.Text = "X anomalies détectées !"
        '
        'Lbl_STELLAIR_OK
        '
        Me.Lbl_STELLAIR_OK.AutoSize = True
        Me.Lbl_STELLAIR_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_STELLAIR_OK.ForeColor = System.Drawing.Color.Green
        Me.Lbl_STELLAIR_OK.Location = New System.Drawing.Point(274, 336)
        Me.Lbl_STELLAIR_OK.Name = "Lbl_STELLAIR_OK"
        Me.Lbl_STELLAIR_OK.Size = New System.Drawing.Size(192, 16)
        Me.Lbl_STELLAIR_OK.TabIndex = 192
        Me.Lbl_STELLAIR_OK.Text = "Les flux sont opérationnels"
        '
        'Lbl_STELLAIR_ERROR
        '
        Me.Lbl_STELLAIR_ERROR.AutoSize = True
        Me.Lbl_STELLAIR_ERROR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_STELLAIR_ERROR.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_STELLAIR_ERROR.Location = New System.Drawing.Point(274, 336)
        Me.Lbl_STELLAIR_ERROR.Name = "Lbl_STELLAIR_ERROR"
        Me.Lbl_STELLAIR_ERROR.Size = New System.Drawing.Size(211, 16)
        Me.Lbl_STELLAIR_ERROR.TabIndex = 193
        Me.Lbl_STELLAIR_ERROR.Text = "L'analyse n'a pas pu aboutir !"
        '
        'Flux
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(590, 419)
        Me.Controls.Add(Me.Lbl_STELLAIR_DOMAINE)
        Me.Controls.Add(Me.Btn_STELLAIR_Show)
        Me.Controls.Add(Me.Lbl_VEHIS_DOMAINE)
        Me.Controls.Add(Me.Btn_VEHIS_Show)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PBar_DIAP)
        Me.Controls.Add(Me.PBar_HELIO)
        Me.Controls.Add(Me.PBar_DMP)
        Me.Controls.Add(Me.PBar_TELIUM)
        Me.Controls.Add(Me.PBar_SESAM)
        Me.Controls.Add(Me.Lbl_USER_OK)
        Me.Controls.Add(Me.Lbl_USER)
        Me.Controls.Add(Me.Lbl_Traitement)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Btn_SESAM_Show)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Btn_DIAP_Show)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Btn_HELIO_Show)
        Me.Controls.Add(Me.Lbl_HELIO_EnAttente)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Btn_DMP_Show)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Btn_TELIUM_Show)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Btn_TMAJ_Show)
        Me.Controls.Add(Me.Btn_Rapport)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Lbl_AppliVersion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_Inter)
        Me.Controls.Add(Me.Lbl_TMAJ_EnAttente)
        Me.Controls.Add(Me.Lbl_TMAJ_NOK)
        Me.Controls.Add(Me.Lbl_TMAJ_OK)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Lbl_TMAJ_ERROR)
        Me.Controls.Add(Me.Lbl_TELIUM_Encours)
        Me.Controls.Add(Me.Lbl_DMP_EnAttente)
        Me.Controls.Add(Me.Lbl_DMP_NOK)
        Me.Controls.Add(Me.Lbl_DMP_OK)
        Me.Controls.Add(Me.Lbl_DMP_ERROR)
        Me.Controls.Add(Me.Lbl_TELIUM_EnAttente)
        Me.Controls.Add(Me.Lbl_DMP_EnCours)
        Me.Controls.Add(Me.Lbl_TELIUM_NOK)
        Me.Controls.Add(Me.Lbl_TELIUM_OK)
        Me.Controls.Add(Me.Lbl_TELIUM_ERROR)
        Me.Controls.Add(Me.Lbl_HELIO_EnCours)
        Me.Controls.Add(Me.Lbl_HELIO_NOK)
        Me.Controls.Add(Me.Lbl_HELIO_OK)
        Me.Controls.Add(Me.Lbl_HELIO_ERROR)
        Me.Controls.Add(Me.Lbl_DIAP_EnAttente)
        Me.Controls.Add(Me.Lbl_DIAP_EnCours)
        Me.Controls.Add(Me.Lbl_DIAP_NOK)
        Me.Controls.Add(Me.Lbl_DIAP_OK)
        Me.Controls.Add(Me.Lbl_DIAP_ERROR)
        Me.Controls.Add(Me.Lbl_SESAM_OK)
        Me.Controls.Add(Me.Lbl_SESAM_ERROR)
        Me.Controls.Add(Me.Lbl_SESAM_EnAttente)
        Me.Controls.Add(Me.Lbl_SESAM_EnCours)
        Me.Controls.Add(Me.Lbl_SESAM_NOK)
        Me.Controls.Add(Me.Lbl_USER_EnAttente)
        Me.Controls.Add(Me.Lbl_USER_ERROR)
        Me.Controls.Add(Me.Lbl_USER_NOK)
        Me.Controls.Add(Me.PBar_USER)
        Me.Controls.Add(Me.PBar_TMAJ)
        Me.Controls.Add(Me.Lbl_TMAJ_Encours)
        Me.Controls.Add(Me.PBar_VEHIS)
        Me.Controls.Add(Me.PBar_STELLAIR)
        Me.Controls.Add(Me.Lbl_STELLAIR_EnAttente)
        Me.Controls.Add(Me.Lbl_VEHIS_EnAttente)
        Me.Controls.Add(Me.Lbl_STELLAIR_EnCours)
        Me.Controls.Add(Me.Lbl_VEHIS_EnCours)
        Me.Controls.Add(Me.Lbl_VEHIS_NOK)
        Me.Controls.Add(Me.Lbl_STELLAIR_NOK)
        Me.Controls.Add(Me.Lbl_VEHIS_OK)
        Me.Controls.Add(Me.Lbl_STELLAIR_OK)
        Me.Controls.Add(Me.Lbl_VEHIS_ERROR)
        Me.Controls.Add(Me.Lbl_STELLAIR_ERROR)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Flux"
        Me.Text = "Test Flux Lanberen"
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Btn_Rapport As Button
    Friend WithEvents Lbl_AppliVersion As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TB_Inter As TextBox
    Friend WithEvents TimerAppli As Timer
    Friend WithEvents Lbl_USER As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents Lbl_TMAJ_NOK As Label
    Friend WithEvents Lbl_TMAJ_OK As Label
    Friend WithEvents Lbl_TMAJ_ERROR As Label
    Friend WithEvents Lbl_TELIUM_NOK As Label
    Friend WithEvents Lbl_TELIUM_OK As Label
    Friend WithEvents Lbl_TELIUM_ERROR As Label
    Friend WithEvents Lbl_DMP_NOK As Label
    Friend WithEvents Lbl_DMP_OK As Label
    Friend WithEvents Lbl_DMP_ERROR As Label
    Friend WithEvents Lbl_HELIO_NOK As Label
    Friend WithEvents Lbl_HELIO_OK As Label
    Friend WithEvents Lbl_HELIO_ERROR As Label
    Friend WithEvents Lbl_DIAP_NOK As Label
    Friend WithEvents Lbl_DIAP_OK As Label
    Friend WithEvents Lbl_DIAP_ERROR As Label
    Friend WithEvents Btn_TMAJ_Show As Button
    Friend WithEvents Lbl_TMAJ_EnAttente As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Btn_TELIUM_Show As Button
    Friend WithEvents Lbl_TELIUM_EnAttente As Label
    Friend WithEvents Lbl_TELIUM_Encours As Label
    Friend WithEvents Lbl_DMP_EnCours As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Btn_DMP_Show As Button
    Friend WithEvents Lbl_DMP_EnAttente As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Btn_HELIO_Show As Button
    Friend WithEvents Lbl_HELIO_EnAttente As Label
    Friend WithEvents Lbl_HELIO_EnCours As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Btn_DIAP_Show As Button
    Friend WithEvents Lbl_DIAP_EnCours As Label
    Friend WithEvents Lbl_DIAP_EnAttente As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Btn_SESAM_Show As Button
    Friend WithEvents Lbl_SESAM_EnAttente As Label
    Friend WithEvents Lbl_SESAM_EnCours As Label
    Friend WithEvents Lbl_SESAM_NOK As Label
    Friend WithEvents Lbl_SESAM_OK As Label
    Friend WithEvents Lbl_SESAM_ERROR As Label
    Friend WithEvents Lbl_Traitement As Label
    Friend WithEvents Lbl_USER_EnAttente As Label
    Friend WithEvents Lbl_USER_NOK As Label
    Friend WithEvents Lbl_USER_OK As Label
    Friend WithEvents Lbl_USER_ERROR As Label
    Friend WithEvents PBar_TMAJ As ProgressBar
    Friend WithEvents PBar_SESAM As ProgressBar
    Friend WithEvents PBar_TELIUM As ProgressBar
    Friend WithEvents PBar_DMP As ProgressBar
    Friend WithEvents PBar_HELIO As ProgressBar
    Friend WithEvents PBar_DIAP As ProgressBar
    Friend WithEvents PBar_USER As ProgressBar
    Friend WithEvents Lbl_TMAJ_Encours As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Lbl_VEHIS_DOMAINE As Label
    Friend WithEvents Btn_VEHIS_Show As Button
    Friend WithEvents PBar_VEHIS As ProgressBar
    Friend WithEvents Lbl_VEHIS_EnAttente As Label
    Friend WithEvents Lbl_VEHIS_EnCours As Label
    Friend WithEvents Lbl_VEHIS_NOK As Label
    Friend WithEvents Lbl_VEHIS_OK As Label
    Friend WithEvents Lbl_VEHIS_ERROR As Label
    Friend WithEvents Lbl_STELLAIR_DOMAINE As Label
    Friend WithEvents Btn_STELLAIR_Show As Button
    Friend WithEvents PBar_STELLAIR As ProgressBar
    Friend WithEvents Lbl_STELLAIR_EnAttente As Label
    Friend WithEvents Lbl_STELLAIR_EnCours As Label
    Friend WithEvents Lbl_STELLAIR_NOK As Label
    Friend WithEvents Lbl_STELLAIR_OK As Label
    Friend WithEvents Lbl_STELLAIR_ERROR As Label
End Class
