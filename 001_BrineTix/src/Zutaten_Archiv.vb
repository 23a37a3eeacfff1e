' Shows the rows of T_ProdBehaelter in a grid with localized column headers and writes each
' finished edit back to the table, matching the row by its OrderNb. The add button appends a row
' at the end of the order. The up and down buttons swap OrderNb with the neighbouring row and then
' rebind the grid. Every write path except adding a row ends with fLoad_Zutaten. A Fabrikation
' login gets a read-only view.
#Region "Imports"
#End Region

Public Class Zutaten_Archiv

#Region "Konstruktor"
    Public Sub New()
        InitializeComponent()
        DataGrid_Archiv.DataSource = T_ProdBehaelterTableAdapter.GetData
        Tab_ZutatenArchiv.Text = gKonfTexteTable.Rows(167).Item(gLangString).ToString
        GroupBox_ZutatenBearbeiten.Text = gKonfTexteTable.Rows(168).Item(gLangString).ToString

        DataGrid_Archiv.Columns("OrderNb").HeaderText = gKonfTexteTable.Rows(21).Item(gLangString).ToString
        ' The Text_1 to Text_6 headers come from fGetParValText with parameter 55 and indexes 0 to
        ' 5, in the same order.
        DataGrid_Archiv.Columns("Text_1").HeaderText = fGetParValText(55, 0)
        DataGrid_Archiv.Columns("Text_2").HeaderText = fGetParValText(55, 1)
        DataGrid_Archiv.Columns("Text_3").HeaderText = fGetParValText(55, 2)
        DataGrid_Archiv.Columns("Text_4").HeaderText = fGetParValText(55, 3)
        DataGrid_Archiv.Columns("Text_5").HeaderText = fGetParValText(55, 4)
        DataGrid_Archiv.Columns("Text_6").HeaderText = fGetParValText(55, 5)

        Button_Hinzufuegen.Text = gKonfTexteTable.Rows(35).Item(gLangString).ToString
        Button_Runter.Text = "▼"
        Button_Rauf.Text = "▲"

        'Aktionselement für Fabrikation inaktiv machen
        If gLogin = eLogin.Fabrikation Then
            DataGrid_Archiv.ReadOnly = True
            Button_Rauf.Visible = False
            Button_Runter.Visible = False
            Button_Hinzufuegen.Visible = False
        End If
    End Sub
#End Region

#Region "Funktionen"

    ''' <summary>
    ''' Saves the whole current row, not just the edited cell, by writing all six texts and
    ''' Massenstrom through the OrderNb key.
    ''' </summary>
    Private Sub DataGrid_Archiv_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid_Archiv.CellEndEdit
        Dim Field As Integer
        Dim DE, FR, EN, NL, CZ, SE As String
        Dim Massenstrom As Integer

        ' A row without an OrderNb cannot be matched by the update, so nothing is saved.
        If DataGrid_Archiv.CurrentRow.Cells("OrderNb").Value Is Nothing OrElse IsDBNull(DataGrid_Archiv.CurrentRow.Cells("OrderNb").Value) Then Exit Sub
        Field = CType(DataGrid_Archiv.CurrentRow.Cells("OrderNb").Value, Integer)
        ' DBNull.ToString gives an empty string, so empty text cells are stored as "".
        DE = DataGrid_Archiv.CurrentRow.Cells("Text_1").Value.ToString
        FR = DataGrid_Archiv.CurrentRow.Cells("Text_2").Value.ToString
        EN = DataGrid_Archiv.CurrentRow.Cells("Text_3").Value.ToString
        NL = DataGrid_Archiv.CurrentRow.Cells("Text_4").Value.ToString
        CZ = DataGrid_Archiv.CurrentRow.Cells("Text_5").Value.ToString
        SE = DataGrid_Archiv.CurrentRow.Cells("Text_6").Value.ToString
        ' An empty Massenstrom cell is stored as 0.
        If IsDBNull(DataGrid_Archiv.CurrentRow.Cells("Massenstrom").Value) Then
            Massenstrom = 0
        Else
            Massenstrom = CType(DataGrid_Archiv.CurrentRow.Cells("Massenstrom").Value, Integer)
        End If

        T_ProdBehaelterTableAdapter.UpdateRowByOrderNb(DE, FR, EN, NL, CZ, SE, Massenstrom, Field)
        fLoad_Zutaten()
    End Sub

    Private Sub Button_Hinzufuegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Hinzufuegen.Click

        Dim lOrderNb As New Integer
        Dim lIntNb As New Integer

        ' OrderNb is row count + 1, so the new row goes last. For example, with 4 rows it gets
        ' OrderNb 5 and is selected at grid index 4.
        lIntNb = CInt(T_ProdBehaelterTableAdapter.GetMaxIntNb + 1)
        lOrderNb = CInt(T_ProdBehaelterTableAdapter.GetCountOfRows + 1)

        T_ProdBehaelterTableAdapter.InsertRow("", "", "", lIntNb, lOrderNb, 0, "", "", "")
        DataGrid_Archiv.DataSource = T_ProdBehaelterTableAdapter.GetData
        DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(lOrderNb - 1).Cells("OrderNb")
    End Sub

    Private Sub Button_Runter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Runter.Click

        Dim lItemNb As Integer = CInt(DataGrid_Archiv.CurrentRow.Cells("OrderNb").Value)
        Dim lId As Long = lItemNb

        ' Only rows whose OrderNb is below the row count can move down.
        If lId < T_ProdBehaelterTableAdapter.GetCountOfRows Then
            ' Swaps the row with the next one through temporary OrderNb 0. For example, 3 becomes
            ' 0, 4 becomes 3, then 0 becomes 4. This way the two rows never share a number during
            ' the swap.
            T_ProdBehaelterTableAdapter.UpdateOrderNbByOrderNb(0, lItemNb)
            T_ProdBehaelterTableAdapter.UpdateOrderNbByOrderNb(lItemNb, lItemNb + 1)
            T_ProdBehaelterTableAdapter.UpdateOrderNbByOrderNb(lItemNb + 1, 0)

            DataGrid_Archiv.DataSource = T_ProdBehaelterTableAdapter.GetData
            ' The zero-based index lItemNb selects the moved row at its new OrderNb lItemNb + 1.
            DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(lItemNb).Cells("OrderNb")
        End If

        fLoad_Zutaten()
    End Sub

    Private Sub Button_Rauf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Rauf.Click

        Dim lItemNb As Integer = CInt(DataGrid_Archiv.CurrentRow.Cells("OrderNb").Value)

        ' Row 1 is already first and stays in place.
        If lItemNb > 1 Then
            T_ProdBehaelterTableAdapter.UpdateOrderNbByOrderNb(0, lItemNb)
            T_ProdBehaelterTableAdapter.UpdateOrderNbByOrderNb(lItemNb, lItemNb - 1)
            T_ProdBehaelterTableAdapter.UpdateOrderNbByOrderNb(lItemNb - 1, 0)

            DataGrid_Archiv.DataSource = T_ProdBehaelterTableAdapter.GetData
            ' Index lItemNb - 2 is the moved row's new OrderNb lItemNb - 1, counted from zero.
            DataGrid_Archiv.CurrentCell = DataGrid_Archiv.Rows(lItemNb - 2).Cells("OrderNb")
        End If

        ' Reloads even when nothing moved.
        fLoad_Zutaten()
    End Sub

#End Region

End Class
