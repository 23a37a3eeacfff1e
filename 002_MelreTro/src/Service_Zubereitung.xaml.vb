Imports System.Windows.Controls

Public Class Service_Zubereitung

  Public Sub New()
    ' Dieser Aufruf ist für den Designer erforderlich.
    InitializeComponent()
    ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
  End Sub

  ''' <summary>
  ''' Sets both product names and clears both status lines until SetText1 or SetText2 fills them.
  ''' </summary>
  Public Sub Init(ByVal Text1 As String, ByVal Text2 As String)
    Label_Produkt1.Content = Text1
    Label_Produkt2.Content = Text2
    Label_Text1.Content = ""
    Label_Text2.Content = ""
  End Sub

  Public Sub SetText1(ByVal Text As String)
    Label_Text1.Content = Text
  End Sub

  Public Sub SetText2(ByVal Text As String)
    Label_Text2.Content = Text
  End Sub

End Class
