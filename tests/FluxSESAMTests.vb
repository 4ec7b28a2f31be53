''' <summary>
''' Runs the SESAM-Vitale domain on a new form and expects three state lines, in this order, in the
''' report and two labels turned light green; the two check boxes are expected to exclude each
''' other.
''' </summary>
Public Class FluxSESAMTests

    <Fact>
    Public Sub AnalyseDomaine_EcritLesTroisVerifications()
        Dim oSESAM As New FluxSESAM()
        Dim oRapport As New Rapport()

        oSESAM.AnalyseDomaine(New ProgressBar(), oRapport)

        Assert.Contains("--- Compatibilité Terminal Lecteur SESAM-Vitale" & vbCrLf & "Etat gestion CPS : Inactif" & vbCrLf & "Etat Firefox : Arrêté" & vbCrLf & "Etat extension CPS : ", oRapport.Content)
        Assert.Equal(Color.LightGreen, oSESAM.Label16.BackColor)
        Assert.Equal(Color.LightGreen, oSESAM.Label12.BackColor)
    End Sub

    <Fact>
    Public Sub CasesACocher_Exclusives()
        Dim oSESAM As New FluxSESAM()
        oSESAM.CheckBox1.Checked = True
        ' Checking the second box is expected to clear the first.
        oSESAM.CheckBox2.Checked = True
        Assert.False(oSESAM.CheckBox1.Checked)
        oSESAM.CheckBox1.Checked = True
        Assert.False(oSESAM.CheckBox2.Checked)
    End Sub

End Class
