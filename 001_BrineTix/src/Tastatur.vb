' Declares a Windows Forms user control along with its data-binding parts, grid columns and a few
' private state fields. Three BindingSource fields sit next to three table adapters from the typed
' DataSet_BrauG3 dataset, and one more BindingSource has no adapter beside it. Dispose releases
' the component container before handing off to the base control.
Imports Devart.Data.SQLite
Imports BrineTix.Utility
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Diagnostics
Imports BrineTix.MySubroutines


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Tastatur
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base control is still disposed if releasing the
        ' container throws.
        Try
            ' Components are released only on an explicit Dispose call, where disposing is True,
            ' and the Nothing check covers a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents ComboBox_Anzeige As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Anzeige As System.Windows.Forms.Label
    Friend WithEvents TTouchSeitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_SeitenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
    Friend WithEvents TTouchLayoutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_LayoutTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
    Friend WithEvents TTouchDirektwahlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_DirektwahlTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_DirektwahlTableAdapter
    ''' <summary>
    ''' Column fields split by prefix into a D_ group and a Z_ group, and each group mixes text,
    ''' check box and combo box columns with shared suffixes such as Text, Becher, Portionen and
    ''' Zaehler.
    ''' </summary>
    Friend WithEvents D_Key As DataGridViewTextBoxColumn
    Friend WithEvents D_Nr As DataGridViewTextBoxColumn
    Friend WithEvents D_PRL As DataGridViewTextBoxColumn
    Friend WithEvents D_ProdNb As DataGridViewTextBoxColumn
    Friend WithEvents D_OptionEn As DataGridViewCheckBoxColumn
    Friend WithEvents D_Text As DataGridViewTextBoxColumn
    Friend WithEvents D_Muehle As DataGridViewComboBoxColumn
    Friend WithEvents D_Rezeptur As DataGridViewComboBoxColumn
    Friend WithEvents D_ISternKaffee As DataGridViewCheckBoxColumn
    Friend WithEvents D_Becher As DataGridViewComboBoxColumn
    Friend WithEvents D_Portionen As DataGridViewComboBoxColumn
    Friend WithEvents D_Zaehler As DataGridViewComboBoxColumn
    Friend WithEvents Z_KeyCode As DataGridViewTextBoxColumn
    Friend WithEvents Z_Key As DataGridViewTextBoxColumn
    Friend WithEvents Z_ProdNb As DataGridViewTextBoxColumn
    Friend WithEvents Z_Text As DataGridViewTextBoxColumn
    Friend WithEvents Z_Muehle As DataGridViewComboBoxColumn
    Friend WithEvents Z_Rezeptur As DataGridViewComboBoxColumn
    Friend WithEvents Z_ISternKaffee As DataGridViewCheckBoxColumn
    Friend WithEvents Z_Sugar As DataGridViewTextBoxColumn
    Friend WithEvents Z_Milk As DataGridViewTextBoxColumn
    Friend WithEvents Z_Coffee As DataGridViewTextBoxColumn
    Friend WithEvents Z_Becher As DataGridViewComboBoxColumn
    Friend WithEvents Z_Portionen As DataGridViewComboBoxColumn
    Friend WithEvents Z_Zaehler As DataGridViewComboBoxColumn

    ''' <summary>
    ''' As a Boolean field it starts as False.
    ''' </summary>
    Private bInitDone As Boolean

    ''' <summary>
    ''' These Integer fields start at 0 until assigned, and being Private, only this class can set
    ''' them.
    ''' </summary>
    Private gZucker As Integer
    Private gBecher As Integer
    Private gAutTyp As Integer
    Private gDosTyp As Integer
    Private gIndex As Integer

End Class
