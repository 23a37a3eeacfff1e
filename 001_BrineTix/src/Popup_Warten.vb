''' <summary>
''' Shows a localized wait dialog whose progress bar keeps cycling until the caller calls
''' FinishWaiting. The constructor sets the captions and starts a background worker that reports
''' progress on the UI thread. FinishWaiting cancels the worker, enables OK and shows the finished
''' text.
''' </summary>
Public Class Popup_Warten
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Button_OK.Enabled = False

        ' Captions come from the shared text table: the row index picks the text and the
        ' gLangString column picks the language.
        Me.Text = gKonfTexteTable.Rows(117).Item(gLangString).ToString
        Me.GroupBox_Status.Text = gKonfTexteTable.Rows(117).Item(gLangString).ToString
        Me.Label_Status.Text = gKonfTexteTable.Rows(282).Item(gLangString).ToString

        BackgroundWorker_Progressbar.RunWorkerAsync()

    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub

    Public Sub FinishWaiting()
        BackgroundWorker_Progressbar.CancelAsync()
        Button_OK.Enabled = True
        Label_Status.Text = gKonfTexteTable.Rows(281).Item(gLangString).ToString
    End Sub

    Private Sub BackgroundWorker_Progressbar_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_Progressbar.DoWork
        ' The outer loop restarts the count at 1 after each pass, so the bar keeps cycling until
        ' cancellation is seen and the loop ends.
        While e.Cancel = False
            For i As Integer = 1 To 100

                If BackgroundWorker_Progressbar.CancellationPending Then
                    e.Cancel = True
                    Exit For
                End If

                ' One pass of 100 steps at 50 ms takes about five seconds.
                Threading.Thread.Sleep(50)
                BackgroundWorker_Progressbar.ReportProgress(i)
            Next
        End While
    End Sub

    Private Sub BackgroundWorker_Progressbar_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker_Progressbar.ProgressChanged
        Me.ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub BackgroundWorker_Progressbar_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_Progressbar.RunWorkerCompleted
        Me.ProgressBar1.Value = 100
    End Sub
End Class
