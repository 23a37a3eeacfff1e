' A numeric service keypad that edits one integer value within a given range for a calling
' control. ShowValue must run first: it stores the sender, the bounds and the digit limit, and
' highlights the sender. Digit presses build the text. OK validates it and raises OKPushed with
' the text and the stored sender, while ESC raises ESCPushed; both then reset the sender's
' highlight.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media

Public Class Service_Keypad
    ''' <summary>
    ''' Set by ShowValue so the first key press replaces the displayed starting value instead of
    ''' appending to it.
    ''' </summary>
    Dim bNewValue As Boolean
    Dim vSender As Object
    Dim vMinVal As Integer
    Dim vMaxVal As Integer
    ''' <summary>
    ''' The digit count of MaxVal. For example, MaxVal 250 gives 3, so at most three digits can be
    ''' typed.
    ''' </summary>
    Dim vMaxStellen As Integer
    Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Error_Eingabebereich.Visibility = Visibility.Hidden
    End Sub
    Private Sub Number_Click(sender As Object, e As RoutedEventArgs)
        Dim oLabel As Label
        oLabel = TryCast(sender, Label)

        ' The field is wiped on the first press after ShowValue, or after an error message, so the
        ' new digit starts a fresh entry.
        If bNewValue Or Error_Eingabebereich.Visibility = Visibility.Visible Then
            Keypad_Result.Text = ""
            bNewValue = False
            Error_Eingabebereich.Visibility = Visibility.Hidden
        End If

        Select Case oLabel.Content.ToString
            Case "C"
                Keypad_Result.Text = ""
                Error_Eingabebereich.Visibility = Visibility.Hidden
            Case Else
                ' With a limit of 3 and "250" already entered, a fourth digit is not appended; the
                ' range message is shown instead.
                If Keypad_Result.Text.Length < vMaxStellen Then
                    Keypad_Result.Text += oLabel.Content.ToString
                Else
                    Dim sError As String
                    sError = String.Format(fGetKonfText(175), vMinVal.ToString, vMaxVal.ToString)
                    Error_Eingabebereich.Text = sError
                    Error_Eingabebereich.Visibility = Visibility.Visible
                End If


        End Select
    End Sub
    Private Sub ESC_Click(sender As Object, e As RoutedEventArgs)
        RaiseEvent ESCPushed()
        ClearFocus()
        Error_Eingabebereich.Visibility = Visibility.Hidden
    End Sub
    Private Sub OK_Click(sender As Object, e As RoutedEventArgs)
        Dim sError As String
        Dim bError As Boolean = False
        If Keypad_Result.Text = "" Then
            bError = True
        ElseIf CInt(Keypad_Result.Text) < vMinVal Or CInt(Keypad_Result.Text) > vMaxVal Then
            bError = True
        End If
        If bError Then
            sError = String.Format(fGetKonfText(175), vMinVal.ToString, vMaxVal.ToString)
            Error_Eingabebereich.Text = sError
            Error_Eingabebereich.Visibility = Visibility.Visible
            Exit Sub
        End If

        ' The result is passed as text, not as a number, together with the sender captured by
        ' ShowValue.
        RaiseEvent OKPushed(Keypad_Result.Text, vSender)
        ClearFocus()
    End Sub
    Public Sub ShowValue(Value As Integer, MinVal As Integer, MaxVal As Integer, sender As Object)
        vSender = sender
        Keypad_Result.Text = Value.ToString
        vMinVal = MinVal
        vMaxVal = MaxVal
        vMaxStellen = MaxVal.ToString.Length
        bNewValue = True

        SetFocus()
    End Sub
    Public Sub ClearFocus()
        ' The types must match exactly, so subclasses are not matched. A DataGridCell sender is
        ' only deselected, while the other two get their white background back.
        If vSender.GetType = GetType(DataGridCell) Then
            CType(vSender, DataGridCell).IsSelected = False
        ElseIf vSender.GetType = GetType(System.Windows.Controls.TextBox) Then
            CType(vSender, System.Windows.Controls.TextBox).Background = Brushes.White
        ElseIf vSender.GetType = GetType(Service_Parameter) Then
            CType(vSender, Service_Parameter).TextBox_Value.Background = Brushes.White
        End If
    End Sub
    ''' <summary>
    ''' There is no DataGridCell branch here, so a cell sender gets no yellow highlight.
    ''' </summary>
    Private Sub SetFocus()
        If vSender.GetType = GetType(System.Windows.Controls.TextBox) Then
            CType(vSender, System.Windows.Controls.TextBox).Background = Brushes.Yellow
        ElseIf vSender.GetType = GetType(Service_Parameter) Then
            CType(vSender, Service_Parameter).TextBox_Value.Background = Brushes.Yellow
        End If
    End Sub

    Public Event OKPushed(Result As String, sender As Object)
    Public Event ESCPushed()

End Class
