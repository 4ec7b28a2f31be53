' Runs three checks of the SESAM Vitale domain for the CPS card and shows each result on the form:
' whether a process named CCM is running, whether Firefox is running, and whether a folder
' matching FF_PlugIn_Name exists under the user's Firefox profiles. AnalyseDomaine runs the checks
' in that order. For each one it sets a label's text and colour, adds one to the OK or NOK count
' of a new CheckDomaine, writes a line to the Rapport group named after the form title, and
' advances the progress bar by one. The Firefox extension controls are enabled only when the
' extension is found, and Button4 then opens Firefox on its add-ons page.
Option Compare Text
Imports System.IO

Public Class FluxSESAM

    Private Sub FluxSESAM_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    Private Sub FluxSESAM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' On a user close, cancelling keeps this instance and its results alive; the window is
        ' only hidden. Any other close (application exit, Windows shutdown) goes through.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
#Region "*** Gestion du test d'éligibilité ***"
    ''' <summary>
    ''' Returns a new CheckDomaine holding the counts. A caller sizing the progress bar should
    ''' expect three increments, one per check. Orange marks an active item, counted NOK; green
    ''' marks an inactive one, counted OK.
    ''' </summary>
    Public Function AnalyseDomaine(ByRef myPBar As ProgressBar,
                                   ByRef iRapport As Rapport) As CheckDomaine
        Dim oDom As CheckDomaine = Nothing
        Dim iDom As CheckDomaine = Nothing

        Try

            '-----------------------------------
            ' Gestion Domaine SESAM Vitale pour la carte CPS
            '-----------------------------------
            iDom = New CheckDomaine(Me.Text)

            iRapport.AddGroup(Me.Text)
            '--- Verification de la cryptolib CCM
            Label16.Visible = True
            ' If VerifCryptolib hits an error, it shows a message and returns False, so this step
            ' is reported as Inactive and counted OK.
            If Me.VerifCryptolib = True Then
                Label16.Text = "Actif      "
                Label16.BackColor = Color.Orange
                iDom.IncrementNbNOK()
                iRapport.AddLine("Etat gestion CPS : Actif")
            Else
                Label16.Text = "Inactif   "
                Label16.BackColor = Color.LightGreen
                iDom.IncrementNbOK()
                iRapport.AddLine("Etat gestion CPS : Inactif")
            End If
            myPBar.Increment(1)
            Me.Label16.Refresh()
            Me.Refresh()
            ' The whole check runs on the UI thread, so DoEvents lets the label and progress bar
            ' repaint between steps.
            Application.DoEvents()
            '--- Verification du lancement de Firefox
            Label12.Visible = True
            If Me.VerifFirefox = True Then
                Label12.Text = "Lancé   "
                Label12.BackColor = Color.Orange
                iDom.IncrementNbNOK()
                iRapport.AddLine("Etat Firefox : Lancé")
            Else
                Label12.Text = "Arrêté    "
                Label12.BackColor = Color.LightGreen
                iDom.IncrementNbOK()
                iRapport.AddLine("Etat Firefox : Arrêté")
            End If
            myPBar.Increment(1)
            Me.Label12.Refresh()
            Me.Refresh()
            Application.DoEvents()
            '--- Verification de l'installation de l'extension CPS pour Firefox
            Call AnalyseExtensionCPS(myPBar, iRapport, iDom)

            ' oDom is set only after all three steps finish; any exception leaves it unassigned
            ' and is rethrown below.
            oDom = iDom

        Catch ex As Exception
            ' The rethrown exception carries only the message text, not the original exception
            ' type or stack trace.
            Throw New Exception(ex.Message)
        End Try

        Return oDom

    End Function
    Private Sub AnalyseExtensionCPS(ByRef myPBar As ProgressBar, ByRef iRapport As Rapport, ByRef iDom As CheckDomaine)

        Dim bFirefoxLibre As Boolean = False
        Try
            Label17.Visible = True
            ' The extension controls are disabled first and re-enabled only when the extension
            ' folder is found, so a rerun clears any earlier enabling.
            Call MenuFireFoxPlugIn(False)
            If Me.RchPlugFirefox(bFirefoxLibre) = True Then
                If bFirefoxLibre = True Then
                    Label17.Text = "Installée"
                    Label17.BackColor = Color.Orange
                    iDom.IncrementNbNOK()
                    iRapport.AddLine("Etat extension CPS : Installée")
                    Call MenuFireFoxPlugIn(True)
                Else
                    Label17.Text = "Absente "
                    Label17.BackColor = Color.LightGreen
                    iDom.IncrementNbOK()
                    iRapport.AddLine("Etat extension CPS : Absente")
                End If
            Else
                ' RchPlugFirefox returned False, meaning the profile search threw an exception;
                ' the step still counts as OK but is shown in grey and reported as partial.
                Label17.Text = "Absente "
                Label17.BackColor = Color.LightGray
                iDom.IncrementNbOK()
                iRapport.AddLine("Etat extension CPS : Absente (Vérification partielle)")
            End If
            myPBar.Increment(1)
            Me.Label17.Refresh()
            Me.Refresh()
            Application.DoEvents()

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    Private Function VerifCryptolib() As Boolean

        Dim retour As Boolean = False
        Try
            '----
            ' Vérif que le process logiciel CCM existe en mémoire
            '----
            If UBound(Process.GetProcessesByName("CCM")) < 0 Then
                retour = False
            Else
                retour = True
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, Me.Text + " : Erreur")
        End Try

        Return retour

    End Function
    Private Function VerifFirefox() As Boolean

        Dim retour As Boolean = False
        Try
            '----
            ' Vérif que le navigateur Firefox existe en mémoire
            '----
            If UBound(Process.GetProcessesByName("Firefox")) < 0 Then
                retour = False
            Else
                retour = True
            End If

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, Me.Text + " : Erreur")
        End Try

        Return retour

    End Function
    Private Function RchPlugFirefox(ByRef oPresent As Boolean) As Boolean

        Dim retour As Boolean = False
        oPresent = False
        Try
            ' A limit of 4 keeps the first three path segments separate. For example,
            ' C:\Users\<user>\AppData\... splits into C:, Users, <user> and the remainder, so the
            ' rebuilt path points into that user's roaming Firefox profiles.
            Dim mySrc() As String = Split(Application.UserAppDataPath, "\", 4)
            Dim PathProfil As String =
                mySrc(0) + "\" + mySrc(1) + "\" + mySrc(2) + "\AppData\Roaming\Mozilla\Firefox\Profiles\"
            ' A missing profiles folder is not an error: the result stays True with oPresent
            ' False, so the extension is reported as Absente in green.
            If FileIO.FileSystem.DirectoryExists(PathProfil) = True Then
                ' Searches every subfolder for directory names matching FF_PlugIn_Name; only a
                ' match sets oPresent.
                Dim ModPath1 = My.Computer.FileSystem.GetDirectories(PathProfil,
                        FileIO.SearchOption.SearchAllSubDirectories, FF_PlugIn_Name)
                If ModPath1.Count > 0 Then
                    oPresent = True
                End If
            End If
            retour = True

        Catch ex As Exception
            ' Any failure while building the path or searching returns False, so the caller
            ' reports a partial check.
            retour = False
        End Try

        Return retour

    End Function
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Dim PathFirefoxApp As String = "C:\Program Files (x86)\Mozilla Firefox\firefox.exe"

        '---- Déclenchement de l'application Firefox
        Dim ef As Process

        Try
            Me.Button4.Cursor = Cursors.Default
            Me.Cursor = Cursors.WaitCursor

            ' When the fixed x86 install path is missing, the code falls back to a per-user
            ' location built the same way as in RchPlugFirefox. That fallback path is not checked
            ' before starting.
            If FileIO.FileSystem.FileExists(PathFirefoxApp) = False Then
                '--- Il y a un problème environnement on retente la localisation
                Dim mySrc() As String = Split(Application.UserAppDataPath, "\", 4)
                Dim PathLib As String =
                    mySrc(0) + "\" + mySrc(1) + "\" + mySrc(2) + "\AppData\Local\Mozilla Firefox\firefox.exe"
                PathFirefoxApp = PathLib
            End If
            ' Process.Start can return Nothing when it does not start a new process, which is why
            ' the handle is checked before disposing.
            ef = Process.Start(PathFirefoxApp, "about:addons")
            If ef IsNot Nothing Then ef.Dispose()

        Catch ex As Exception
            MsgBox("Le lancement automatique de FireFox a échoué !" & vbCrLf & vbCrLf &
            "Vous pouvez lancer FireFox et vérifier l'activation de l'Extension CPS.", MsgBoxStyle.Exclamation, Me.Text + " : Erreur")
        Finally
            ' The wait cursor is restored whether or not the launch failed.
            Me.Cursor = Cursors.Default
            Me.Refresh()
        End Try

    End Sub
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Keeps the two checkboxes mutually exclusive. Unchecking the other box raises its
        ' handler, which does nothing because it only acts when its box becomes checked.
        If CheckBox1.Checked = True Then CheckBox2.Checked = False

    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then CheckBox1.Checked = False
    End Sub
    ''' <summary>
    ''' Enables or disables all the Firefox extension panel controls together.
    ''' </summary>
    Private Sub MenuFireFoxPlugIn(ByRef iEnabled As Boolean)

        Label26.Enabled = iEnabled
        Label19.Enabled = iEnabled
        Label20.Enabled = iEnabled
        Button4.Enabled = iEnabled
        CheckBox1.Enabled = iEnabled
        PictureBox4.Enabled = iEnabled
        CheckBox2.Enabled = iEnabled
        PictureBox5.Enabled = iEnabled

    End Sub
#End Region

End Class
