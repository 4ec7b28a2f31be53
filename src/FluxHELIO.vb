Public Class FluxHELIO

    Private Sub FluxHELIO_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' A user close only hides the form, keeping the instance and its controls for later analyses.
    ''' </summary>
    Private Sub FluxHELIO_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

#Region "Vérification du domaine HELIO"
    ''' <summary>
    ''' Checks two items in one run, an address-port pair and a URL; both must be added before
    ''' Analyse.
    ''' </summary>
    Public Function AnalyseDomaine(ByRef myPBar As ProgressBar, ByRef iRapport As Rapport) As CheckDomaine
        Dim myDomaine As CheckDomaine = Nothing
        Dim myFlux As CheckFlux = Nothing

        Try
            '------------------------------------
            '--------Analyse du HELIO------------
            '------------------------------------
            '--- Création de l'item Flux ---
            myFlux = New CheckFlux(Me.Text, cNbItemsHELIO)

            '--- Configuration des composants de l'IHM --
            myFlux.AddItemIP(Label50, HELIO_AXIS_IP, HELIO_AXIS_PORT, TBx_HELIO_AXIS_IP, TBx_HELIO_AXIS_PORT, PBx_HELIO_AXIS_IP)
            myFlux.AddItemURL(Lbl_HELIO_ePortal, HELIO_ePortal_IP, HELIO_ePortal_URL, OutilsIHM.PathFileURL(HELIO_ePortal_Name), TBx_HELIO_ePortal_URL, Pic_HELIO_ePortal)

            '----Lancement du test -----
            myFlux.Analyse(Me, myPBar, iRapport)

            myDomaine = myFlux

        Catch ex As Exception
            ' Callers get only the original message, as a plain Exception.
            Throw New Exception(ex.Message)
        End Try

        Return myDomaine

    End Function

#End Region

End Class
