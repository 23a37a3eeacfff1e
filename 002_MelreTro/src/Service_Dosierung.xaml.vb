' A WPF user control that shows and edits the dosing sequence of one product. Init stores the
' product, key index, cup type and grinder. GetDosNb then picks the dosage record that fits the
' current machine parameters, and Load_DosierungTabelle and ShowDosageName fill the grid and
' labels from it. Clicking a delay, duration or flow cell opens the footer's service keypad. When
' the keypad reports OK, KeypadOKPushed writes the value to the product sequence table and sends
' it through the data-command callback. Touching the prepare area hands the stored selection to
' the prepare callback, so Init must run before either area is used.
Imports System.Windows.Controls
Public Class Service_Dosierung
    Inherits UserControl

    ''' <summary>
    ''' Signature of the prepare callback, which receives exactly the fields that Init stores.
    ''' </summary>
    Public Delegate Sub CallbackTypZubereiten(ProdNb As Integer, TastIndex As Integer, Text As String, BecherTyp As Produktwahl_Daten.eBecherTyp, Muehle As Telnet.eMuehle)
    ''' <summary>
    ''' The member order gives each column its numeric code: Delay 0, Duration 1, then Param1 to
    ''' Param6 as 2 to 7. ServiceSaveDosValue packs this code into the value it sends, so reordering
    ''' the members changes what is transmitted.
    ''' </summary>
    Public Enum eProdSeq_Column
        Delay
        Duration
        Param1
        Param2
        Param3
        Param4
        Param5
        Param6
    End Enum
    ''' <summary>
    ''' Declared WithEvents so that KeypadOKPushed can handle the footer's ServiceKeypadOkPushed
    ''' event.
    ''' </summary>
    Private WithEvents vFooter As Grafik_Footer
    Private vProdNb As Integer
    ''' <summary>
    ''' Dosage number chosen by GetDosNb; it is only valid after GetDosNb returned True.
    ''' </summary>
    Private vDosNb As Integer
    Private vTastIndex As Integer
    Private vBecherTyp As Produktwahl_Daten.eBecherTyp
    Private vCallbackZubereiten As CallbackTypZubereiten
    ''' <summary>
    ''' Used by ServiceSaveDosValue to pass edited sequence values on as a SetDosValue data command.
    ''' </summary>
    Private vCallbackDataCmd As Telnet.CallbackDataCmd
    Private vMuehle As Telnet.eMuehle

    ''' <summary>
    ''' The footer and both callbacks are only stored here; the product data comes later through
    ''' Init.
    ''' </summary>
    Public Sub New(CallbackZubereiten As CallbackTypZubereiten, callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        vFooter = Footer
        vCallbackZubereiten = CallbackZubereiten
        vCallbackDataCmd = callbackDataCmd
    End Sub
    ''' <summary>
    ''' The fields must be set before GetDosNb runs, because GetDosNb reads vProdNb and vBecherTyp,
    ''' and Load_DosierungTabelle reads vProdNb and vDosNb.
    ''' </summary>
    Public Sub Init(ProdNb As Integer, TastIndex As Integer, BecherTyp As Produktwahl_Daten.eBecherTyp, Muehle As Telnet.eMuehle)
        vBecherTyp = BecherTyp
        vProdNb = ProdNb
        vMuehle = Muehle
        vTastIndex = TastIndex
        ' When no dosage record fits, the grid and the dosage description are not reloaded, and
        ' the product label shows the error text instead.
        If GetDosNb(vDosNb) Then
            Load_DosierungTabelle()
            ShowDosageName(vProdNb, vDosNb)
        Else
            Label_ProduktName.Content = fGetKonfText(LanguageKonfig.ErrorMSgMixDosNotFound)
        End If
        ' Column headers are set on every Init, whether or not a dosage was found.
        LoadTexte()
    End Sub
    ''' <summary>
    ''' Builds an in-memory table with one row for each displayable step of the sequence for vProdNb
    ''' and vDosNb, and binds the grid to its default view. Delay and duration are stored in
    ''' milliseconds and shown in seconds.
    ''' </summary>
    Public Sub Load_DosierungTabelle()
        Dim DosSeqTable As New DataTable
        Dim Functions As Defines.eFunctions
        Dim FunctionsTable As New DataSet_KonfiguratorTableAdapters.T_FunctionsTableAdapter
        Dim IngredientTable As New DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter
        Dim FunctionParTypTable As New DataSet_KonfiguratorTableAdapters.T_FuncParTypeTableAdapter
        Dim FunctionParTable As New DataSet_KonfiguratorTableAdapters.T_FuncParsTableAdapter
        Dim ProdSequenceTable As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
        Dim DosSeqOneRowTable As DataSet_Produkte.T_ProdSequenceDataTable
        Dim Parameter1, Parameter2, Parameter3, Parameter4 As Integer
        Dim ParameterWert As Integer
        Dim Parameter As String
        Dim CountFoundParam As Integer
        Dim TableZeile As Integer

        ' DOS_Key and DOS_FuncNb are kept in the row so that KeypadOKPushed can find the database
        ' record and tell which parameter the Flow column stands for.
        DosSeqTable.Columns.Add("DOS_BID", GetType(Integer))
        DosSeqTable.Columns.Add("DOS_Delay", Type.GetType("System.String"))
        DosSeqTable.Columns.Add("DOS_Dur", Type.GetType("System.String"))
        DosSeqTable.Columns.Add("DOS_Func")
        DosSeqTable.Columns.Add("DOS_Parameter")
        DosSeqTable.Columns.Add("DOS_Flow")
        DosSeqTable.Columns.Add("DOS_Key", GetType(Integer))
        DosSeqTable.Columns.Add("DOS_FuncNb", GetType(Integer))

        DosSeqOneRowTable = ProdSequenceTable.GetRowsByProdNbAndDosNb(vProdNb, vDosNb)
        CountFoundParam = 0

        ' Each sequence row is read as the plain Integer fields Function and Param1 to Param4
        ' before the function kind is checked.
        For i = 0 To DosSeqOneRowTable.Count - 1
            Functions = DosSeqOneRowTable.Rows(i)("Function")
            Parameter1 = DosSeqOneRowTable.Rows(i)("Param1")
            Parameter2 = DosSeqOneRowTable.Rows(i)("Param2")
            Parameter3 = DosSeqOneRowTable.Rows(i)("Param3")
            Parameter4 = DosSeqOneRowTable.Rows(i)("Param4")
            ' Only these function kinds become grid rows; every other step of the sequence is
            ' skipped and not shown.
            If Functions = Defines.eFunctions.FlowControl_Ventil_FB Or Functions = Defines.eFunctions.Mixer Or Functions = Defines.eFunctions.Motor Or Functions = Defines.eFunctions.Muehle Or Functions = Defines.eFunctions.Ventil_Heiss Or Functions = Defines.eFunctions.Ventil_Kalt Or Functions = eFunctions.Ventil_Einlass Or Functions = eFunctions.Ventil_Auslass_FB Or Functions = eFunctions.FlowControl_Ventil_Heiss Or Functions = eFunctions.Direkt_Ventil_Heiss Or Functions = eFunctions.Direkt_Ventil_Kalt Or Functions = eFunctions.Direkt_Mixer Or Functions = Defines.eFunctions.Direkt_Flow_Ventil_Heiss Then
                DosSeqTable.Rows.Add()
                ' CountFoundParam counts only the rows added so far, so it is the index of the row
                ' just added even when earlier sequence rows were skipped.
                TableZeile = CountFoundParam
                DosSeqTable.Rows(TableZeile).BeginEdit()
                DosSeqTable.Rows(TableZeile)("DOS_BID") = DosSeqOneRowTable.Rows(i)("BID")
                ' Milliseconds are shown as seconds with two decimals in the current culture, so
                ' 1500 shows as 1.50.
                DosSeqTable.Rows(TableZeile)("DOS_Delay") = Format(CSng(DosSeqOneRowTable.Rows(i)("Delay")) / 1000, "0.00")
                ' gLangString selects the language column of the functions table.
                DosSeqTable.Rows(TableZeile)("DOS_Func") = FunctionsTable.GetRowByFuncNb(Functions).Rows(0)(gLangString).ToString
                ' Functions flagged NoDuration show "-", and DataGrid_Dosierung_CellClick refuses
                ' to edit such a cell.
                If FunctionsTable.GetRowByFuncNb(Functions).Rows(0)("NoDuration") = True Then
                    DosSeqTable.Rows(TableZeile)("DOS_Dur") = "-"
                Else
                    DosSeqTable.Rows(TableZeile)("DOS_Dur") = Format(CSng(DosSeqOneRowTable.Rows(i)("Duration")) / 1000, "0.00").ToString
                End If
                DosSeqTable.Rows(TableZeile)("DOS_Key") = DosSeqOneRowTable.Rows(i)("Key")
                DosSeqTable.Rows(TableZeile)("DOS_FuncNb") = DosSeqOneRowTable.Rows(i)("Function")
                Parameter = ""
                ' Builds the parameter text from up to four parameters. Only parameters that have
                ' a type record with Auswahl set add any text.
                For j = 1 To 4
                    Select Case j
                        Case 1
                            ParameterWert = Parameter1
                        Case 2
                            ParameterWert = Parameter2
                        Case 3
                            ParameterWert = Parameter3
                        Case 4
                            ParameterWert = Parameter4
                    End Select
                    If FunctionParTypTable.GetCountByFuncNbAndParNb(Functions, j) > 0 Then
                        If FunctionParTypTable.GetRowByFuncNbAndParNb(Functions, j).Rows(0)("Auswahl") = True Then
                            ' Ingredient parameters are skipped when they are zero, and are joined
                            ' with ", ". For example, values 4 and 0 give the name of ingredient 4
                            ' alone.
                            If FunctionParTypTable.GetRowByFuncNbAndParNb(Functions, j).Rows(0)("Zutat") = True Then
                                If ParameterWert <> 0 Then
                                    If Parameter <> "" Then
                                        Parameter = Parameter & ", "
                                    End If
                                    Parameter = Parameter & IngredientTable.GetRowByIntNb(ParameterWert).Rows(0)(gLangString).ToString
                                End If
                            Else
                                ' Non-ingredient selection parameters add the text stored for that
                                ' exact value, and no separator is inserted before it.
                                Parameter = Parameter & FunctionParTable.GetRowByFuncNbParNbParVal(Functions, j, ParameterWert).Rows(0)(gLangString).ToString
                            End If
                        End If
                    End If
                Next
                DosSeqTable.Rows(TableZeile)("DOS_Parameter") = Parameter
                ' The Flow column shows Param4 for the two flow-control valve functions and Param2
                ' for Direkt_Flow_Ventil_Heiss. KeypadOKPushed writes edits back to the same
                ' parameter.
                If Functions = eFunctions.FlowControl_Ventil_FB Or Functions = Defines.eFunctions.FlowControl_Ventil_Heiss Then
                    ' For all other functions DOS_Flow stays unset, so the cell is empty and the
                    ' click handler does not open the keypad.
                    DosSeqTable.Rows(TableZeile)("DOS_Flow") = Parameter4
                ElseIf Functions = Defines.eFunctions.Direkt_Flow_Ventil_Heiss Then
                    DosSeqTable.Rows(TableZeile)("DOS_Flow") = Parameter2
                End If
                DosSeqTable.Rows(TableZeile).EndEdit()
                CountFoundParam += 1
            End If
        Next
        DosSeqTable.TableName = "DosTable"

        ' Binding the DefaultView makes each grid item a DataRowView, which is what KeypadOKPushed
        ' indexes by column name.
        DataGrid_Dosierung.ItemsSource = DosSeqTable.DefaultView

        FunctionsTable.Dispose()
        IngredientTable.Dispose()
        FunctionParTypTable.Dispose()
        FunctionParTable.Dispose()
        ProdSequenceTable.Dispose()
        DosSeqOneRowTable.Dispose()

    End Sub
    ''' <summary>
    ''' Returns True and sets DosNb to the first dosage row of vProdNb that matches cup size, dosing
    ''' type, sugar setting and the machine's ingredient and mixer setup. DosNb is left unchanged
    ''' when nothing matches.
    ''' </summary>
    Private Function GetDosNb(ByRef DosNb As Integer) As Boolean
        Dim DosNbFound As Boolean = False
        Dim UndefinedZutat As Boolean = False
        Dim i, Zuckerausgabe, Bechergroesse, DosMengeParameter1, DosMengeParameter2, DosMengeParameter3, CountCommonMenge As Integer
        Dim DosageIngredient(4) As Integer
        Dim Mixer, PraegeMotor, DosTyp, ZutatTypNb, CountMaxMenge As Integer
        Dim ProdSelectPart1 As DataSet_Produkte.T_DosageDataTable
        Dim IngredTypeTable As DataSet_BrauG3.T_MixerVentileDataTable
        Dim MotorenTable As DataSet_BrauG3.T_ProduktMotorenDataTable

        Dim IngredientTypTableAdapter As New MelreTro.DataSet_BrauG3TableAdapters.T_MixerVentileTableAdapter
        Dim ProdMotorenTableAdapter As New MelreTro.DataSet_BrauG3TableAdapters.T_ProduktMotorenTableAdapter
        Dim DosageTableAdapter As New MelreTro.DataSet_ProdukteTableAdapters.T_DosageTableAdapter

        IngredTypeTable = New DataSet_BrauG3.T_MixerVentileDataTable
        MotorenTable = New DataSet_BrauG3.T_ProduktMotorenDataTable
        ProdSelectPart1 = New DataSet_Produkte.T_DosageDataTable

        ' Cup size and sugar setting come from machine parameters and are compared against each
        ' dosage row further down.
        Zuckerausgabe = fGetParValue(ParamOffset.MixProp + ParamMix.Zuckerausgabe)
        ' Cup type 0, Medium and every other cup type each read their cup size from a different
        ' parameter.
        Select Case vBecherTyp
            Case 0
                Bechergroesse = fGetParValue(109)
            Case Produktwahl_Daten.eBecherTyp.Medium
                Bechergroesse = fGetParValue(73)
            Case Else
                Bechergroesse = fGetParValue(102)
        End Select
        PraegeMotor = fGetParValue(ParamOffset.MixProp + ParamMix.Praegemotor)
        ' Maps the Praegemotor parameter to the dosing type the rows are compared with: 0 or 2
        ' gives 1, 1 gives 0, 4 or 5 gives 3, anything else gives 2.
        Select Case PraegeMotor
            Case 0, 2
                DosTyp = 1
            Case 1
                DosTyp = 0
            Case 5, 4
                DosTyp = 3
            Case Else
                DosTyp = 2
        End Select
        IngredTypeTable = IngredientTypTableAdapter.GetData
        MotorenTable = ProdMotorenTableAdapter.GetData

        ProdSelectPart1 = DosageTableAdapter.GetRowsByProdNb(vProdNb)
        If ProdSelectPart1.Rows.Count > 0 Then
            i = 0
            ' Scans the rows in order and stops at the first match.
            Do While i < ProdSelectPart1.Rows.Count And DosNbFound = False
                DosageIngredient(0) = ProdSelectPart1.Rows(i)("Zutat1")
                DosageIngredient(1) = ProdSelectPart1.Rows(i)("Zutat2")
                DosageIngredient(2) = ProdSelectPart1.Rows(i)("Zutat3")
                DosageIngredient(3) = ProdSelectPart1.Rows(i)("Zutat4")
                Mixer = ProdSelectPart1.Rows(i)("Mixer")
                ' Normalises the four ingredient codes. Codes above 2000 that equal a mixer-valve
                ' ingredient plus 2000, and codes above 1000 that equal a motor ingredient plus
                ' 1000, become 0. Any other code above 1000 stays at or above 1000.
                For j = 0 To 3
                    If DosageIngredient(j) > 2000 Then
                        For Mi = 0 To IngredTypeTable.Rows.Count - 1
                            DosMengeParameter1 = IngredTypeTable.Rows(Mi)("Zutat1")
                            DosMengeParameter2 = IngredTypeTable.Rows(Mi)("Zutat2")
                            DosMengeParameter3 = IngredTypeTable.Rows(Mi)("Zutat3")
                            If DosageIngredient(j) = DosMengeParameter1 + 2000 Or DosageIngredient(j) = DosMengeParameter2 + 2000 Or DosageIngredient(j) = DosMengeParameter3 + 2000 Then
                                DosageIngredient(j) = 0
                            End If
                        Next
                    ElseIf DosageIngredient(j) > 1000 Then
                        For Mi = 0 To MotorenTable.Rows.Count - 1
                            ZutatTypNb = MotorenTable.Rows(Mi)("Zutat")
                            If DosageIngredient(j) = ZutatTypNb + 1000 Then
                                DosageIngredient(j) = 0
                            End If
                        Next
                    ElseIf DosageIngredient(j) > 0 And DosageIngredient(j) <> 12 Then
                        UndefinedZutat = False
                        For Mi = 0 To MotorenTable.Rows.Count - 1
                            ZutatTypNb = MotorenTable.Rows(Mi)("Zutat")
                            If DosageIngredient(j) = ZutatTypNb Then
                                UndefinedZutat = True
                            End If
                        Next
                        If UndefinedZutat = False Then
                            DosageIngredient(j) = 1000
                        End If
                    End If

                Next
                'Prüfen auf identische Produkte
                If ProdSelectPart1.Rows(i)("Bechergroesse") = Bechergroesse And ProdSelectPart1.Rows(i)("DosTyp") = DosTyp And (ProdSelectPart1.Rows(i)("Zuckerausgabe") = Zuckerausgabe Or ProdSelectPart1.Rows(i)("Zuckerausgabe") = eZuckerausgabe.Keine) And (DosageIngredient(0) < 1000 And DosageIngredient(1) < 1000 And DosageIngredient(2) < 1000 And DosageIngredient(3) < 1000) Then
                    ' Only reached when cup size and dosing type match, the sugar setting matches
                    ' or is eZuckerausgabe.Keine, and every normalised ingredient code is below
                    ' 1000.
                    CountCommonMenge = 0
                    CountMaxMenge = 0
                    If Mixer <> 0 Then 'Kein Motor definiert. Sicherstellen das pro Muehleneinstellung ein Rezept vorhanden ist
                        ' Counts the mixer-valve rows that share at least one non-zero ingredient
                        ' with this dosage. VB gives And priority over Or, so each Zutat field is
                        ' tested on its own.
                        For Mi = 0 To IngredTypeTable.Rows.Count - 1
                            DosMengeParameter1 = IngredTypeTable.Rows(Mi)("Zutat1")
                            DosMengeParameter2 = IngredTypeTable.Rows(Mi)("Zutat2")
                            DosMengeParameter3 = IngredTypeTable.Rows(Mi)("Zutat3")
                            If DosMengeParameter1 <> 0 And (DosMengeParameter1 = DosageIngredient(0) Or DosMengeParameter1 = DosageIngredient(1) Or DosMengeParameter1 = DosageIngredient(2) Or DosMengeParameter1 = DosageIngredient(3)) Or DosMengeParameter2 <> 0 And (DosMengeParameter2 = DosageIngredient(0) Or DosMengeParameter2 = DosageIngredient(1) Or DosMengeParameter2 = DosageIngredient(2) Or DosMengeParameter2 = DosageIngredient(3)) Or DosMengeParameter3 <> 0 And (DosMengeParameter3 = DosageIngredient(0) Or DosMengeParameter3 = DosageIngredient(1) Or DosMengeParameter3 = DosageIngredient(2) Or DosMengeParameter3 = DosageIngredient(3)) Then
                                CountCommonMenge += 1
                            End If
                        Next
                        ' With exactly one shared valve row, CountMaxMenge stays 0, so only Mixer
                        ' = 1 can match below. Otherwise CountMaxMenge starts as the number of
                        ' non-zero ingredients and is reduced for each valve row that covers the
                        ' ingredient group expected for this Mixer value.
                        If CountCommonMenge <> 1 Then
                            For Mj = 0 To 3
                                If DosageIngredient(Mj) <> 0 Then
                                    CountMaxMenge += 1
                                End If
                            Next
                            For Mi = 0 To IngredTypeTable.Rows.Count - 1
                                DosMengeParameter1 = IngredTypeTable.Rows(Mi)("Zutat1")
                                DosMengeParameter2 = IngredTypeTable.Rows(Mi)("Zutat2")
                                DosMengeParameter3 = IngredTypeTable.Rows(Mi)("Zutat3")
                                ' Mixer 4 expects ingredients 1 to 3 on one valve row and
                                ' ingredient 4 on another.
                                If Mixer = 4 Then
                                    If DosageIngredient(0) <> 0 And DosageIngredient(1) <> 0 And DosageIngredient(2) <> 0 And (DosageIngredient(0) = DosMengeParameter1 Or DosageIngredient(0) = DosMengeParameter2 Or DosageIngredient(0) = DosMengeParameter3) And (DosageIngredient(1) = DosMengeParameter1 Or DosageIngredient(1) = DosMengeParameter2 Or DosageIngredient(1) = DosMengeParameter3) And (DosageIngredient(2) = DosMengeParameter1 Or DosageIngredient(2) = DosMengeParameter2 Or DosageIngredient(2) = DosMengeParameter3) Then
                                        CountMaxMenge -= 3
                                    ElseIf DosageIngredient(3) <> 0 And (DosageIngredient(3) = DosMengeParameter1 Or DosageIngredient(3) = DosMengeParameter2 Or DosageIngredient(3) = DosMengeParameter3) Then
                                        CountMaxMenge -= 1
                                    End If
                                    If CountMaxMenge = 0 Then
                                        CountCommonMenge = 4
                                    End If
                                ElseIf Mixer = 3 Then
                                    If DosageIngredient(0) <> 0 And DosageIngredient(1) <> 0 And (DosageIngredient(0) = DosMengeParameter1 Or DosageIngredient(0) = DosMengeParameter2 Or DosageIngredient(0) = DosMengeParameter3) And (DosageIngredient(1) = DosMengeParameter1 Or DosageIngredient(1) = DosMengeParameter2 Or DosageIngredient(1) = DosMengeParameter3) Then
                                        CountMaxMenge -= 2
                                    ElseIf DosageIngredient(2) <> 0 And DosageIngredient(3) <> 0 And (DosageIngredient(2) = DosMengeParameter1 Or DosageIngredient(2) = DosMengeParameter2 Or DosageIngredient(2) = DosMengeParameter3) And (DosageIngredient(3) = DosMengeParameter1 Or DosageIngredient(3) = DosMengeParameter2 Or DosageIngredient(3) = DosMengeParameter3) Then
                                        CountMaxMenge -= 2
                                    ElseIf DosageIngredient(2) <> 0 And DosageIngredient(3) = 0 And (DosageIngredient(2) = DosMengeParameter1 Or DosageIngredient(2) = DosMengeParameter2 Or DosageIngredient(2) = DosMengeParameter3) Then
                                        CountMaxMenge -= 1
                                    End If
                                    If CountMaxMenge = 0 Then
                                        CountCommonMenge = 3
                                    End If
                                ElseIf Mixer = 2 Then
                                    If DosageIngredient(0) <> 0 And (DosageIngredient(0) = DosMengeParameter1 Or DosageIngredient(0) = DosMengeParameter2 Or DosageIngredient(0) = DosMengeParameter3) Then
                                        CountMaxMenge -= 1
                                    ElseIf DosageIngredient(1) <> 0 And DosageIngredient(2) <> 0 And DosageIngredient(3) <> 0 And (DosageIngredient(1) = DosMengeParameter1 Or DosageIngredient(1) = DosMengeParameter2 Or DosageIngredient(1) = DosMengeParameter3) And (DosageIngredient(2) = DosMengeParameter1 Or DosageIngredient(2) = DosMengeParameter2 Or DosageIngredient(2) = DosMengeParameter3) And (DosageIngredient(3) = DosMengeParameter1 Or DosageIngredient(3) = DosMengeParameter2 Or DosageIngredient(3) = DosMengeParameter3) Then
                                        CountMaxMenge -= 3
                                    ElseIf DosageIngredient(1) <> 0 And DosageIngredient(2) <> 0 And DosageIngredient(3) = 0 And (DosageIngredient(1) = DosMengeParameter1 Or DosageIngredient(1) = DosMengeParameter2 Or DosageIngredient(1) = DosMengeParameter3) And (DosageIngredient(2) = DosMengeParameter1 Or DosageIngredient(2) = DosMengeParameter2 Or DosageIngredient(2) = DosMengeParameter3) Then
                                        CountMaxMenge -= 2
                                    ElseIf DosageIngredient(1) <> 0 And DosageIngredient(2) = 0 And DosageIngredient(3) = 0 And (DosageIngredient(1) = DosMengeParameter1 Or DosageIngredient(1) = DosMengeParameter2 Or DosageIngredient(1) = DosMengeParameter3) Then
                                        CountMaxMenge -= 1
                                    End If
                                    If CountMaxMenge = 0 Then
                                        CountCommonMenge = 2
                                    End If
                                End If
                            Next
                        End If
                    End If
                    ' Example: Mixer 2 with ingredients 5, 7, 0, 0, and valve rows with Zutat1 5
                    ' and Zutat1 7. CountCommonMenge is 2 and CountMaxMenge starts at 2. The first
                    ' row subtracts 1 for ingredient 5 and the second subtracts 1 for ingredient
                    ' 7, so CountCommonMenge becomes 2 and the row matches. With Mixer 0 both
                    ' counters stay 0, so the row matches directly.
                    If Mixer = CountCommonMenge And CountMaxMenge = 0 Then
                        DosNbFound = True
                        DosNb = ProdSelectPart1.Rows(i)("DosNb")
                    End If
                End If
                i += 1
            Loop
        End If
        IngredientTypTableAdapter.Dispose()
        ProdMotorenTableAdapter.Dispose()
        DosageTableAdapter.Dispose()
        IngredTypeTable.Dispose()
        MotorenTable.Dispose()
        ProdSelectPart1.Dispose()

        Return DosNbFound
    End Function

    ''' <summary>
    ''' Opens the service keypad for an editable cell. The cell itself is passed on as the sender,
    ''' so KeypadOKPushed can later find it.
    ''' </summary>
    Private Sub DataGrid_Dosierung_CellClick(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs)
        Dim cellInfo As DataGridCell
        Dim cellContent As TextBlock
        Dim WasSelected As Boolean = False
        cellInfo = CType(sender, DataGridCell)

        Dim col As Integer = cellInfo.Column.DisplayIndex
        cellContent = TryCast(cellInfo.Content, TextBlock)

        ' Display indices 1, 2 and 5 are delay, duration and flow, as LoadTexte labels them.
        If col = 1 Or col = 2 Then
            If cellContent.Text <> "-" Then
                vFooter.ShowServiceKeypad()
                ' Shown seconds are turned back into milliseconds, so 1.50 gives 1500. The string
                ' is converted implicitly, using the current culture.
                CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(cellContent.Text * 1000, 0, 50000, cellInfo)
            Else
                ' A "-" or empty cell is not edited, and its selection is cleared instead.
                WasSelected = True
            End If
        ElseIf col = 5 Then
            If cellContent.Text <> "" Then
                vFooter.ShowServiceKeypad()
                ' Flow is an unscaled value, so the cell text is passed on unchanged.
                CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(cellContent.Text, 0, 50000, cellInfo)
            Else
                WasSelected = True
            End If
        End If
        If WasSelected = True Then
            cellInfo.IsSelected = False
        End If
    End Sub
    ''' <summary>
    ''' Handles the shared footer keypad, so it acts only when the sender is a cell of this
    ''' control's DataGrid_Dosierung. The adapter is disposed on every path.
    ''' </summary>
    Private Sub KeypadOKPushed(Result As String, sender As Object) Handles vFooter.ServiceKeypadOkPushed
        Dim DatatableAdapter As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
        If sender.GetType = GetType(DataGridCell) Then
            Dim cellInfo As DataGridCell
            Dim cellContent As TextBlock
            Dim GridDos As DataGrid
            Dim Column As Integer
            Dim Zeile As Integer
            Dim Key As Integer
            Dim FunctionNb As Integer
            cellInfo = CType(sender, DataGridCell)

            GridDos = GetGridFromCell(cellInfo)
            If GridDos.Name = "DataGrid_Dosierung" Then
                cellContent = TryCast(cellInfo.Content, TextBlock)
                Column = cellInfo.Column.DisplayIndex
                Zeile = GetRowIndexOfCell(cellInfo)
                ' The grid item is the DataRowView built by Load_DosierungTabelle, and its key and
                ' function number identify the sequence record.
                Key = GridDos.Items(Zeile)("DOS_Key")
                FunctionNb = GridDos.Items(Zeile)("DOS_FuncNb")

                If Column = 1 Then
                    Try
                        ' A failing database update is reported through ErrorHandler. The cell
                        ' text and the data command below are still updated afterwards.
                        DatatableAdapter.UpdateDelayByKey(CInt(Result), Key)
                    Catch ex As Exception
                        ErrorHandler("ProdG3.db", "T_ProdSequence", "Update Delay")
                    End Try

                    ' Result is in milliseconds, so 2500 is shown as 2.50.
                    cellContent.Text = Format(CInt(Result) / 1000, "0.00")
                    ServiceSaveDosValue(Key, eProdSeq_Column.Delay, Result)
                ElseIf Column = 2 Then
                    Try
                        DatatableAdapter.UpdateDurationByKey(CInt(Result), Key)
                    Catch ex As Exception
                        ErrorHandler("ProdG3.db", "T_ProdSequence", "Update Duration")
                    End Try

                    cellContent.Text = Format(CInt(Result) / 1000, "0.00")
                    ServiceSaveDosValue(Key, eProdSeq_Column.Duration, Result)
                ElseIf Column = 5 Then
                    ' Chooses the same parameter that Load_DosierungTabelle showed in the Flow
                    ' column for this function.
                    If FunctionNb = Defines.eFunctions.FlowControl_Ventil_FB Or FunctionNb = Defines.eFunctions.FlowControl_Ventil_Heiss Then
                        Try
                            DatatableAdapter.UpdateParam4ByKey(CInt(Result), Key)
                        Catch ex As Exception
                            ErrorHandler("ProdG3.db", "T_ProdSequence", "Update Param4")
                        End Try
                        ServiceSaveDosValue(Key, eProdSeq_Column.Param4, Result)
                    ElseIf FunctionNb = Defines.eFunctions.Direkt_Flow_Ventil_Heiss Then
                        Try
                            DatatableAdapter.UpdateParam2ByKey(CInt(Result), Key)
                        Catch ex As Exception
                            ErrorHandler("ProdG3.db", "T_ProdSequence", "Update Param2")
                        End Try
                        ServiceSaveDosValue(Key, eProdSeq_Column.Param2, Result)
                    End If
                    ' The flow cell shows the keypad result unscaled, for every function.
                    cellContent.Text = Result
                End If
            End If
        End If
        DatatableAdapter.Dispose()
    End Sub
    ''' <summary>
    ''' Packs key, column and value into one number: key times 2^24 plus column times 2^16 plus
    ''' value. For example, key 3, Duration (1) and 1500 give 50331648 + 65536 + 1500 = 50398684. A
    ''' value above 65535 would reach into the column field.
    ''' </summary>
    Private Sub ServiceSaveDosValue(Key As Integer, Column As eProdSeq_Column, Value As Integer)
        Dim ParDat As Double
        ParDat = Key * 16777216.0
        ParDat += Column * 65536.0
        ParDat += Value

        vCallbackDataCmd(Telnet.eDataCmd.SetDosValue, ParDat)

    End Sub

    ''' <summary>
    ''' Shows the product name and a description built as "Beschreibung / dosing type / portion /
    ''' sugar" from the chosen dosage row.
    ''' </summary>
    Private Sub ShowDosageName(ProdNb As Integer, DosNb As Integer)
        Dim DosModeIndex As Integer
        Dim SugarIndex As Integer
        Dim DosTypIndex As Integer
        Dim DosModeText As String
        Dim SugarText As String
        Dim DosTypText As String
        Dim DosDesString As String
        Dim ProdTable As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
        Dim DosageTable As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter

        ' The name column holds bytes, which are decoded with the system default encoding. A
        ' DBNull name leaves the label as it was.
        If Not IsDBNull(ProdTable.GetRowByProdNb(ProdNb).Rows(0)(gLangString)) Then
            Label_ProduktName.Content = Text.Encoding.Default.GetString(ProdTable.GetRowByProdNb(ProdNb).Rows(0)(gLangString))
        End If
        DosModeIndex = DosageTable.GetRowByProdNbAndDosNb(ProdNb, DosNb).Rows(0)("Bechergroesse")
        ' The stored cup size index is shown as the text of the Portion parameter, and the sugar
        ' index as the text of the Zuckerausgabe parameter.
        DosModeText = fGetParValText(ParamOffset.MixProp + ParamMix.Portion, DosModeIndex)
        SugarIndex = DosageTable.GetRowByProdNbAndDosNb(ProdNb, DosNb).Rows(0)("Zuckerausgabe")
        SugarText = fGetParValText(ParamOffset.MixProp + ParamMix.Zuckerausgabe, SugarIndex)
        DosTypIndex = DosageTable.GetRowByProdNbAndDosNb(ProdNb, DosNb).Rows(0)("DosTyp")
        DosTypText = fGetAuswahlText(eAuswahl.DosTyp, DosTypIndex)


        DosDesString = DosageTable.GetRowByProdNbAndDosNb(ProdNb, DosNb).Rows(0)("Beschreibung").ToString
        Textblock_DosierungsName.Text = DosDesString & " / " & DosTypText & " / " & DosModeText & " / " & SugarText

        ProdTable.Dispose()
        DosageTable.Dispose()
    End Sub
    ''' <summary>
    ''' Sets the localised headers of columns 1 to 4. The Flow header is a fixed text, and column 0
    ''' is left unchanged.
    ''' </summary>
    Private Sub LoadTexte()
        DataGrid_Dosierung.Columns(1).Header = fGetKonfText(LanguageKonfig.ColDosSeq_No_Delay)
        DataGrid_Dosierung.Columns(2).Header = fGetKonfText(LanguageKonfig.ColDosSeq_No_Duration)
        DataGrid_Dosierung.Columns(3).Header = fGetKonfText(LanguageKonfig.ColDosSeq_No_Function)
        DataGrid_Dosierung.Columns(4).Header = fGetKonfText(LanguageKonfig.ColDosSeq_No_Parameter)
        DataGrid_Dosierung.Columns(5).Header = "Flow"
        Label_Zubereiten.Content = fGetText(TextId.MixIngStart)
    End Sub
    ''' <summary>
    ''' Passes the current label text as the product name, which is the error text when Init found
    ''' no dosage.
    ''' </summary>
    Private Sub Grid_Zubereiten_TouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles Grid_Zubereiten.TouchDown
        vCallbackZubereiten(vProdNb, vTastIndex, CStr(Label_ProduktName.Content), vBecherTyp, vMuehle)
    End Sub

End Class
