''' <summary>
''' Checks that CheckDomaine's summary picks its label from the failure count, shows that label and
''' appends the label's text to the report as a "&gt;&gt;&gt; " line ending in a line break.
''' </summary>
Public Class CheckDomaineTests

    ''' <summary>
    ''' Builds a hidden label, so a Visible of True afterwards can only come from the method under
    ''' test.
    ''' </summary>
    Private Function LabelCache(ByRef iText As String) As Label
        Return New Label() With {.Text = iText, .Visible = False}
    End Function

    <Fact>
    Public Sub RefreshSynthese_SansAnomalie_AfficheOK()
        Dim oRapport As New Rapport()
        Dim oOK As Label = LabelCache("Les flux sont opérationnels")
        Dim oNOK As Label = LabelCache("X anomalies détectées !")
        Dim oDomaine As New CheckDomaine("Serveur DMP")
        ' One success and no failure take the mNbNOK = 0 branch, so only the OK label is shown.
        oDomaine.IncrementNbOK()

        oDomaine.RefreshSynthese(oRapport, oOK, oNOK)

        Assert.True(oOK.Visible)
        Assert.False(oNOK.Visible)
        Assert.EndsWith(">>> Les flux sont opérationnels" & vbCrLf, oRapport.Content)
    End Sub

    <Fact>
    Public Sub RefreshSynthese_AvecAnomalies_AfficheLeNombre()
        Dim oRapport As New Rapport()
        Dim oOK As Label = LabelCache("Les flux sont opérationnels")
        Dim oNOK As Label = LabelCache("X anomalies détectées !")
        Dim oDomaine As New CheckDomaine("Serveur DMP")
        ' The success count plays no part once any failure is counted: two failures replace the
        ' placeholder "X" text with "2".
        oDomaine.IncrementNbOK()
        oDomaine.IncrementNbNOK()
        oDomaine.IncrementNbNOK()

        oDomaine.RefreshSynthese(oRapport, oOK, oNOK)

        Assert.False(oOK.Visible)
        Assert.True(oNOK.Visible)
        Assert.Equal("2 anomalies détectées !", oNOK.Text)
        Assert.EndsWith(">>> 2 anomalies détectées !" & vbCrLf, oRapport.Content)
    End Sub

    <Fact>
    Public Sub RefreshErreurSynthese_AfficheErreur()
        Dim oRapport As New Rapport()
        Dim oErreur As Label = LabelCache("L'analyse n'a pas pu aboutir !")

        ' The error summary is shared and needs no instance or counts.
        CheckDomaine.RefreshErreurSynthese(oRapport, oErreur)

        Assert.True(oErreur.Visible)
        Assert.EndsWith(">>> L'analyse n'a pas pu aboutir !" & vbCrLf, oRapport.Content)
    End Sub

End Class
