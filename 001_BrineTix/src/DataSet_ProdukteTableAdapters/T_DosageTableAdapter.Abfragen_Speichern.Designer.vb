Option Strict Off
Option Explicit On

Namespace DataSet_ProdukteTableAdapters
    
    Partial Public Class T_DosageTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_Produkte.T_DosageDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DataSet_Produkte.T_DosageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_Produkte.T_DosageDataTable = New DataSet_Produkte.T_DosageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowByProdNbAndDosNb(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_DosageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(DosNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_DosageDataTable = New DataSet_Produkte.T_DosageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNb(ByVal ProdNb As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_DosageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_DosageDataTable = New DataSet_Produkte.T_DosageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetRowsByProdNbZuckerausgabeBechergroesse(ByVal ProdNb As Global.System.Nullable(Of Long), ByVal Zuckerausgabe As Global.System.Nullable(Of Long), ByVal Bechergroesse As Global.System.Nullable(Of Long)) As DataSet_Produkte.T_DosageDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(0),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zuckerausgabe.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(Zuckerausgabe.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Bechergroesse.HasValue = true) Then
                CType(Me.Adapter.SelectCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Bechergroesse.Value,Long)
            Else
                CType(Me.Adapter.SelectCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DataSet_Produkte.T_DosageDataTable = New DataSet_Produkte.T_DosageDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet_Produkte.T_DosageDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet_Produkte) As Integer
            Return Me.Adapter.Update(dataSet, "T_Dosage")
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
        Public Overloads Overridable Function Delete(ByVal Original_Key As Long, ByVal Original_ProdNb As Global.System.Nullable(Of Long), ByVal Original_DosNb As Global.System.Nullable(Of Long), ByVal Original_Beschreibung As String, ByVal Original_Datum As String, ByVal Original_Zeit As String, ByVal Original_Version As String, ByVal Original_Zuckerausgabe As Global.System.Nullable(Of Long), ByVal Original_Bechergroesse As Global.System.Nullable(Of Long), ByVal Original_Mixer As Global.System.Nullable(Of Long), ByVal Original_Locked As Global.System.Nullable(Of Short), ByVal Original_ProdSeqRowCount As Global.System.Nullable(Of Long), ByVal Original_ProdSeqStartKey As Global.System.Nullable(Of Long), ByVal Original_Zutat1 As Global.System.Nullable(Of Long), ByVal Original_Zutat2 As Global.System.Nullable(Of Long), ByVal Original_Zutat3 As Global.System.Nullable(Of Long), ByVal Original_Zutat4 As Global.System.Nullable(Of Long), ByVal Original_DosTyp As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.DeleteCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Original_Key,Long)
            If (Original_ProdNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(Original_ProdNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_DosNb.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(Original_DosNb.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Beschreibung Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(Original_Beschreibung,String)
            End If
            If (Original_Datum Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(Original_Datum,String)
            End If
            If (Original_Zeit Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(Original_Zeit,String)
            End If
            If (Original_Version Is Nothing) Then
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(12),Devart.Common.DbParameterBase).Value = CType(Original_Version,String)
            End If
            If (Original_Zuckerausgabe.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Common.DbParameterBase).Value = CType(Original_Zuckerausgabe.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(14),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Bechergroesse.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Common.DbParameterBase).Value = CType(Original_Bechergroesse.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(16),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Mixer.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(17),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Devart.Common.DbParameterBase).Value = CType(Original_Mixer.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(17),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(18),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Locked.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(19),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Devart.Common.DbParameterBase).Value = CType(Original_Locked.Value,Short)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(19),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(20),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_ProdSeqRowCount.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(21),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Devart.Common.DbParameterBase).Value = CType(Original_ProdSeqRowCount.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(21),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(22),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_ProdSeqStartKey.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(23),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Devart.Common.DbParameterBase).Value = CType(Original_ProdSeqStartKey.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(23),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(24),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat1.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(25),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Devart.Common.DbParameterBase).Value = CType(Original_Zutat1.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(25),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(26),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat2.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(27),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Devart.Common.DbParameterBase).Value = CType(Original_Zutat2.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(27),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(28),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat3.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(29),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Devart.Common.DbParameterBase).Value = CType(Original_Zutat3.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(29),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(30),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_Zutat4.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(31),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(32),Devart.Common.DbParameterBase).Value = CType(Original_Zutat4.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(31),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(32),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Original_DosTyp.HasValue = true) Then
                CType(Me.Adapter.DeleteCommand.Parameters(33),Devart.Common.DbParameterBase).Value = CType(0,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(34),Devart.Common.DbParameterBase).Value = CType(Original_DosTyp.Value,Long)
            Else
                CType(Me.Adapter.DeleteCommand.Parameters(33),Devart.Common.DbParameterBase).Value = CType(1,Object)
                CType(Me.Adapter.DeleteCommand.Parameters(34),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Insert(ByVal Key As Long, ByVal ProdNb As Global.System.Nullable(Of Long), ByVal DosNb As Global.System.Nullable(Of Long), ByVal Beschreibung As String, ByVal Datum As String, ByVal Zeit As String, ByVal Version As String, ByVal Zuckerausgabe As Global.System.Nullable(Of Long), ByVal Bechergroesse As Global.System.Nullable(Of Long), ByVal Mixer As Global.System.Nullable(Of Long), ByVal Locked As Global.System.Nullable(Of Short), ByVal ProdSeqRowCount As Global.System.Nullable(Of Long), ByVal ProdSeqStartKey As Global.System.Nullable(Of Long), ByVal Zutat1 As Global.System.Nullable(Of Long), ByVal Zutat2 As Global.System.Nullable(Of Long), ByVal Zutat3 As Global.System.Nullable(Of Long), ByVal Zutat4 As Global.System.Nullable(Of Long), ByVal DosTyp As Global.System.Nullable(Of Long)) As Integer
            CType(Me.Adapter.InsertCommand.Parameters(0),Devart.Common.DbParameterBase).Value = CType(Key,Long)
            If (ProdNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = CType(ProdNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(1),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (DosNb.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Common.DbParameterBase).Value = CType(DosNb.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(2),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Beschreibung Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(3),Devart.Common.DbParameterBase).Value = CType(Beschreibung,String)
            End If
            If (Datum Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(4),Devart.Common.DbParameterBase).Value = CType(Datum,String)
            End If
            If (Zeit Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(5),Devart.Common.DbParameterBase).Value = CType(Zeit,String)
            End If
            If (Version Is Nothing) Then
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            Else
                CType(Me.Adapter.InsertCommand.Parameters(6),Devart.Common.DbParameterBase).Value = CType(Version,String)
            End If
            If (Zuckerausgabe.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Common.DbParameterBase).Value = CType(Zuckerausgabe.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(7),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Bechergroesse.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Common.DbParameterBase).Value = CType(Bechergroesse.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(8),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Mixer.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(9),Devart.Common.DbParameterBase).Value = CType(Mixer.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(9),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Locked.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(10),Devart.Common.DbParameterBase).Value = CType(Locked.Value,Short)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(10),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ProdSeqRowCount.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(11),Devart.Common.DbParameterBase).Value = CType(ProdSeqRowCount.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(11),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (ProdSeqStartKey.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(12),Devart.Common.DbParameterBase).Value = CType(ProdSeqStartKey.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(12),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat1.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(13),Devart.Common.DbParameterBase).Value = CType(Zutat1.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(13),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat2.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(14),Devart.Common.DbParameterBase).Value = CType(Zutat2.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(14),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat3.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(15),Devart.Common.DbParameterBase).Value = CType(Zutat3.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(15),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (Zutat4.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(16),Devart.Common.DbParameterBase).Value = CType(Zutat4.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(16),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
            End If
            If (DosTyp.HasValue = true) Then
                CType(Me.Adapter.InsertCommand.Parameters(17),Devart.Common.DbParameterBase).Value = CType(DosTyp.Value,Long)
            Else
                CType(Me.Adapter.InsertCommand.Parameters(17),Devart.Common.DbParameterBase).Value = Global.System.DBNull.Value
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
    End Class
    
End Namespace
