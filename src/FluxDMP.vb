Public Class FluxDMP

    Private Sub FluxDMP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' A user close only hides the form, so the instance and its controls stay usable for later
    ''' analyses.
    ''' </summary>
    Private Sub FluxDMP_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

#Region "Vérification du domaine DMP"
    ''' <summary>
    ''' Checks the single production address and port; the item must be added before Analyse runs.
    ''' </summary>
    Public Function AnalyseDomaine(ByRef myPBar As ProgressBar, ByRef iRapport As Rapport) As CheckDomaine
        Dim myDomaine As CheckDomaine = Nothing
        Dim myFlux As CheckFlux = Nothing

        Try
            '------------------------------------
            '--------Analyse du DMP--------------
            '------------------------------------
            '--- Création de l'item Flux ---
            myFlux = New CheckFlux(Me.Text, cNbItemsDMP)

            '--- Configuration des composants de l'IHM --
            myFlux.AddItemIP(Label52, DMP_PROD_IP, DMP_PROD_PORT, TBx_DMP_PROD_IP, TBx_DMP_PROD_PORT, PBx_DMP_PROD_IP)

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
