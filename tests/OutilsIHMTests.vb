Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Drives the checks end to end: a DMP domain analysis against a local listener, first open and
''' then closed, and resolution of a known name and an unresolvable one.
''' </summary>
Public Class OutilsIHMTests

    <Fact>
    Public Sub CheckIPPort_FluxOuvertPuisFerme()
        ' With TESTFLUX_IP set, CheckIPPort connects to loopback while the text box and the report
        ' keep the configured address, as the report line asserted below shows.
        Environment.SetEnvironmentVariable("TESTFLUX_IP", "127.0.0.1")
        Dim oDMP As New FluxDMP()
        oDMP.Show()

        '--- Flux ouvert : un serveur écoute sur le port du DMP
        Dim oEcoute As New TcpListener(IPAddress.Loopback, 4334)
        Dim oRapport As New Rapport()
        Dim oOK As New Label() With {.Visible = False}
        Dim oNOK As New Label() With {.Visible = False}
        ' The listener on loopback port 4334 lets the connection succeed within the 3-second wait.
        oEcoute.Start()
        Try
            oDMP.AnalyseDomaine(New ProgressBar(), oRapport).RefreshSynthese(oRapport, oOK, oNOK)
        Finally
            oEcoute.Stop()
        End Try
        Assert.Contains("PROD : 87.255.150.215 4334  OK" & vbCrLf, oRapport.Content)
        Assert.True(oOK.Visible)
        Assert.Equal(Color.Green, oDMP.TBx_DMP_PROD_IP.BackColor)
        Assert.False(oDMP.PBx_DMP_PROD_IP.Visible)

        '--- Flux fermé : plus rien n'écoute
        oRapport = New Rapport()
        oOK.Visible = False
        ' With the listener stopped the connection fails, so the same text box turns red and the
        ' alert image, still hidden after the success, becomes visible.
        oDMP.AnalyseDomaine(New ProgressBar(), oRapport).RefreshSynthese(oRapport, oOK, oNOK)
        Assert.Contains("PROD : 87.255.150.215 4334  KO! [Flux fermé]" & vbCrLf, oRapport.Content)
        Assert.Equal("1 anomalies détectées !", oNOK.Text)
        Assert.Equal(Color.Red, oDMP.TBx_DMP_PROD_IP.BackColor)
        Assert.True(oDMP.PBx_DMP_PROD_IP.Visible)
    End Sub

    <Fact>
    Public Sub CheckURL_NomResoluPuisNonResolu()
        Dim sFichier As String = IO.Path.GetTempFileName()
        Dim oTbxURL As New TextBox()
        Dim oPicURL As New PictureBox() With {.Visible = False}
        Dim NbOk As Integer = 0
        Dim NbNok As Integer = 0

        ' The ByRef counters accumulate over both calls and end at one success and one failure.
        Assert.True(OutilsIHM.CheckURL("localhost", "127.0.0.1", sFichier, oTbxURL, oPicURL, NbOk, NbNok))
        Assert.Contains("127.0.0.1", IO.File.ReadAllLines(sFichier))
        Assert.Equal(Color.Green, oTbxURL.BackColor)

        ' A name under the reserved .invalid suffix does not resolve, so CheckURL overwrites the
        ' file with no lines and returns False.
        Assert.False(OutilsIHM.CheckURL("nom-absent.invalid", "127.0.0.1", sFichier, oTbxURL, oPicURL, NbOk, NbNok))
        Assert.Empty(IO.File.ReadAllLines(sFichier))
        Assert.Equal("nom-absent.invalid", oTbxURL.Text)
        Assert.Equal(Color.Red, oTbxURL.BackColor)
        Assert.True(oPicURL.Visible)
        Assert.Equal(1, NbOk)
        Assert.Equal(1, NbNok)
        IO.File.Delete(sFichier)
    End Sub

End Class
