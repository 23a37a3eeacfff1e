' Wraps one row of the touch direct-selection table as a settings object for one selection. The
' constructor copies the row's columns into fields, then looks up the product type by the ProdNb
' it just read, then the preset's label and image. Each lookup has its own Try, so a failure is
' reported through ErrorHandler and later steps still run with whatever fields were already
' filled. ReloadTexte later refreshes only the label from the stored row. The properties read and
' write the fields without touching any table.
Imports MelreTro.DataSet_BrauG3
Imports MelreTro.DataSet_BrauG3TableAdapters

Public Class Direktwahl_Daten
    Private vWahlNb As Integer
    Private vProdNb As Integer
    Private vMuehle As eMuehle
    Private vISternKaffee As Integer
    Private vPortionen As Integer
    Private vZucker As Integer
    Private vMilch As Integer
    Private vKaffee As Integer
    Private vZaehler As eZaehler
    Private vText As String
    Private vBild As String
    ''' <summary>
    ''' The source row is kept so ReloadTexte can read PresetNb again later. The setters below never
    ''' write back to it.
    ''' </summary>
    Private vDirektWahlRow As T_Touch_DirektwahlRow
    Private vProdType As eProdType

    Public Sub New(DirektWahlRow As T_Touch_DirektwahlRow, DirektNb As Integer)
        Dim localDb As New MelreTro.DataSet_KonfiguratorTableAdapters.T_Touch_PresetsTableAdapter
        Dim localProdDb As New DataSet_ProdukteTableAdapters.T_ProductTableAdapter

        vDirektWahlRow = DirektWahlRow

        ' Columns are read in order. If one read or enum/Integer conversion throws, every field
        ' after it keeps its default of 0, and the single Catch reports the table once.
        Try
            vWahlNb = DirektWahlRow.Item("WahlNb")
            vProdNb = DirektWahlRow.Item("ProdNb")
            vMuehle = DirektWahlRow.Item("Muehle")
            vISternKaffee = DirektWahlRow.Item("ISternKaffee")
            vPortionen = DirektWahlRow.Item("Portionen")
            vZaehler = DirektWahlRow.Item("Zaehler")
            vZucker = DirektWahlRow.Item("Zucker")
            vMilch = DirektWahlRow.Item("Milch")
            vKaffee = DirektWahlRow.Item("Kaffee")
        Catch
            ErrorHandler("BrauG3.db", "T_Touch_Direktwahl", "Layout")
        End Try
        Try
            ' This uses vProdNb from the block above, so it is 0 if that block failed before
            ' ProdNb. Rows(0) throws when no product matches, which leaves vProdType at its
            ' default.
            vProdType = localProdDb.GetRowByProdNb(vProdNb).Rows(0).Item("Typ")
        Catch
            ErrorHandler("ProdG3.db", "T_Product", "ProdType")
        End Try

        If DirektWahlRow.Item("PresetNb") > 0 Then
            Try
                ' gLangString names the column that holds the label in the current language. The
                ' same preset query runs twice, once for each column.
                vText = localDb.GetRowByKey(DirektWahlRow.Item("PresetNb")).Rows(0).Item(gLangString).ToString
                vBild = localDb.GetRowByKey(DirektWahlRow.Item("PresetNb")).Rows(0).Item("Bild").ToString
            Catch
                ErrorHandler("BrauG3.db", "T_Touch_Presets", "PresetNb: " & DirektWahlRow.Item("PresetNb").ToString)
            End Try
        Else
            ' Only this branch sets both strings to empty. If the lookup above throws, the one not
            ' yet assigned stays Nothing.
            vText = ""
            vBild = ""
        End If

        localDb.Dispose()
        localProdDb.Dispose()
    End Sub
    ''' <summary>
    ''' Re-reads the label with the current gLangString. Bild and all other fields are left as they
    ''' are.
    ''' </summary>
    Public Sub ReloadTexte()
        Dim localDb As New MelreTro.DataSet_KonfiguratorTableAdapters.T_Touch_PresetsTableAdapter

        Try
            ' As in New, a PresetNb of 0 or less has no preset and keeps its empty label.
            If vDirektWahlRow.Item("PresetNb") > 0 Then vText = localDb.GetRowByKey(vDirektWahlRow.Item("PresetNb")).Rows(0).Item(gLangString).ToString
        Catch
            ErrorHandler("BrauG3.db", "T_Touch_Presets", "PresetNb: " & vDirektWahlRow.Item("PresetNb").ToString)
        End Try

        localDb.Dispose()
    End Sub

    ''' <summary>
    ''' These properties are plain field accessors. For example, setting ProdNb does not recompute
    ''' ProdType, and setting Text is overwritten by the next ReloadTexte when a preset exists.
    ''' </summary>
    Public Property WahlNb As Integer
        Get
            Return vWahlNb
        End Get
        Set(value As Integer)
            vWahlNb = value
        End Set
    End Property
    Public Property ProdNb As Integer
        Get
            Return vProdNb
        End Get
        Set(value As Integer)
            vProdNb = value
        End Set
    End Property
    Public Property Text As String
        Get
            Return vText
        End Get
        Set(value As String)
            vText = value
        End Set
    End Property
    Public Property Bild As String
        Get
            Return vBild
        End Get
        Set(value As String)
            vBild = value
        End Set
    End Property
    Public Property Zaehler As eZaehler
        Get
            Return vZaehler
        End Get
        Set(value As eZaehler)
            vZaehler = value
        End Set
    End Property
    Public Property Portionen As Integer
        Get
            Return vPortionen
        End Get
        Set(value As Integer)
            vPortionen = value
        End Set
    End Property
    Public Property Muehle As eMuehle
        Get
            Return vMuehle
        End Get
        Set(value As eMuehle)
            vMuehle = value
        End Set
    End Property
    Public Property ISternKaffee As Integer
        Get
            Return vISternKaffee
        End Get
        Set(value As Integer)
            vISternKaffee = value
        End Set
    End Property
    Public Property Zucker As Integer
        Get
            Return vZucker
        End Get
        Set(value As Integer)
            vZucker = value
        End Set
    End Property
    Public Property Milch As Integer
        Get
            Return vMilch
        End Get
        Set(value As Integer)
            vMilch = value
        End Set
    End Property
    Public Property Kaffee As Integer
        Get
            Return vKaffee
        End Get
        Set(value As Integer)
            vKaffee = value
        End Set
    End Property
    Public Property ProdType As eProdType
        Get
            Return vProdType
        End Get
        Set(value As eProdType)
            vProdType = value
        End Set
    End Property
End Class
