' A touch button that shows a preparation name and, on touch-down, passes its product number and
' that name to the callback supplied by whoever created it.
Imports System.Windows.Input

Public Class Service_Kalibrierungs_Button
    Dim vClickCallback As CallbackKalibrierungClick
    Dim vProdNb As Integer
    Dim vText As String
    Sub New(ProdNb As Integer, sText As String, ClickCallback As CallbackKalibrierungClick)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        vProdNb = ProdNb
        vClickCallback = ClickCallback
        vText = sText
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Textblock_Kalibrierung.Text = vText & ":"
        Label_Zubereitung.Content = vText
    End Sub

    ''' <summary>
    ''' Touching anywhere on the grid fires the callback at once, since it runs on the preview
    ''' touch-down; no mouse click handler is wired up here.
    ''' </summary>
    Private Sub Grid_Button_PreviewTouchDown(sender As Object, e As TouchEventArgs) Handles Grid_Button.PreviewTouchDown
        vClickCallback.Invoke(vProdNb, vText)
    End Sub

    Public Delegate Sub CallbackKalibrierungClick(ProdNb As Integer, Text As String)
End Class
