''' <summary>
''' Progress dialog for one transfer. The bars only animate; real progress comes from the caller
''' through SetTransferStatus, SetTransferSuccess and SetTransferFailed. The last two touch controls
''' and so must run on the UI thread.
''' </summary>
Public Class Popup_Uebertragung
    Private vTransfer As Ftp.eFTPTransfer
    Private vTransferStatus As Ftp.eFTPTransferStatus

    ''' <summary>
    ''' The bar the worker currently animates; RunWorkerCompleted moves it forward one step per
    ''' status change.
    ''' </summary>
    Private vActiveProgressbar As ProgressBar

    ''' <summary>
    ''' Set together with vTransferFailed, never both True; either one stops the animation for good.
    ''' </summary>
    Private vTransferSuccess As Boolean
    Private vTransferFailed As Boolean

    Sub New(ByVal Transfer As Ftp.eFTPTransfer)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        vTransfer = Transfer
        vTransferStatus = Ftp.eFTPTransferStatus.Idle
        vTransferSuccess = False
        vTransferFailed = False

        'init language - (Müsste später aufgerufen werden -> nicht im Konstruktor)
        Text = gKonfTexteTable.Rows(10)(gLangString).ToString 'Übertragung"
        GroupBox_Status.Text = gKonfTexteTable.Rows(117)(gLangString).ToString 'Status"
        ' Each transfer kind shows only as many bars as it has steps: one for software, three for
        ' configuration, four for both.
        If vTransfer = Ftp.eFTPTransfer.ftpSendSw Then
            Label_Progress1.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(122)(gLangString).ToString 'Sende SW
            Label_Progress2.Visible = False
            Label_Progress3.Visible = False
            Label_Progress4.Visible = False
            ProgressBar2.Visible = False
            ProgressBar3.Visible = False
            ProgressBar4.Visible = False
        ElseIf vTransfer = Ftp.eFTPTransfer.ftpSendKonf Then
            Label_Progress1.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(83)(gLangString).ToString 'Sende Parameter
            Label_Progress2.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(34)(gLangString).ToString 'Sende Produkte
            Label_Progress3.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(75)(gLangString).ToString 'Sende Texte
            Label_Progress4.Visible = False
            ProgressBar4.Visible = False
        ElseIf vTransfer = Ftp.eFTPTransfer.ftpReceiveKonf Then
            Label_Progress1.Text = gKonfTexteTable.Rows(123)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(83)(gLangString).ToString 'Empfange Parameter
            Label_Progress2.Text = gKonfTexteTable.Rows(123)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(34)(gLangString).ToString 'Empfange Produkte
            Label_Progress3.Text = gKonfTexteTable.Rows(123)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(75)(gLangString).ToString 'Empfange Texte
            Label_Progress4.Visible = False
            ProgressBar4.Visible = False
        ElseIf vTransfer = Ftp.eFTPTransfer.ftpSendKonfAndSw Then
            Label_Progress1.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(83)(gLangString).ToString 'Sende Parameter
            Label_Progress2.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(34)(gLangString).ToString 'Sende Produkte
            Label_Progress3.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(75)(gLangString).ToString 'Sende Texte
            Label_Progress4.Text = gKonfTexteTable.Rows(124)(gLangString).ToString + ":  " + gKonfTexteTable.Rows(122)(gLangString).ToString 'Sende SW
        End If

        ' Cancels nothing, since the worker has not started yet; RunWorkerAsync below clears the
        ' pending cancellation.
        SetTransferStatus(vTransferStatus)

        ' default progressbar f. protokoll param werte
        vActiveProgressbar = ProgressBar1

        'start progress thread (Endlschleifeninhalt wird ausgeführt)
        BackgroundWorker_Progressbar.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Each call ends the current sweep. RunWorkerCompleted then reads the newest status, fills the
    ''' active bar and moves on. Only the status present when that handler runs counts, so statuses
    ''' must come in step order, one per sweep.
    ''' </summary>
    Sub SetTransferStatus(ByVal TransferStatus As Ftp.eFTPTransferStatus)
        vTransferStatus = TransferStatus
        BackgroundWorker_Progressbar.CancelAsync() 'abort Progressbar whileloop--> restart in Completed sub
    End Sub

    Sub SetTransferSuccess()
        vTransferSuccess = True
        vTransferFailed = False


        Label_StatusZeile1.ForeColor = Color.Green

        BackgroundWorker_Progressbar.CancelAsync() 'abort whileloop--> restart in Completed sub
        ' OK is the only way to close the dialog because the control box is hidden, so it stays
        ' disabled until the transfer ends.
        Button_OK.Enabled = True
    End Sub

    Sub SetTransferFailed()
        vTransferSuccess = False
        vTransferFailed = True

        Label_StatusZeile1.ForeColor = Color.Red

        BackgroundWorker_Progressbar.CancelAsync() 'abort whileloop--> restart in Completed sub
        Button_OK.Enabled = True
    End Sub

    Sub SetStatus1Color(ByVal color As Color)
        Label_StatusZeile1.ForeColor = color
    End Sub

    Sub SetStatusText(ByVal Zeile1 As String, ByVal Zeile2 As String)
        Label_StatusZeile1.Text = Zeile1
        Label_StatusZeile2.Text = Zeile2
    End Sub

    'Diese SUB wird als Hintergrung-Thread gestartet
    Private Sub BackgroundWorker_Progressbar_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker_Progressbar.DoWork
        Dim progresscount As Integer

        ' e.Cancel is only set on cancellation, so sweeps from 1 to 100 repeat until CancelAsync
        ' is called.
        While (e.Cancel = False)
            For progresscount = 1 To 100
                'Check if there is a request to cancel the process 
                If (BackgroundWorker_Progressbar.CancellationPending) Then
                    e.Cancel = True
                    Exit For
                Else

                    ' 100 steps of 50 ms make one sweep of about 5 seconds.
                    System.Threading.Thread.Sleep(50) ' ab und zu animation unterbrechen f buttonclick 

                    'Report progress to the UI thread 
                    BackgroundWorker_Progressbar.ReportProgress(progresscount)

                End If
            Next
        End While
    End Sub


    ' Das UI Thread progressChanged Event wird beim Aufruf von .ReportProgress im Hintergrund-Thread ausgelöst.
    Private Sub BackgroundWorker_Progressbar_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker_Progressbar.ProgressChanged
        ' Values 1 to 100 fit the bar's default range of 0 to 100.
        vActiveProgressbar.Value = e.ProgressPercentage
    End Sub

    ' Das UI completed Event wird ausgelöst, wenn DoWork beendet ist.
    Private Sub BackgroundWorker_Progressbar_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker_Progressbar.RunWorkerCompleted

        ' wenn transfer success/failed, dann nur aktuelle anzeigen, keine folgeschritte
        If vTransferSuccess Then
            vActiveProgressbar.Value = 100
            Exit Sub
        End If
        If vTransferFailed Then
            vActiveProgressbar.Value = 100
            vActiveProgressbar.ForeColor = Color.IndianRed
            Exit Sub
        End If

        ' With Idle, ftpSendSw or a status not listed for this transfer kind, the same bar is
        ' simply animated again.
        If vTransfer = Ftp.eFTPTransfer.ftpSendKonf Then
            If vTransferStatus = Ftp.eFTPTransferStatus.Produkte Then
                vActiveProgressbar.Value = 100
                vActiveProgressbar = ProgressBar2   ' to Produkten
            ElseIf vTransferStatus = Ftp.eFTPTransferStatus.Texte Then
                vActiveProgressbar.Value = 100
                vActiveProgressbar = ProgressBar3   ' to Texten
            End If
        ElseIf vTransfer = Ftp.eFTPTransfer.ftpReceiveKonf Then
            If vTransferStatus = Ftp.eFTPTransferStatus.Produkte Then
                vActiveProgressbar.Value = 100
                vActiveProgressbar = ProgressBar2   ' to Produkten
            ElseIf vTransferStatus = Ftp.eFTPTransferStatus.Texte Then
                vActiveProgressbar.Value = 100
                vActiveProgressbar = ProgressBar3   ' to Texten
            End If
        ElseIf vTransfer = Ftp.eFTPTransfer.ftpSendKonfAndSw Then
            If vTransferStatus = Ftp.eFTPTransferStatus.Produkte Then
                vActiveProgressbar.Value = 100
                vActiveProgressbar = ProgressBar2   ' to produkten
            ElseIf vTransferStatus = Ftp.eFTPTransferStatus.Texte Then
                vActiveProgressbar.Value = 100
                vActiveProgressbar = ProgressBar3   ' to Texten
            ElseIf vTransferStatus = Ftp.eFTPTransferStatus.Software Then
                vActiveProgressbar.Value = 100
                vActiveProgressbar = ProgressBar4   ' to software
            End If
        End If

        'start 2nd thread for next progressbar
        BackgroundWorker_Progressbar.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Reachable only after SetTransferSuccess or SetTransferFailed has enabled the button.
    ''' </summary>
    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub
End Class
