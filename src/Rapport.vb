''' <summary>
''' Builds a plain-text report in one string field, in the order the methods are called. The
''' constructor writes a header with the start time. AddGroup, AddLine, AddBilan and SautLigne
''' append sections and free text. AddCheckIP and AddCheckURL turn a Boolean result into an "OK" or
''' "KO" status line through private formatters. FinAnalyse stamps the end time, and Exporter saves
''' Content to a UTF-8 file with a byte-order mark.
''' </summary>
Public Class Rapport

    ''' <summary>
    ''' Holds the whole report text; every append method concatenates onto it, and Content returns
    ''' it as is.
    ''' </summary>
    Private _mRapport As String = ""

    Public Sub New()
        Dim LTime As Date = Now
        Try
            ' The date and time follow the current culture's format.
            _mRapport = "Rapport " & cName & vbCrLf & cVersion & vbCrLf & "Analyse du " & LTime.ToShortDateString & " à " & LTime.ToLongTimeString & vbCrLf
        Catch ex As Exception
            ' Every method except Exporter rethrows failures as a plain Exception that carries
            ' only the original message.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Function Content() As String
        Return _mRapport
    End Function

    Public Sub SautLigne()
        Try
            _mRapport &= vbCrLf
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub AddGroup(ByRef iName As String)
        Try
            _mRapport &= vbCrLf & "--- " & iName & vbCrLf
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub AddLine(ByRef iLine As String)
        Try
            _mRapport &= iLine & vbCrLf
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub AddCheckIP(ByRef iName As String, ByRef iIP As String, ByRef iPort As String, ByRef iStatut As Boolean)
        Try
            ' False maps to "KO! [Flux fermé]" and True maps to "OK"; the result always goes
            ' through AddLineIP.
            Select Case iStatut
                Case False
                    AddLineIP(iName, iIP, iPort, "KO! [Flux fermé]")
                Case True
                    AddLineIP(iName, iIP, iPort, "OK")
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub AddLineIP(ByRef iName As String, ByRef iIP As String, ByRef iPort As String, ByRef iStatutIP As String)
        Try
            _mRapport &= iName & " " & iIP & " " & iPort & "  " & iStatutIP & vbCrLf
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub AddCheckURL(ByRef iName As String, ByRef iURL As String, ByRef iStatut As Boolean)
        Try
            Select Case iStatut
                Case False
                    AddLineURL(iName, iURL, "KO ! [URL non résolue]")
                Case True
                    AddLineURL(iName, iURL, "OK")
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub AddLineURL(ByRef iName As String, ByRef iURL As String, ByRef iStatutURL As String)
        Try
            ' Same layout as AddLineIP, but with no port field.
            _mRapport &= iName & " " & iURL & "  " & iStatutURL & vbCrLf
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub AddBilan(ByRef iBilan As String)
        Try
            ' A blank line and the ">>> " marker set the summary apart from the lines before it.
            _mRapport &= vbCrLf & ">>> " & iBilan & vbCrLf
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub FinAnalyse()
        Dim LTime As Date = Now
        Try
            ' Takes a fresh Now, so comparing it with the header time shows how long the analysis
            ' took.
            _mRapport &= vbCrLf & "Fin de l'analyse le " & LTime.ToShortDateString & " à " & LTime.ToLongTimeString & vbCrLf
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub Exporter()
        Dim sfd As SaveFileDialog
        Try
            sfd = New SaveFileDialog()
            sfd.Title = "Exporter le rapport et l'enregistrer sous"
            sfd.Filter = "Fichier texte)|*.txt"
            sfd.FileName = "RapportTestFluxLanberen.txt"
            Dim l_rep As DialogResult = sfd.ShowDialog()
            ' If the dialog is cancelled, no file is written.
            If (DialogResult.OK = l_rep) Then
                Using fs As System.IO.Stream = sfd.OpenFile()
                    Dim l_encodage As New System.Text.UTF8Encoding(True) 'UTF-8, avec BOM
                    ' GetBytes never emits the preamble, so the BOM is written first by hand;
                    ' skipping it would give a UTF-8 file without a BOM.
                    Dim bytePreamble() As Byte = l_encodage.GetPreamble()
                    fs.Write(bytePreamble, 0, bytePreamble.Length)
                    Dim byteContent() As Byte = l_encodage.GetBytes(Content)
                    fs.Write(byteContent, 0, byteContent.Length)
                End Using
            End If
        Catch ex As Exception
            ' Any failure in the dialog or the write ends here, shows a generic error box and is
            ' not rethrown.
            MsgBox("Une erreur inattendue s'est produite !", MsgBoxStyle.Critical, "Erreur !")
        Finally
            sfd = Nothing
        End Try
    End Sub

End Class
