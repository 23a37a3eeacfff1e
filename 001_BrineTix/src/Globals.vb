''' <summary>
''' Holds program-wide shared state in public module fields: the main menu and login, remembered row
''' and tab positions for several views, fixed-size string tables, paths and tab dimensions.
''' </summary>
Module Globals
    Public gMainMenu As Defines.eHM

    ''' <summary>
    ''' The table is created once, when the module is first used, as the typed table but held as a
    ''' plain DataTable, so typed members need a cast.
    ''' </summary>
    Public gKonfTexteTable As DataTable = New DataSet_Konfigurator.T_KonfTexteDataTable()

    Public gProdDef_MarkedRow As Integer = 0
    Public gProdDefUpdateTab_MarkedRow As Integer = 0
    Public gProdDefDos_MarkedRow As Integer = 0
    Public gProdArch_MarkedRow As Integer = 0
    Public gProdArchDos_MarkedRow As Integer = 0
    Public gTast_OpenTab As Integer = 0
    Public gZahlungssyst_OpenTab As Integer = 0

    Public gAutDef_OpenTab As Integer = 0

    Public TableAdapter_T_Auswahl As New BrineTix.DataSet_KonfiguratorTableAdapters.T_AuswahlTableAdapter
    Public gSubMenu As Integer


    ''' <summary>
    ''' VB array bounds are upper indexes, so gsKlasse holds 11 strings (0 to 10), and gsDosTypen
    ''' holds 6.
    ''' </summary>
    Public gsKlasse(10) As String
    Public gsTyp(10) As String
    Public gsZaehler(10) As String
    Public gsPortionen(10) As String
    Public gsMuehle(10) As String
    Public gsDosTypen(5) As String
    Public gsBecher(5) As String
    Public gsZutaten(200) As String
    Public gLangString As String
    Public gDataPath As String
    Public gWorkPath As String

    Public gTabHeight As Integer
    Public gTabWidth As Integer

    Public gLogin As Defines.eLogin
End Module
