' Holds state shared across the application: data paths, language column, active price list,
' cached text tables and update-suppression flags.
Imports MelreTro.Defines

Module Globals
    Public gDataPath As String
    Public gWorkPath As String
    Public gLangString As String
    Public gPreisliste As ePriceListe
    Public gTexteTable As New DataSet_Texte.T_TextDataTable
    Public gKonfTexteTable As New DataSet_Konfigurator.T_KonfTexteDataTable
    Public gNoUSBUpdate As Boolean = False
    Public gNoKonfigUpdate As Boolean = False
End Module
