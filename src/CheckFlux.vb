''' <summary>
''' Domaine fait de vérifications d'adresse/port et de noms, analysées dans l'ordre d'ajout.
''' </summary>
Public Class CheckFlux
    Inherits CheckDomaine

    Private mItems As List(Of CheckItem)

#Region "Constructeur"

    Public Sub New(ByRef iName As String, ByRef iNbItems As Integer)
        MyBase.New(iName)
        Try
            mItems = New List(Of CheckItem)(iNbItems)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

    Public Sub AddItemIP(ByRef iLabel As Label, ByRef iIP As String, ByRef iPort As String, ByRef iTbxIP As TextBox, ByRef iTbxPort As TextBox, ByRef iPicPort As PictureBox)
        Try
            mItems.Add(New CheckItem(iLabel, iIP, iPort, iTbxIP, iTbxPort, iPicPort))
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub AddItemURL(ByRef iLabel As Label, ByRef iIP As String, ByRef iURL As String, ByRef iURLFileName As String, ByRef iTbxURL As TextBox, ByRef iPicURL As PictureBox)
        Try
            mItems.Add(New CheckItem(iLabel, iIP, iURL, iURLFileName, iTbxURL, iPicURL))
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Ouvre le groupe du domaine dans le rapport puis analyse chaque item ; la fenêtre de
    ''' détails et la barre de progression montrent chaque résultat dès qu'il arrive.
    ''' </summary>
    Public Sub Analyse(ByRef iForm As Form, ByRef myPBar As ProgressBar, ByRef iRapport As Rapport)
        Try
            iRapport.AddGroup(mName)
            For Each oItem As CheckItem In mItems
                oItem.Analyse(iRapport, mNbOK, mNbNOK)
                myPBar.Increment(1)
                iForm.Refresh()
                Application.DoEvents()
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

End Class
