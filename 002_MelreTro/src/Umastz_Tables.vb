' Keeps module-level layout state for four statistics grids: counters, two product lists and
' ingredients. For each grid it holds a DataTable created when the module is first used, a field
' for the grid object, an order array, and one width and one position integer per column. The
' order arrays and the positions start as the identity, so column n sits at position n until
' something reassigns them.
Imports System.Data

''' <summary>
''' Module members are shared, so every page uses these same table instances.
''' Shared state for the statistics grids. Each *_Table is read directly by its matching *_Grid
''' model, so it must be assigned before that grid is shown. Its columns must be named "Col_0",
''' "Col_1" and so on in display order.
''' </summary>
Public Module Umastz_Tables


    ''' <summary>
    ''' These fields fix the column count per grid: six here, twelve for each product grid and three
    ''' for ingredients.
    ''' </summary>
    Public Zaehler_Table As New DataTable
    Public Zaehler_AT_Neu As Zaehler_Grid
    Public Zaehler_Grid_Reihenfolge() As Integer = {0, 1, 2, 3, 4, 5} 'soll nicht neu definiert werden!

    ''' <summary>
    ''' Widths are plain integers with no unit stated in this module; the six Zaehler widths add up
    ''' to 45.
    ''' </summary>
    Public Zaehler_Col0_Width As Integer = 1
    Public Zaehler_Col1_Width As Integer = 5
    Public Zaehler_Col2_Width As Integer = 12
    Public Zaehler_Col3_Width As Integer = 5
    Public Zaehler_Col4_Width As Integer = 12
    Public Zaehler_Col5_Width As Integer = 10

    ''' <summary>
    ''' Positions start equal to the column index and mirror the identity order in
    ''' Zaehler_Grid_Reihenfolge.
    ''' </summary>
    Public Zaehler_Col0_Pos As Integer = 0
    Public Zaehler_Col1_Pos As Integer = 1
    Public Zaehler_Col2_Pos As Integer = 2
    Public Zaehler_Col3_Pos As Integer = 3
    Public Zaehler_Col4_Pos As Integer = 4
    Public Zaehler_Col5_Pos As Integer = 5

    Public Produkte1_Table As New DataTable
    Public Produkte1_AT_Neu As Produkte1_Grid
    Public Produkte1_Grid_Reihenfolge() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11} 'soll nicht neu definiert werden!

    ''' <summary>
    ''' The twelve Produkte1 widths total 84.
    ''' </summary>
    Public Produkte1_Col0_Width As Integer = 11
    Public Produkte1_Col1_Width As Integer = 12
    Public Produkte1_Col2_Width As Integer = 6
    Public Produkte1_Col3_Width As Integer = 5
    Public Produkte1_Col4_Width As Integer = 5
    Public Produkte1_Col5_Width As Integer = 7
    Public Produkte1_Col6_Width As Integer = 5
    Public Produkte1_Col7_Width As Integer = 5
    Public Produkte1_Col8_Width As Integer = 7
    Public Produkte1_Col9_Width As Integer = 8
    Public Produkte1_Col10_Width As Integer = 7
    Public Produkte1_Col11_Width As Integer = 6

    Public Produkte1_Col0_Pos As Integer = 0
    Public Produkte1_Col1_Pos As Integer = 1
    Public Produkte1_Col2_Pos As Integer = 2
    Public Produkte1_Col3_Pos As Integer = 3
    Public Produkte1_Col4_Pos As Integer = 4
    Public Produkte1_Col5_Pos As Integer = 5
    Public Produkte1_Col6_Pos As Integer = 6
    Public Produkte1_Col7_Pos As Integer = 7
    Public Produkte1_Col8_Pos As Integer = 8
    Public Produkte1_Col9_Pos As Integer = 9
    Public Produkte1_Col10_Pos As Integer = 10
    Public Produkte1_Col11_Pos As Integer = 11

    Public Produkte2_Table As New DataTable
    Public Produkte2_AT_Neu As Produkte2_Grid
    Public Produkte2_Grid_Reihenfolge() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11} 'soll nicht neu definiert werden!

    ''' <summary>
    ''' The twelve Produkte2 widths total 90, wider than Produkte1 mainly in columns 3 to 6 and 9.
    ''' </summary>
    Public Produkte2_Col0_Width As Integer = 11
    Public Produkte2_Col1_Width As Integer = 12
    Public Produkte2_Col2_Width As Integer = 6
    Public Produkte2_Col3_Width As Integer = 6
    Public Produkte2_Col4_Width As Integer = 6
    Public Produkte2_Col5_Width As Integer = 6
    Public Produkte2_Col6_Width As Integer = 6
    Public Produkte2_Col7_Width As Integer = 7
    Public Produkte2_Col8_Width As Integer = 7
    Public Produkte2_Col9_Width As Integer = 9
    Public Produkte2_Col10_Width As Integer = 7
    Public Produkte2_Col11_Width As Integer = 7

    ''' <summary>
    ''' As for the other grids, each position starts at its own column index.
    ''' </summary>
    Public Produkte2_Col0_Pos As Integer = 0
    Public Produkte2_Col1_Pos As Integer = 1
    Public Produkte2_Col2_Pos As Integer = 2
    Public Produkte2_Col3_Pos As Integer = 3
    Public Produkte2_Col4_Pos As Integer = 4
    Public Produkte2_Col5_Pos As Integer = 5
    Public Produkte2_Col6_Pos As Integer = 6
    Public Produkte2_Col7_Pos As Integer = 7
    Public Produkte2_Col8_Pos As Integer = 8
    Public Produkte2_Col9_Pos As Integer = 9
    Public Produkte2_Col10_Pos As Integer = 10
    Public Produkte2_Col11_Pos As Integer = 11


    Public Zutaten_Table As New DataTable
    Public Zutaten_AT_Neu As Zutaten_Grid
    ''' <summary>
    ''' Three entries, one per ingredient column, with no note against redefinition, unlike the
    ''' other order arrays.
    ''' </summary>
    Public Zutaten_Grid_Reihenfolge() As Integer = {0, 1, 2}

    ''' <summary>
    ''' The three ingredient widths total 29, with the middle column taking 19 of them.
    ''' </summary>
    Public Zutaten_Col0_Width As Integer = 4
    Public Zutaten_Col1_Width As Integer = 19
    Public Zutaten_Col2_Width As Integer = 6

    Public Zutaten_Col0_Pos As Integer = 0
    Public Zutaten_Col1_Pos As Integer = 1
    Public Zutaten_Col2_Pos As Integer = 2


End Module
