''' <summary>
''' Holds one connectivity check, either an IP and port or a URL, together with the form controls
''' that show its result, and runs it on demand. Each constructor picks the kind of check and sets
''' the fields used only by the other kind to Nothing. Analyse then dispatches on that kind to
''' OutilsIHM, stores the returned result in mStatus and adds it to the Rapport passed in. mStatus
''' therefore stays False until Analyse has run.
''' </summary>
Public Class CheckItem

    Public Enum eType
        IPPort
        URL
        URLResolved
    End Enum

    ''' <summary>
    ''' Set by the constructor; neither constructor sets URLResolved, but Analyse handles it the
    ''' same way as URL.
    ''' </summary>
    Public mTypeCheck As eType

#Region "Items generaux"
    Public mLabel As Label
#End Region

#Region "items specifiques CheckIP"
    Public mIP As String
    Public mPort As String
    Public mTbxIP As TextBox
    Public mTbxPort As TextBox
    Public mPicPort As PictureBox
#End Region


#Region "items specifiques Check URL"
    Public mURL As String
    Public mURLFileName As String
    Public mTbxURL As TextBox
    Public mPicURL As PictureBox
#End Region

#Region "Constructeur"

    ''' <summary>
    ''' False after construction; holds the result of the most recent Analyse call.
    ''' </summary>
    Public mStatus As Boolean

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Pour les check une IP et 1 port
    ''' </summary>
    Public Sub New(ByRef iLabel As Label, ByRef iIP As String, ByRef iPort As String, ByRef iTbxIP As TextBox, ByRef iTbxPort As TextBox, ByRef iPicPort As PictureBox)
        Try
            mTypeCheck = eType.IPPort
            mLabel = iLabel
            mIP = iIP
            mPort = iPort
            mTbxIP = iTbxIP
            mTbxPort = iTbxPort
            mPicPort = iPicPort
            mURLFileName = Nothing
            mTbxURL = Nothing
            mPicURL = Nothing
            mStatus = False

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''' <summary>
    ''' Pour les checks URL
    ''' </summary>
    Public Sub New(ByRef iLabel As Label, ByRef iIP As String, ByRef iURL As String, ByRef iURLFileName As String, ByRef iTbxURL As TextBox, ByRef iPicURL As PictureBox)
        Try
            mTypeCheck = eType.URL
            mLabel = iLabel
            ' The URL check also keeps the IP, which is passed to CheckURL alongside the URL and
            ' file name.
            mIP = iIP
            mPort = Nothing
            mTbxIP = Nothing
            mTbxPort = Nothing
            mPicPort = Nothing
            mURL = iURL
            mURLFileName = iURLFileName
            mTbxURL = iTbxURL
            mPicURL = iPicURL
            mStatus = False

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Sub Analyse(ByRef iRapport As Rapport, ByRef NbOk As Integer, ByRef NbNok As Integer)
        Try
            Select Case mTypeCheck

                Case eType.IPPort
                    ' NbOk and NbNok are ByRef so CheckIPPort can update the caller's running
                    ' tallies across several items.
                    mStatus = OutilsIHM.CheckIPPort(mIP, mPort, mTbxIP, mTbxPort, mPicPort, NbOk, NbNok)
                    iRapport.AddCheckIP(mLabel.Text, mIP, mPort, mStatus)

                ' Both URL kinds share one path, and only the URL and status reach the report.
                Case eType.URL, eType.URLResolved
                    mStatus = OutilsIHM.CheckURL(mURL, mIP, mURLFileName, mTbxURL, mPicURL, NbOk, NbNok)
                    iRapport.AddCheckURL(mLabel.Text, mURL, mStatus)

            End Select
        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception carrying only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

End Class
