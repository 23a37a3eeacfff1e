' Runs FTP transfers of three configuration databases and a software image to and from a machine
' on a BackgroundWorker, uploading a small length header first when sending. fStartTransfer stores
' the job and starts both the worker (FTP_RXTX) and a 200 ms UI timer (fPoll_RXTX). The worker
' steps through the files in a fixed order, stopping at the first failure and raising
' FTP_TransferStatusChanged before each stage. It clears vBusy when finished. The timer then sees
' vBusy false, stops itself and raises FTP_Failed or FTP_Successed from vSuccess, so vBusy and
' vSuccess are the only hand-off between the two threads.
Imports System.Net
Imports System.IO
Imports System.ComponentModel
Imports System.Threading
Public Class Ftp

    ''' <summary>
    ''' Runs FTP_RXTX through its DoWork handler.
    ''' </summary>
    Private WithEvents vTransThread As New BackgroundWorker
    Private vTransfer As eFTPTransfer
    Private vTransferStatus As eFTPTransferStatus = eFTPTransferStatus.Idle
    ''' <summary>
    ''' Set true in fStartTransfer and false only at the end of FTP_RXTX; it blocks a second start
    ''' and tells the poll timer when the work is done.
    ''' </summary>
    Private vBusy As Boolean = False
    ''' <summary>
    ''' Holds the outcome of the last file step in FTP_RXTX and is read by fPoll_RXTX to pick the
    ''' event; every branch of FTP_RXTX assigns it before reading it.
    ''' </summary>
    Private vSuccess As Boolean = False
    ''' <summary>
    ''' File name relative to gWorkPath &amp; "Software\", used both for the APPL.BIN upload and for
    ''' the software length in Info.bin.
    ''' </summary>
    Private vSWFile As String

    ''' <summary>
    ''' Only read for ftpSendSw, where it decides whether Info.bin is sent before the software.
    ''' </summary>
    Private vG3Compatible As Boolean

    Public Enum eFTPTransfer
        ftpSendKonf
        ftpReceiveKonf
        ftpSendSw
        ftpSendKonfAndSw
    End Enum

    Public Enum eFTPTransferStatus
        Idle
        Parameter
        Produkte
        Texte
        Software
    End Enum

    Public Sub New()
        ' A Windows Forms timer ticks on the UI thread, so the completion events raised from
        ' fPoll_RXTX reach handlers there, while FTP_TransferStatusChanged is raised from the
        ' worker thread.
        FtpTimer.Interval = 200
        AddHandler FtpTimer.Tick, AddressOf fPoll_RXTX
    End Sub

    Private FtpTimer As New System.Windows.Forms.Timer
    Public Event FTP_Failed()
    Public Event FTP_Successed()
    Public Event FTP_TransferStatusChanged(ByVal status As eFTPTransferStatus)

#Region "Public Functions"
    ''' <summary>
    ''' A call made while vBusy is true is ignored with no event, so callers should check Busy or
    ''' wait for FTP_Failed/FTP_Successed. The fields are set before RunWorkerAsync so the worker
    ''' reads this job's values.
    ''' </summary>
    Public Sub fStartTransfer(ByVal Transfer As eFTPTransfer, ByVal SWFile As String, ByVal G3Compatible As Boolean)
        If vBusy = False Then
            vBusy = True
            vTransfer = Transfer
            vSWFile = SWFile
            vG3Compatible = G3Compatible
            vTransThread.RunWorkerAsync()
            FtpTimer.Start()
        End If
    End Sub
#End Region

#Region "Private Funktion Warte auf Datenübertragung stoppen und Rückmeldung"
    ''' <summary>
    ''' Called every 200 ms while a transfer runs. It does nothing until the worker clears vBusy,
    ''' then fires exactly one completion event and stops the timer.
    ''' </summary>
    Private Sub fPoll_RXTX()
        If vBusy = False Then
            FtpTimer.Stop()
            If vSuccess = False Then
                RaiseEvent FTP_Failed()
            Else
                RaiseEvent FTP_Successed()
            End If
        End If
    End Sub
#End Region

#Region "Handles vTransThread.DoWork Senden/Empfangen von Datein über FTP"

    Private Sub FTP_RXTX(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles vTransThread.DoWork
        ' Receiving pulls the three databases in order into FTP\Konf_Receive. Each If on vSuccess
        ' skips the remaining files after the first failure, and only the last request turns
        ' keep-alive off, so one control connection serves the whole sequence.
        If vTransfer = eFTPTransfer.ftpReceiveKonf Then
            SetTransferStatus(eFTPTransferStatus.Parameter)
            vSuccess = fReceiveFile("BrauG3.db", True)
            If vSuccess = True Then
                SetTransferStatus(eFTPTransferStatus.Produkte)
                vSuccess = fReceiveFile("ProdG3.db", True)
            End If
            If vSuccess = True Then
                SetTransferStatus(eFTPTransferStatus.Texte)
                vSuccess = fReceiveFile("TextG3.db", False)
            End If
        ElseIf vTransfer = eFTPTransfer.ftpSendKonf Then
            ' Working copies go to FTP\Konf_Send so that GenInfoFile measures exactly the files
            ' that are uploaded afterwards.
            FileCopy(gDataPath & "Datenbanken\BrauG3.db", gDataPath & "FTP\Konf_Send\BrauG3.db")
            FileCopy(gDataPath & "Datenbanken\ProdG3.db", gDataPath & "FTP\Konf_Send\ProdG3.db")
            FileCopy(gDataPath & "Datenbanken\TextG3.db", gDataPath & "FTP\Konf_Send\TextG3.db")
            GenInfoFile(vTransfer)
            SetTransferStatus(eFTPTransferStatus.Parameter)
            ' Info.bin is uploaded before the databases; its upload counts as successful even on
            ' an FTP protocol error (see fFTPSendFile).
            vSuccess = fFTPSendFile("Info.bin".ToUpper, gDataPath & "FTP\Konf_Send\Info.bin", True)
            If vSuccess = True Then
                vSuccess = fFTPSendFile("BrauG3.db".ToUpper, gDataPath & "FTP\Konf_Send\BrauG3.db", True)
            End If
            If vSuccess = True Then
                SetTransferStatus(eFTPTransferStatus.Produkte)
                vSuccess = fFTPSendFile("ProdG3.db".ToUpper, gDataPath & "FTP\Konf_Send\ProdG3.db", True)
            End If
            If vSuccess = True Then
                SetTransferStatus(eFTPTransferStatus.Texte)
                vSuccess = fFTPSendFile("TextG3.db".ToUpper, gDataPath & "FTP\Konf_Send\TextG3.db", False)
            End If
            If vSuccess = True Then
                Thread.Sleep(2500)
            End If
        ElseIf vTransfer = eFTPTransfer.ftpSendSw Then
            SetTransferStatus(eFTPTransferStatus.Software)
            ' Without G3 compatibility no Info.bin is generated or sent, and vSuccess is forced
            ' true so the software upload below still runs.
            If vG3Compatible = True Then
                GenInfoFile(vTransfer)
                vSuccess = fFTPSendFile("Info.bin".ToUpper, gDataPath & "FTP\Konf_Send\Info.bin", True)
            Else
                vSuccess = True
            End If
            If vSuccess = True Then
                ' The software file is always stored on the machine under the fixed name APPL.BIN,
                ' whatever vSWFile is called locally.
                vSuccess = fFTPSendFile("APPL.BIN", gWorkPath & "Software\" & vSWFile, False)
            End If
            If vSuccess = True Then
                Thread.Sleep(5000)
            End If
        ElseIf vTransfer = eFTPTransfer.ftpSendKonfAndSw Then
            ' Same database sequence as ftpSendKonf, except that the last database closes the
            ' connection and the software image follows after a pause.
            FileCopy(gDataPath & "Datenbanken\BrauG3.db", gDataPath & "FTP\Konf_Send\BrauG3.db")
            FileCopy(gDataPath & "Datenbanken\ProdG3.db", gDataPath & "FTP\Konf_Send\ProdG3.db")
            FileCopy(gDataPath & "Datenbanken\TextG3.db", gDataPath & "FTP\Konf_Send\TextG3.db")
            GenInfoFile(vTransfer)
            SetTransferStatus(eFTPTransferStatus.Parameter)
            vSuccess = fFTPSendFile("Info.bin".ToUpper, gDataPath & "FTP\Konf_Send\Info.bin", True)
            If vSuccess = True Then
                vSuccess = fFTPSendFile("BrauG3.db".ToUpper, gDataPath & "FTP\Konf_Send\BrauG3.db", True)
            End If
            If vSuccess = True Then
                SetTransferStatus(eFTPTransferStatus.Produkte)
                vSuccess = fFTPSendFile("ProdG3.db".ToUpper, gDataPath & "FTP\Konf_Send\ProdG3.db", True)
            End If
            If vSuccess = True Then
                SetTransferStatus(eFTPTransferStatus.Texte)
                vSuccess = fFTPSendFile("TextG3.db".ToUpper, gDataPath & "FTP\Konf_Send\TextG3.db", False)
            End If
            If vSuccess = True Then
                Thread.Sleep(4000)
                SetTransferStatus(eFTPTransferStatus.Software)
                vSuccess = fFTPSendFile("APPL.BIN", gWorkPath & "Software\" & vSWFile, False)
            End If
            If vSuccess = True Then
                Thread.Sleep(5000)
            End If
        End If
        ' Must stay last: clearing vBusy is the only signal fPoll_RXTX uses to report completion,
        ' and it also allows the next fStartTransfer.
        vBusy = False
    End Sub

#End Region

#Region "Private Funktion ReceiveFile (Empfang)"
    ''' <summary>
    ''' Downloads one file, upper-cased on the server, into FTP\Konf_Receive under sName as given.
    ''' It returns False on a WebException or IOException and True otherwise.
    ''' </summary>
    Private Function fReceiveFile(ByVal sName As String, ByVal keepAlive As Boolean) As Boolean
        Dim BufferSize As Int32 = 800000
        Dim Buffer(BufferSize) As Byte
        Dim readCount As Int32 = 0
        Dim requestFTP As FtpWebRequest
        Dim ResponseFTP As WebResponse
        Dim myStream As Stream
        Dim bSuccess As Boolean = True

        requestFTP = DirectCast(WebRequest.Create("ftp://brau:@" & My.Settings.Maschine_Adresse & ":" & My.Settings.Ftp_Port & "/" & sName.ToUpper), FtpWebRequest)

        requestFTP.UseBinary = True
        requestFTP.UsePassive = True
        requestFTP.Timeout = 30000
        requestFTP.ReadWriteTimeout = 30000
        requestFTP.KeepAlive = keepAlive
        requestFTP.Method = WebRequestMethods.Ftp.DownloadFile
        requestFTP.Proxy = Nothing
        Try
            ResponseFTP = requestFTP.GetResponse
            myStream = ResponseFTP.GetResponseStream

            ' Removes any earlier copy; File.Delete does not throw when the file is absent.
            File.Delete(gDataPath & "FTP\Konf_Receive\" & sName)

            Using fileStream As FileStream = New FileStream(gDataPath & "FTP\Konf_Receive\" & sName, FileMode.Create)
                ' Copies in chunks until Read returns 0. An IOException mid-stream ends the loop
                ' with bSuccess False and leaves the partly written file on disk.
                Do
                    Try
                        readCount = myStream.Read(Buffer, 0, Buffer.Length)
                        fileStream.Write(Buffer, 0, readCount)
                    Catch ex As IOException
                        bSuccess = False
                        readCount = 0
                    End Try
                Loop Until readCount = 0

                myStream.Close()
                fileStream.Flush()
                fileStream.Close()
                ResponseFTP.Close()
            End Using
        Catch ex As WebException
            bSuccess = False
        Catch ex As IOException
            bSuccess = False
        End Try

        ' Aborting after the response is closed releases the request whether or not it succeeded.
        requestFTP.Abort()
        Return bSuccess
    End Function

#End Region

#Region "Private Funktion SendFile (Senden)"
    ''' <summary>
    ''' Uploads FilePfad to the server as fileName. The whole file is read into memory first, which
    ''' gives ContentLength. The upload counts as successful only if the request stream was written
    ''' and closed without exception.
    ''' </summary>
    Private Function fFTPSendFile(ByVal fileName As String, ByVal FilePfad As String, ByVal keepAlive As Boolean) As Boolean
        Dim bSuccess As Boolean = False
        Dim bFile() As Byte = IO.File.ReadAllBytes(FilePfad)
        Dim requestFTP As FtpWebRequest

        requestFTP = DirectCast(WebRequest.Create("ftp://brau:@" & My.Settings.Maschine_Adresse & ":" & My.Settings.Ftp_Port & "/" & fileName), FtpWebRequest)
        requestFTP.UseBinary = True
        requestFTP.Timeout = 30000
        requestFTP.ReadWriteTimeout = 30000
        requestFTP.UsePassive = True
        requestFTP.KeepAlive = keepAlive
        requestFTP.Method = WebRequestMethods.Ftp.UploadFile
        requestFTP.ContentLength = bFile.Length
        ' A shared connection group lets consecutive uploads with KeepAlive True reuse one pooled
        ' FTP connection.
        requestFTP.ConnectionGroupName = "FTPTransfer"
        requestFTP.Proxy = Nothing

        Try
            Using stream As Stream = requestFTP.GetRequestStream()
                stream.Write(bFile, 0, bFile.Length)
                stream.Close()
                stream.Dispose()
            End Using
            bSuccess = True
        Catch ex As WebException
            ' A ProtocolError while uploading INFO.BIN is still reported as success; any other
            ' failure, or the same error for another file, returns False.
            If fileName = "Info.bin".ToUpper And ex.Status = WebExceptionStatus.ProtocolError = True Then
                bSuccess = True
            Else
                bSuccess = False
            End If
        Catch ex As IOException
            bSuccess = False
        Catch ex As NullReferenceException
            bSuccess = False
        End Try
        requestFTP.Abort()
        Return bSuccess
    End Function
#End Region

#Region "Private Sub Set Transferstatus"
    ''' <summary>
    ''' Called from the worker thread, so handlers of FTP_TransferStatusChanged run off the UI
    ''' thread.
    ''' </summary>
    Private Sub SetTransferStatus(ByVal status As eFTPTransferStatus)
        vTransferStatus = status
        RaiseEvent FTP_TransferStatusChanged(status)
    End Sub
#End Region

#Region "Properties"
    'Readonly         
    ReadOnly Property Busy() As Boolean
        Get
            Return vBusy
        End Get
    End Property
    ReadOnly Property TransferType() As eFTPTransfer
        Get
            Return vTransfer
        End Get
    End Property
    ''' <summary>
    ''' Writable from outside; a value set here is overwritten by FTP_RXTX in the next transfer.
    ''' </summary>
    Property Success() As Boolean
        Get
            Return vSuccess
        End Get
        Set(ByVal value As Boolean)
            vSuccess = value
        End Set
    End Property
#End Region

#Region "Private Functions"
    ''' <summary>
    ''' Builds the 16-byte Info.bin as four big-endian 32-bit lengths: BrauG3, ProdG3, TextG3, then
    ''' the software file. Slots for parts not being sent stay zero. It has to run after the
    ''' FileCopy calls so the sizes match the uploaded copies.
    ''' </summary>
    Private Sub GenInfoFile(ByVal transfer As eFTPTransfer)
        Dim InfoBytes(15) As Byte
        Dim FileLen As Integer

        If transfer = eFTPTransfer.ftpSendKonf Or transfer = eFTPTransfer.ftpSendKonfAndSw Then
            FileLen = My.Computer.FileSystem.GetFileInfo(gDataPath & "FTP\Konf_Send\BrauG3.db").Length
            ' \ binds tighter than Mod, so each byte is (len \ 256^n) Mod 256; e.g. 70000 =
            ' &H00011170 gives bytes 0, 1, 17, 112.
            InfoBytes(0) = FileLen \ &H1000000
            InfoBytes(1) = FileLen \ &H10000 Mod &H100
            InfoBytes(2) = FileLen \ &H100 Mod &H100
            InfoBytes(3) = FileLen Mod &H100

            FileLen = My.Computer.FileSystem.GetFileInfo(gDataPath & "FTP\Konf_Send\ProdG3.db").Length
            InfoBytes(4) = FileLen \ &H1000000
            InfoBytes(5) = FileLen \ &H10000 Mod &H100
            InfoBytes(6) = FileLen \ &H100 Mod &H100
            InfoBytes(7) = FileLen Mod &H100

            FileLen = My.Computer.FileSystem.GetFileInfo(gDataPath & "FTP\Konf_Send\TextG3.db").Length
            InfoBytes(8) = FileLen \ &H1000000
            InfoBytes(9) = FileLen \ &H10000 Mod &H100
            InfoBytes(10) = FileLen \ &H100 Mod &H100
            InfoBytes(11) = FileLen Mod &H100
        Else
            InfoBytes(0) = 0
            InfoBytes(1) = 0
            InfoBytes(2) = 0
            InfoBytes(3) = 0
            InfoBytes(4) = 0
            InfoBytes(5) = 0
            InfoBytes(6) = 0
            InfoBytes(7) = 0
            InfoBytes(8) = 0
            InfoBytes(9) = 0
            InfoBytes(10) = 0
            InfoBytes(11) = 0
        End If

        ' An empty vSWFile leaves the software length at zero instead of reading a file.
        If (transfer = eFTPTransfer.ftpSendSw Or transfer = eFTPTransfer.ftpSendKonfAndSw) And vSWFile <> "" Then
            FileLen = My.Computer.FileSystem.GetFileInfo(gWorkPath & "Software\" & vSWFile).Length
            InfoBytes(12) = FileLen \ &H1000000
            InfoBytes(13) = FileLen \ &H10000 Mod &H100
            InfoBytes(14) = FileLen \ &H100 Mod &H100
            InfoBytes(15) = FileLen Mod &H100
        Else
            InfoBytes(12) = 0
            InfoBytes(13) = 0
            InfoBytes(14) = 0
            InfoBytes(15) = 0
        End If

        ' Overwrites the previous Info.bin in FTP\Konf_Send each time, which is the path the
        ' callers then upload.
        File.WriteAllBytes(gDataPath & "FTP\Konf_Send\Info.bin", InfoBytes)

    End Sub
#End Region
End Class
