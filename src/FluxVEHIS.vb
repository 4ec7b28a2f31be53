Public Class FluxVEHIS

    ''' <summary>
    ''' A user close only hides the form, so the instance and its controls stay usable for later
    ''' analyses.
    ''' </summary>
    Private Sub FluxVEHIS_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

#Region "Vérification du domaine VEHIS"
    ''' <summary>
    ''' Checks the two payment gateway servers, address and port.
    ''' </summary>
    Public Function AnalyseDomaine(ByRef myPBar As ProgressBar, ByRef iRapport As Rapport) As CheckDomaine
        Dim myDomaine As CheckDomaine = Nothing
        Dim myFlux As CheckFlux = Nothing

        Try
            '------------------------------------
            '--------Analyse du VEHIS------------
            '------------------------------------

            '--- Création de l'item Flux ---
            myFlux = New CheckFlux(VEHIS_DOMAINE, cNbItemsVEHIS)

            '--- Configuration des composants de l'IHM --
            myFlux.AddItemIP(Lbl_VEHIS_MNTQ1, VEHIS_MNTQ1_IP, VEHIS_MNTQ1_PORT, TBx_VEHIS_MNTQ1_IP, TBx_VEHIS_MNTQ1_PORT, PBx_VEHIS_MNTQ1_IP)
            myFlux.AddItemIP(Lbl_VEHIS_MNTQ2, VEHIS_MNTQ2_IP, VEHIS_MNTQ2_PORT, TBx_VEHIS_MNTQ2_IP, TBx_VEHIS_MNTQ2_PORT, PBx_VEHIS_MNTQ2_IP)

            '----Lancement du test -----
            myFlux.Analyse(Me, myPBar, iRapport)

            myDomaine = myFlux

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

        Return myDomaine

    End Function

#End Region

End Class
