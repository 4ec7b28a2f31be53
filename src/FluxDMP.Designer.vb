<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FluxDMP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FluxDMP))
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PBx_DMP_PROD_IP = New System.Windows.Forms.PictureBox()
        Me.TBx_DMP_PROD_IP = New System.Windows.Forms.TextBox()
        Me.TBx_DMP_PROD_PORT = New System.Windows.Forms.TextBox()
        CType(Me.PBx_DMP_PROD_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(87, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 13)
        Me.Label51.TabIndex = 125
        Me.Label51.Text = "IP-Port"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(24, 30)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(44, 13)
        Me.Label52.TabIndex = 124
        Me.Label52.Text = "PROD :"
        '
        'PBx_DMP_PROD_IP
        '
        Me.PBx_DMP_PROD_IP.Image = CType(resources.GetObject("PBx_DMP_PROD_IP.Image"), System.Drawing.Image)
        Me.PBx_DMP_PROD_IP.Location = New System.Drawing.Point(359, 24)
        Me.PBx_DMP_PROD_IP.Name = "PBx_DMP_PROD_IP"
        Me.PBx_DMP_PROD_IP.Size = New System.Drawing.Size(24, 24)
        Me.PBx_DMP_PROD_IP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBx_DMP_PROD_IP.TabIndex = 91
        Me.PBx_DMP_PROD_IP.TabStop = False
        Me.PBx_DMP_PROD_IP.Visible = False
        '
        'TBx_DMP_PROD_IP
        '
        Me.TBx_DMP_PROD_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DMP_PROD_IP.ForeColor = System.Drawing.Color.White
        Me.TBx_DMP_PROD_IP.Location = New System.Drawing.Point(132, 27)
        Me.TBx_DMP_PROD_IP.Name = "TBx_DMP_PROD_IP"
        Me.TBx_DMP_PROD_IP.ReadOnly = True
        Me.TBx_DMP_PROD_IP.Size = New System.Drawing.Size(160, 20)
        Me.TBx_DMP_PROD_IP.TabIndex = 89
        Me.TBx_DMP_PROD_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBx_DMP_PROD_PORT
        '
        Me.TBx_DMP_PROD_PORT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TBx_DMP_PROD_PORT.Location = New System.Drawing.Point(296, 27)
        Me.TBx_DMP_PROD_PORT.Name = "TBx_DMP_PROD_PORT"
        Me.TBx_DMP_PROD_PORT.ReadOnly = True
        Me.TBx_DMP_PROD_PORT.Size = New System.Drawing.Size(53, 20)
        Me.TBx_DMP_PROD_PORT.TabIndex = 90
        Me.TBx_DMP_PROD_PORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FluxDMP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(420, 73)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TBx_DMP_PROD_PORT)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TBx_DMP_PROD_IP)
        Me.Controls.Add(Me.PBx_DMP_PROD_IP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FluxDMP"
        Me.Text = "Serveur DMP"
        CType(Me.PBx_DMP_PROD_IP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PBx_DMP_PROD_IP As PictureBox
    Friend WithEvents TBx_DMP_PROD_IP As TextBox
    Friend WithEvents TBx_DMP_PROD_PORT As TextBox
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
End Class
