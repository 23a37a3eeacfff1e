Imports System
Imports System.Windows.Threading
Public Class USB_Update
    Event USBStickFound(PathToUpdate As String)
    Dim myDispatcherTimer As DispatcherTimer = New DispatcherTimer
    Sub New(enabled As Boolean)
        If enabled Then
            myDispatcherTimer.Interval = New TimeSpan(0, 0, 0, 0, 1500)
            AddHandler myDispatcherTimer.Tick, AddressOf fPoll_USB
            myDispatcherTimer.Start()
        End If
    End Sub
    Private Sub fPoll_USB()
        Dim DeviceDrive As String

        For Each DeviceDrive In System.IO.Directory.GetLogicalDrives()
            If System.IO.File.Exists(DeviceDrive & "Touchscreen_Update\update.bat") = True Then
                ' Stopping the timer does not end this loop, so several drives can each raise the
                ' event in one tick.
                myDispatcherTimer.Stop()
                RaiseEvent USBStickFound(DeviceDrive & "Touchscreen_Update\")

            End If
        Next
    End Sub
    Sub StartTimer()
        myDispatcherTimer.Start()
    End Sub
    Sub StopTimer()
        myDispatcherTimer.Stop()
    End Sub
End Class
