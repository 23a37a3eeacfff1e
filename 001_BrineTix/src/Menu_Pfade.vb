''' <summary>
''' On load, shows gWorkPath and gDataPath in read-only text boxes, and takes the window title and
''' both label captions from rows 164–166 of gKonfTexteTable, column gLangString.
''' </summary>
Public Class Menu_Pfade

    Private Sub Menu_Pfade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox_Applikationspfad.ReadOnly = True
        TextBox_Datenpfad.ReadOnly = True
        TextBox_Applikationspfad.Text = gWorkPath
        TextBox_Datenpfad.Text = gDataPath
        Label_Applikation.Text = gKonfTexteTable.Rows(165).Item(gLangString).ToString & ":"
        Label_Daten.Text = gKonfTexteTable.Rows(166).Item(gLangString).ToString & ":"
        Text = gKonfTexteTable.Rows(164).Item(gLangString).ToString
    End Sub
End Class
