''' <summary>
''' Fixes the report layout: three header lines and a blank, the group as "--- name", one line per
''' check, a blank, the "&gt;&gt;&gt; " summary, a blank and the closing line.
''' </summary>
Public Class RapportTests

    <Fact>
    Public Sub Rapport_EnteteGroupeLignesBilanEtFin()
        Dim oRapport As New Rapport()
        oRapport.AddGroup("Serveur DMP")
        oRapport.AddCheckIP("PROD :", "127.0.0.1", "4334", True)
        oRapport.AddCheckIP("PROD :", "127.0.0.1", "4334", False)
        oRapport.AddCheckURL("TMAJ4 :", "nom.invalid", False)
        oRapport.AddBilan("2 anomalies détectées !")
        oRapport.FinAnalyse()

        ' The analysis and end lines are matched only by their opening words.
        Dim sLignes() As String = Split(oRapport.Content, vbCrLf)
        Assert.Equal("Rapport Test Flux Lanberen", sLignes(0))
        Assert.Equal("Version 3.1", sLignes(1))
        Assert.StartsWith("Analyse du ", sLignes(2))
        Assert.Equal("", sLignes(3))
        Assert.Equal("--- Serveur DMP", sLignes(4))
        Assert.Equal("PROD : 127.0.0.1 4334  OK", sLignes(5))
        Assert.Equal("PROD : 127.0.0.1 4334  KO! [Flux fermé]", sLignes(6))
        ' A failed name uses "KO !" with a space, unlike the "KO!" of a closed port.
        Assert.Equal("TMAJ4 : nom.invalid  KO ! [URL non résolue]", sLignes(7))
        Assert.Equal("", sLignes(8))
        Assert.Equal(">>> 2 anomalies détectées !", sLignes(9))
        Assert.Equal("", sLignes(10))
        Assert.StartsWith("Fin de l'analyse le ", sLignes(11))
    End Sub

End Class
