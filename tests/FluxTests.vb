Public Class FluxTests

    ''' <summary>
    ''' Démarrage et analyse complète, comme au lancement du programme. Le fichier de résultat
    ''' du nom HELIO est verrouillé : ce domaine échoue et les autres continuent.
    ''' Flux n'est jamais fermé : sa fermeture appelle End.
    ''' </summary>
    <Fact>
    Public Sub Flux_AnalyseLesHuitDomaines()
        Environment.SetEnvironmentVariable("TESTFLUX_IP", "127.0.0.1")
        FileIO.FileSystem.CreateDirectory(cPathAppliTMP)
        Dim oFichierBloque As New IO.FileStream(OutilsIHM.PathFileURL(HELIO_ePortal_Name), IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
        Dim oFlux As New Flux()
        Try
            oFlux.Show()
            Dim LFin As Date = Now.AddSeconds(120)
            While oFlux.Lbl_Traitement.Text <> "Traitement terminé." AndAlso Now < LFin
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
        Finally
            oFichierBloque.Close()
        End Try

        Assert.Equal("Traitement terminé.", oFlux.Lbl_Traitement.Text)
        Dim oLignes()() As Label = {
            New Label() {oFlux.Lbl_TMAJ_OK, oFlux.Lbl_TMAJ_NOK, oFlux.Lbl_TMAJ_ERROR},
            New Label() {oFlux.Lbl_SESAM_OK, oFlux.Lbl_SESAM_NOK, oFlux.Lbl_SESAM_ERROR},
            New Label() {oFlux.Lbl_TELIUM_OK, oFlux.Lbl_TELIUM_NOK, oFlux.Lbl_TELIUM_ERROR},
            New Label() {oFlux.Lbl_DMP_OK, oFlux.Lbl_DMP_NOK, oFlux.Lbl_DMP_ERROR},
            New Label() {oFlux.Lbl_HELIO_OK, oFlux.Lbl_HELIO_NOK, oFlux.Lbl_HELIO_ERROR},
            New Label() {oFlux.Lbl_DIAP_OK, oFlux.Lbl_DIAP_NOK, oFlux.Lbl_DIAP_ERROR},
            New Label() {oFlux.Lbl_VEHIS_OK, oFlux.Lbl_VEHIS_NOK, oFlux.Lbl_VEHIS_ERROR},
            New Label() {oFlux.Lbl_STELLAIR_OK, oFlux.Lbl_STELLAIR_NOK, oFlux.Lbl_STELLAIR_ERROR}}
        For Each oLigne As Label() In oLignes
            Assert.Equal(1, oLigne.Count(Function(oLabel) oLabel.Visible))
        Next
        Assert.True(oFlux.Lbl_HELIO_ERROR.Visible)
        Assert.True(oFlux.Lbl_VEHIS_NOK.Visible)
        Assert.Equal("2 anomalies détectées !", oFlux.Lbl_VEHIS_NOK.Text)
        Assert.True(oFlux.Btn_Rapport.Enabled)

        '--- Fenêtre de détails : ouverte par son bouton, masquée à la fermeture
        Dim oVEHIS As FluxVEHIS = Global.TestFluxLanberen.My.MyProject.Forms.FluxVEHIS
        oFlux.Btn_VEHIS_Show.PerformClick()
        Assert.True(oVEHIS.Visible)
        Assert.Equal(VEHIS_MNTQ2_IP, oVEHIS.TBx_VEHIS_MNTQ2_IP.Text)
        Assert.Equal(Color.Red, oVEHIS.TBx_VEHIS_MNTQ2_IP.BackColor)
        oVEHIS.Close()
        Assert.False(oVEHIS.Visible)
        Assert.False(oVEHIS.IsDisposed)

        '--- Sortie de l'application ou arrêt de Windows : la fermeture n'est pas annulée
        Dim oFermeture As New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)
        GetType(Form).GetMethod("OnFormClosing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(New FluxSTELLAIR(), New Object() {oFermeture})
        Assert.False(oFermeture.Cancel)
    End Sub

End Class
