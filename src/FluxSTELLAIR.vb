Public Class FluxSTELLAIR

    Private Sub FluxSTELLAIR_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = STELLAIR_DOMAINE
    End Sub

    Private Sub FluxSTELLAIR_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' On a user close, cancelling and hiding keeps this instance and its controls alive, so
        ' AnalyseDomaine can still fill them after the user closes the window. Any other close
        ' (application exit, Windows shutdown) goes through.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Public Function AnalyseDomaine(ByRef myPBar As ProgressBar,
                                   ByRef iRapport As Rapport) As CheckDomaine
        Dim oDomaine As CheckDomaine = Nothing
        Dim oFluxHTTPS As CheckFlux = Nothing
        Try
            oFluxHTTPS = New CheckFlux(STELLAIR_DOMAINE, cNbItemsSTELLAIR)
            oFluxHTTPS.AddItemIP(Lbl_STELLAIR_PROD, "203.0.113.10", STELLAIR_PROD_PORT, TBx_STELLAIR_PROD_IP, TBx_STELLAIR_PROD_PORT, PBx_STELLAIR_PROD_IP)
            oFluxHTTPS.AddItemURL(Lbl_STELLAIR_PROD, "203.0.113.10", "terminal.service.example", OutilsIHM.PathFileURL(STELLAIR_PROD_FileName), TBx_STELLAIR_PROD_URL, PBx_STELLAIR_PROD_URL)
            oFluxHTTPS.AddItemIP(Lbl_STELLAIR_PILOTE, "203.0.113.20", STELLAIR_PILOTE_PORT, TBx_STELLAIR_PILOTE_IP, TBx_STELLAIR_PILOTE_PORT, PBx_STELLAIR_PILOTE_IP)
            oFluxHTTPS.AddItemURL(Lbl_STELLAIR_PILOTE, "203.0.113.20", "beta.terminal.service.example", OutilsIHM.PathFileURL(STELLAIR_PILOTE_FileName), TBx_STELLAIR_PILOTE_URL, PBx_STELLAIR_PILOTE_URL)
            oFluxHTTPS.Analyse(Me, myPBar, iRapport)
            ' Assigned only after Analyse returns; on any failure the caller gets an exception
            ' carrying just the message, never a partial result.
            oDomaine = oFluxHTTPS
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
        Return oDomaine
    End Function

End Class
