Module mAppli
    '--- Constantes
    Public Const cName As String = "Test Flux Lanberen"
    ''' <summary>
    ''' Must match the "Version 3.1" text hard-coded in the Rapport header.
    ''' </summary>
    Public Const cVersion As String = "Version 3.1"

End Module
