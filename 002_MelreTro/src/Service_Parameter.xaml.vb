' Shows one numbered parameter and lets the user edit it. The constructor loads the parameter's
' limits and value from T_Par, and its texts and selectable values from the configurator tables.
' ReloadTexte fills the label and, for selection parameters, the combobox items in the current
' language, then calls ReloadValue to reread the stored value. An edit made on the footer keypad
' or in the combobox is written back to T_Par and sent through the callback. vDisableSaving keeps
' selection changes caused by the code itself from being saved.
Imports System.Windows.Input
Public Class Service_Parameter
    Private vParNb As Integer
    Private vParMin As Integer
    Private vParMax As Integer
    Private vParVal As Integer
    Private vParClass As Integer
    Private vParText As String
    Private vAuswahl As Boolean
    Private vEinheit As String
    ''' <summary>
    ''' Starts True so that selection changes raised while the control is built are neither saved
    ''' nor sent; the constructor clears it at its end.
    ''' </summary>
    Private vDisableSaving As Boolean = True
    Private vShowEinheit As Boolean
    Private vParTextTable As New DataSet_Konfigurator.T_ParTextsDataTable
    ''' <summary>
    ''' -1 takes the label from the language column of T_ParTexts; any other value is passed to
    ''' fGetKonfText.
    ''' </summary>
    Private vAlternativeParTextFrom_cTEXT As Integer
    Private vParValsTable As New DataSet_Konfigurator.T_ParValsDataTable
    Private WithEvents vFooter As Grafik_Footer
    Private vCallbackDataCmd As Telnet.CallbackDataCmd
    ''' <summary>
    ''' Each failed table load is reported through ErrorHandler and construction goes on, yet the
    ''' Rows(0) reads below need a row for ParNb in T_Par and T_ParTexts. No text is shown until
    ''' ReloadTexte is called.
    ''' </summary>
    Sub New(ParNb As Integer, bShowEinheit As Boolean, callbackDataCmd As Telnet.CallbackDataCmd, ByRef Footer As Grafik_Footer, Optional UseOptionalConfiguratorText_cTEXT As Integer = -1)
        Dim tblpartexts_local As New DataSet_KonfiguratorTableAdapters.T_ParTextsTableAdapter
        Dim tblparvals_local As New DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
        Dim tblpar_local As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        Dim Parameter_local As New DataSet_BrauG3.T_ParDataTable
        InitializeComponent()
        Try
            vAlternativeParTextFrom_cTEXT = UseOptionalConfiguratorText_cTEXT
            vParTextTable = tblpartexts_local.GetRowByParNb(ParNb)
        Catch ex As Exception
            ErrorHandler("Konfigurator.db", "T_ParTexts", "Parameter: " + ParNb.ToString)
        End Try
        Try
            Parameter_local = tblpar_local.GetRowByParNb(ParNb)
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Par", "Parameter: " + ParNb.ToString)
        End Try
        Try
            vParValsTable = tblparvals_local.GetRowsByParNb(ParNb)
        Catch ex As Exception
            ErrorHandler("Konfigurator.db", "T_ParVals", "Parameter: " + ParNb.ToString)
        End Try
        vCallbackDataCmd = callbackDataCmd
        vShowEinheit = bShowEinheit
        vFooter = Footer
        vParNb = ParNb
        vParMin = Parameter_local.Rows(0).Item("ParMin")
        vParMax = Parameter_local.Rows(0).Item("ParMax")
        vParVal = Parameter_local.Rows(0).Item("ParVal")
        vParClass = Parameter_local.Rows(0).Item("ParClass")
        ' Auswahl chooses the display: a combobox whose selected index is the value, or a text box
        ' that shows the number.
        vAuswahl = vParTextTable.Rows(0).Item("Auswahl")
        If vAuswahl = False Then
            TextBox_Value.Text = vParVal.ToString
            ComboBox_Value.Visibility = Windows.Visibility.Collapsed
        Else
            TextBox_Value.Visibility = Windows.Visibility.Collapsed
        End If
        vDisableSaving = False
        tblpartexts_local.Dispose()
        tblparvals_local.Dispose()
        tblpar_local.Dispose()
        Parameter_local.Dispose()
    End Sub
    Sub ReloadTexte()
        If vAlternativeParTextFrom_cTEXT = -1 Then
            ' gLangString names the column for the current language; a DBNull entry gives an empty
            ' label.
            If IsDBNull(vParTextTable.Rows(0).Item(gLangString)) Then
                vParText = ""
            Else
                vParText = vParTextTable.Rows(0).Item(gLangString)
            End If
        Else
            vParText = fGetKonfText(vAlternativeParTextFrom_cTEXT)
        End If
        If vShowEinheit Then
            vEinheit = vParTextTable.Rows(0).Item("Einheit")
            Textblock_ParText.Text = vParText + " (" + vEinheit + "):"
        Else
            Textblock_ParText.Text = vParText + ":"
        End If
        If vAuswahl Then
            vDisableSaving = True
            ComboBox_Value.Items.Clear()
            ' Items are added in row order, so row i of T_ParVals for this parameter stands for
            ' the value i.
            For i As Integer = 0 To vParValsTable.Count - 1
                ComboBox_Value.Items.Add(vParValsTable.Rows(i).Item(gLangString))
            Next
            ComboBox_Value.SelectedIndex = vParVal
            vDisableSaving = False
        End If
        ReloadValue()
    End Sub
    ''' <summary>
    ''' Rereads the value from the database rather than the field, so changes stored elsewhere
    ''' appear. In combobox mode a different index raises SelectionChanged, which writes that value
    ''' back and sends it.
    ''' </summary>
    Sub ReloadValue()
        Dim tblpar_local As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        Dim Parameter_local As New DataSet_BrauG3.T_ParDataTable
        Parameter_local = tblpar_local.GetRowByParNb(vParNb)
        vParVal = Parameter_local.Rows(0).Item("ParVal")
        If vAuswahl Then
            ComboBox_Value.SelectedIndex = vParVal
        Else
            TextBox_Value.Text = vParVal.ToString
        End If
        tblpar_local.Dispose()
        Parameter_local.Dispose()
    End Sub
    Private Sub TextBox_Value_PreviewTouchDown(sender As Object, e As System.Windows.Input.TouchEventArgs) Handles TextBox_Value.PreviewTouchDown
        vFooter.ShowServiceKeypad()
        ' Passing Me lets the keypad's OK event be matched back to this control.
        CType(vFooter.Keypad_Content.Content, Service_Keypad).ShowValue(vParVal, vParMin, vParMax, Me)
    End Sub
    Private Sub KeypadOKPushed(ByVal Result As String, ByVal sender As Object) Handles vFooter.ServiceKeypadOkPushed
        ' Every Service_Parameter on the same footer receives this event, so the type and ParNb
        ' checks leave only the control that opened the keypad to handle it.
        If sender.GetType Is Me.GetType Then
            If CType(sender, Service_Parameter).ParNb = vParNb Then
                Dim tblpar_local As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
                ' The keypad's string result is converted implicitly to Integer.
                vParVal = Result
                tblpar_local.UpdateParValByParNb(vParVal, vParNb)
                TextBox_Value.Text = vParVal.ToString
                ' The number is packed above the value: parameter 73 with value 2 sends 73*65536+2
                ' = 4784130.
                Dim SendValue As Double = vParNb * 65536.0
                SendValue += vParVal
                vCallbackDataCmd(Telnet.eDataCmd.SetParValue, SendValue)
                tblpar_local.Dispose()
            End If
        End If
    End Sub
    Private Sub ComboBox_Value_SelectionChanged(ByVal sender As System.Object, ByVal e As System.Windows.Controls.SelectionChangedEventArgs) Handles ComboBox_Value.SelectionChanged
        Dim tblpar_local As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        If vDisableSaving = False Then
            vParVal = ComboBox_Value.SelectedIndex
            tblpar_local.UpdateParValByParNb(vParVal, vParNb)
            Dim SendValue As Double = vParNb * 65536.0
            SendValue += vParVal
            vCallbackDataCmd(Telnet.eDataCmd.SetParValue, SendValue)
            ' Only a combobox change of parameter 73 raises BechergroesseChanged; keypad edits
            ' never do.
            If vParNb = 73 Then RaiseEvent BechergroesseChanged()
        End If
        tblpar_local.Dispose()
    End Sub
    ''' <summary>
    ''' Declared without a type, so it returns Object; KeypadOKPushed compares it against vParNb.
    ''' </summary>
    Public ReadOnly Property ParNb
        Get
            Return vParNb
        End Get
    End Property
    Public Event BechergroesseChanged()
End Class
