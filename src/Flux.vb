''' <summary>
''' A form that runs a check over eight domains in a fixed order, showing per-domain status labels
''' and progress bars, and fills a shared report that the user can export afterwards. On load it
''' resets every domain's controls to "waiting", makes sure the temporary folder exists, and starts
''' a 1.5-second timer. The first tick stops the timer, creates the Rapport, and calls StatutDomaine
''' once per domain; each call hands the domain's progress bar and the shared report to that
''' domain's AnalyseDomaine, then writes the OK/NOK or error summary into the labels. After all
''' domains finish or fail, the report is closed with FinAnalyse and the export button is enabled,
''' while each domain's Show button opens its detail window.
''' </summary>
Public Class Flux

    ''' <summary>
    ''' Selects which domain analysis StatutDomaine dispatches to; a value outside this list is
    ''' routed to that method's error path.
    ''' </summary>
    Private Enum TypeDomaine
        TMAJ = 1
        SESAM = 2
        TELIUM = 3
        DMP = 4
        HELIO = 5
        DIAP = 6
        VEHIS = 7
        STELLAIR = 8
    End Enum

    ''' <summary>
    ''' Stays Nothing until the timer tick creates it, and Btn_Rapport is only enabled after it
    ''' exists, so the export handler always finds a report.
    ''' </summary>
    Private _mRapport As Rapport


    '=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
    '=-=                  INITIALISATION                      =-=
    '=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
    Private Sub Flux_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Lbl_AppliVersion.Text = cVersion

        ' Only these two domain captions are set from constants here, each with " :" appended.
        Lbl_VEHIS_DOMAINE.Text = VEHIS_DOMAINE & " :"
        Lbl_STELLAIR_DOMAINE.Text = STELLAIR_DOMAINE & " :"

        '========= USER ACCOUNT
        PBar_USER.Visible = False
        Lbl_USER_EnAttente.Visible = False
        Lbl_USER_NOK.Visible = False
        Lbl_USER_OK.Visible = False
        Lbl_USER_ERROR.Visible = False

        '========= TMAJ
        Lbl_TMAJ_EnAttente.Visible = True
        Lbl_TMAJ_Encours.Visible = False
        ' Each bar starts hidden with range 0 to the item count and Value 1; ProgressBar throws if
        ' Value exceeds Maximum, so each item count must be at least 1.
        InitializeProgressBar(PBar_TMAJ, cNbItemsTMAJ, 1)
        Lbl_TMAJ_NOK.Visible = False
        Lbl_TMAJ_OK.Visible = False
        Lbl_TMAJ_ERROR.Visible = False
        Btn_TMAJ_Show.Enabled = False

        '========= SESAM
        Lbl_SESAM_EnAttente.Visible = True
        Lbl_SESAM_EnCours.Visible = False
        InitializeProgressBar(PBar_SESAM, cNbItemsSESAM, 1)
        Lbl_SESAM_NOK.Visible = False
        Lbl_SESAM_OK.Visible = False
        Lbl_SESAM_ERROR.Visible = False
        Btn_SESAM_Show.Enabled = False

        '========= TELIUM
        Lbl_TELIUM_EnAttente.Visible = True
        Lbl_TELIUM_Encours.Visible = False
        InitializeProgressBar(PBar_TELIUM, cNbItemsTELIUM, 1)
        Lbl_TELIUM_NOK.Visible = False
        Lbl_TELIUM_OK.Visible = False
        Lbl_TELIUM_ERROR.Visible = False
        Btn_TELIUM_Show.Enabled = False

        '========= DMP
        Lbl_DMP_EnAttente.Visible = True
        Lbl_DMP_EnCours.Visible = False
        InitializeProgressBar(PBar_DMP, cNbItemsDMP, 1)
        Lbl_DMP_NOK.Visible = False
        Lbl_DMP_OK.Visible = False
        Lbl_DMP_ERROR.Visible = False
        Btn_DMP_Show.Enabled = False

        '========= HELIO
        Lbl_HELIO_EnAttente.Visible = True
        Lbl_HELIO_EnCours.Visible = False
        InitializeProgressBar(PBar_HELIO, cNbItemsHELIO, 1)
        Lbl_HELIO_NOK.Visible = False
        Lbl_HELIO_OK.Visible = False
        Lbl_HELIO_ERROR.Visible = False
        Btn_HELIO_Show.Enabled = False

        '========= DIAP
        Lbl_DIAP_EnAttente.Visible = True
        Lbl_DIAP_EnCours.Visible = False
        InitializeProgressBar(PBar_DIAP, cNbItemsDIAP, 1)
        Lbl_DIAP_NOK.Visible = False
        Lbl_DIAP_OK.Visible = False
        Lbl_DIAP_ERROR.Visible = False
        Btn_DIAP_Show.Enabled = False

        '========= VEHIS
        Lbl_VEHIS_EnAttente.Visible = True
        Lbl_VEHIS_EnCours.Visible = False
        InitializeProgressBar(PBar_VEHIS, cNbItemsVEHIS, 1)
        Lbl_VEHIS_NOK.Visible = False
        Lbl_VEHIS_OK.Visible = False
        Lbl_VEHIS_ERROR.Visible = False
        Btn_VEHIS_Show.Enabled = False

        '========= STELLAIR
        Lbl_STELLAIR_EnAttente.Visible = True
        Lbl_STELLAIR_EnCours.Visible = False
        InitializeProgressBar(PBar_STELLAIR, cNbItemsSTELLAIR, 1)
        Lbl_STELLAIR_NOK.Visible = False
        Lbl_STELLAIR_OK.Visible = False
        Lbl_STELLAIR_ERROR.Visible = False
        Btn_STELLAIR_Show.Enabled = False

        ' The temporary folder must exist before any domain analysis runs from the timer tick.
        If (Not My.Computer.FileSystem.DirectoryExists(cPathAppliTMP)) Then
            My.Computer.FileSystem.CreateDirectory(cPathAppliTMP)
        End If

        Lbl_Traitement.Visible = False
        Btn_Rapport.Enabled = False
        ' The wait cursor set here is reset to default in both the success and error paths of the
        ' timer tick.
        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()


        '======== START APPLI
        Me.TimerAppli.Interval = 1500
        Me.TimerAppli.Enabled = True
        Me.TimerAppli.Start()

    End Sub

    ''' <summary>
    ''' All parameters are ByRef but none is reassigned; only properties of the passed bar are
    ''' changed.
    ''' </summary>
    Private Sub InitializeProgressBar(ByRef PBar As ProgressBar, ByRef MaxValue As Integer, ByRef FirstValue As Integer)
        PBar.Visible = False
        PBar.Minimum = 0
        PBar.Maximum = MaxValue
        PBar.Value = FirstValue
    End Sub

    '=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
    '=-=       EVENEMENT FORMULAIRE - FERMETURE               =-=
    '=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
    Private Sub Flux_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    ''' <summary>
    ''' Exports the report that was filled during the timer tick and closed with FinAnalyse.
    ''' </summary>
    Private Sub Btn_Rapport_Click(sender As Object, e As EventArgs) Handles Btn_Rapport.Click
        _mRapport.Exporter()
    End Sub

    '=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
    '=-=          EVENEMENT - TIMER DECLENCHEMENT             =-=
    '=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
    Private Sub TimerAppli_Tick(sender As Object, e As EventArgs) Handles TimerAppli.Tick

        ' active le label de traitement
        Try

            ' Stopping first makes the run happen once; otherwise the DoEvents calls in
            ' StatutDomaine could let another Tick start a second run inside this one.
            TimerAppli.Stop()

            Lbl_Traitement.Visible = True
            Me.Refresh()

            '======= DEMARRAGE RAPPORT 
            _mRapport = New Rapport

            ' Domains are processed one after another in this order; errors raised inside a
            ' domain's analysis are caught in StatutDomaine, so one failing domain does not stop
            ' the later ones.
            StatutDomaine(TypeDomaine.TMAJ, Btn_TMAJ_Show, Lbl_TMAJ_EnAttente, PBar_TMAJ, Lbl_TMAJ_OK, Lbl_TMAJ_NOK, Lbl_TMAJ_ERROR)
            StatutDomaine(TypeDomaine.SESAM, Btn_SESAM_Show, Lbl_SESAM_EnAttente, PBar_SESAM, Lbl_SESAM_OK, Lbl_SESAM_NOK, Lbl_SESAM_ERROR)
            StatutDomaine(TypeDomaine.TELIUM, Btn_TELIUM_Show, Lbl_TELIUM_EnAttente, PBar_TELIUM, Lbl_TELIUM_OK, Lbl_TELIUM_NOK, Lbl_TELIUM_ERROR)
            StatutDomaine(TypeDomaine.DMP, Btn_DMP_Show, Lbl_DMP_EnAttente, PBar_DMP, Lbl_DMP_OK, Lbl_DMP_NOK, Lbl_DMP_ERROR)
            StatutDomaine(TypeDomaine.HELIO, Btn_HELIO_Show, Lbl_HELIO_EnAttente, PBar_HELIO, Lbl_HELIO_OK, Lbl_HELIO_NOK, Lbl_HELIO_ERROR)
            StatutDomaine(TypeDomaine.DIAP, Btn_DIAP_Show, Lbl_DIAP_EnAttente, PBar_DIAP, Lbl_DIAP_OK, Lbl_DIAP_NOK, Lbl_DIAP_ERROR)
            StatutDomaine(TypeDomaine.VEHIS, Btn_VEHIS_Show, Lbl_VEHIS_EnAttente, PBar_VEHIS, Lbl_VEHIS_OK, Lbl_VEHIS_NOK, Lbl_VEHIS_ERROR)
            StatutDomaine(TypeDomaine.STELLAIR, Btn_STELLAIR_Show, Lbl_STELLAIR_EnAttente, PBar_STELLAIR, Lbl_STELLAIR_OK, Lbl_STELLAIR_NOK, Lbl_STELLAIR_ERROR)

            ' Success path: every domain call has returned.
            Me.Cursor = Cursors.Default
            Lbl_Traitement.Text = "Traitement terminé."
            Me.Refresh()

        Catch ex As Exception
            ' Reached only for errors outside the per-domain handling, such as failing to create
            ' the report; the domains not yet processed keep their waiting labels.
            Me.Cursor = Cursors.Default
            MsgBox("Une erreur inattendue s'est produite pendant le traitement !", MsgBoxStyle.Critical, "Erreur !")
            Lbl_Traitement.Text = "Traitement interrompu !"
            Me.Refresh()
        Finally
            ' If the report was never created, FinAnalyse is skipped and the export button stays
            ' disabled.
            If (_mRapport IsNot Nothing) Then
                _mRapport.FinAnalyse()
                Btn_Rapport.Enabled = True
                Btn_Rapport.Focus()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Swaps the waiting label for the progress bar, runs the chosen domain's analysis against the
    ''' shared report, then shows the summary labels. For example, TypeDomaine.DMP calls
    ''' FluxDMP.AnalyseDomaine, and the returned CheckDomaine fills Lbl_OK or Lbl_NOK.
    ''' </summary>
    Private Sub StatutDomaine(ByRef iTypeDom As TypeDomaine, ByRef Btn_Show As Button, ByRef Lbl_EnAttente As Label, ByRef PBar As ProgressBar, ByRef Lbl_OK As Label, ByRef Lbl_NOK As Label, ByRef Lbl_ERROR As Label)

        Dim objDom As CheckDomaine = Nothing

        Try

            ' Refresh paints the change now, because the analysis that follows blocks the UI
            ' thread.
            Lbl_EnAttente.Visible = False
            PBar.Visible = True
            Me.Refresh()

            '===== Reference du domaine a utiliser en fonction du type de domaine
            Select Case iTypeDom
                Case TypeDomaine.TMAJ
                    objDom = FluxTMAJ.AnalyseDomaine(PBar, _mRapport)
                Case TypeDomaine.SESAM
                    objDom = FluxSESAM.AnalyseDomaine(PBar, _mRapport)
                Case TypeDomaine.TELIUM
                    objDom = FluxTELIUM.AnalyseDomaine(PBar, _mRapport)
                Case TypeDomaine.DMP
                    objDom = FluxDMP.AnalyseDomaine(PBar, _mRapport)
                Case TypeDomaine.HELIO
                    objDom = FluxHELIO.AnalyseDomaine(PBar, _mRapport)
                Case TypeDomaine.DIAP
                    objDom = FluxDIAP.AnalyseDomaine(PBar, _mRapport)
                Case TypeDomaine.VEHIS
                    objDom = FluxVEHIS.AnalyseDomaine(PBar, _mRapport)
                Case TypeDomaine.STELLAIR
                    objDom = FluxSTELLAIR.AnalyseDomaine(PBar, _mRapport)
                Case Else
                    ' Throwing here sends an unknown type through the same error path as a failed
                    ' analysis.
                    Throw New Exception("Type de domaine inconnu !")
            End Select

            ' The bar is hidden before the summary labels are shown, so it and the result labels
            ' are not visible at the same time.
            PBar.Visible = False

            '=========== ANALYSE TERMINEE, on met à jour l'état
            objDom.RefreshSynthese(_mRapport, Lbl_OK, Lbl_NOK)

        Catch ex As Exception
            ' Error path: objDom may still be Nothing, so the shared RefreshErreurSynthese writes
            ' the error state to Lbl_ERROR instead.
            PBar.Visible = False

            CheckDomaine.RefreshErreurSynthese(_mRapport, Lbl_ERROR)
        Finally
            ' The Show button is enabled whether the analysis succeeded or failed.
            Btn_Show.Enabled = True
            Me.Refresh()
            ' Processes pending paint and input messages between domains, since the whole run
            ' happens on the UI thread.
            Application.DoEvents()
        End Try

    End Sub

    ''' <summary>
    ''' Activate after Show brings the TMAJ window to the front if it is already open; the other
    ''' Show handlers follow the same pattern.
    ''' </summary>
    Private Sub Btn_TMAJ_Show_Click(sender As Object, e As EventArgs) Handles Btn_TMAJ_Show.Click
        FluxTMAJ.Show()
        FluxTMAJ.Activate()
    End Sub

    Private Sub Btn_SESAM_Show_Click(sender As Object, e As EventArgs) Handles Btn_SESAM_Show.Click
        FluxSESAM.Show()
        FluxSESAM.Activate()
    End Sub

    Private Sub Btn_TELIUM_Show_Click(sender As Object, e As EventArgs) Handles Btn_TELIUM_Show.Click
        FluxTELIUM.Show()
        FluxTELIUM.Activate()
    End Sub

    Private Sub Btn_DMP_Show_Click(sender As Object, e As EventArgs) Handles Btn_DMP_Show.Click
        FluxDMP.Show()
        FluxDMP.Activate()
    End Sub

    Private Sub Btn_HELIO_Show_Click(sender As Object, e As EventArgs) Handles Btn_HELIO_Show.Click
        FluxHELIO.Show()
        FluxHELIO.Activate()
    End Sub

    Private Sub Btn_DIAP_Show_Click(sender As Object, e As EventArgs) Handles Btn_DIAP_Show.Click
        FluxDIAP.Show()
        FluxDIAP.Activate()
    End Sub

    Private Sub Btn_VEHIS_Show_Click(sender As Object, e As EventArgs) Handles Btn_VEHIS_Show.Click
        FluxVEHIS.Show()
        FluxVEHIS.Activate()
    End Sub

    Private Sub Btn_STELLAIR_Show_Click(sender As Object, e As EventArgs) Handles Btn_STELLAIR_Show.Click
        FluxSTELLAIR.Show()
        FluxSTELLAIR.Activate()
    End Sub

End Class
