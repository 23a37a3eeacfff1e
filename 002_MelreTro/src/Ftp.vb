' Moves three SQLite configuration databases and a CSV file to and from a machine over FTP on a
' background thread, and reports each outcome as an event. fStartTransfer picks the worker for the
' requested transfer, sets vBusy and starts a 200 ms timer. The worker writes vSuccess, vCorrupt,
' vCompatibility and related fields, then clears vBusy as its last step. The next timer tick sees
' vBusy false, stops the timer and raises one event from those fields. A database receive checks a
' remote CRC32, downloads when needed, checks integrity and the configuration version, and
' replaces the live databases only when the versions are equal.
Imports Devart.Data.SQLite
Imports System.Threading
Imports System.Windows.Threading
Imports System.Net
Imports System.IO


Public Class Ftp


    Private vTransThread As Threading.Thread
    ''' <summary>
    ''' A DispatcherTimer ticks on the dispatcher of the thread that created it, so the events
    ''' raised in fPoll_RXTX reach handlers on that thread rather than on the worker thread.
    ''' </summary>
    Private vDispatcherTimer As DispatcherTimer = New DispatcherTimer
    ''' <summary>
    ''' Set to True by fStartTransfer on the caller's thread and set to False by the worker as its
    ''' final write. fPoll_RXTX takes False as the sign that the other fields hold final values.
    ''' </summary>
    Private vBusy As Boolean = False
    Private vSuccess As Boolean = False
    Private vCorrupt As Boolean = False
    Private vSynchState As eSynchState = eSynchState.Unsynchron
    ''' <summary>
    ''' Counts consecutive integrity failures of the received databases and is reset to 0 by a
    ''' passing check. While it is non-zero, the next database receive downloads again even if the
    ''' CRC matches.
    ''' </summary>
    Private vCorruptCount As Integer = 0
    ''' <summary>
    ''' Set only when the received configuration version is higher than the software's. It is
    ''' exposed through ConfigVersion.
    ''' </summary>
    Private vKonfigVersion As String
    Private vCompatibility As Telnet.eCompatibility = Telnet.eCompatibility.Disconnected
    Private vTransfer As eFTPTransfer


    Public Sub New()

        ' With a 200 ms interval, a finished transfer is reported roughly within one interval
        ' after the worker clears vBusy.
        vDispatcherTimer.Interval = New TimeSpan(0, 0, 0, 0, 200)
        AddHandler vDispatcherTimer.Tick, AddressOf fPoll_RXTX

    End Sub

#Region "Public Enum"

    Public Enum eSynchState As Integer
        Unsynchron = 0
        WaitForRestart = 1
        Synchron = 2
    End Enum

    Public Enum eFTPTransfer As Integer
        ftpSend = 0
        ftpReceiveDatabase = 1
        ftpReceiveUmsatz = 2
    End Enum

#End Region

#Region "Public Sub"

    ''' <summary>
    ''' A call made while vBusy is True is silently ignored, so a second worker can never overwrite
    ''' the shared fields mid-transfer. Any value other than the two receive types starts the upload
    ''' worker.
    ''' </summary>
    Public Sub fStartTransfer(ByVal Transfer As eFTPTransfer)

        If vBusy = False Then

            vBusy = True
            vTransfer = Transfer

            If Transfer = eFTPTransfer.ftpReceiveDatabase Then

                vTransThread = New Threading.Thread(AddressOf fRXDatabaseTask)

            ElseIf Transfer = eFTPTransfer.ftpReceiveUmsatz Then

                vTransThread = New Threading.Thread(AddressOf fRXUmsatzTask)

            Else

                vTransThread = New Threading.Thread(AddressOf fTXTask)

            End If

            ' A background thread does not keep the process alive if the application exits during
            ' a transfer.
            vTransThread.IsBackground = True
            vTransThread.Start()
            vDispatcherTimer.Start()

        End If

    End Sub

#End Region

#Region "Private Sub"

    ''' <summary>
    ''' Timer handler: it does nothing while the worker runs. Stopping the timer first means each
    ''' transfer raises exactly one event. Uploads also take the database branch, so a successful
    ''' send raises FTP_RXDatabase_Successed and marks the state Synchron.
    ''' </summary>
    Private Sub fPoll_RXTX()

        If vBusy = False Then

            vDispatcherTimer.Stop()

            If vTransfer = eFTPTransfer.ftpReceiveUmsatz Then

                If vSuccess = False Then

                    RaiseEvent FTP_RXUmsatz_Failed()

                Else

                    RaiseEvent FTP_RXUmsatz_Successed()

                End If

            Else

                If vSuccess = False Then

                    vSynchState = eSynchState.Unsynchron

                    ' vCorrupt becomes True only after three failed integrity checks in a row;
                    ' earlier failures are reported as FTP_DatabaseFailed.
                    If vCorrupt Then
                        RaiseEvent FTP_DatabaseCorrupt()
                    Else
                        RaiseEvent FTP_DatabaseFailed()
                    End If

                Else

                    vSynchState = eSynchState.Synchron
                    RaiseEvent FTP_RXDatabase_Successed()

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Worker for a database receive: CRC check, optional download, integrity check, version
    ''' comparison, then the copy into the live folder.
    ''' </summary>
    Private Sub fRXDatabaseTask()

        Dim CrcGleich As Boolean
        Dim BrauCrcGleich As Boolean
        Dim ProdCrcGleich As Boolean
        Dim TextCrcGleich As Boolean
        Dim SqlConn As SQLiteConnection = New SQLiteConnection
        Dim FtpVersion As String
        Dim FtpVer As Integer
        Dim SoftwareVer As Integer

        CrcGleich = IsDatabaseCrc32Equal()

        ' Example: if the CRC matches and vCorruptCount is 0, nothing is downloaded and the copies
        ' already in Konf_Receive go through the integrity and version steps again. After one
        ' corrupt round, vCorruptCount is 1 and the files are downloaded even though the CRC
        ' matches.
        If CrcGleich = False Or vCorruptCount <> 0 Then

            vSuccess = fReceiveFile("BrauG3.db", True)

            ' Each download runs only if the previous one succeeded. Only the last one passes
            ' keepAlive False, which closes the control connection.
            If vSuccess Then vSuccess = fReceiveFile("ProdG3.db", True)
            If vSuccess Then vSuccess = fReceiveFile("TextG3.db", False)

        Else

            vSuccess = True

        End If

        If vSuccess Then

            BrauCrcGleich = Functions.Database_Integrity_Check(gDataPath & "FTP\Konf_Receive\", "BrauG3.db")
            ProdCrcGleich = Functions.Database_Integrity_Check(gDataPath & "FTP\Konf_Receive\", "ProdG3.db")
            TextCrcGleich = Functions.Database_Integrity_Check(gDataPath & "FTP\Konf_Receive\", "TextG3.db")

            ' Example: three bad rounds in a row raise the counter to 1, 2 and then 3, and the
            ' third sets vCorrupt. vCorrupt stays True until a round passes.
            If BrauCrcGleich = False Or ProdCrcGleich = False Or TextCrcGleich = False Then

                vCorruptCount += 1

                If vCorruptCount >= 3 Then vCorrupt = True

                vSuccess = False

            Else

                vCorrupt = False
                vCorruptCount = 0

            End If

        End If

        If vSuccess Then

            Try

            Dim BR_DataSet As New MelreTro.DataSet_BrauG3TableAdapters.T_DatabaseTableAdapter

            SqlConn.ConnectionString = "DataSource=" & gDataPath & "FTP\Konf_Receive\" & "BrauG3.db"
            BR_DataSet.Connection = SqlConn
            ' The version string is read from the first row of the table in the received
            ' BrauG3.db, not from the live copy.
            FtpVersion = BR_DataSet.GetData.Rows(0).Item("Version")
            FtpVer = Functions.ReplaceEx(FtpVersion, "C", ".", ",", "")
            ' Both version strings pass through Functions.ReplaceEx and are stored in Integers, so
            ' the comparison below is numeric.
            SoftwareVer = Functions.ReplaceEx("D5.84", "D", ".", "")

            ' Disposing here releases the received file before it is copied.
            SqlConn.Dispose()
            BR_DataSet.Dispose()

            ' When the versions differ, nothing is copied but vSuccess stays True, so the success
            ' event is still raised. Callers must read Compatibility to tell the three outcomes
            ' apart.
            If FtpVer < SoftwareVer Then

                vCompatibility = Telnet.eCompatibility.AutomatAlt

            ElseIf FtpVer > SoftwareVer Then

                vCompatibility = Telnet.eCompatibility.AutomatNeu
                vKonfigVersion = FtpVersion

            Else

                vCompatibility = Telnet.eCompatibility.Kompatibel

                ' Closing pooled SQLite connections lets the live database files be overwritten
                ' while other parts of the program have used them.
                SQLiteConnection.ClearAllPools(True)
                ' Rollback.txt exists while the three live databases are being overwritten, and stays
                ' if a copy fails: they may then be a mix of old and new files.
                File.WriteAllText(gDataPath & "FTP\Konf_Backup\Rollback.txt", "")
                File.Copy(gDataPath & "FTP\Konf_Receive\BrauG3.db", gDataPath & "Datenbanken\BrauG3.db", True)
                File.Copy(gDataPath & "FTP\Konf_Receive\ProdG3.db", gDataPath & "Datenbanken\ProdG3.db", True)
                File.Copy(gDataPath & "FTP\Konf_Receive\TextG3.db", gDataPath & "Datenbanken\TextG3.db", True)
                File.Delete(gDataPath & "FTP\Konf_Backup\Rollback.txt")
                ' The backups are taken from the received folder only after the live copies
                ' succeeded and the marker file was removed.
                File.Copy(gDataPath & "FTP\Konf_Receive\BrauG3.db", gDataPath & "FTP\Konf_Backup\BrauG3_Backup.db", True)
                File.Copy(gDataPath & "FTP\Konf_Receive\ProdG3.db", gDataPath & "FTP\Konf_Backup\ProdG3_Backup.db", True)
                File.Copy(gDataPath & "FTP\Konf_Receive\TextG3.db", gDataPath & "FTP\Konf_Backup\TextG3_Backup.db", True)

            End If

            Catch ex As Exception

                ' Any exception from the version read or the file copies turns into a failed
                ' transfer; Rollback.txt remains if it had already been written.
                vSuccess = False

            End Try

        End If

        ' This must stay the last write, because fPoll_RXTX reads the other fields as soon as it
        ' sees False.
        vBusy = False

    End Sub

    Private Sub fRXUmsatzTask()

        ' The CSV download keeps the control connection alive after it finishes.
        vSuccess = fReceiveFile("UM.CSV", True)
        vBusy = False

    End Sub

    ''' <summary>
    ''' The live databases are copied into Konf_Send first, so the uploads read those copies rather
    ''' than the live files.
    ''' </summary>
    Private Sub fTXTask()

        FileCopy(gDataPath & "Datenbanken\BrauG3.db", gDataPath & "FTP\Konf_Send\BrauG3.db")
        FileCopy(gDataPath & "Datenbanken\ProdG3.db", gDataPath & "FTP\Konf_Send\ProdG3.db")
        FileCopy(gDataPath & "Datenbanken\TextG3.db", gDataPath & "FTP\Konf_Send\TextG3.db")

        ' Remote names are uppercased, matching the download requests. Each upload runs only if
        ' the previous one succeeded.
        vSuccess = fFTPSendFile("BrauG3.db".ToUpper, gDataPath & "FTP\Konf_Send\BrauG3.db", True)
        If vSuccess Then vSuccess = fFTPSendFile("ProdG3.db".ToUpper, gDataPath & "FTP\Konf_Send\ProdG3.db", True)
        If vSuccess Then vSuccess = fFTPSendFile("TextG3.db".ToUpper, gDataPath & "FTP\Konf_Send\TextG3.db", False)

        vBusy = False

    End Sub

    ''' <summary>
    ''' Downloads DbG3.CRC, which must be exactly 4 bytes long, and reads it as a UInt32. It then
    ''' concatenates BrauG3, ProdG3 and TextG3 from Konf_Receive, in that order, into the same
    ''' buffer and compares the CRC-32 of those bytes with the remote value. Any download failure
    ''' returns False.
    ''' </summary>
    Private Function IsDatabaseCrc32Equal() As Boolean

        Dim FtpCrc32 As UInt32
        Dim DatabaseCrc32 As UInt32
        Dim RequestFtp As FtpWebRequest
        Dim ResponseFtp As WebResponse
        Dim ResponseStream As Stream
        ' One buffer serves both the 4-byte download and the three concatenated files; in VB the
        ' bound 2400000 gives 2,400,001 bytes.
        Dim ResponseFile(2400000) As Byte
        Dim Bytes, FileLength As Integer
        Dim Path As String

        Dim Success As Boolean = True
        Dim Result As Boolean = False

        Bytes = 0
        FileLength = 0


        RequestFtp = WebRequest.Create("ftp://brau:@" & My.Settings.Maschine_Adresse & ":" & My.Settings.Ftp_Port & "/" & "DbG3.crc".ToUpper)
        RequestFtp.UseBinary = True
        RequestFtp.UsePassive = True
        RequestFtp.Timeout = 30000
        RequestFtp.ReadWriteTimeout = 30000
        RequestFtp.KeepAlive = True
        RequestFtp.Method = WebRequestMethods.Ftp.DownloadFile
        RequestFtp.Proxy = Nothing

        Try

            ResponseFtp = RequestFtp.GetResponse
            ResponseStream = ResponseFtp.GetResponseStream

            Do

                Try

                    Bytes = ResponseStream.Read(ResponseFile, 0, ResponseFile.Length)
                    FileLength += Bytes

                Catch ioEx As System.IO.IOException
                    Success = False
                    Bytes = 0
                End Try

            Loop While Bytes <> 0

            ResponseStream.Close()
            ResponseFtp.Close()

        Catch ftpEx As WebException

            ' A WebException counts as a failure unless exactly 4 bytes had already arrived.
            If FileLength <> 4 Then Success = False

        End Try

        RequestFtp.Abort()

        ' Example: received bytes 12 34 56 78 are reversed to 78 56 34 12, which BitConverter on a
        ' little-endian machine reads as 0x12345678. The file therefore holds the most significant
        ' byte first.
        If Success And FileLength = 4 Then

            ' FTP CRC32
            Array.Reverse(ResponseFile, 0, 4)
            FtpCrc32 = BitConverter.ToUInt32(ResponseFile, 0)

            ' Closes pooled SQLite connections before the received files are opened for reading.
            SQLiteConnection.ClearAllPools(True)

            Try

                Path = gDataPath & "FTP\Konf_Receive\BrauG3.db"
                Using Filestream1 As New System.IO.FileStream(Path, IO.FileMode.Open, IO.FileAccess.Read)
                FileLength = Convert.ToInt32(Filestream1.Length)
                Filestream1.Read(ResponseFile, 0, FileLength)
                End Using

                Path = gDataPath & "FTP\Konf_Receive\ProdG3.db"
                Using Filestream2 As New System.IO.FileStream(Path, IO.FileMode.Open, IO.FileAccess.Read)
                Filestream2.Read(ResponseFile, FileLength, Convert.ToInt32(Filestream2.Length))
                FileLength += Convert.ToInt32(Filestream2.Length)
                End Using

                Path = gDataPath & "FTP\Konf_Receive\TextG3.db"
                Using Filestream3 As New System.IO.FileStream(Path, IO.FileMode.Open, IO.FileAccess.Read)
                Filestream3.Read(ResponseFile, FileLength, Convert.ToInt32(Filestream3.Length))
                FileLength += Convert.ToInt32(Filestream3.Length)
                End Using

                ' Eigen CRC32
                DatabaseCrc32 = Force.Crc32.Crc32Algorithm.Compute(ResponseFile, 0, FileLength)

            Catch ex As Exception

                ' A read error yields 0 instead of an exception, and the comparison below decides
                ' the result.
                DatabaseCrc32 = 0

            End Try

            If FtpCrc32 = DatabaseCrc32 Then Result = True

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Downloads one file into Konf_Receive and returns False on a web or IO error. The old local
    ''' copy is deleted only after the server has answered, so a failed connection keeps the
    ''' previous file.
    ''' </summary>
    Private Function fReceiveFile(ByVal sName As String, ByVal keepAlive As Boolean) As Boolean

        Dim ResponseStream As Stream
        Dim DownStream(800000) As Byte
        Dim RequestFtp As FtpWebRequest
        Dim ResponseFtp As WebResponse
        Dim Bytes As Integer = 0
        Dim Success As Boolean = True

        RequestFtp = WebRequest.Create("ftp://brau:@" & My.Settings.Maschine_Adresse & ":" & My.Settings.Ftp_Port & "/" & sName.ToUpper)
        RequestFtp.UseBinary = True
        RequestFtp.UsePassive = True
        RequestFtp.Timeout = 30000
        RequestFtp.ReadWriteTimeout = 30000
        RequestFtp.KeepAlive = keepAlive
        RequestFtp.Method = WebRequestMethods.Ftp.DownloadFile
        RequestFtp.Proxy = Nothing

        Try

            ResponseFtp = RequestFtp.GetResponse
            ResponseStream = ResponseFtp.GetResponseStream
            ' Pooled connections are closed so that the delete and re-create below are not blocked
            ' by an open handle.
            SQLiteConnection.ClearAllPools(True)

            If File.Exists(gDataPath & "FTP\Konf_Receive\" & sName) Then
                File.Delete(gDataPath & "FTP\Konf_Receive\" & sName)
            End If

            Using OutStream As New FileStream(gDataPath & "FTP\Konf_Receive\" & sName, FileMode.Create)

                Do

                    Try

                        ' Read returns 0 at the end of the stream, which ends the loop. An
                        ' IOException ends it as well, with Success False and a partly written
                        ' file left behind.
                        Bytes = ResponseStream.Read(DownStream, 0, DownStream.Length)
                        OutStream.Write(DownStream, 0, Bytes)

                    Catch ioEx As System.IO.IOException

                        Success = False
                        Bytes = 0

                    End Try

                Loop While Bytes <> 0

                ResponseStream.Close()
                OutStream.Flush()
                OutStream.Close()
                ResponseFtp.Close()

            End Using

        Catch ftpEx As WebException

            Success = False

        Catch ioEx As System.IO.IOException

            Success = False

        End Try

        RequestFtp.Abort()

        Return Success

    End Function

    ''' <summary>
    ''' Reads the whole local file into memory, sets ContentLength to its size and writes it in one
    ''' call. The named connection group lets the three uploads share keep-alive connections.
    ''' </summary>
    Private Function fFTPSendFile(ByVal fileName As String, ByVal FilePfad As String, ByVal keepAlive As Boolean) As Boolean

        Dim Success As Boolean = False
        Dim RequestFtp As FtpWebRequest
        Dim File() As Byte = System.IO.File.ReadAllBytes(FilePfad)

        RequestFtp = WebRequest.Create("ftp://brau:@" & My.Settings.Maschine_Adresse & ":" & My.Settings.Ftp_Port & "/" & fileName)
        RequestFtp.UseBinary = True
        RequestFtp.Timeout = 30000
        RequestFtp.ReadWriteTimeout = 30000
        RequestFtp.UsePassive = True
        RequestFtp.KeepAlive = keepAlive
        RequestFtp.Method = WebRequestMethods.Ftp.UploadFile
        RequestFtp.ContentLength = File.Length
        RequestFtp.ConnectionGroupName = "FTPTransfer"
        RequestFtp.Proxy = Nothing

        Try

            Using RequestStream As Stream = RequestFtp.GetRequestStream
                RequestStream.Write(File, 0, File.Length)
            End Using

            ' Reached only after the Using block has closed the request stream without an
            ' exception, which completes the upload.
            Success = True

        Catch ftpEx As WebException

            Success = False

        Catch ioEx As System.IO.IOException

            Success = False

        End Try

        RequestFtp.Abort()

        Return Success

    End Function

#End Region

#Region "Public Events"

    ''' <summary>
    ''' Each event is raised from fPoll_RXTX on the timer's dispatcher thread, once per finished
    ''' transfer.
    ''' </summary>
    Public Event FTP_DatabaseFailed()
    Public Event FTP_DatabaseCorrupt()
    Public Event FTP_RXDatabase_Successed()
    Public Event FTP_RXUmsatz_Successed()
    Public Event FTP_RXUmsatz_Failed()

#End Region

#Region "Public Properties"

    Public ReadOnly Property Busy As Boolean
        Get

            Return vBusy

        End Get
    End Property

    ''' <summary>
    ''' True after the third consecutive failed integrity check; it returns to False after the next
    ''' check that passes.
    ''' </summary>
    Public ReadOnly Property Corrupt As Boolean
        Get
            Return vCorrupt
        End Get
    End Property

    Public ReadOnly Property ConfigVersion As String
        Get

            Return vKonfigVersion

        End Get
    End Property

    Public ReadOnly Property Compatibility As Telnet.eCompatibility
        Get
            Return vCompatibility
        End Get
    End Property

    ''' <summary>
    ''' Writable from outside. fPoll_RXTX overwrites it after every transfer that is not a CSV
    ''' receive.
    ''' </summary>
    Public Property SynchState As eSynchState
        Get
            Return vSynchState
        End Get
        Set(value As eSynchState)
            vSynchState = value
        End Set
    End Property

    Public ReadOnly Property TransferType As eFTPTransfer
        Get
            Return vTransfer
        End Get
    End Property
#End Region

End Class
