Option Strict Off
Option Explicit On

Namespace DataSet_ProdukteTableAdapters
    
    Partial Public Class T_ProdSequenceTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Produkte.T_ProdSequenceDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNbAndDosNb(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(DosNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNbBiggerThanDosNb(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Param1 As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param1.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNbDosNbAndFunction(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(DosNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(_Function.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNbDosNbFuncParam1(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long), ByVal Param1 As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(DosNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(_Function.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param1.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNbSmallerThanDosNb(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Param1 As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(13)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param1.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param1.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNDosNbFunction(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_ProdSequenceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(DosNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(_Function.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_ProdSequenceDataTable = New DataSet_Produkte.T_ProdSequenceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Produkte.T_ProdSequenceDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Produkte) As Integer
            Return Me.Adapter.Update(dataSet, "T_ProdSequence")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_ProdNb As Global.System.Nullable(Of Long), ByVal Original_DosNb As Global.System.Nullable(Of Long), ByVal Original_BID As Global.System.Nullable(Of Long), ByVal Original_CID1 As Global.System.Nullable(Of Long), ByVal Original_CID2 As Global.System.Nullable(Of Long), ByVal Original_Retry As Global.System.Nullable(Of Long), ByVal Original_Delay As Global.System.Nullable(Of Long), ByVal Original_Duration As Global.System.Nullable(Of Long), ByVal Original_Function As Global.System.Nullable(Of Long), ByVal Original_Param1 As Global.System.Nullable(Of Long), ByVal Original_Param2 As Global.System.Nullable(Of Long), ByVal Original_Param3 As Global.System.Nullable(Of Long), ByVal Original_Param4 As Global.System.Nullable(Of Long), ByVal Original_Param5 As Global.System.Nullable(Of Long), ByVal Original_Param6 As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Key,Long)
            If (Original_ProdNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_ProdNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_DosNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_DosNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_BID.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_BID.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_CID1.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_CID1.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_CID2.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_CID2.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Retry.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Retry.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Delay.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Delay.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Duration.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Duration.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Function.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Function.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Param1.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Param1.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Param2.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Param2.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(21),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Param3.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Param3.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(23),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Param4.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(25),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Param4.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(25),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Param5.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(27),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Param5.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(27),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Original_Param6.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(29),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Original_Param6.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(29),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long), ByVal BID As Global.System.Nullable(Of Long), ByVal CID1 As Global.System.Nullable(Of Long), ByVal CID2 As Global.System.Nullable(Of Long), ByVal Retry As Global.System.Nullable(Of Long), ByVal Delay As Global.System.Nullable(Of Long), ByVal Duration As Global.System.Nullable(Of Long), ByVal _Function As Global.System.Nullable(Of Long), ByVal Param1 As Global.System.Nullable(Of Long), ByVal Param2 As Global.System.Nullable(Of Long), ByVal Param3 As Global.System.Nullable(Of Long), ByVal Param4 As Global.System.Nullable(Of Long), ByVal Param5 As Global.System.Nullable(Of Long), ByVal Param6 As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Key,Long)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(DosNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (BID.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(BID.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (CID1.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(CID1.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (CID2.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(CID2.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Retry.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Retry.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Delay.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Delay.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Duration.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Duration.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (_Function.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(_Function.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param1.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param1.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param2.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param3.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param3.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param4.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param4.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param5.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param5.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(14),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            If (Param6.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = CType(Param6.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(15),Global.Devart.Data.SQLite.SQLiteParameter).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function DecrKeyMinusXBiggerThanY(ByVal Param1 As Long, ByVal Param2 As Long) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Param1,Long)
            command.Parameters(1).Value = CType(Param2,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteRowByProdNbAndDosNb(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(2)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                command.Parameters(1).Value = CType(DosNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteRowsByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As Integer
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(3)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfRowsByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(5)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = CType(command.ExecuteScalar,Global.System.Object)
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetCountOfRowsByProdNbAndDosNb(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long)) As Global.System.Nullable(Of Long)
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(6)
            If (ProdNb.HasValue = true) Then
                command.Parameters(0).Value = CType(ProdNb.Value,Long)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                command.Parameters(1).Value = CType(DosNb.Value,Long)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = CType(command.ExecuteScalar,Global.System.Object)
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetMaxKey() As Global.System.Nullable(Of Long)
            Dim command As Global.Devart.Data.SQLite.SQLiteCommand = Me.CommandCollection(7)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = CType(command.ExecuteScalar,Global.System.Object)
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Long)()
            Else
                Return New Global.System.Nullable(Of Long)(CType(returnValue,Long))
            End If
        End Function
    End Class
    
End Namespace
