''' <summary>
''' Vérifications unitaires des flux : ouverture d'une adresse/port, résolution d'un nom.
''' Chaque vérification colore la zone de l'IHM et compte le résultat.
''' </summary>
Module OutilsIHM

    ''' <summary>
    ''' Fichier où la vérification d'un nom écrit les adresses trouvées.
    ''' </summary>
    Public Function PathFileURL(ByRef iName As String) As String
        Return cPathAppliTMP & "\" & iName & ".txt"
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Ouvre puis ferme une connexion TCP sur l'adresse et le port. Le paramètre TESTFLUX_IP,
    ''' s'il est défini, remplace l'adresse de connexion ; l'IHM et le rapport gardent iIP.
    ''' </summary>
    Public Function CheckIPPort(ByRef iIP As String, ByRef iPort As String, ByRef iTbxIP As TextBox, ByRef iTbxPort As TextBox, ByRef iPicPort As PictureBox, ByRef NbOk As Integer, ByRef NbNok As Integer) As Boolean
        Dim retour As Boolean = False
        Try
            iTbxIP.Text = iIP
            iTbxPort.Text = iPort

            Dim IPConnexion As String = Environment.GetEnvironmentVariable("TESTFLUX_IP")
            If String.IsNullOrEmpty(IPConnexion) Then IPConnexion = iIP

            Dim oClient As New System.Net.Sockets.TcpClient()
            Try
                ' Délai d'attente de la connexion : 3 secondes
                retour = oClient.ConnectAsync(IPConnexion, CInt(iPort)).Wait(3000)
            Catch exFlux As Exception
                ' Connexion refusée, injoignable ou port invalide : flux fermé
                retour = False
            Finally
                oClient.Close()
            End Try

            RefreshResultat(retour, iTbxIP, iPicPort, NbOk, NbNok)

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

        Return retour
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Résout le nom par le DNS et écrit les adresses trouvées, une par ligne, dans
    ''' iURLFileName. Un fichier impossible à écrire fait échouer l'analyse du domaine.
    ''' </summary>
    Public Function CheckURL(ByRef iURL As String, ByRef iIP As String, ByRef iURLFileName As String, ByRef iTbxURL As TextBox, ByRef iPicURL As PictureBox, ByRef NbOk As Integer, ByRef NbNok As Integer) As Boolean
        Dim retour As Boolean = False
        Try
            iTbxURL.Text = iURL

            Dim oAdresses() As System.Net.IPAddress
            Try
                oAdresses = System.Net.Dns.GetHostAddresses(iURL)
            Catch exDNS As Exception
                ' Nom non résolu
                oAdresses = New System.Net.IPAddress() {}
            End Try

            System.IO.File.WriteAllLines(iURLFileName, Array.ConvertAll(oAdresses, Function(oAdresse) oAdresse.ToString()))
            retour = (oAdresses.Length > 0)

            RefreshResultat(retour, iTbxURL, iPicURL, NbOk, NbNok)

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

        Return retour
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Colore la zone en vert (flux ouvert) ou en rouge avec son image d'alerte, et compte
    ''' le résultat.
    ''' </summary>
    Private Sub RefreshResultat(ByRef iRetour As Boolean, ByRef iTbx As TextBox, ByRef iPic As PictureBox, ByRef NbOk As Integer, ByRef NbNok As Integer)
        Try
            If iRetour = True Then
                iTbx.BackColor = Color.Green
                NbOk += 1
            Else
                iTbx.BackColor = Color.Red
                iPic.Visible = True
                NbNok += 1
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

End Module
