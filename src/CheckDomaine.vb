''' <summary>
''' Résultat de l'analyse d'un domaine : compte les vérifications réussies et en échec, puis
''' affiche la synthèse sur la ligne du domaine et l'ajoute au rapport.
''' </summary>
Public Class CheckDomaine

    Protected mName As String
    Protected mNbOK As Integer
    Protected mNbNOK As Integer

#Region "Constructeur"

    Public Sub New(ByRef iName As String)
        Try
            mName = iName
            mNbOK = 0
            mNbNOK = 0
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

    Public Sub IncrementNbOK()
        mNbOK += 1
    End Sub

    Public Sub IncrementNbNOK()
        mNbNOK += 1
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Sans anomalie, affiche Lbl_OK ; sinon écrit le nombre d'anomalies dans Lbl_NOK et
    ''' l'affiche. Le texte affiché devient le bilan du domaine dans le rapport.
    ''' </summary>
    Public Sub RefreshSynthese(ByRef iRapport As Rapport, ByRef Lbl_OK As Label, ByRef Lbl_NOK As Label)
        Try
            If mNbNOK = 0 Then
                Lbl_OK.Visible = True
                iRapport.AddBilan(Lbl_OK.Text)
            Else
                Lbl_NOK.Text = mNbNOK & " anomalies détectées !"
                Lbl_NOK.Visible = True
                iRapport.AddBilan(Lbl_NOK.Text)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' L'analyse du domaine n'a pas abouti : affiche Lbl_ERROR et l'ajoute au rapport.
    ''' </summary>
    Public Shared Sub RefreshErreurSynthese(ByRef iRapport As Rapport, ByRef Lbl_ERROR As Label)
        Try
            Lbl_ERROR.Visible = True
            iRapport.AddBilan(Lbl_ERROR.Text)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

End Class
