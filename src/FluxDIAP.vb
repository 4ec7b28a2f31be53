''' <summary>
''' Builds one CheckFlux, titled with the form's caption and sized by cNbItemsDIAP, and registers
''' IP/port and URL items with it, each tied to this form's label, text boxes and picture box.
''' AnalyseDomaine then runs the analysis against the form, progress bar and report, and returns
''' that CheckFlux as a CheckDomaine.
''' </summary>
Public Class FluxDIAP
    Private Sub FluxDIAP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FluxDIAP_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A user close only hides the form, so the same instance and its last results can be
        ' shown again.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Every item must be added before Analyse is called, so that the analysis covers them all.
    ''' </summary>
    Public Function AnalyseDomaine(ByRef myPBar As ProgressBar, ByRef iRapport As Rapport) As CheckDomaine

        Dim MyDomaine As CheckDomaine = Nothing
        Dim MyCheckFlux As CheckFlux = Nothing

        Try
            'Nouveau Flux
            MyCheckFlux = New CheckFlux(Me.Text, cNbItemsDIAP)

            'Serveurs DIAPASON
            MyCheckFlux.AddItemIP(Me.Label47, DIAP_AXIS1_IP, DIAP_AXIS1_PORT, Me.TBx_DIAP_AXIS1_IP, Me.TBx_DIAP_AXIS1_PORT, Me.PBx_DIAP_AXIS1_IP)
            MyCheckFlux.AddItemIP(Me.Label46, DIAP_AXIS2_IP, DIAP_AXIS2_PORT, Me.TBx_DIAP_AXIS2_IP, Me.TBx_DIAP_AXIS2_PORT, Me.PBx_DIAP_AXIS2_IP)
            MyCheckFlux.AddItemIP(Me.Label48, DIAP_PSP_IP, DIAP_PSP_PORT, Me.TBx_DIAP_PSP_IP, Me.TBx_DIAP_PSP_PORT, Me.PBx_DIAP_PSP_IP)
            ' The two PSP IP/port entries and the PSP URL entry all pass Label48.
            MyCheckFlux.AddItemIP(Me.Label48, DIAP_PSP_IP2, DIAP_PSP_PORT2, Me.TBx_DIAP_PSP_IP2, Me.TBx_DIAP_PSP_PORT2, Me.PBx_DIAP_PSP_IP2)
            MyCheckFlux.AddItemURL(Me.Label48, DIAP_PSP_IP, DIAP_PSP_URL, OutilsIHM.PathFileURL(DIAP_PSP_Name), Me.TBx_DIAP_PSP_URL, Me.PBx_DIAP_PSP_URL)
            ' This item uses literal address and host values instead of constants.
            MyCheckFlux.AddItemURL(Me.Lbl_DIAP_ePortal, "91.208.214.21", "eportal.services.ingenico.com", OutilsIHM.PathFileURL("Diapason_ePortal"), Me.TBx_DIAP_ePortal_URL, Me.Pic_DIAP_ePortal)

            MyCheckFlux.Analyse(Me, myPBar, iRapport)

            'Return 
            MyDomaine = MyCheckFlux
        Catch ex As Exception
            ' This wraps the error in a plain Exception that carries only the original message.
            Throw New Exception(ex.Message)
        End Try

        ' This is reached only on success, so the returned value is always the analysed CheckFlux.
        Return MyDomaine

    End Function

End Class
