''' <summary>
''' A form that checks a fixed set of network address and port targets and shows the results in its
''' own controls. AnalyseDomaine registers nine targets on a CheckFlux, each tied to a label, two
''' text boxes and a picture box of this form. It then runs the check once with the caller's
''' progress bar and report, and returns the checker as a CheckDomaine. Closing the form only hides
''' it, so the same controls are there for the next analysis.
''' </summary>
Public Class FluxTELIUM


    ''' <summary>
    ''' A user close is cancelled and the form only hidden, so its controls survive and
    ''' AnalyseDomaine can be called again on the same instance.
    ''' </summary>
    Private Sub FluxTELIUM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The result stays Nothing only until the assignment after Analyse. Any exception is rethrown,
    ''' so a normal return always gives the checker that was built here.
    ''' </summary>
    Public Function AnalyseDomaine(ByRef myPBar As ProgressBar, ByRef iRapport As Rapport) As CheckDomaine

        Dim iTestDomaine As CheckDomaine = Nothing
        Dim iTestFlux As CheckFlux = Nothing

        Try
            ' The form's caption is passed as the first argument and cNbItemsTELIUM as the second.
            ' The registrations below must stay in step with that count when targets are added or
            ' removed.
            iTestFlux = New CheckFlux(Me.Text, cNbItemsTELIUM)


            ' Test flux ' APPLICATIONS TELIUM TVM, HPE (INGESTATE bases via TMS)  ' TMS en ISP INTG 
            With iTestFlux
                .AddItemIP(Label57, "203.0.113.10" _
                           , TELIUM_INGESTATE_PROD_PORT _
                           , TBx_TELIUM_INGESTATE_PROD_IP _
                           , TBx_TELIUM_INGESTATE_PROD_PORT _
                           , PBx_TELIUM_INGESTATE_PROD_IP)


                .AddItemIP(Lbl_INGESTATE_PROD2, "203.0.113.11" _
                           , INGESTATE_PROD2_PORT _
                           , TBx_INGESTATE_PROD2_IP _
                           , TBx_INGESTATE_PROD2_PORT _
                           , PBx_INGESTATE_PROD2_IP)


                .AddItemIP(Label23, "203.0.113.12" _
                           , TELIUM_INGESTATE_INTG_PORT _
                           , TBx_TELIUM_INGESTATE_INTG_IP _
                           , TBx_TELIUM_INGESTATE_INTG_PORT _
                           , PBx_TELIUM_INGESTATE_INTG_IP)

                .AddItemIP(Label61, "203.0.113.13" _
                           , TELIUM_P2PEAXIS_PORT _
                           , TBx_TELIUM_P2PEAXIS_IP _
                           , TBx_TELIUM_P2PEAXIS_PORT _
                           , PBx_TELIUM_P2PEAXIS_IP)

                ' Two other entries use the same address as the one above with different port
                ' constants, so each entry is an address and port pair rather than a host.
                .AddItemIP(Label3, "203.0.113.13" _
                           , TELIUM_P2PEAXIS2_PORT _
                           , TBx_TELIUM_P2PEAXIS2_IP _
                           , TBx_TELIUM_P2PEAXIS2_PORT _
                           , PBx_TELIUM_P2PEAXIS2_IP)

                .AddItemIP(Label5, "203.0.113.14" _
                           , TELIUM_RKITL4_NEW_PORT _
                           , TBx_TELIUM_RKITL4_NEW_IP _
                           , TBx_TELIUM_RKITL4_NEW_PORT _
                           , PBx_TELIUM_RKITL4_NEW_IP)

                .AddItemIP(Label59, "203.0.113.13" _
                           , TELIUM_RKITL4_PORT _
                           , TBx_TELIUM_RKITL4_IP _
                           , TBx_TELIUM_RKITL4_PORT _
                           , PBx_TELIUM_RKITL4_IP)

                .AddItemIP(Lbl_IngeTrust, "203.0.113.15" _
                           , INGETRUST_PORT _
                           , TBx_IngeTrust_IP _
                           , TBx_IngeTrust_PORT _
                           , Pic_IngeTrust)

                .AddItemIP(Label7, "203.0.113.11" _
                           , TELIUM_RKITL4_TETRA_PORT _
                           , TBx_TELIUM_RKITL4_TETRA_IP _
                           , TBx_TELIUM_RKITL4_TETRA_PORT _
                           , PBx_TELIUM_RKITL4_TETRA_IP)

                ' Analyse receives this form after every target is registered, so all nine entries
                ' are in place before the check starts.
                .Analyse(Me, myPBar, iRapport)
            End With

            iTestDomaine = iTestFlux

        Catch ex As Exception
            ' Callers get a plain Exception that carries only the message of the original one.
            Throw New Exception(ex.Message)
        End Try

        Return iTestDomaine

    End Function

End Class
