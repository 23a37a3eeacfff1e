<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Automaten_Definition
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that methods of this partial class can handle its events through
    ''' Handles clauses. The field stays Nothing until an instance is assigned to it.
    ''' </summary>
    Friend WithEvents ComboBox_par143 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_par143 As System.Windows.Forms.Label
    Friend WithEvents Panel_Picture As System.Windows.Forms.Panel
    ''' <summary>
    ''' The labels from here down to Label_P4 are bare fields with no logic of their own. Their text
    ''' and placement come only from what is assigned to them.
    ''' </summary>
    Friend WithEvents Label_v1 As System.Windows.Forms.Label
    Friend WithEvents Label_v2 As System.Windows.Forms.Label
    Friend WithEvents Label_M4 As System.Windows.Forms.Label
    Friend WithEvents Label_P7 As System.Windows.Forms.Label
    Friend WithEvents Label_M3 As System.Windows.Forms.Label
    Friend WithEvents Label_P1 As System.Windows.Forms.Label
    Friend WithEvents Label_M2 As System.Windows.Forms.Label
    Friend WithEvents Label_P6 As System.Windows.Forms.Label
    Friend WithEvents Label_M1 As System.Windows.Forms.Label
    Friend WithEvents Label_P2 As System.Windows.Forms.Label
    Friend WithEvents Label_P5 As System.Windows.Forms.Label
    Friend WithEvents Label_P3 As System.Windows.Forms.Label
    Friend WithEvents Label_P4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_par146 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_par146 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid shows the five column fields declared below only once they are added to its Columns
    ''' collection.
    ''' </summary>
    Friend WithEvents DataGrid_MengenBohne As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' This column and the four after it are text box columns, so their cells are edited as text.
    ''' </summary>
    Friend WithEvents ME_Instant As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_InstProz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_Bohnen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_BohnProz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ME_Massenstrom As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
