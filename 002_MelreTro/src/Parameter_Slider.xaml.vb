''' <summary>
''' Slider for one machine parameter (T_Par): Init takes the range ParMin to ParMax and the stored
''' ParVal. Each change by the user calls the callback, which saves and sends Wert.
''' </summary>
Public Class Parameter_Slider
    Public Delegate Sub CallbackTyp()
    Private vCallback As CallbackTyp
    Private vParNb As Integer
    ''' <summary>
    ''' Starts True so that setting the stored value in Init does not call back.
    ''' </summary>
    Private vDisableCallback As Boolean = True

    Public Sub New(ByVal ParNb As Integer, ByVal Callback As CallbackTyp)
        InitializeComponent()
        vParNb = ParNb
        vCallback = Callback
    End Sub

    ''' <summary>
    ''' Reads the parameter again, so the slider shows the stored value each time the page opens.
    ''' </summary>
    Public Sub Init()
        Dim tblpar_local As New DataSet_BrauG3TableAdapters.T_ParTableAdapter
        Dim Parameter_local As New DataSet_BrauG3.T_ParDataTable
        Try
            Parameter_local = tblpar_local.GetRowByParNb(vParNb)
        Catch ex As Exception
            ErrorHandler("BrauG3.db", "T_Par", "Parameter: " + vParNb.ToString)
        End Try
        vDisableCallback = True
        ' The parameter row must exist; Rows(0) throws even after the failed lookup was reported.
        Slider.Minimum = Parameter_local.Rows(0).Item("ParMin")
        Slider.Maximum = Parameter_local.Rows(0).Item("ParMax")
        Slider.Value = Parameter_local.Rows(0).Item("ParVal")
        vDisableCallback = False
        tblpar_local.Dispose()
        Parameter_local.Dispose()
    End Sub

    Public ReadOnly Property Wert As Integer
        Get
            Return CInt(Slider.Value)
        End Get
    End Property

    Private Sub Slider_ValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.RoutedPropertyChangedEventArgs(Of Double)) Handles Slider.ValueChanged
        If vDisableCallback = False Then
            vCallback.Invoke()
        End If
    End Sub

End Class
