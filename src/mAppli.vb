''' <summary>
''' Two public string constants hold the application's name and version text.
''' </summary>
Module mAppli
    '--- Constantes
    Public Const cName As String = "Test Flux Lanberen"
    Public Const cVersion As String = "Version 3.1"

End Module
