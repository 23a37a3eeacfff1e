' Service page for payment systems: it shows parameter editors for cash and validator settings,
' two coin-lock grids and a coin-value grid. Changes go both to the local database and to the
' machine through the command callback. The constructor builds the editors, and Init fills the
' grids and texts. The coin-lock grids mirror bitmasks held in parameters 27 and 54 and are
' written back only when SaveChanges is called. Coin values are saved one at a time, as soon as
' the shared footer keypad reports OK for a value cell.
Imports System.Windows.Controls
Imports Telnet

Public Class Service_Zahlsysteme

  ''' <summary>
  ''' Highest index, not a count: loops from 0 to this value cover 14 coin-lock bits, and vPars has
  ''' 14 slots.
  ''' </summary>
  Private Const cANZ_PARS = 13 'Muenzsperre DG: 0..cANZ_PARS
  ''' <summary>
  ''' Declared WithEvents so KeypadOKPushed can handle the keypad event of the footer that the
  ''' parameter editors also receive.
  ''' </summary>
  Private WithEvents vFooter As Grafik_Footer
  Private vPars(cANZ_PARS) As Service_Parameter 'Maschinenparameterfelder
  Private vCallbackDataCmd As CallbackDataCmd

  Public Sub New(ByVal callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer)
    ' Dieser Aufruf ist für den Designer erforderlich.
    InitializeComponent()

    ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
    vFooter = Footer
    vCallbackDataCmd = callbackDataCmd
    ' The order of Children.Add sets the on-screen order, so slot 12 is shown between slots 4 and
    ' 5.
    vPars(0) = New Service_Parameter(22, False, callbackDataCmd, Footer, -1) 'Bargeld-Gebühr
    Panel_1.Children.Add(vPars(0))
    vPars(1) = New Service_Parameter(20, False, callbackDataCmd, Footer, -1) 'S1 Typ: 0=Münzer   10=Validator normal
    Panel_1.Children.Add(vPars(1))
    vPars(2) = New Service_Parameter(21, False, callbackDataCmd, Footer, -1) 'Preisgruppe
    Panel_1.Children.Add(vPars(2))
    vPars(3) = New Service_Parameter(66, False, callbackDataCmd, Footer, -1) 'CoinWirksam-Impuls
    Panel_1.Children.Add(vPars(3))
    vPars(4) = New Service_Parameter(124, False, callbackDataCmd, Footer, -1) 'Impulsdauer Validator
    Panel_1.Children.Add(vPars(4))
    vPars(12) = New Service_Parameter(148, False, callbackDataCmd, Footer, -1) 'Validator Kommunikation (Multimedia)
    Panel_1.Children.Add(vPars(12))
    vPars(5) = New Service_Parameter(23, False, callbackDataCmd, Footer, -1) 'JNV-Typ und Baud (RS232, RS422-35Byte ..)
    Panel_1.Children.Add(vPars(5))
    vPars(6) = New Service_Parameter(24, False, callbackDataCmd, Footer, -1) 'JNV-Kassierzeit
    Panel_1.Children.Add(vPars(6))
    vPars(7) = New Service_Parameter(25, False, callbackDataCmd, Footer, -1) 'JNV-Kanal-Nr
    Panel_1.Children.Add(vPars(7))
    vPars(8) = New Service_Parameter(26, False, callbackDataCmd, Footer, -1) 'JNV-Mehrfachguthaben
    Panel_1.Children.Add(vPars(8))

    vPars(9) = New Service_Parameter(28, False, callbackDataCmd, Footer, -1) 'Waehrungsfaktor (Impulse pro EURO) ***
    Panel_1.Children.Add(vPars(9))
    vPars(10) = New Service_Parameter(29, False, callbackDataCmd, Footer, -1) 'Anzahl Impulse fuer Kreditschritt
    Panel_1.Children.Add(vPars(10))
    ' This slot passes the value of cANZ_PARS (13) as its parameter number.
    vPars(11) = New Service_Parameter(cANZ_PARS, False, callbackDataCmd, Footer, -1) 'Blindparameter (Platzhalter)
    Panel_2.Children.Add(vPars(11)) 'den Blindparameter nach Panel_2 verschieben, dann ist die gesamte Breite beansprucht
  End Sub

  Public Sub Init()
    Load_MuenzsperreGrid()
    Load_MuenzwertigkeitenGrid()
    Call ReloadTexte()
  End Sub

  Public Sub ReloadTexte()
    Label_MuenzsperreNormal.Content = Functions.fGetKonfText(87) + ": " + Functions.fGetKonfText(81) 'MuenzSperre, Normal
    Label_MuenzsperreKeinWe.Content = Functions.fGetKonfText(87) + ": " + Functions.fGetKonfText(82) 'MuenzSperre, KeinWE
    For i As Integer = 0 To cANZ_PARS
      DataGrid_MuenzsperreNormal.Columns(i).Header = Functions.fGetKonfText(21) + (i + 1).ToString 'Maschinenparameter
      DataGrid_MuenzsperreKeinWe.Columns(i).Header = Functions.fGetKonfText(21) + (i + 1).ToString 'Maschinenparameter
    Next
    Label_Muenzwertigkeiten.Content = Functions.fGetKonfText(103) 'Wert
    For i As Integer = 0 To 7
      DataGrid_Muenzwertigkeiten.Columns(i).Header = Functions.fGetKonfText(21) + (i + 1).ToString 'Maschinenparameter
    Next
    ' Covers slots 0 to 12, the ones the constructor fills.
    For i As Integer = 0 To 12
      vPars(i).ReloadTexte()
    Next
  End Sub

  ''' <summary>
  ''' Bit i of a stored value becomes column MP_(i+1) as 1 or 0. For example, a value of 5 sets MP_1
  ''' and MP_3 to 1 and all other columns to 0.
  ''' </summary>
  Private Sub Load_MuenzsperreGrid()
    Dim dt1, dt2 As New DataTable 'MuenzSperre, Normal
    For i As Integer = 1 To 14 '14 Spalten
      dt1.Columns.Add("MP_" + i.ToString, Type.GetType("System.Int32"))
      dt2.Columns.Add("MP_" + i.ToString, Type.GetType("System.Int32"))
    Next
    dt1.Rows.Add(0)
    dt2.Rows.Add(0)
    Dim z1 As Integer = Functions.fGetParValue(27) 'MuenzSperre, Normal
    Dim z2 As Integer = Functions.fGetParValue(54) 'MuenzSperre, KeinWE
    For i As Integer = 0 To cANZ_PARS
      ' 2 ^ i is a Double; the And gives a nonzero number when the bit is set, which converts to
      ' True.
      If (z1 And 2 ^ i) Then
        dt1.Rows(0)("MP_" + (i + 1).ToString) = 1
      Else
        dt1.Rows(0)("MP_" + (i + 1).ToString) = 0
      End If
      If (z2 And 2 ^ i) Then
        dt2.Rows(0)("MP_" + (i + 1).ToString) = 1
      Else
        dt2.Rows(0)("MP_" + (i + 1).ToString) = 0
      End If
    Next
    DataGrid_MuenzsperreNormal.ItemsSource = dt1.DefaultView
    DataGrid_MuenzsperreKeinWe.ItemsSource = dt2.DefaultView
  End Sub

  ''' <summary>
  ''' Copies the CoinVal of the first eight T_Coins rows, in the order GetData returns them, into
  ''' MW_1 to MW_8. It expects at least eight rows.
  ''' </summary>
  Private Sub Load_MuenzwertigkeitenGrid()
    Dim dtads As New DataSet_BrauG3TableAdapters.T_CoinsTableAdapter
    Dim dt As New DataSet_BrauG3.T_CoinsDataTable
    Dim dtg As New DataTable
    For i As Integer = 1 To 8
      dtg.Columns.Add("MW_" + i.ToString, Type.GetType("System.Int32"))
    Next
    dtg.Rows.Add(0)
    Try
      dt = dtads.GetData
    Catch ex As Exception
      ' On a read failure the error is reported and the grid keeps its previous source.
      Call Functions.ErrorHandler("BrauG3.db", "T_Coins", "Load_MuenzwertigkeitenGrid")
      Exit Sub
    End Try
    For i As Integer = 0 To 7
      dtg.Rows(0)("MW_" + (i + 1).ToString) = dt.Rows(i)("CoinVal").ToString
    Next
    DataGrid_Muenzwertigkeiten.ItemsSource = dtg.DefaultView
    dtads.Dispose()
    dt.Dispose()
    dtg.Dispose()
  End Sub

  ''' <summary>
  ''' Reverses Load_MuenzsperreGrid by rebuilding both masks from the check boxes in row 0, storing
  ''' them in parameters 27 and 54, and sending them to the machine.
  ''' </summary>
  Private Sub SaveMuenzsperren()
    Dim parads As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Dim x1, x2 As Integer
    x1 = 0
    x2 = 0

    For x As Integer = 0 To cANZ_PARS
      ' Checked cells 0 and 2 give 1 + 4 = 5.
      If TryCast(Functions.GetCell(0, x, DataGrid_MuenzsperreNormal).Content, CheckBox).IsChecked = True Then x1 = x1 + 2 ^ x
      If TryCast(Functions.GetCell(0, x, DataGrid_MuenzsperreKeinWe).Content, CheckBox).IsChecked = True Then x2 = x2 + 2 ^ x
    Next
    Try
      parads.UpdateParValByParNb(x1, 27)
      parads.UpdateParValByParNb(x2, 54)
    Catch ex As Exception
      Call Functions.ErrorHandler("BrauG3.db", "T_Par", "Set Münzsperren")
    End Try
    ' The command is the parameter number times 65536 plus the value: 27 * 65536 = 1769472, so a
    ' mask of 5 is sent as 1769477. A 14-bit mask stays below 65536. Both commands are sent even
    ' when the database write failed.
    Dim nCmd As Double = 1769472 'NewParValue
    nCmd += x1
    vCallbackDataCmd.Invoke(eDataCmd.SetParValue, nCmd) 'CmdNewParValue schicken
    ' 54 * 65536 = 3538944.
    nCmd = 3538944 'NewParValue
    nCmd += x2
    vCallbackDataCmd.Invoke(eDataCmd.SetParValue, nCmd) 'CmdNewParValue schicken
    parads.Dispose()
  End Sub

  ''' <summary>
  ''' Only the coin-lock masks are saved here; coin values are written on each keypad OK.
  ''' </summary>
  Public Sub SaveChanges()
    Call SaveMuenzsperren()
  End Sub

#Region "Wertigkeiten der Münzen ändern"
  ''' <summary>
  ''' Opens the keypad with the cell's current value, limited to 0..1000, and passes the cell along
  ''' so KeypadOKPushed knows which coin was edited.
  ''' </summary>
  Private Sub DataGrid_Muenzwertigkeiten_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.RoutedEventArgs)
    Dim cell As DataGridCell = sender
    Dim celltext As TextBlock = TryCast(cell.Content, TextBlock)
    vFooter.ShowServiceKeypad()
    CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(CInt(celltext.Text), 0, 1000, cell) 'showValue(aktueller Value,Min,Max,AufrufSender)
  End Sub

  ''' <summary>
  ''' The footer event fires for every keypad use, so only cells of DataGrid_Muenzwertigkeiten are
  ''' handled. The coin number is the cell's display position plus one.
  ''' </summary>
  Private Sub KeypadOKPushed(ByVal Result As String, ByVal sender As Object) Handles vFooter.ServiceKeypadOkPushed 'neue Daten werden an den Service übertragen
    Dim ds As New DataSet_BrauG3TableAdapters.T_CoinsTableAdapter
    If sender.GetType = GetType(DataGridCell) Then
      Dim cell As DataGridCell = sender
      If Functions.GetGridFromCell(cell).Name = "DataGrid_Muenzwertigkeiten" Then
        Dim ctext As TextBlock = TryCast(cell.Content, TextBlock)
        ctext.Text = Result
        Dim col As Integer = cell.Column.DisplayIndex
        ds.UpdateCoinValByCoinNb(CInt(Result), col + 1)
        ' Same encoding as the lock commands: display index 2 with value 50 gives 3 * 65536 + 50 =
        ' 196658. The keypad limit of 1000 keeps the value below 65536.
        Dim nCmd As Double = (col + 1) * 65536.0 'CmdCoins
        nCmd += CInt(Result)
        vCallbackDataCmd.Invoke(eDataCmd.SetCoins, nCmd) 'CmdPar schicken
      End If
    End If
    ds.Dispose()
  End Sub

#End Region

End Class
