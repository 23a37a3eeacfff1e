''' <summary>
''' Preselection options of one product: enable flags read from T_Touch_Vorwahl, plus the values the
''' customer currently has selected.
''' </summary>
Public Class Vorwahl_Daten
    ''' <summary>
    ''' Each of the six enable flags is loaded only in the constructor, from the column whose name
    ''' matches it, and the matching _Enabled property can overwrite it later.
    ''' </summary>
    Private vZu_En As Boolean
    Private vMi_En As Boolean
    Private vKa_En As Boolean
    Private vPort_En As Boolean
    Private vXL_En As Boolean
    Private vSmall_En As Boolean
    ''' <summary>
    ''' These hold the customer's current choices, and no code here ties them to the enable flags.
    ''' </summary>
    Private vZucker As Integer
    Private vMilch As Integer
    Private vKaffee As Integer
    Private vPortionen As Integer
    ''' <summary>
    ''' Portioniert is never read from the row and changes only through its property.
    ''' </summary>
    Private vPortioniert As Boolean
    Sub New(ByVal VorwahlRow As DataSet_BrauG3.T_Touch_VorwahlRow)
        ' If a column cannot be read, ErrorHandler is called. Flags read before the failing column
        ' keep their values and the rest stay False.
        Try
            ' Item returns an Object, so each assignment converts it to Boolean. A DBNull cell
            ' fails that conversion and goes to the Catch. For example, if "Ka En" fails, Zu and
            ' Mi keep their row values and Port, XL and Small stay False.
            vZu_En = VorwahlRow.Item("Zu En")
            vMi_En = VorwahlRow.Item("Mi En")
            vKa_En = VorwahlRow.Item("Ka En")
            vPort_En = VorwahlRow.Item("Port En")
            vXL_En = VorwahlRow.Item("XL En")
            vSmall_En = VorwahlRow.Item("Small En")
        Catch
            ErrorHandler("BrauG3.db", "T_Touch_Vorwahl", "Layout")
        End Try

        ' Selected values always start here, whatever the row holds: 100 for sugar, milk and
        ' coffee, one portion, not portioned.
        vPortioniert = False

        vZucker = 100
        vMilch = 100
        vKaffee = 100
        vPortionen = 1
    End Sub

    ''' <summary>
    ''' The setter stores any Integer unchanged. Nothing limits it to 100 or to another range, and
    ''' Milch and Kaffee work the same way.
    ''' </summary>
    Public Property Zucker() As Integer
        Get
            Return vZucker
        End Get
        Set(ByVal value As Integer)
            vZucker = value
        End Set
    End Property
    Public Property Milch() As Integer
        Get
            Return vMilch
        End Get
        Set(ByVal value As Integer)
            vMilch = value
        End Set
    End Property
    Public Property Kaffee() As Integer
        Get
            Return vKaffee
        End Get
        Set(ByVal value As Integer)
            vKaffee = value
        End Set
    End Property
    ''' <summary>
    ''' Portionen can be set even while Portionen_Enabled is False, because neither property checks
    ''' the other.
    ''' </summary>
    Public Property Portionen() As Integer
        Get
            Return vPortionen
        End Get
        Set(ByVal value As Integer)
            vPortionen = value
        End Set
    End Property
    ''' <summary>
    ''' Turning a flag off leaves the selected value as it is. For example, Zucker stays 100 after
    ''' Zucker_Enabled is set to False.
    ''' </summary>
    Public Property Zucker_Enabled() As Boolean
        Get
            Return vZu_En
        End Get
        Set(ByVal value As Boolean)
            vZu_En = value
        End Set
    End Property
    Public Property Milch_Enabled() As Boolean
        Get
            Return vMi_En
        End Get
        Set(ByVal value As Boolean)
            vMi_En = value
        End Set
    End Property
    Public Property Kaffee_Enabled() As Boolean
        Get
            Return vKa_En
        End Get
        Set(ByVal value As Boolean)
            vKa_En = value
        End Set
    End Property
    Public Property Portionen_Enabled() As Boolean
        Get
            Return vPort_En
        End Get
        Set(ByVal value As Boolean)
            vPort_En = value
        End Set
    End Property
    Public Property XL_Enabled() As Boolean
        Get
            Return vXL_En
        End Get
        Set(ByVal value As Boolean)
            vXL_En = value
        End Set
    End Property
    Public Property Small_Enabled() As Boolean
        Get
            Return vSmall_En
        End Get
        Set(ByVal value As Boolean)
            vSmall_En = value
        End Set
    End Property
    ''' <summary>
    ''' Portioniert and Portionen are separate. Setting Portionen to 3 leaves Portioniert False.
    ''' </summary>
    Public Property Portioniert() As Boolean
        Get
            Return vPortioniert
        End Get
        Set(ByVal value As Boolean)
            vPortioniert = value
        End Set
    End Property
End Class
