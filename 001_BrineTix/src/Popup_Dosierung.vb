Imports Devart.Data.SQLite

''' <summary>
''' Edits the steps (T_ProdSequence rows) of one dosage. The steps are read from the connection the
''' caller passes, ProdG3 or the product archive, and are written back to it with the table
''' adapter's Update when OK is pressed. Abbrechen leaves the database unchanged.
''' </summary>
Public Class Popup_Dosierung

    Dim bInitDone As Boolean = False

    Dim gProdNb As Integer
    Dim gDosNb As Integer
    ''' <summary>
    ''' eConnTyp of the passed connection: 1 = ProdG3 (Produkte_Definition), 0 = archive
    ''' (Produkte_Archiv).
    ''' </summary>
    Dim gConnTyp As Integer

    Dim gProdseqAdapter As New DataSet_ProdukteTableAdapters.T_ProdSequenceTableAdapter
    Dim gProdseqTable As DataSet_Produkte.T_ProdSequenceDataTable

    ''' <summary>
    ''' All functions in GetData order. The items of the DOS_Func column are added in the same
    ''' order, so an item's list index is its row here.
    ''' </summary>
    Dim gFuncTable As DataSet_Konfigurator.T_FunctionsDataTable
    Dim gFuncAdapter As New DataSet_KonfiguratorTableAdapters.T_FunctionsTableAdapter
    Dim gFuncParTypAdapter As New DataSet_KonfiguratorTableAdapters.T_FuncParTypeTableAdapter
    Dim gFuncParsAdapter As New DataSet_KonfiguratorTableAdapters.T_FuncParsTableAdapter
    Dim gProdBehaelterAdapter As New DataSet_KonfiguratorTableAdapters.T_ProdBehaelterTableAdapter

    Sub New(ByVal ProdNb As Integer, ByVal DosNb As Integer, ByVal conn As SQLiteConnection, ByVal ConnTyp As Integer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        gProdNb = ProdNb
        gDosNb = DosNb
        gConnTyp = ConnTyp

        ' Only the sequence, product and dosage tables come from the passed connection. Functions,
        ' parameter types and ingredients are read from Konfigurator.db, as in fLoad_DosView.
        gProdseqAdapter.Connection = conn

        gFuncTable = gFuncAdapter.GetData
        DOS_Func.Items.Clear()
        For Each lFuncRow As DataRow In gFuncTable.Rows
            DOS_Func.Items.Add(lFuncRow.Item(gLangString).ToString)
        Next

        gProdseqTable = gProdseqAdapter.GetRowsByProdNbAndDosNb(gProdNb, gDosNb)
        DataGrid_Dosierung.DataSource = fLoad_DosierungTabelle()

        fLoad_Texte(conn)

        bInitDone = True
    End Sub

    ''' <summary>
    ''' Builds the display table of the steps, shown the way fLoad_DosView shows them: times in
    ''' seconds with two decimals, "-" for functions without duration, the function text and
    ''' Param1-4 as ingredient text, choice text or plain number. DOS_Key keeps the sequence row's
    ''' key for saving.
    ''' </summary>
    Function fLoad_DosierungTabelle() As DataView
        Dim lTable As New DataTable
        Dim lView As New DataView
        Dim lFunc As Integer
        Dim j As Integer

        lTable.Columns.Add("DOS_Key", GetType(Integer))
        lTable.Columns.Add("DOS_Retry", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_BID", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_CID1", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_CID2", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_Delay", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_Dur", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_Func", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_Par1", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_Par2", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_Par3", Type.GetType("System.String"))
        lTable.Columns.Add("DOS_Par4", Type.GetType("System.String"))

        j = 0
        For i As Integer = 0 To gProdseqTable.Rows.Count - 1
            lFunc = gProdseqTable.Rows(i).Item("Function")
            ' Steps hidden in fLoad_DosView for this login are not listed, so they stay as stored.
            If fStepVisible(lFunc) Then
                lTable.Rows.Add()
                lTable.Rows(j).BeginEdit()
                lTable.Rows(j).Item("DOS_Key") = gProdseqTable.Rows(i).Item("Key")
                lTable.Rows(j).Item("DOS_Retry") = gProdseqTable.Rows(i).Item("Retry").ToString
                lTable.Rows(j).Item("DOS_BID") = gProdseqTable.Rows(i).Item("BID").ToString
                lTable.Rows(j).Item("DOS_CID1") = gProdseqTable.Rows(i).Item("CID1").ToString
                lTable.Rows(j).Item("DOS_CID2") = gProdseqTable.Rows(i).Item("CID2").ToString
                lTable.Rows(j).Item("DOS_Delay") = Format(CType(gProdseqTable.Rows(i).Item("Delay"), Single) / 1000, "0.00")
                lTable.Rows(j).Item("DOS_Func") = gFuncAdapter.GetRowByFuncNb(lFunc).Rows(0).Item(gLangString).ToString
                If gFuncAdapter.GetRowByFuncNb(lFunc).Rows(0).Item("NoDuration") = True Then
                    lTable.Rows(j).Item("DOS_Dur") = "-"
                Else
                    lTable.Rows(j).Item("DOS_Dur") = Format(CType(gProdseqTable.Rows(i).Item("Duration"), Single) / 1000, "0.00")
                End If
                For iPar As Integer = 1 To 4
                    ' A column stays empty when the function defines no such parameter.
                    If gFuncParTypAdapter.GetCountByFuncNbAndParNb(lFunc, iPar) > 0 Then
                        lTable.Rows(j).Item("DOS_Par" & iPar.ToString) = fGetFuncParText(lFunc, iPar, CInt(gProdseqTable.Rows(i).Item("Param" & iPar.ToString)))
                    Else
                        lTable.Rows(j).Item("DOS_Par" & iPar.ToString) = ""
                    End If
                Next
                lTable.Rows(j).EndEdit()
                j = j + 1
            End If
        Next

        lTable.TableName = "DosTable"
        lView.Table = lTable

        Return lView
    End Function

    ''' <summary>
    ''' The step filter of fLoad_DosView: Administrator and Midanor technician see every step, all
    ''' other logins only the valve, mixer, motor and grinder functions.
    ''' </summary>
    Function fStepVisible(ByVal func As Integer) As Boolean
        If (gLogin = eLogin.Administrator) Or (gLogin = eLogin.Techniker_Midanor) Or ((func = eFunctions.FlowControl_Ventil_FB) Or (func = eFunctions.Mixer) Or (func = eFunctions.Motor) Or (func = eFunctions.Muehle) Or (func = eFunctions.Ventil_Heiss) Or (func = eFunctions.Ventil_Kalt) Or (func = eFunctions.Ventil_Einlass) Or (func = eFunctions.Ventil_Auslass_FB) Or (func = eFunctions.FlowControl_Ventil_Heiss) Or (func = eFunctions.FlowControl_Ventil_Kalt) Or (func = eFunctions.Direkt_Ventil_Heiss) Or (func = eFunctions.Direkt_Ventil_Kalt) Or (func = eFunctions.Direkt_Mixer) Or (func = eFunctions.Direkt_Flow_Ventil_Heiss) Or (func = eFunctions.Direkt_Flow_Ventil_Kalt)) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Text of one parameter value, as fLoad_DosView shows it: the ingredient text for ingredient
    ''' parameters, the T_FuncPars text for other choice parameters, otherwise the number.
    ''' </summary>
    Function fGetFuncParText(ByVal func As Integer, ByVal iPar As Integer, ByVal WahlNb As Integer) As String
        If gFuncParTypAdapter.GetRowByFuncNbAndParNb(func, iPar).Rows(0).Item("Auswahl") = True Then
            If gFuncParTypAdapter.GetRowByFuncNbAndParNb(func, iPar).Rows(0).Item("Zutat") = True Then
                Return fGetProdBehByIntNb(WahlNb)
            Else
                Return gFuncParsAdapter.GetRowByFuncNbParNbParVal(func, iPar, WahlNb).Rows(0).Item(gLangString).ToString
            End If
        Else
            Return WahlNb.ToString
        End If
    End Function

    ''' <summary>
    ''' The stored value for a parameter text: an ingredient text gives its IntNb, a choice text its
    ''' position in the T_FuncPars list (the list is filled by ParVal from 0), a number itself.
    ''' </summary>
    Function fGetFuncParValue(ByVal func As Integer, ByVal iPar As Integer, ByVal sText As String) As Long
        If gFuncParTypAdapter.GetRowByFuncNbAndParNb(func, iPar).Rows(0).Item("Auswahl") = True Then
            If gFuncParTypAdapter.GetRowByFuncNbAndParNb(func, iPar).Rows(0).Item("Zutat") = True Then
                Return CLng(gProdBehaelterAdapter.GetRowByText(sText, sText, sText, sText, sText, sText)(0).IntNb)
            Else
                Return CLng(fGetFuncParItems(func, iPar).IndexOf(sText))
            End If
        Else
            Return CLng(sText)
        End If
    End Function

    ''' <summary>
    ''' The choice texts of a non-ingredient parameter, ParVal 0 first.
    ''' </summary>
    Function fGetFuncParItems(ByVal func As Integer, ByVal iPar As Integer) As List(Of String)
        Dim lItems As New List(Of String)
        For iy As Integer = 0 To gFuncParsAdapter.GetCountByFuncNbAndParNb(func, iPar) - 1
            lItems.Add(gFuncParsAdapter.GetRowByFuncNbParNbParVal(func, iPar, iy).Rows(0).Item(gLangString).ToString)
        Next
        Return lItems
    End Function

    ''' <summary>
    ''' Gives the parameter cells of one row the editor their function needs: a list for choice
    ''' parameters, a text box for numbers, and a locked empty cell where the function has no such
    ''' parameter. A duration shown as "-" is locked too. The values themselves come from the
    ''' display table.
    ''' </summary>
    Sub fSetStepCells(ByVal lGridRow As DataGridViewRow)
        Dim lFunc As Integer
        Dim lColIndex As Integer
        Dim lCombo As DataGridViewComboBoxCell

        lFunc = gFuncTable.Rows(DOS_Func.Items.IndexOf(lGridRow.Cells("DOS_Func").Value)).Item("FuncNb")
        lGridRow.Cells("DOS_Dur").ReadOnly = (lGridRow.Cells("DOS_Dur").Value.ToString = "-")

        For iPar As Integer = 1 To 4
            lColIndex = DataGrid_Dosierung.Columns("DOS_Par" & iPar.ToString).Index
            If (gFuncParTypAdapter.GetCountByFuncNbAndParNb(lFunc, iPar) > 0) AndAlso (gFuncParTypAdapter.GetRowByFuncNbAndParNb(lFunc, iPar).Rows(0).Item("Auswahl") = True) Then
                If TypeOf lGridRow.Cells(lColIndex) Is DataGridViewComboBoxCell Then
                    lCombo = CType(lGridRow.Cells(lColIndex), DataGridViewComboBoxCell)
                Else
                    lCombo = New DataGridViewComboBoxCell
                    lGridRow.Cells(lColIndex) = lCombo
                End If
                lCombo.Items.Clear()
                If gFuncParTypAdapter.GetRowByFuncNbAndParNb(lFunc, iPar).Rows(0).Item("Zutat") = True Then
                    ' The ingredient list as the machine definition shows it.
                    For ix As Integer = 0 To gProdBehaelterAdapter.GetCountOfRows - 1
                        lCombo.Items.Add(gsZutaten(ix))
                    Next
                Else
                    For Each sItem As String In fGetFuncParItems(lFunc, iPar)
                        lCombo.Items.Add(sItem)
                    Next
                End If
                lCombo.ReadOnly = False
            Else
                If Not (TypeOf lGridRow.Cells(lColIndex) Is DataGridViewTextBoxCell) Then
                    lGridRow.Cells(lColIndex) = New DataGridViewTextBoxCell
                End If
                lGridRow.Cells(lColIndex).ReadOnly = (gFuncParTypAdapter.GetCountByFuncNbAndParNb(lFunc, iPar) = 0)
            End If
        Next
    End Sub

    Private Sub DataGrid_Dosierung_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGrid_Dosierung.DataBindingComplete
        For Each lGridRow As DataGridViewRow In DataGrid_Dosierung.Rows
            fSetStepCells(lGridRow)
        Next
    End Sub

    ''' <summary>
    ''' A new function starts with its parameters at 0 and with the stored duration, or "-" when
    ''' it has none.
    ''' </summary>
    Private Sub DataGrid_Dosierung_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Dosierung.CellValueChanged
        Dim lFunc As Integer
        Dim lGridRow As DataGridViewRow

        If bInitDone = True And e.RowIndex >= 0 And e.ColumnIndex = DataGrid_Dosierung.Columns("DOS_Func").Index Then
            lGridRow = DataGrid_Dosierung.Rows(e.RowIndex)
            lFunc = gFuncTable.Rows(DOS_Func.Items.IndexOf(lGridRow.Cells("DOS_Func").Value)).Item("FuncNb")
            If gFuncTable.Rows(DOS_Func.Items.IndexOf(lGridRow.Cells("DOS_Func").Value)).Item("NoDuration") = True Then
                lGridRow.Cells("DOS_Dur").Value = "-"
            Else
                lGridRow.Cells("DOS_Dur").Value = Format(CType(gProdseqTable.FindByKey(CLng(lGridRow.Cells("DOS_Key").Value)).Item("Duration"), Single) / 1000, "0.00")
            End If
            For iPar As Integer = 1 To 4
                If gFuncParTypAdapter.GetCountByFuncNbAndParNb(lFunc, iPar) > 0 Then
                    lGridRow.Cells("DOS_Par" & iPar.ToString).Value = fGetFuncParText(lFunc, iPar, 0)
                Else
                    lGridRow.Cells("DOS_Par" & iPar.ToString).Value = ""
                End If
            Next
            fSetStepCells(lGridRow)
        End If
    End Sub

    ''' <summary>
    ''' Number cells take only numbers; a duration must lie within the function's MinDur..MaxDur
    ''' (milliseconds), shown in seconds with text rows 175 and 158.
    ''' </summary>
    Private Sub DataGrid_Dosierung_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGrid_Dosierung.CellValidating
        Dim lCell As DataGridViewCell
        Dim lFuncIndex As Integer
        Dim lDur As Double

        lCell = DataGrid_Dosierung.Rows(e.RowIndex).Cells(e.ColumnIndex)
        If lCell.ReadOnly Or (TypeOf lCell Is DataGridViewComboBoxCell) Then Return

        If Not IsNumeric(e.FormattedValue) Then
            e.Cancel = True
            Return
        End If

        If e.ColumnIndex = DataGrid_Dosierung.Columns("DOS_Dur").Index Then
            lFuncIndex = DOS_Func.Items.IndexOf(DataGrid_Dosierung.Rows(e.RowIndex).Cells("DOS_Func").Value)
            lDur = CDbl(e.FormattedValue) * 1000
            If lDur < gFuncTable.Rows(lFuncIndex).Item("MinDur") Or lDur > gFuncTable.Rows(lFuncIndex).Item("MaxDur") Then
                MsgBox(String.Format(gKonfTexteTable.Rows(175).Item(gLangString).ToString, Format(gFuncTable.Rows(lFuncIndex).Item("MinDur") / 1000, "0.00"), Format(gFuncTable.Rows(lFuncIndex).Item("MaxDur") / 1000, "0.00")), MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, gKonfTexteTable.Rows(158).Item(gLangString).ToString)
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies every listed step back into its T_ProdSequence row and saves them all with one
    ''' Update on the connection the caller passed. Parameters the function does not define, Param5
    ''' and Param6 keep their stored values.
    ''' </summary>
    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Dim lSeqRow As DataSet_Produkte.T_ProdSequenceRow
        Dim lFunc As Integer

        If DataGrid_Dosierung.EndEdit() = False Then Return

        For Each lGridRow As DataGridViewRow In DataGrid_Dosierung.Rows
            lSeqRow = gProdseqTable.FindByKey(CLng(lGridRow.Cells("DOS_Key").Value))
            lFunc = gFuncTable.Rows(DOS_Func.Items.IndexOf(lGridRow.Cells("DOS_Func").Value)).Item("FuncNb")

            lSeqRow.Item("Retry") = CLng(lGridRow.Cells("DOS_Retry").Value)
            lSeqRow.Item("BID") = CLng(lGridRow.Cells("DOS_BID").Value)
            lSeqRow.Item("CID1") = CLng(lGridRow.Cells("DOS_CID1").Value)
            lSeqRow.Item("CID2") = CLng(lGridRow.Cells("DOS_CID2").Value)
            ' Seconds back to milliseconds: "1.50" becomes 1500.
            lSeqRow.Item("Delay") = CLng(CDbl(lGridRow.Cells("DOS_Delay").Value) * 1000)
            If lGridRow.Cells("DOS_Dur").Value.ToString <> "-" Then
                lSeqRow.Item("Duration") = CLng(CDbl(lGridRow.Cells("DOS_Dur").Value) * 1000)
            End If
            lSeqRow.Item("Function") = CLng(lFunc)
            For iPar As Integer = 1 To 4
                If gFuncParTypAdapter.GetCountByFuncNbAndParNb(lFunc, iPar) > 0 Then
                    lSeqRow.Item("Param" & iPar.ToString) = fGetFuncParValue(lFunc, iPar, lGridRow.Cells("DOS_Par" & iPar.ToString).Value.ToString)
                End If
            Next
        Next

        gProdseqAdapter.Update(gProdseqTable)

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button_Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Abbrechen.Click
        Me.Close()
    End Sub

    Function fLoad_Texte(ByVal conn As SQLiteConnection) As Integer
        Dim lProductAdapter As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter
        Dim lDosageAdapter As New DataSet_ProdukteTableAdapters.T_DosageTableAdapter
        Dim sProdukt As String = ""

        lProductAdapter.Connection = conn
        lDosageAdapter.Connection = conn

        ' The archive is named in the title, as the print header names it (text row 19).
        If gConnTyp = eConnTyp.Archiv Then
            Me.Text = gKonfTexteTable.Rows(41).Item(gLangString).ToString & " - " & gKonfTexteTable.Rows(19).Item(gLangString).ToString
        Else
            Me.Text = gKonfTexteTable.Rows(41).Item(gLangString).ToString
        End If

        ' Product names are stored as bytes in the system code page.
        If Not IsDBNull(lProductAdapter.GetRowByProdNb(gProdNb).Rows(0).Item(gLangString)) Then
            sProdukt = System.Text.Encoding.Default.GetString(lProductAdapter.GetRowByProdNb(gProdNb).Rows(0).Item(gLangString))
        End If
        GroupBox_Dosierung.Text = sProdukt & " / " & lDosageAdapter.GetRowByProdNbAndDosNb(gProdNb, gDosNb).Rows(0).Item("Beschreibung").ToString

        ' Column headers as in the printed step table (Drucken.fPrintDosierungen).
        DataGrid_Dosierung.Columns("DOS_Retry").HeaderText = "R"
        DataGrid_Dosierung.Columns("DOS_BID").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        DataGrid_Dosierung.Columns("DOS_CID1").HeaderText = gKonfTexteTable.Rows(140).Item(gLangString).ToString
        DataGrid_Dosierung.Columns("DOS_CID2").HeaderText = gKonfTexteTable.Rows(20).Item(gLangString).ToString
        DataGrid_Dosierung.Columns("DOS_Delay").HeaderText = gKonfTexteTable.Rows(141).Item(gLangString).ToString
        DataGrid_Dosierung.Columns("DOS_Dur").HeaderText = gKonfTexteTable.Rows(142).Item(gLangString).ToString
        DataGrid_Dosierung.Columns("DOS_Func").HeaderText = gKonfTexteTable.Rows(143).Item(gLangString).ToString
        DataGrid_Dosierung.Columns("DOS_Par1").HeaderText = gKonfTexteTable.Rows(144).Item(gLangString).ToString & "1"
        DataGrid_Dosierung.Columns("DOS_Par2").HeaderText = gKonfTexteTable.Rows(144).Item(gLangString).ToString & "2"
        DataGrid_Dosierung.Columns("DOS_Par3").HeaderText = gKonfTexteTable.Rows(144).Item(gLangString).ToString & "3"
        DataGrid_Dosierung.Columns("DOS_Par4").HeaderText = gKonfTexteTable.Rows(144).Item(gLangString).ToString & "4"

        ' As in the print, only Administrator and Midanor technician see R and both CID columns.
        If Not (gLogin = eLogin.Administrator Or gLogin = eLogin.Techniker_Midanor) Then
            DataGrid_Dosierung.Columns("DOS_Retry").Visible = False
            DataGrid_Dosierung.Columns("DOS_CID1").Visible = False
            DataGrid_Dosierung.Columns("DOS_CID2").Visible = False
        End If

        Button_Abbrechen.Text = gKonfTexteTable.Rows(112).Item(gLangString).ToString

        lProductAdapter.Dispose()
        lDosageAdapter.Dispose()

        Return 1
    End Function

End Class
