Option Strict On
Option Explicit On


Partial Public Class Service_Umsatz
    Inherits System.Windows.Controls.UserControl
    Implements Global.System.Windows.Markup.IComponentConnector
    
    Friend WithEvents Grid_Passwort As Global.System.Windows.Controls.Grid
    
    Friend WithEvents Label_Passwort As Global.System.Windows.Controls.Label
    
    Friend WithEvents TextBox_Passwort As Global.System.Windows.Controls.TextBox
    
    Friend WithEvents Grid_Umsatz_auslesen As Global.System.Windows.Controls.Grid
    
    Friend WithEvents Label_Umsatz_auslesen As Global.System.Windows.Controls.Label
    
    Friend WithEvents Grid_Bitte_Warten As Global.System.Windows.Controls.Grid
    
    Friend WithEvents Label_Bitte_warten As Global.System.Windows.Controls.Label
    
    Friend WithEvents Grid_Busy As Global.System.Windows.Controls.Grid
    
    Friend WithEvents Grid_Umsatz_Label As Global.System.Windows.Controls.Grid
    
    Friend WithEvents Label_Umsatz As Global.System.Windows.Controls.Label
    
    Friend WithEvents Grid_table As Global.System.Windows.Controls.Grid
    
    Friend WithEvents Tab_Zaehler As Global.System.Windows.Controls.TabItem
    
    Friend WithEvents Grid_Zaehler As Global.FastWpfGrid.FastGridControl
    
    Friend WithEvents Tab_Produkte_1 As Global.System.Windows.Controls.TabItem
    
    Friend WithEvents Scroll_Produkte_1 As Global.System.Windows.Controls.ScrollViewer
    
    Friend WithEvents Grid_Produkte_1 As Global.FastWpfGrid.FastGridControl
    
    Friend WithEvents Tab_Produkte_2 As Global.System.Windows.Controls.TabItem
    
    Friend WithEvents Scroll_Produkte_2 As Global.System.Windows.Controls.ScrollViewer
    
    Friend WithEvents Grid_Produkte_2 As Global.FastWpfGrid.FastGridControl
    
    Friend WithEvents Tab_Zutaten As Global.System.Windows.Controls.TabItem
    
    Friend WithEvents Grid_Zutaten As Global.FastWpfGrid.FastGridControl
    
    Friend WithEvents Grid_Reset As Global.System.Windows.Controls.Grid
    
    Friend WithEvents Label_Reset As Global.System.Windows.Controls.Label
    
    Friend WithEvents TB_Reset As Global.System.Windows.Controls.TextBlock
    
    Private _contentLoaded As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")>  _
    Public Sub InitializeComponent() Implements Global.System.Windows.Markup.IComponentConnector.InitializeComponent
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = true
        Dim resourceLocater As Global.System.Uri = New Global.System.Uri("/MelreTro;component/service_umsatz.xaml", Global.System.UriKind.Relative)
        
        #ExternalSource("..\..\..\Content\Service\Service_Umsatz.xaml",0)
        Global.System.Windows.Application.LoadComponent(Me, resourceLocater)
        
        #End ExternalSource
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never),  _
     Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1033:InterfaceMethodsShouldBeCallableByChildTypes"),  _
     Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Maintainability", "CA1502:AvoidExcessiveComplexity"),  _
     Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1800:DoNotCastUnnecessarily")>  _
    Sub System_Windows_Markup_IComponentConnector_Connect(ByVal connectionId As Integer, ByVal target As Object) Implements Global.System.Windows.Markup.IComponentConnector.Connect
        If (connectionId = 1) Then
            Me.Grid_Passwort = CType(target,Global.System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 2) Then
            Me.Label_Passwort = CType(target,Global.System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 3) Then
            Me.TextBox_Passwort = CType(target,Global.System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 4) Then
            Me.Grid_Umsatz_auslesen = CType(target,Global.System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 5) Then
            Me.Label_Umsatz_auslesen = CType(target,Global.System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 6) Then
            Me.Grid_Bitte_Warten = CType(target,Global.System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 7) Then
            Me.Label_Bitte_warten = CType(target,Global.System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 8) Then
            Me.Grid_Busy = CType(target,Global.System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 9) Then
            Me.Grid_Umsatz_Label = CType(target,Global.System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 10) Then
            Me.Label_Umsatz = CType(target,Global.System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 11) Then
            Me.Grid_table = CType(target,Global.System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 12) Then
            Me.Tab_Zaehler = CType(target,Global.System.Windows.Controls.TabItem)
            Return
        End If
        If (connectionId = 13) Then
            Me.Grid_Zaehler = CType(target,Global.FastWpfGrid.FastGridControl)
            Return
        End If
        If (connectionId = 14) Then
            Me.Tab_Produkte_1 = CType(target,Global.System.Windows.Controls.TabItem)
            Return
        End If
        If (connectionId = 15) Then
            Me.Scroll_Produkte_1 = CType(target,Global.System.Windows.Controls.ScrollViewer)
            Return
        End If
        If (connectionId = 16) Then
            Me.Grid_Produkte_1 = CType(target,Global.FastWpfGrid.FastGridControl)
            Return
        End If
        If (connectionId = 17) Then
            Me.Tab_Produkte_2 = CType(target,Global.System.Windows.Controls.TabItem)
            Return
        End If
        If (connectionId = 18) Then
            Me.Scroll_Produkte_2 = CType(target,Global.System.Windows.Controls.ScrollViewer)
            Return
        End If
        If (connectionId = 19) Then
            Me.Grid_Produkte_2 = CType(target,Global.FastWpfGrid.FastGridControl)
            Return
        End If
        If (connectionId = 20) Then
            Me.Tab_Zutaten = CType(target,Global.System.Windows.Controls.TabItem)
            Return
        End If
        If (connectionId = 21) Then
            Me.Grid_Zutaten = CType(target,Global.FastWpfGrid.FastGridControl)
            Return
        End If
        If (connectionId = 22) Then
            Me.Grid_Reset = CType(target,Global.System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 23) Then
            Me.Label_Reset = CType(target,Global.System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 24) Then
            Me.TB_Reset = CType(target,Global.System.Windows.Controls.TextBlock)
            Return
        End If
        Me._contentLoaded = true
    End Sub
End Class
