' A touch-screen control that lists, adds and removes files under one base path, in a mode that is
' fixed when it is constructed. The constructor sets the captions from the shared text table and
' shows either the combo box or the count label, depending on the mode. It then calls Load_Auswahl
' to fill the display. Each button click opens a file dialog, copies or deletes the chosen file,
' and calls Load_Auswahl again so the display matches the folder. The owning form reads the
' results through the read-only properties.
Imports System.IO

Public Class Touch_Dateiauswahl

#Region "Enum"
   Public Enum AuswahlType As Integer
      Dateien = 0
      Anzahl = 1
      Ordner = 2
   End Enum
#End Region


#Region "Variablen"
   Private vPath As String
   Private vText As String
   Private vType As String
   Private vAuswahlType As AuswahlType
   ''' <summary>
   ''' Load_Auswahl sets this to True in Ordner mode when at least one subfolder exists; copies then
   ''' go into the selected subfolder instead of into vPath itself.
   ''' </summary>
   Private vDiashowSubdir As Boolean
#End Region


   Public Sub New(ByVal Path As String, ByVal Type As String, ByVal Text As String, ByVal WahlType As AuswahlType)

      ' This call is required by the designer.
      InitializeComponent()

      ' Add any initialization after the InitializeComponent() call.
      vPath = Path
      vAuswahlType = WahlType
      vType = Type
      vText = Text
      vDiashowSubdir = False

      CheckBox_Auswahl.Text = Text
      Button_Hinzufuegen.Text = gKonfTexteTable.Rows(35)(gLangString).ToString
      Button_Loeschen.Text = gKonfTexteTable.Rows(137)(gLangString).ToString

      OpenFileDialog_Hinzufuegen.Title = gKonfTexteTable.Rows(35)(gLangString).ToString
      ' vPath is joined to names by plain concatenation elsewhere, so it must already end with a
      ' directory separator.
      OpenFileDialog_Hinzufuegen.InitialDirectory = vPath

      OpenFileDialog_Loeschen.Title = gKonfTexteTable.Rows(137)(gLangString).ToString
      OpenFileDialog_Loeschen.InitialDirectory = vPath

      ' Anzahl mode only shows a count, so its combo box is hidden; the other two modes show the
      ' list and hide the count label.
      If vAuswahlType = AuswahlType.Dateien Or vAuswahlType = AuswahlType.Ordner Then
         Label_Anzahl.Visible = False
      Else
         ComboBox_Auswahl.Visible = False
      End If


      Load_Auswahl()
   End Sub

   Private Sub Button_Hinzufuegen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Hinzufuegen.Click
      ' In Ordner mode the dialog opens in the selected subfolder, except for "Diashow", where it
      ' keeps its earlier start directory.
      If vAuswahlType = AuswahlType.Ordner And ComboBox_Auswahl.SelectedItem <> "Diashow" Then
         OpenFileDialog_Hinzufuegen.InitialDirectory = vPath & ComboBox_Auswahl.SelectedItem
      End If
      If OpenFileDialog_Hinzufuegen.ShowDialog = Windows.Forms.DialogResult.OK Then
         Dim vsource As String = OpenFileDialog_Hinzufuegen.FileName
         Dim vfName As String = OpenFileDialog_Hinzufuegen.SafeFileName
         Dim vDestination As String = vPath & vfName
         ' If a file with that name already exists at the destination, it is left untouched and
         ' nothing is copied.
         If vDiashowSubdir Then
            vDestination = System.IO.Path.Combine(vPath & ComboBox_Auswahl.SelectedItem, vfName)
         End If

         If Not File.Exists(vDestination) Then
            File.Copy(vsource, vDestination)
         End If
      End If
      Load_Auswahl()
   End Sub

   Private Sub Button_Loeschen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Loeschen.Click

      If vAuswahlType = AuswahlType.Ordner And ComboBox_Auswahl.SelectedItem <> "Diashow" Then
         OpenFileDialog_Loeschen.InitialDirectory = vPath & ComboBox_Auswahl.SelectedItem
      End If
      If OpenFileDialog_Loeschen.ShowDialog = Windows.Forms.DialogResult.OK Then
         File.Delete(OpenFileDialog_Loeschen.FileName)
      End If
      Load_Auswahl()
   End Sub

   Private Sub Load_Auswahl()
      Dim dirs As String
      Dim myFiles() As String

      Dim Nr As Integer = 0
      Dim subdiridx As Integer = 0

      Select Case vAuswahlType
         Case AuswahlType.Dateien

            ComboBox_Auswahl.Items.Clear()
            ' Dir with a pattern returns the first match, and each call without arguments returns
            ' the next one; an empty string ends the list. vType serves as the search pattern
            ' after vPath.
            dirs = FileSystem.Dir(vPath & vType)
            Do While dirs <> ""
               ComboBox_Auswahl.Items.Add(dirs)
               dirs = FileSystem.Dir()   ' Get next entry.
            Loop
            If ComboBox_Auswahl.Items.Count > 0 Then
               ' Preselects the last entry that Dir returned.
               ComboBox_Auswahl.SelectedIndex = ComboBox_Auswahl.Items.Count - 1
            End If

         Case AuswahlType.Ordner
            ComboBox_Auswahl.Items.Clear()

            ' hier alle Unterordner anzeigen und den Ordner "Standard" auswählen
            myFiles = System.IO.Directory.GetDirectories(vPath)
            Dim ii As Integer
            For ii = 0 To myFiles.Length - 1
               Dim DInfo As DirectoryInfo = New DirectoryInfo(myFiles(ii))

               ComboBox_Auswahl.Items.Add(DInfo.Name)
               ' If no folder is named "Standard", subdiridx stays 0 and the first subfolder is
               ' selected.
               If DInfo.Name = "Standard" Then
                  subdiridx = ii
               End If
            Next

            If ComboBox_Auswahl.Items.Count > 0 Then
               ComboBox_Auswahl.SelectedIndex = subdiridx
               vDiashowSubdir = True
            Else
               ' With no subfolders, the combo box shows the name of the folder that
               ' GetDirectoryName yields for vPath; vDiashowSubdir is not reset here.
               Dim DInfo As DirectoryInfo = New DirectoryInfo(System.IO.Path.GetDirectoryName(vPath))
               ComboBox_Auswahl.Items.Add(DInfo.Name)

               ComboBox_Auswahl.SelectedIndex = ComboBox_Auswahl.Items.Count - 1
            End If



         Case Else
            ' Counts the matches of the same pattern without listing them.
            dirs = FileSystem.Dir(vPath & vType)
            Do While dirs <> ""
               Nr = Nr + 1
               dirs = FileSystem.Dir()   ' Get next entry.
            Loop

            Label_Anzahl.Text = gKonfTexteTable.Rows(252)(gLangString).ToString & ": " & Nr.ToString
      End Select

   End Sub

   Public ReadOnly Property SelectedItem As String
      Get
         ' In Anzahl mode the combo box is never filled, so there is no selection to return.
         Return ComboBox_Auswahl.SelectedItem
      End Get
   End Property

   Public ReadOnly Property TypText As String
      Get
         Return vText
      End Get
   End Property

   Public ReadOnly Property Checked As Boolean
      Get
         Return CheckBox_Auswahl.Checked
      End Get
   End Property

   Public ReadOnly Property DiashowSubDir As Boolean
      Get
         Return vDiashowSubdir
      End Get
   End Property

End Class
