''' <summary>
''' Hides itself instead of closing when the user closes it, so one instance and its controls
''' persist between uses. AnalyseDomaine registers a fixed set of destinations on a new CheckFlux,
''' each as an IP/port item and most also as a URL item under the same label, then runs the analysis
''' with this form, the caller's progress bar and report, and returns the flux.
''' </summary>
Public Class FluxTMAJ

    Private Sub FluxTMAJ_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only a close started by the user is cancelled; a close for any other reason, such as the
    ''' application exiting, goes ahead and disposes the form.
    ''' </summary>
    Private Sub FluxTMAJ_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Si l'utilisateur ferme la fenetre, tu masques la form et tu ne dispose meme pas
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The window caption identifies the flux and cNbItemsTMAJ is passed as its item count.
    ''' </summary>
    Public Function AnalyseDomaine(ByRef myPBar As System.Windows.Forms.ProgressBar, ByRef iRapport As Rapport) As CheckDomaine
        Dim retour As CheckDomaine = Nothing
        Dim myFlux As CheckFlux = Nothing

        Try
            ' On instancie le flux par son numero de flux
            myFlux = New CheckFlux(Me.Text, cNbItemsTMAJ)

            ' On ajoute les destinations
            myFlux.AddItemIP(Me.Label41, TMAJ4_IP, TMAJ4_PORT, Me.TBx_GIETMAJ4_IP, Me.TBx_GIETMAJ4_PORT, Me.PBx_TMAJ4_IP)
            ' Each URL item reuses the label and IP of the IP item just before it, so both checks
            ' of one destination share one label.
            myFlux.AddItemURL(Me.Label41, TMAJ4_IP, TMAJ4_URL, OutilsIHM.PathFileURL(TMAJ4_Name), Me.TBx_GIETMAJ4_URL, Me.PBx_GIETMAJ4_URL)
            myFlux.AddItemIP(Me.Label27, "203.0.113.13", TMAJ4PXV2_PORT, Me.TBx_GIE_IP, Me.TBx_GIE_PORT, Me.PBx_GIE_IP)
            myFlux.AddItemIP(Me.Label64, TMAJ4Exp_IP, TMAJ4Exp_PORT, Me.TBx_TMAJ4Exp_IP, Me.TBx_TMAJ4Exp_Port, Me.Pic_TMAJ4Exp_IP)
            myFlux.AddItemURL(Me.Label64, TMAJ4Exp_IP, TMAJ4Exp_URL, OutilsIHM.PathFileURL(TMAJ4Exp_Name), Me.TBx_TMAJ4Exp_URL, Me.Pic_TMAJ4Exp_URL)


            myFlux.AddItemIP(Me.Label36, "203.0.113.10", IngeTmaj_PORT, Me.TBx_IngeTmaj_IP, Me.TBx_IngeTmaj_PORT, Me.PBx_IngeTmaj_IP)
            myFlux.AddItemURL(Me.Label36, "203.0.113.10", "servicepxv3-prod.editeur.example", OutilsIHM.PathFileURL(IngeTmaj_Name), Me.TBx_IngeTmaj_URL, Me.PBx_IngeTmaj_URL)
            ' logiquement il existe une Back-up (infra différente avec autre IP source) mais aucune adresse de
            ' communiquée...(même destination, même port !!)
            myFlux.AddItemIP(Me.Label38, "203.0.113.11", IngeTmajBck_PORT, Me.TBx_IngeTmajBck_IP, Me.TBx_IngeTmajBck_PORT, Me.PBx_IngeTmajBck_IP)
            myFlux.AddItemURL(Me.Label38, "203.0.113.11", "servicepxv3-back.editeur.example", OutilsIHM.PathFileURL(IngeTmajBck_Name), Me.TBx_IngeTmajBck_URL, Me.PBx_IngeTmajBck_URL)
            myFlux.AddItemIP(Me.Label32, "203.0.113.12", IngeTmajIntg_PORT, Me.TBx_IngeTmajIntg_IP, Me.TBx_IngeTmajIntg_PORT, Me.PBx_IngeTmajIntg_IP)
            myFlux.AddItemURL(Me.Label32, "203.0.113.12", "servicepxv3-int.editeur.example", OutilsIHM.PathFileURL(IngeTmajIntg_Name), Me.TBx_IngeTmajIntg_URL, Me.PBx_IngeTmajIntg_URL)


            ' On lance l'analyse : 
            myFlux.Analyse(Me, myPBar, iRapport)


            ' Reached only when every registration and Analyse succeed.
            retour = myFlux

        Catch ex As Exception
            ' The caller gets a plain Exception with only the original message; the original type
            ' and stack trace are not kept.
            Throw New Exception(ex.Message)
        End Try

        Return retour
    End Function


End Class
