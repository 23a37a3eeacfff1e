' Handles any exception that reaches the WPF dispatcher unhandled. It builds a multi-line text
' from the message, the inner message if there is one, the target method name and the source, and
' shows that text in a message box.
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Interaction

Partial Class Application
  Private sText As String

  <System.Diagnostics.DebuggerHidden()> _
  Friend ReadOnly Property Info() As Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
    Get
      Return New Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(System.Reflection.Assembly.GetExecutingAssembly())
    End Get
  End Property

  Private Sub Application_DispatcherUnhandledException(ByVal sender As Object, ByVal e As System.Windows.Threading.DispatcherUnhandledExceptionEventArgs) Handles Me.DispatcherUnhandledException
    sText = "Message: " & e.Exception.Message & Chr(13) & Chr(10)
    If Not IsNothing(e.Exception.InnerException) Then
      sText &= "Inner Message: " & e.Exception.InnerException.Message & Chr(13) & Chr(10)
    End If
    sText &= "TargetSite: " & e.Exception.TargetSite.Name & Chr(13) & Chr(10)
    sText &= "Source: " & e.Exception.Source

    MsgBox(sText, MsgBoxStyle.OkOnly, "Error")
    ' Marking the exception handled stops WPF from shutting the application down after the message
    ' box is closed.
    e.Handled = True
  End Sub
End Class
