''' <summary>
''' Full-page message: two text lines and, by its kind, nothing else, an OK button, OK and Cancel
''' buttons, or a spinner for a wait. Grafik_Automat keeps one and refills it with SetBox.
''' </summary>
Public Class MessageBox_Grafik

    Public Enum eMsgBox
        OnlyText
        OnlyOKButton
        OKAndCancel
        Spinner
    End Enum

    Public Event OKPushed()
    Public Event CancelPushed()

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The button captions are read again on every call, so they follow a language change.
    ''' </summary>
    Public Sub SetBox(ByVal Text1 As String, ByVal Text2 As String, ByVal Typ As eMsgBox)
        TextBlock_Text1.Text = Text1
        TextBlock_Text2.Text = Text2
        Label_OK.Content = fGetText(cTXT_OK)
        Label_Cancel.Content = fGetText(cTXT_Abbrechen)

        If Typ = eMsgBox.OnlyOKButton Then
            Grid_OK.Visibility = Windows.Visibility.Visible
            Grid_Cancel.Visibility = Windows.Visibility.Collapsed
            ProgressBar_Spinner.Visibility = Windows.Visibility.Collapsed
        ElseIf Typ = eMsgBox.OKAndCancel Then
            Grid_OK.Visibility = Windows.Visibility.Visible
            Grid_Cancel.Visibility = Windows.Visibility.Visible
            ProgressBar_Spinner.Visibility = Windows.Visibility.Collapsed
        ElseIf Typ = eMsgBox.Spinner Then
            Grid_OK.Visibility = Windows.Visibility.Collapsed
            Grid_Cancel.Visibility = Windows.Visibility.Collapsed
            ProgressBar_Spinner.Visibility = Windows.Visibility.Visible
        Else
            Grid_OK.Visibility = Windows.Visibility.Collapsed
            Grid_Cancel.Visibility = Windows.Visibility.Collapsed
            ProgressBar_Spinner.Visibility = Windows.Visibility.Collapsed
        End If
    End Sub

    Private Sub Grid_OK_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_OK.PreviewTouchDown
        RaiseEvent OKPushed()
    End Sub

    Private Sub Grid_Cancel_PreviewTouchDown(ByVal sender As Object, ByVal e As System.Windows.Input.TouchEventArgs) Handles Grid_Cancel.PreviewTouchDown
        RaiseEvent CancelPushed()
    End Sub

End Class
