<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zahlungssystem
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Tab_Preise As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Preise As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_Preise As System.Windows.Forms.DataGridView
    Friend WithEvents AddEspressoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TPriceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_BrauG3 As BrineTix.DataSet_BrauG3
    Friend WithEvents T_PriceTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_PriceTableAdapter
    Friend WithEvents GroupBox_PreisProdukt As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_PreisProdukt As System.Windows.Forms.DataGridView
    Friend WithEvents Label_Rabatt_Becherstorno As System.Windows.Forms.Label
    Friend WithEvents TextBox_Rabatt As System.Windows.Forms.TextBox
    Friend WithEvents Tab_Einstellungen As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_Zahlungssystem As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Zahlungssystem As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Zahlungssystem As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Muenzpruefer As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Waehrung As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Nachkommastellen As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Nachkommastellen As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Waehrung As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Multivend As System.Windows.Forms.Label
    Friend WithEvents Label_Geldwechsel As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Muenzformel As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Muenzformel As System.Windows.Forms.Label
    Friend WithEvents TextBox_Muenzoffset As System.Windows.Forms.TextBox
    Friend WithEvents Label_Muenzoffset As System.Windows.Forms.Label
    Friend WithEvents TextBox_Max_Rueckgabe As System.Windows.Forms.TextBox
    Friend WithEvents Label_Max_Rueckgabe As System.Windows.Forms.Label
    Friend WithEvents TextBox_Max_Kredit As System.Windows.Forms.TextBox
    Friend WithEvents Label_Max_BarKredit As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Muenzpruefer_Parallel As System.Windows.Forms.GroupBox
    Friend WithEvents DataGrid_Muenzwertigkeiten As System.Windows.Forms.DataGridView
    Friend WithEvents TCoinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label_Muenzwertigkeiten As System.Windows.Forms.Label
    Friend WithEvents Label_Muenzsperre As System.Windows.Forms.Label
    Friend WithEvents DataGrid_Muenzsperre As System.Windows.Forms.DataGridView
    Friend WithEvents T_CoinsTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_CoinsTableAdapter
    Friend WithEvents DataSet_Konfigurator As BrineTix.DataSet_Konfigurator
    Friend WithEvents TParBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_ParTableAdapter
    Friend WithEvents CoinNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CoinVal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TParValsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_ParValsTableAdapter As BrineTix.DataSet_KonfiguratorTableAdapters.T_ParValsTableAdapter
    Friend WithEvents MP_Zustand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MP_1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MP_14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ComboBox_Multivend As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Geldwechsel As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_CommGateway As System.Windows.Forms.ComboBox
    Friend WithEvents Label_CommGateway As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TKeyConvBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_KeyConvTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_KeyConvTableAdapter
    Friend WithEvents TTastaturenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_TastaturenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_TastaturenTableAdapter
    Friend WithEvents PR_PriceNb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Bar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_CH1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_CH2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TTouchLayoutBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_Touch_LayoutTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_LayoutTableAdapter
    Friend WithEvents PR_Nr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Key As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Produkt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_PriceNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_Bar_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_CH1_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_CH2_2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox_Zuschlag_Becher_L As System.Windows.Forms.TextBox
    Friend WithEvents Label_Zuschlag_Becher_L As System.Windows.Forms.Label
    Friend WithEvents T_Touch_SeitenTableAdapter As BrineTix.DataSet_BrauG3TableAdapters.T_Touch_SeitenTableAdapter
    Friend WithEvents TTouchSeitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupBox_Legende As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Preisleitung As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Seite4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Seite3 As System.Windows.Forms.Label
    Friend WithEvents Label_PRL As System.Windows.Forms.Label
    Friend WithEvents Label_Seite4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Seite3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Seite2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Seite1 As System.Windows.Forms.Label
    Friend WithEvents Label_Seite2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Seite1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_Rabatt_Becher_S As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rabatt_Becher_S As System.Windows.Forms.Label
    Friend WithEvents TextBox_Zuschlag_Zucker As System.Windows.Forms.TextBox
    Friend WithEvents Label_Zuschlag_Zucker As System.Windows.Forms.Label
    Friend WithEvents Label_Kein_Zuschlag_Wasser As System.Windows.Forms.Label
    Friend WithEvents ComboBox_ErweiterteProdNb As System.Windows.Forms.ComboBox
    Friend WithEvents Label_ErweiterteProdNb As System.Windows.Forms.Label
    Friend WithEvents TextBox_Kreditlimite_Jeton As System.Windows.Forms.TextBox
    Friend WithEvents Label_Kreditlimite_Jeton As System.Windows.Forms.Label
    Friend WithEvents Label_timeout_mp As System.Windows.Forms.Label
    Friend WithEvents Label_val_timeout_mp As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_timeout_mp As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox_Cashless As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_AlwaysIdle As System.Windows.Forms.ComboBox
    Friend WithEvents Label_AlwaysIdle As System.Windows.Forms.Label

    Private gTastatur As Defines.eTastaturTyp

End Class
