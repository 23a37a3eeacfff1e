Imports System.Data

''' <summary>
''' Module members are shared, so every page uses these same table instances.
''' </summary>
Module Umastz_Tables
    Public Zaehler_Table As New DataTable
    Public Zaehler_Col0_Width As Integer

    Public Produkte1_Table As New DataTable
    Public Produkte2_Table As New DataTable

    Public Zutaten_Table As New DataTable

End Module
